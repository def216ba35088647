Public Class ReportTests

    ''' <summary>report1 under a resource name that names no embedded layout.</summary>
    Private Class Misnamed
        Inherits parastari.report1

        Public Overrides Property FullResourceName() As String
            Get
                Return "parastari.report2.rpt"
            End Get
            Set
            End Set
        End Property
    End Class

    <Fact>
    Public Sub Report1FindsItsLayoutAndReturnsTheSectionsByPosition()
        Dim report As New parastari.report1()
        Assert.Equal("Section3", report.Section3.Name)
        Assert.Equal("Section5", report.Section5.Name)
    End Sub

    <Fact>
    Public Sub ANameThatNamesNoEmbeddedLayoutFails()
        Assert.Throws(Of CrystalDecisions.Shared.LayoutNotFoundException)(Function() New Misnamed().Section1)
    End Sub
End Class
