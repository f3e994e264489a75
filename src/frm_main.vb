' Designer half of the main window: a partial Form class whose constructor builds the controls
' through InitializeComponent, and whose Dispose override frees the designer's component container
' before the base Form cleans up. Its fields hold the controls for return-of-service details,
' process-entry priority and extra-service charges, record navigation and search, and the report
' and setup context menus. controlArray and initialResize are state kept for the rest of the
' class.
Imports MySql.Data.MySQLClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run first, since every control field below is Nothing until it
    ''' assigns them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' AndAlso short-circuits, so components.Dispose is skipped when components is Nothing;
        ' when disposing is False, as on the finalizer path, managed components are left alone.
        If disposing AndAlso Not components Is Nothing Then
            components.Dispose()
        End If
        ' The base call runs in both cases, so the Form's own window handle and child controls are
        ' always released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in this class bind to these controls, and assigning a new
    ''' control to a field moves those handlers onto it.
    ''' </summary>
    Friend WithEvents TextBox_returnentrydescription As System.Windows.Forms.TextBox
    Friend WithEvents textbox_returnEntryDateServed As System.Windows.Forms.TextBox
    Friend WithEvents combobox_returnEntryServiceMethod As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_returnentrycapacity As System.Windows.Forms.ComboBox
    Friend WithEvents combobox_returnEntryPersonServed As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents combobox_returnEntryLocationServed As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    ''' <summary>
    ''' The process-entry fields come in text and charge pairs (subpoena, custom service, priority),
    ''' each with its own charge box.
    ''' </summary>
    Friend WithEvents additionalServicesGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents textbox_processEntryPriorityCharge As System.Windows.Forms.TextBox
    Friend WithEvents combobox_processEntryPriority As System.Windows.Forms.ComboBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents textbox_processEntryInstructions As System.Windows.Forms.TextBox
    Friend WithEvents textbox_processEntryCustomAdditionalServiceCharge As System.Windows.Forms.TextBox
    Friend WithEvents textbox_processEntrySubPoenaCharge As System.Windows.Forms.TextBox
    Friend WithEvents textbox_processEntryCustomAdditionalService As System.Windows.Forms.TextBox
    Friend WithEvents textbox_processEntrySubPoena As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents label_totaldocuments As System.Windows.Forms.Label
    Friend WithEvents textbox_returnEntryComments As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    ''' <summary>
    ''' The next, previous and find controls move between stored records; the duplicate and add
    ''' labels sit beside them.
    ''' </summary>
    Friend WithEvents buttonNextRecord As System.Windows.Forms.Button
    Friend WithEvents buttonPreviousRecord As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents duplicateRecordLabel As System.Windows.Forms.Label
    Friend WithEvents addRecordLabel As System.Windows.Forms.Label
    Friend WithEvents buttonFindRecord As System.Windows.Forms.Button
    Friend WithEvents labelFindRecord As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Two ContextMenuStrips group the menu commands, one for reports and one for setup; the
    ''' separators split the setup entries.
    ''' </summary>
    Friend WithEvents reportTypeContextMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents preformattedreportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents financialReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents textbox_returnentryserverfee As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents setupContextMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AddANewCompanyClientToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddANewServerEmployeeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddANewBusinessAliasDBAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PendingPapersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator

    ''' <summary>
    ''' Declared without a size, so the array is Nothing until code assigns one.
    ''' </summary>
    Public controlArray() As Windows.Forms.Control
#Region "Form_Unload"
    ''' <summary>
    ''' A Boolean field, so it starts as False until code in the class sets it.
    ''' </summary>
    Private initialResize As Boolean
#End Region
End Class
