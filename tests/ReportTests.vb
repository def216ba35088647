''' <summary>
''' Checks that report1 finds its embedded layout and returns its named sections.
''' </summary>
Public Class ReportTests

    <Fact>
    Public Sub Report1FindsItsLayoutAndReturnsTheSectionsByPosition()
        Dim report As New parastari.report1()
        Assert.Equal("Section3", report.Section3.Name)
        Assert.Equal("Section5", report.Section5.Name)
    End Sub
End Class
