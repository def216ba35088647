' A stand-in for the Crystal Reports engine (which needs Windows and no registry here serves): a typed
' report over an embedded layout, with its sections read from that layout.
Imports System.Collections.ObjectModel
Imports CrystalDecisions.ReportSource

Namespace CrystalDecisions.CrystalReports.Engine

    ''' <summary>A report whose layout is the resource FullResourceName of the report class's assembly.</summary>
    Public Class ReportClass
        Private definition As ReportDefinition

        Public Overridable Property ResourceName As String

        Public Overridable Property NewGenerator As Boolean

        Public Overridable Property FullResourceName As String

        ''' <summary>The layout's sections, read once on first use; fails when the layout is not embedded.</summary>
        Public ReadOnly Property ReportDefinition As ReportDefinition
            Get
                If definition Is Nothing Then
                    definition = New ReportDefinition(EmbeddedLayout.Sections(Me.GetType().Assembly, Me.FullResourceName))
                End If
                Return definition
            End Get
        End Property
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections As ReadOnlyCollection(Of Section)

        Friend Sub New(ByVal names As IEnumerable(Of String))
            Sections = names.Select(Function(name) New Section(name)).ToList().AsReadOnly()
        End Sub
    End Class

    Public Class Section
        Public ReadOnly Property Name As String

        Friend Sub New(ByVal name As String)
            Me.Name = name
        End Sub
    End Class
End Namespace
