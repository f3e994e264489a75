Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System
Imports System.ComponentModel


''' <summary>
''' Typed wrapper for the embedded report file CrystalReport_accountsPayable.rpt. Every setter ignores
''' its value, so the resource names and the generator flag stay fixed.
''' </summary>
Public Class CrystalReport_accountsPayable
    Inherits ReportClass

    ''' <summary>
    ''' Only the ReportClass constructor runs here; no report state is set, and the report file is
    ''' found through the resource names below.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' The getter returns a fixed literal and the setter discards assignments, so renaming the .rpt
    ''' means editing this string and FullResourceName together.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "CrystalReport_accountsPayable.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Always reads as true; assignments are ignored, like the two name properties.
    ''' </summary>
    Public Overrides Property NewGenerator() As Boolean
        Get
            Return true
        End Get
        Set(ByVal value As Boolean)
            'Do nothing
        End Set
    End Property

    ''' <summary>
    ''' The file name with an "ss." prefix; it must match the manifest name under which the .rpt is
    ''' embedded, or the report cannot be located.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "ss.CrystalReport_accountsPayable.rpt"
        End Get
        Set(ByVal value As String)
            'Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Sections are picked by position in ReportDefinition.Sections: 0 here, then 2 and 3 below,
    ''' with no property for index 1; reordering sections in the .rpt changes what each property
    ''' returns.
    ''' </summary>
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property ReportHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
End Class
