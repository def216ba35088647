' A stand-in for the Crystal Reports engine (which needs Windows and no registry here serves): finding
' a report's embedded layout and reading its sections, one name a line, in order.
Imports System.IO
Imports System.Reflection
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.ReportSource

    Public NotInheritable Class EmbeddedLayout
        Private Sub New()
        End Sub

        ''' <summary>The section names of the layout embedded in the assembly under the resource name.</summary>
        Public Shared Function Sections(ByVal assembly As Assembly, ByVal resourceName As String) As List(Of String)
            Dim stream = assembly.GetManifestResourceStream(resourceName)
            If stream Is Nothing Then Throw New LayoutNotFoundException(resourceName, assembly)
            Using reader As New StreamReader(stream)
                Return reader.ReadToEnd().Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(line) line.Trim()).ToList()
            End Using
        End Function
    End Class
End Namespace

Namespace CrystalDecisions.Shared

    ''' <summary>No layout is embedded under the resource name the report gives.</summary>
    Public Class LayoutNotFoundException
        Inherits Exception

        Public Sub New(ByVal resourceName As String, ByVal assembly As Assembly)
            MyBase.New("No report layout " & resourceName & " is embedded in " & assembly.GetName().Name & ".")
        End Sub
    End Class
End Namespace
