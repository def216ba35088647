' Wraps the report definition report1.rpt as a typed ReportClass, so the Crystal engine loads its
' layout from the embedded resource named by FullResourceName. Read-only properties give named
' access to report sections 0 through 6 by fixed index. These properties are hidden from the
' property grid and from designer serialization.
Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System
Imports System.ComponentModel

Public Class report1
    Inherits ReportClass

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' The setter throws away any assigned value, so the getter's fixed name always wins.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "report1.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Like the resource names, this stays true whatever a caller assigns.
    ''' </summary>
    Public Overrides Property NewGenerator() As Boolean
        Get
            Return true
        End Get
        Set
            'Do nothing
        End Set
    End Property

    ''' <summary>
    ''' The prefix must match the assembly's resource name for the .rpt, so renaming either one
    ''' leaves this pointing at a missing resource.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "parastari.report1.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Indexes follow the section order in the .rpt. Reordering sections there shifts what
            ' each property returns, and removing one makes a higher index fail.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property GroupHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' The group header sits at index 2 and its footer at 4, bracketing the section at 3.
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property GroupFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 6 is the last section these properties expose.
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property
End Class
