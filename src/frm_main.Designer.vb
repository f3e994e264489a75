Partial Class frm_main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_main))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabcontainer1 = New System.Windows.Forms.TabPage()
        Me.processentryreturninformationgroupbox = New System.Windows.Forms.GroupBox()
        Me.textbox_processEntryDateReceived = New System.Windows.Forms.TextBox()
        Me.combobox_processEntryServeToLocation = New System.Windows.Forms.ComboBox()
        Me.combobox_processentryservetoindividual = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.returnentryserverpaygroupbox = New System.Windows.Forms.GroupBox()
        Me.textbox_returnentryserverpaydate = New System.Windows.Forms.TextBox()
        Me.textbox_returnentryserverfee = New System.Windows.Forms.TextBox()
        Me.textbox_returnentryserverpay = New System.Windows.Forms.TextBox()
        Me.combobox_returnEntryServerName = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.clientInformationGroupBox = New System.Windows.Forms.GroupBox()
        Me.textbox_processentrypaymentdate = New System.Windows.Forms.TextBox()
        Me.textbox_processEntryDateInvoiced = New System.Windows.Forms.TextBox()
        Me.textbox_processentrypaymentreceived = New System.Windows.Forms.TextBox()
        Me.combobox_processentryclientcharge = New System.Windows.Forms.ComboBox()
        Me.combobox_processEntryClientName = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.processentrycourtInformationGroupBox = New System.Windows.Forms.GroupBox()
        Me.combobox_processEntryInReBname = New System.Windows.Forms.TextBox()
        Me.combobox_processEntryInReAname = New System.Windows.Forms.TextBox()
        Me.textbox_processEntryCourtDate = New System.Windows.Forms.TextBox()
        Me.textbox_processEntryCourtCaseNumber = New System.Windows.Forms.TextBox()
        Me.combobox_returnEntryDocument = New System.Windows.Forms.ComboBox()
        Me.combobox_processEntryInReB = New System.Windows.Forms.ComboBox()
        Me.combobox_processEntryInReA = New System.Windows.Forms.ComboBox()
        Me.combobox_processEntryCourtName = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.additionalServicesGroupBox = New System.Windows.Forms.GroupBox()
        Me.textbox_processEntryCustomAdditionalServiceCharge = New System.Windows.Forms.TextBox()
        Me.textbox_processEntrySubPoenaCharge = New System.Windows.Forms.TextBox()
        Me.textbox_processEntryCustomAdditionalService = New System.Windows.Forms.TextBox()
        Me.textbox_processEntrySubPoena = New System.Windows.Forms.TextBox()
        Me.textbox_processEntryPriorityCharge = New System.Windows.Forms.TextBox()
        Me.combobox_processEntryPriority = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.serviceofprocessinformation1groupbox = New System.Windows.Forms.GroupBox()
        Me.textbox_processEntryInstructions = New System.Windows.Forms.TextBox()
        Me.textbox_returnEntryComments = New System.Windows.Forms.TextBox()
        Me.TextBox_returnentrydescription = New System.Windows.Forms.TextBox()
        Me.textbox_returnEntryDateServed = New System.Windows.Forms.TextBox()
        Me.ComboBox_returnentrycapacity = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.combobox_returnEntryPersonServed = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.combobox_returnEntryLocationServed = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.combobox_returnEntryServiceMethod = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.statusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.frm_ssStatusStripDateCompletedToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.reportingButton = New System.Windows.Forms.Button()
        Me.reportTypeContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.preformattedreportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.financialReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.setupButton = New System.Windows.Forms.Button()
        Me.setupContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddANewBusinessAliasDBAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.AddANewCompanyClientToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddANewServerEmployeeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.buttonDuplicateRecord = New System.Windows.Forms.Button()
        Me.buttonAddNewRecord = New System.Windows.Forms.Button()
        Me.label_currentrecord = New System.Windows.Forms.Label()
        Me.Label_outstandingdocuments = New System.Windows.Forms.Label()
        Me.label_totaldocuments = New System.Windows.Forms.Label()
        Me.buttonNextRecord = New System.Windows.Forms.Button()
        Me.buttonHelp = New System.Windows.Forms.Button()
        Me.buttonPreviousRecord = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.duplicateRecordLabel = New System.Windows.Forms.Label()
        Me.addRecordLabel = New System.Windows.Forms.Label()
        Me.buttonFindRecord = New System.Windows.Forms.Button()
        Me.labelFindRecord = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PendingPapersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TabControl1.SuspendLayout()
        Me.tabcontainer1.SuspendLayout()
        Me.processentryreturninformationgroupbox.SuspendLayout()
        Me.returnentryserverpaygroupbox.SuspendLayout()
        Me.clientInformationGroupBox.SuspendLayout()
        Me.processentrycourtInformationGroupBox.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.additionalServicesGroupBox.SuspendLayout()
        Me.serviceofprocessinformation1groupbox.SuspendLayout()
        Me.statusStrip1.SuspendLayout()
        Me.reportTypeContextMenuStrip.SuspendLayout()
        Me.setupContextMenuStrip.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tabcontainer1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(-1, 95)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(790, 419)
        Me.TabControl1.TabIndex = 0
        '
        'tabcontainer1
        '
        Me.tabcontainer1.Controls.Add(Me.processentryreturninformationgroupbox)
        Me.tabcontainer1.Controls.Add(Me.returnentryserverpaygroupbox)
        Me.tabcontainer1.Controls.Add(Me.clientInformationGroupBox)
        Me.tabcontainer1.Controls.Add(Me.processentrycourtInformationGroupBox)
        Me.tabcontainer1.Font = New System.Drawing.Font("Garamond", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabcontainer1.Location = New System.Drawing.Point(4, 25)
        Me.tabcontainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.tabcontainer1.Name = "tabcontainer1"
        Me.tabcontainer1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabcontainer1.Size = New System.Drawing.Size(782, 390)
        Me.tabcontainer1.TabIndex = 0
        Me.tabcontainer1.Text = "Process Entry"
        Me.tabcontainer1.UseVisualStyleBackColor = True
        '
        'processentryreturninformationgroupbox
        '
        Me.processentryreturninformationgroupbox.Controls.Add(Me.textbox_processEntryDateReceived)
        Me.processentryreturninformationgroupbox.Controls.Add(Me.combobox_processEntryServeToLocation)
        Me.processentryreturninformationgroupbox.Controls.Add(Me.combobox_processentryservetoindividual)
        Me.processentryreturninformationgroupbox.Controls.Add(Me.Label12)
        Me.processentryreturninformationgroupbox.Controls.Add(Me.Label17)
        Me.processentryreturninformationgroupbox.Controls.Add(Me.Label19)
        Me.processentryreturninformationgroupbox.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.processentryreturninformationgroupbox.Location = New System.Drawing.Point(396, 260)
        Me.processentryreturninformationgroupbox.Name = "processentryreturninformationgroupbox"
        Me.processentryreturninformationgroupbox.Size = New System.Drawing.Size(380, 89)
        Me.processentryreturninformationgroupbox.TabIndex = 3
        Me.processentryreturninformationgroupbox.TabStop = False
        Me.processentryreturninformationgroupbox.Text = "Process Information"
        '
        'textbox_processEntryDateReceived
        '
        Me.textbox_processEntryDateReceived.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textbox_processEntryDateReceived.Location = New System.Drawing.Point(143, 18)
        Me.textbox_processEntryDateReceived.Name = "textbox_processEntryDateReceived"
        Me.textbox_processEntryDateReceived.Size = New System.Drawing.Size(226, 20)
        Me.textbox_processEntryDateReceived.TabIndex = 16
        '
        'combobox_processEntryServeToLocation
        '
        Me.combobox_processEntryServeToLocation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combobox_processEntryServeToLocation.FormattingEnabled = True
        Me.combobox_processEntryServeToLocation.IntegralHeight = False
        Me.combobox_processEntryServeToLocation.ItemHeight = 13
        Me.combobox_processEntryServeToLocation.Location = New System.Drawing.Point(143, 61)
        Me.combobox_processEntryServeToLocation.Margin = New System.Windows.Forms.Padding(0)
        Me.combobox_processEntryServeToLocation.Name = "combobox_processEntryServeToLocation"
        Me.combobox_processEntryServeToLocation.Size = New System.Drawing.Size(226, 21)
        Me.combobox_processEntryServeToLocation.TabIndex = 18
        '
        'combobox_processentryservetoindividual
        '
        Me.combobox_processentryservetoindividual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combobox_processentryservetoindividual.FormattingEnabled = True
        Me.combobox_processentryservetoindividual.IntegralHeight = False
        Me.combobox_processentryservetoindividual.ItemHeight = 13
        Me.combobox_processentryservetoindividual.Location = New System.Drawing.Point(143, 39)
        Me.combobox_processentryservetoindividual.Margin = New System.Windows.Forms.Padding(0)
        Me.combobox_processentryservetoindividual.Name = "combobox_processentryservetoindividual"
        Me.combobox_processentryservetoindividual.Size = New System.Drawing.Size(226, 21)
        Me.combobox_processentryservetoindividual.TabIndex = 17
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(6, 62)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(113, 15)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Serve To (Location)"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(6, 40)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(118, 15)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Serve To (Individual)"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(6, 19)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(129, 15)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "Date && Time Received"
        '
        'returnentryserverpaygroupbox
        '
        Me.returnentryserverpaygroupbox.Controls.Add(Me.textbox_returnentryserverpaydate)
        Me.returnentryserverpaygroupbox.Controls.Add(Me.textbox_returnentryserverfee)
        Me.returnentryserverpaygroupbox.Controls.Add(Me.textbox_returnentryserverpay)
        Me.returnentryserverpaygroupbox.Controls.Add(Me.combobox_returnEntryServerName)
        Me.returnentryserverpaygroupbox.Controls.Add(Me.Label14)
        Me.returnentryserverpaygroupbox.Controls.Add(Me.Label37)
        Me.returnentryserverpaygroupbox.Controls.Add(Me.Label15)
        Me.returnentryserverpaygroupbox.Controls.Add(Me.Label18)
        Me.returnentryserverpaygroupbox.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.returnentryserverpaygroupbox.Location = New System.Drawing.Point(392, 143)
        Me.returnentryserverpaygroupbox.Name = "returnentryserverpaygroupbox"
        Me.returnentryserverpaygroupbox.Size = New System.Drawing.Size(380, 111)
        Me.returnentryserverpaygroupbox.TabIndex = 2
        Me.returnentryserverpaygroupbox.TabStop = False
        Me.returnentryserverpaygroupbox.Text = "Server Information"
        '
        'textbox_returnentryserverpaydate
        '
        Me.textbox_returnentryserverpaydate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textbox_returnentryserverpaydate.Location = New System.Drawing.Point(143, 82)
        Me.textbox_returnentryserverpaydate.Name = "textbox_returnentryserverpaydate"
        Me.textbox_returnentryserverpaydate.Size = New System.Drawing.Size(226, 20)
        Me.textbox_returnentryserverpaydate.TabIndex = 15
        '
        'textbox_returnentryserverfee
        '
        Me.textbox_returnentryserverfee.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textbox_returnentryserverfee.Location = New System.Drawing.Point(143, 40)
        Me.textbox_returnentryserverfee.Name = "textbox_returnentryserverfee"
        Me.textbox_returnentryserverfee.Size = New System.Drawing.Size(226, 20)
        Me.textbox_returnentryserverfee.TabIndex = 14
        '
        'textbox_returnentryserverpay
        '
        Me.textbox_returnentryserverpay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textbox_returnentryserverpay.Location = New System.Drawing.Point(143, 61)
        Me.textbox_returnentryserverpay.Name = "textbox_returnentryserverpay"
        Me.textbox_returnentryserverpay.Size = New System.Drawing.Size(226, 20)
        Me.textbox_returnentryserverpay.TabIndex = 14
        '
        'combobox_returnEntryServerName
        '
        Me.combobox_returnEntryServerName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combobox_returnEntryServerName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combobox_returnEntryServerName.FormattingEnabled = True
        Me.combobox_returnEntryServerName.IntegralHeight = False
        Me.combobox_returnEntryServerName.ItemHeight = 13
        Me.combobox_returnEntryServerName.Location = New System.Drawing.Point(143, 18)
        Me.combobox_returnEntryServerName.Margin = New System.Windows.Forms.Padding(0)
        Me.combobox_returnEntryServerName.Name = "combobox_returnEntryServerName"
        Me.combobox_returnEntryServerName.Size = New System.Drawing.Size(226, 21)
        Me.combobox_returnEntryServerName.TabIndex = 13
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(6, 83)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(103, 15)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Date && Time Paid"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(6, 41)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(66, 15)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "Server Fee"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(6, 62)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(77, 15)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Amount Paid"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(6, 19)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(79, 15)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Server Name"
        '
        'clientInformationGroupBox
        '
        Me.clientInformationGroupBox.Controls.Add(Me.textbox_processentrypaymentdate)
        Me.clientInformationGroupBox.Controls.Add(Me.textbox_processEntryDateInvoiced)
        Me.clientInformationGroupBox.Controls.Add(Me.textbox_processentrypaymentreceived)
        Me.clientInformationGroupBox.Controls.Add(Me.combobox_processentryclientcharge)
        Me.clientInformationGroupBox.Controls.Add(Me.combobox_processEntryClientName)
        Me.clientInformationGroupBox.Controls.Add(Me.Label10)
        Me.clientInformationGroupBox.Controls.Add(Me.Label11)
        Me.clientInformationGroupBox.Controls.Add(Me.Label13)
        Me.clientInformationGroupBox.Controls.Add(Me.Label9)
        Me.clientInformationGroupBox.Controls.Add(Me.Label16)
        Me.clientInformationGroupBox.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clientInformationGroupBox.Location = New System.Drawing.Point(392, 6)
        Me.clientInformationGroupBox.Name = "clientInformationGroupBox"
        Me.clientInformationGroupBox.Size = New System.Drawing.Size(380, 131)
        Me.clientInformationGroupBox.TabIndex = 1
        Me.clientInformationGroupBox.TabStop = False
        Me.clientInformationGroupBox.Text = "Client Information"
        '
        'textbox_processentrypaymentdate
        '
        Me.textbox_processentrypaymentdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textbox_processentrypaymentdate.Location = New System.Drawing.Point(143, 104)
        Me.textbox_processentrypaymentdate.Name = "textbox_processentrypaymentdate"
        Me.textbox_processentrypaymentdate.Size = New System.Drawing.Size(226, 20)
        Me.textbox_processentrypaymentdate.TabIndex = 12
        '
        'textbox_processEntryDateInvoiced
        '
        Me.textbox_processEntryDateInvoiced.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textbox_processEntryDateInvoiced.Location = New System.Drawing.Point(143, 62)
        Me.textbox_processEntryDateInvoiced.Name = "textbox_processEntryDateInvoiced"
        Me.textbox_processEntryDateInvoiced.Size = New System.Drawing.Size(226, 20)
        Me.textbox_processEntryDateInvoiced.TabIndex = 10
        '
        'textbox_processentrypaymentreceived
        '
        Me.textbox_processentrypaymentreceived.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textbox_processentrypaymentreceived.Location = New System.Drawing.Point(143, 83)
        Me.textbox_processentrypaymentreceived.Name = "textbox_processentrypaymentreceived"
        Me.textbox_processentrypaymentreceived.Size = New System.Drawing.Size(226, 20)
        Me.textbox_processentrypaymentreceived.TabIndex = 11
        '
        'combobox_processentryclientcharge
        '
        Me.combobox_processentryclientcharge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combobox_processentryclientcharge.FormattingEnabled = True
        Me.combobox_processentryclientcharge.IntegralHeight = False
        Me.combobox_processentryclientcharge.ItemHeight = 13
        Me.combobox_processentryclientcharge.Location = New System.Drawing.Point(143, 40)
        Me.combobox_processentryclientcharge.Margin = New System.Windows.Forms.Padding(0)
        Me.combobox_processentryclientcharge.Name = "combobox_processentryclientcharge"
        Me.combobox_processentryclientcharge.Size = New System.Drawing.Size(226, 21)
        Me.combobox_processentryclientcharge.TabIndex = 9
        '
        'combobox_processEntryClientName
        '
        Me.combobox_processEntryClientName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combobox_processEntryClientName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combobox_processEntryClientName.FormattingEnabled = True
        Me.combobox_processEntryClientName.IntegralHeight = False
        Me.combobox_processEntryClientName.ItemHeight = 13
        Me.combobox_processEntryClientName.Location = New System.Drawing.Point(143, 18)
        Me.combobox_processEntryClientName.Margin = New System.Windows.Forms.Padding(0)
        Me.combobox_processEntryClientName.Name = "combobox_processEntryClientName"
        Me.combobox_processEntryClientName.Size = New System.Drawing.Size(226, 21)
        Me.combobox_processEntryClientName.TabIndex = 8
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 63)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(123, 15)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Date && Time Invoiced"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 105)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(126, 15)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Payment Date && Time"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(6, 84)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(103, 15)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Amount Received"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 41)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(81, 15)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Client Charge"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(6, 19)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(75, 15)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Client Name"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'processentrycourtInformationGroupBox
        '
        Me.processentrycourtInformationGroupBox.Controls.Add(Me.combobox_processEntryInReBname)
        Me.processentrycourtInformationGroupBox.Controls.Add(Me.combobox_processEntryInReAname)
        Me.processentrycourtInformationGroupBox.Controls.Add(Me.textbox_processEntryCourtDate)
        Me.processentrycourtInformationGroupBox.Controls.Add(Me.textbox_processEntryCourtCaseNumber)
        Me.processentrycourtInformationGroupBox.Controls.Add(Me.combobox_returnEntryDocument)
        Me.processentrycourtInformationGroupBox.Controls.Add(Me.combobox_processEntryInReB)
        Me.processentrycourtInformationGroupBox.Controls.Add(Me.combobox_processEntryInReA)
        Me.processentrycourtInformationGroupBox.Controls.Add(Me.combobox_processEntryCourtName)
        Me.processentrycourtInformationGroupBox.Controls.Add(Me.Label7)
        Me.processentrycourtInformationGroupBox.Controls.Add(Me.Label5)
        Me.processentrycourtInformationGroupBox.Controls.Add(Me.Label3)
        Me.processentrycourtInformationGroupBox.Controls.Add(Me.Label8)
        Me.processentrycourtInformationGroupBox.Controls.Add(Me.Label2)
        Me.processentrycourtInformationGroupBox.Controls.Add(Me.Label6)
        Me.processentrycourtInformationGroupBox.Controls.Add(Me.Label4)
        Me.processentrycourtInformationGroupBox.Controls.Add(Me.Label1)
        Me.processentrycourtInformationGroupBox.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.processentrycourtInformationGroupBox.Location = New System.Drawing.Point(7, 6)
        Me.processentrycourtInformationGroupBox.Name = "processentrycourtInformationGroupBox"
        Me.processentrycourtInformationGroupBox.Size = New System.Drawing.Size(379, 321)
        Me.processentrycourtInformationGroupBox.TabIndex = 0
        Me.processentrycourtInformationGroupBox.TabStop = False
        Me.processentrycourtInformationGroupBox.Text = "Court Information"
        '
        'combobox_processEntryInReBname
        '
        Me.combobox_processEntryInReBname.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combobox_processEntryInReBname.Location = New System.Drawing.Point(143, 209)
        Me.combobox_processEntryInReBname.Multiline = True
        Me.combobox_processEntryInReBname.Name = "combobox_processEntryInReBname"
        Me.combobox_processEntryInReBname.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.combobox_processEntryInReBname.Size = New System.Drawing.Size(226, 82)
        Me.combobox_processEntryInReBname.TabIndex = 6
        '
        'combobox_processEntryInReAname
        '
        Me.combobox_processEntryInReAname.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combobox_processEntryInReAname.Location = New System.Drawing.Point(143, 104)
        Me.combobox_processEntryInReAname.Multiline = True
        Me.combobox_processEntryInReAname.Name = "combobox_processEntryInReAname"
        Me.combobox_processEntryInReAname.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.combobox_processEntryInReAname.Size = New System.Drawing.Size(226, 82)
        Me.combobox_processEntryInReAname.TabIndex = 4
        '
        'textbox_processEntryCourtDate
        '
        Me.textbox_processEntryCourtDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textbox_processEntryCourtDate.Location = New System.Drawing.Point(143, 61)
        Me.textbox_processEntryCourtDate.Name = "textbox_processEntryCourtDate"
        Me.textbox_processEntryCourtDate.Size = New System.Drawing.Size(226, 20)
        Me.textbox_processEntryCourtDate.TabIndex = 2
        '
        'textbox_processEntryCourtCaseNumber
        '
        Me.textbox_processEntryCourtCaseNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textbox_processEntryCourtCaseNumber.Location = New System.Drawing.Point(143, 40)
        Me.textbox_processEntryCourtCaseNumber.Name = "textbox_processEntryCourtCaseNumber"
        Me.textbox_processEntryCourtCaseNumber.Size = New System.Drawing.Size(226, 20)
        Me.textbox_processEntryCourtCaseNumber.TabIndex = 1
        '
        'combobox_returnEntryDocument
        '
        Me.combobox_returnEntryDocument.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combobox_returnEntryDocument.FormattingEnabled = True
        Me.combobox_returnEntryDocument.Location = New System.Drawing.Point(143, 292)
        Me.combobox_returnEntryDocument.Name = "combobox_returnEntryDocument"
        Me.combobox_returnEntryDocument.Size = New System.Drawing.Size(226, 21)
        Me.combobox_returnEntryDocument.TabIndex = 7
        '
        'combobox_processEntryInReB
        '
        Me.combobox_processEntryInReB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combobox_processEntryInReB.FormattingEnabled = True
        Me.combobox_processEntryInReB.Location = New System.Drawing.Point(143, 187)
        Me.combobox_processEntryInReB.Name = "combobox_processEntryInReB"
        Me.combobox_processEntryInReB.Size = New System.Drawing.Size(226, 21)
        Me.combobox_processEntryInReB.TabIndex = 5
        '
        'combobox_processEntryInReA
        '
        Me.combobox_processEntryInReA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combobox_processEntryInReA.FormattingEnabled = True
        Me.combobox_processEntryInReA.Location = New System.Drawing.Point(143, 82)
        Me.combobox_processEntryInReA.Name = "combobox_processEntryInReA"
        Me.combobox_processEntryInReA.Size = New System.Drawing.Size(226, 21)
        Me.combobox_processEntryInReA.TabIndex = 3
        '
        'combobox_processEntryCourtName
        '
        Me.combobox_processEntryCourtName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combobox_processEntryCourtName.FormattingEnabled = True
        Me.combobox_processEntryCourtName.IntegralHeight = False
        Me.combobox_processEntryCourtName.ItemHeight = 13
        Me.combobox_processEntryCourtName.Location = New System.Drawing.Point(143, 18)
        Me.combobox_processEntryCourtName.Margin = New System.Windows.Forms.Padding(0)
        Me.combobox_processEntryCourtName.Name = "combobox_processEntryCourtName"
        Me.combobox_processEntryCourtName.Size = New System.Drawing.Size(226, 21)
        Me.combobox_processEntryCourtName.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 210)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 15)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "In Re 'B' name"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 105)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 15)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "In Re 'A' name"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(107, 15)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Court Date && Time"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 293)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(64, 15)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Document"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Court Case #"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 188)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 15)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "In Re 'B'"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 84)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 15)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "In Re 'A'"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Court Name"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.additionalServicesGroupBox)
        Me.TabPage2.Controls.Add(Me.serviceofprocessinformation1groupbox)
        Me.TabPage2.Font = New System.Drawing.Font("Garamond", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(782, 390)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Return Entry"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'additionalServicesGroupBox
        '
        Me.additionalServicesGroupBox.Controls.Add(Me.textbox_processEntryCustomAdditionalServiceCharge)
        Me.additionalServicesGroupBox.Controls.Add(Me.textbox_processEntrySubPoenaCharge)
        Me.additionalServicesGroupBox.Controls.Add(Me.textbox_processEntryCustomAdditionalService)
        Me.additionalServicesGroupBox.Controls.Add(Me.textbox_processEntrySubPoena)
        Me.additionalServicesGroupBox.Controls.Add(Me.textbox_processEntryPriorityCharge)
        Me.additionalServicesGroupBox.Controls.Add(Me.combobox_processEntryPriority)
        Me.additionalServicesGroupBox.Controls.Add(Me.Label31)
        Me.additionalServicesGroupBox.Controls.Add(Me.Label27)
        Me.additionalServicesGroupBox.Controls.Add(Me.Label35)
        Me.additionalServicesGroupBox.Controls.Add(Me.Label33)
        Me.additionalServicesGroupBox.Controls.Add(Me.Label26)
        Me.additionalServicesGroupBox.Controls.Add(Me.Label34)
        Me.additionalServicesGroupBox.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.additionalServicesGroupBox.Location = New System.Drawing.Point(392, 6)
        Me.additionalServicesGroupBox.Name = "additionalServicesGroupBox"
        Me.additionalServicesGroupBox.Size = New System.Drawing.Size(379, 164)
        Me.additionalServicesGroupBox.TabIndex = 5
        Me.additionalServicesGroupBox.TabStop = False
        Me.additionalServicesGroupBox.Text = "Special Services"
        '
        'textbox_processEntryCustomAdditionalServiceCharge
        '
        Me.textbox_processEntryCustomAdditionalServiceCharge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textbox_processEntryCustomAdditionalServiceCharge.Location = New System.Drawing.Point(147, 135)
        Me.textbox_processEntryCustomAdditionalServiceCharge.Name = "textbox_processEntryCustomAdditionalServiceCharge"
        Me.textbox_processEntryCustomAdditionalServiceCharge.Size = New System.Drawing.Size(226, 20)
        Me.textbox_processEntryCustomAdditionalServiceCharge.TabIndex = 32
        '
        'textbox_processEntrySubPoenaCharge
        '
        Me.textbox_processEntrySubPoenaCharge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textbox_processEntrySubPoenaCharge.Location = New System.Drawing.Point(147, 88)
        Me.textbox_processEntrySubPoenaCharge.Name = "textbox_processEntrySubPoenaCharge"
        Me.textbox_processEntrySubPoenaCharge.Size = New System.Drawing.Size(226, 20)
        Me.textbox_processEntrySubPoenaCharge.TabIndex = 30
        '
        'textbox_processEntryCustomAdditionalService
        '
        Me.textbox_processEntryCustomAdditionalService.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textbox_processEntryCustomAdditionalService.Location = New System.Drawing.Point(147, 114)
        Me.textbox_processEntryCustomAdditionalService.Name = "textbox_processEntryCustomAdditionalService"
        Me.textbox_processEntryCustomAdditionalService.Size = New System.Drawing.Size(226, 20)
        Me.textbox_processEntryCustomAdditionalService.TabIndex = 31
        '
        'textbox_processEntrySubPoena
        '
        Me.textbox_processEntrySubPoena.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textbox_processEntrySubPoena.Location = New System.Drawing.Point(147, 67)
        Me.textbox_processEntrySubPoena.Name = "textbox_processEntrySubPoena"
        Me.textbox_processEntrySubPoena.Size = New System.Drawing.Size(226, 20)
        Me.textbox_processEntrySubPoena.TabIndex = 29
        '
        'textbox_processEntryPriorityCharge
        '
        Me.textbox_processEntryPriorityCharge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textbox_processEntryPriorityCharge.Location = New System.Drawing.Point(147, 41)
        Me.textbox_processEntryPriorityCharge.Name = "textbox_processEntryPriorityCharge"
        Me.textbox_processEntryPriorityCharge.Size = New System.Drawing.Size(226, 20)
        Me.textbox_processEntryPriorityCharge.TabIndex = 28
        '
        'combobox_processEntryPriority
        '
        Me.combobox_processEntryPriority.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combobox_processEntryPriority.FormattingEnabled = True
        Me.combobox_processEntryPriority.Location = New System.Drawing.Point(147, 19)
        Me.combobox_processEntryPriority.Name = "combobox_processEntryPriority"
        Me.combobox_processEntryPriority.Size = New System.Drawing.Size(226, 21)
        Me.combobox_processEntryPriority.TabIndex = 27
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(6, 136)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(100, 15)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "(Custom) Charge"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(6, 114)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(57, 15)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "(Custom)"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(6, 89)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(118, 15)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "2nd Address Charge"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(6, 67)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(75, 15)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "2nd Address"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(6, 42)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(87, 15)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "Priority Charge"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(6, 20)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(44, 15)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "Priority"
        '
        'serviceofprocessinformation1groupbox
        '
        Me.serviceofprocessinformation1groupbox.Controls.Add(Me.textbox_processEntryInstructions)
        Me.serviceofprocessinformation1groupbox.Controls.Add(Me.textbox_returnEntryComments)
        Me.serviceofprocessinformation1groupbox.Controls.Add(Me.TextBox_returnentrydescription)
        Me.serviceofprocessinformation1groupbox.Controls.Add(Me.textbox_returnEntryDateServed)
        Me.serviceofprocessinformation1groupbox.Controls.Add(Me.ComboBox_returnentrycapacity)
        Me.serviceofprocessinformation1groupbox.Controls.Add(Me.Label20)
        Me.serviceofprocessinformation1groupbox.Controls.Add(Me.combobox_returnEntryPersonServed)
        Me.serviceofprocessinformation1groupbox.Controls.Add(Me.Label22)
        Me.serviceofprocessinformation1groupbox.Controls.Add(Me.combobox_returnEntryLocationServed)
        Me.serviceofprocessinformation1groupbox.Controls.Add(Me.Label21)
        Me.serviceofprocessinformation1groupbox.Controls.Add(Me.combobox_returnEntryServiceMethod)
        Me.serviceofprocessinformation1groupbox.Controls.Add(Me.Label30)
        Me.serviceofprocessinformation1groupbox.Controls.Add(Me.Label29)
        Me.serviceofprocessinformation1groupbox.Controls.Add(Me.Label23)
        Me.serviceofprocessinformation1groupbox.Controls.Add(Me.Label25)
        Me.serviceofprocessinformation1groupbox.Controls.Add(Me.Label28)
        Me.serviceofprocessinformation1groupbox.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.serviceofprocessinformation1groupbox.Location = New System.Drawing.Point(7, 6)
        Me.serviceofprocessinformation1groupbox.Name = "serviceofprocessinformation1groupbox"
        Me.serviceofprocessinformation1groupbox.Size = New System.Drawing.Size(379, 381)
        Me.serviceofprocessinformation1groupbox.TabIndex = 4
        Me.serviceofprocessinformation1groupbox.TabStop = False
        Me.serviceofprocessinformation1groupbox.Text = "Service of Process Information"
        '
        'textbox_processEntryInstructions
        '
        Me.textbox_processEntryInstructions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textbox_processEntryInstructions.Location = New System.Drawing.Point(9, 37)
        Me.textbox_processEntryInstructions.Multiline = True
        Me.textbox_processEntryInstructions.Name = "textbox_processEntryInstructions"
        Me.textbox_processEntryInstructions.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.textbox_processEntryInstructions.Size = New System.Drawing.Size(364, 62)
        Me.textbox_processEntryInstructions.TabIndex = 19
        '
        'textbox_returnEntryComments
        '
        Me.textbox_returnEntryComments.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textbox_returnEntryComments.Location = New System.Drawing.Point(10, 308)
        Me.textbox_returnEntryComments.Multiline = True
        Me.textbox_returnEntryComments.Name = "textbox_returnEntryComments"
        Me.textbox_returnEntryComments.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.textbox_returnEntryComments.Size = New System.Drawing.Size(364, 62)
        Me.textbox_returnEntryComments.TabIndex = 26
        '
        'TextBox_returnentrydescription
        '
        Me.TextBox_returnentrydescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_returnentrydescription.Location = New System.Drawing.Point(10, 227)
        Me.TextBox_returnentrydescription.Multiline = True
        Me.TextBox_returnentrydescription.Name = "TextBox_returnentrydescription"
        Me.TextBox_returnentrydescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_returnentrydescription.Size = New System.Drawing.Size(364, 62)
        Me.TextBox_returnentrydescription.TabIndex = 25
        '
        'textbox_returnEntryDateServed
        '
        Me.textbox_returnEntryDateServed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textbox_returnEntryDateServed.Location = New System.Drawing.Point(147, 100)
        Me.textbox_returnEntryDateServed.Name = "textbox_returnEntryDateServed"
        Me.textbox_returnEntryDateServed.Size = New System.Drawing.Size(226, 20)
        Me.textbox_returnEntryDateServed.TabIndex = 20
        '
        'ComboBox_returnentrycapacity
        '
        Me.ComboBox_returnentrycapacity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_returnentrycapacity.FormattingEnabled = True
        Me.ComboBox_returnentrycapacity.IntegralHeight = False
        Me.ComboBox_returnentrycapacity.ItemHeight = 13
        Me.ComboBox_returnentrycapacity.Location = New System.Drawing.Point(147, 187)
        Me.ComboBox_returnentrycapacity.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboBox_returnentrycapacity.Name = "ComboBox_returnentrycapacity"
        Me.ComboBox_returnentrycapacity.Size = New System.Drawing.Size(226, 21)
        Me.ComboBox_returnentrycapacity.TabIndex = 24
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(8, 290)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(67, 15)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Comments"
        '
        'combobox_returnEntryPersonServed
        '
        Me.combobox_returnEntryPersonServed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combobox_returnEntryPersonServed.FormattingEnabled = True
        Me.combobox_returnEntryPersonServed.IntegralHeight = False
        Me.combobox_returnEntryPersonServed.ItemHeight = 13
        Me.combobox_returnEntryPersonServed.Location = New System.Drawing.Point(147, 165)
        Me.combobox_returnEntryPersonServed.Margin = New System.Windows.Forms.Padding(0)
        Me.combobox_returnEntryPersonServed.Name = "combobox_returnEntryPersonServed"
        Me.combobox_returnEntryPersonServed.Size = New System.Drawing.Size(226, 21)
        Me.combobox_returnEntryPersonServed.TabIndex = 23
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(8, 209)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(323, 15)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "Person Served (description; age, sex, weight, height, etc...)"
        '
        'combobox_returnEntryLocationServed
        '
        Me.combobox_returnEntryLocationServed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combobox_returnEntryLocationServed.FormattingEnabled = True
        Me.combobox_returnEntryLocationServed.IntegralHeight = False
        Me.combobox_returnEntryLocationServed.ItemHeight = 13
        Me.combobox_returnEntryLocationServed.Location = New System.Drawing.Point(147, 143)
        Me.combobox_returnEntryLocationServed.Margin = New System.Windows.Forms.Padding(0)
        Me.combobox_returnEntryLocationServed.Name = "combobox_returnEntryLocationServed"
        Me.combobox_returnEntryLocationServed.Size = New System.Drawing.Size(226, 21)
        Me.combobox_returnEntryLocationServed.TabIndex = 22
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(7, 188)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(53, 15)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "Capacity"
        '
        'combobox_returnEntryServiceMethod
        '
        Me.combobox_returnEntryServiceMethod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combobox_returnEntryServiceMethod.FormattingEnabled = True
        Me.combobox_returnEntryServiceMethod.IntegralHeight = False
        Me.combobox_returnEntryServiceMethod.ItemHeight = 13
        Me.combobox_returnEntryServiceMethod.Location = New System.Drawing.Point(147, 121)
        Me.combobox_returnEntryServiceMethod.Margin = New System.Windows.Forms.Padding(0)
        Me.combobox_returnEntryServiceMethod.Name = "combobox_returnEntryServiceMethod"
        Me.combobox_returnEntryServiceMethod.Size = New System.Drawing.Size(226, 21)
        Me.combobox_returnEntryServiceMethod.TabIndex = 21
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(7, 166)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(87, 15)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "Person Served"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(7, 144)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(95, 15)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "Location Served"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(7, 122)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(92, 15)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "Service Method"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(7, 101)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(116, 15)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "Date && Time Served"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(6, 19)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(69, 15)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "Instructions"
        '
        'statusStrip1
        '
        Me.statusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.frm_ssStatusStripDateCompletedToolStripStatusLabel})
        Me.statusStrip1.Location = New System.Drawing.Point(0, 517)
        Me.statusStrip1.Name = "statusStrip1"
        Me.statusStrip1.Size = New System.Drawing.Size(792, 23)
        Me.statusStrip1.TabIndex = 1
        Me.statusStrip1.Text = "StatusStrip1"
        '
        'frm_ssStatusStripDateCompletedToolStripStatusLabel
        '
        Me.frm_ssStatusStripDateCompletedToolStripStatusLabel.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frm_ssStatusStripDateCompletedToolStripStatusLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.frm_ssStatusStripDateCompletedToolStripStatusLabel.Name = "frm_ssStatusStripDateCompletedToolStripStatusLabel"
        Me.frm_ssStatusStripDateCompletedToolStripStatusLabel.Size = New System.Drawing.Size(196, 18)
        Me.frm_ssStatusStripDateCompletedToolStripStatusLabel.Text = "ToolStripStatusLabel1"
        '
        'reportingButton
        '
        Me.reportingButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.reportingButton.ContextMenuStrip = Me.reportTypeContextMenuStrip
        Me.reportingButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.reportingButton.Image = CType(resources.GetObject("reportingButton.Image"), System.Drawing.Image)
        Me.reportingButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.reportingButton.Location = New System.Drawing.Point(0, 1)
        Me.reportingButton.Name = "reportingButton"
        Me.reportingButton.Size = New System.Drawing.Size(115, 30)
        Me.reportingButton.TabIndex = 2
        Me.reportingButton.TabStop = False
        Me.reportingButton.Text = "Reporting    "
        Me.reportingButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.reportingButton.UseVisualStyleBackColor = False
        '
        'reportTypeContextMenuStrip
        '
        Me.reportTypeContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PendingPapersToolStripMenuItem, Me.ToolStripSeparator2, Me.preformattedreportsToolStripMenuItem, Me.financialReportsToolStripMenuItem})
        Me.reportTypeContextMenuStrip.Name = "reportTypeContextMenuStrip"
        Me.reportTypeContextMenuStrip.Size = New System.Drawing.Size(197, 98)
        '
        'preformattedreportsToolStripMenuItem
        '
        Me.preformattedreportsToolStripMenuItem.Name = "preformattedreportsToolStripMenuItem"
        Me.preformattedreportsToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.preformattedreportsToolStripMenuItem.Text = "Pre-Formatted Reports"
        '
        'financialReportsToolStripMenuItem
        '
        Me.financialReportsToolStripMenuItem.Name = "financialReportsToolStripMenuItem"
        Me.financialReportsToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.financialReportsToolStripMenuItem.Text = "Financial Reports"
        '
        'setupButton
        '
        Me.setupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.setupButton.ContextMenuStrip = Me.setupContextMenuStrip
        Me.setupButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.setupButton.Image = CType(resources.GetObject("setupButton.Image"), System.Drawing.Image)
        Me.setupButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.setupButton.Location = New System.Drawing.Point(116, 1)
        Me.setupButton.Name = "setupButton"
        Me.setupButton.Size = New System.Drawing.Size(115, 30)
        Me.setupButton.TabIndex = 2
        Me.setupButton.TabStop = False
        Me.setupButton.Text = "Setup        "
        Me.setupButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.setupButton.UseVisualStyleBackColor = False
        '
        'setupContextMenuStrip
        '
        Me.setupContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddANewBusinessAliasDBAToolStripMenuItem, Me.ToolStripSeparator1, Me.AddANewCompanyClientToolStripMenuItem, Me.AddANewServerEmployeeToolStripMenuItem})
        Me.setupContextMenuStrip.Name = "setupContextMenuStrip"
        Me.setupContextMenuStrip.Size = New System.Drawing.Size(310, 76)
        '
        'AddANewBusinessAliasDBAToolStripMenuItem
        '
        Me.AddANewBusinessAliasDBAToolStripMenuItem.Name = "AddANewBusinessAliasDBAToolStripMenuItem"
        Me.AddANewBusinessAliasDBAToolStripMenuItem.Size = New System.Drawing.Size(309, 22)
        Me.AddANewBusinessAliasDBAToolStripMenuItem.Text = "Setup your Aliases ('Doing Business As' names)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(306, 6)
        '
        'AddANewCompanyClientToolStripMenuItem
        '
        Me.AddANewCompanyClientToolStripMenuItem.Name = "AddANewCompanyClientToolStripMenuItem"
        Me.AddANewCompanyClientToolStripMenuItem.Size = New System.Drawing.Size(309, 22)
        Me.AddANewCompanyClientToolStripMenuItem.Text = "Setup your Companies (Client names)"
        '
        'AddANewServerEmployeeToolStripMenuItem
        '
        Me.AddANewServerEmployeeToolStripMenuItem.Name = "AddANewServerEmployeeToolStripMenuItem"
        Me.AddANewServerEmployeeToolStripMenuItem.Size = New System.Drawing.Size(309, 22)
        Me.AddANewServerEmployeeToolStripMenuItem.Text = "Setup your Employees (Server names)"
        '
        'buttonDuplicateRecord
        '
        Me.buttonDuplicateRecord.Cursor = System.Windows.Forms.Cursors.Hand
        Me.buttonDuplicateRecord.Image = CType(resources.GetObject("buttonDuplicateRecord.Image"), System.Drawing.Image)
        Me.buttonDuplicateRecord.Location = New System.Drawing.Point(169, 37)
        Me.buttonDuplicateRecord.Name = "buttonDuplicateRecord"
        Me.buttonDuplicateRecord.Size = New System.Drawing.Size(34, 23)
        Me.buttonDuplicateRecord.TabIndex = 2
        Me.buttonDuplicateRecord.TabStop = False
        Me.buttonDuplicateRecord.UseVisualStyleBackColor = True
        '
        'buttonAddNewRecord
        '
        Me.buttonAddNewRecord.Cursor = System.Windows.Forms.Cursors.Hand
        Me.buttonAddNewRecord.Image = CType(resources.GetObject("buttonAddNewRecord.Image"), System.Drawing.Image)
        Me.buttonAddNewRecord.Location = New System.Drawing.Point(15, 37)
        Me.buttonAddNewRecord.Name = "buttonAddNewRecord"
        Me.buttonAddNewRecord.Size = New System.Drawing.Size(34, 23)
        Me.buttonAddNewRecord.TabIndex = 2
        Me.buttonAddNewRecord.TabStop = False
        Me.buttonAddNewRecord.UseVisualStyleBackColor = True
        '
        'label_currentrecord
        '
        Me.label_currentrecord.AutoSize = True
        Me.label_currentrecord.Font = New System.Drawing.Font("Garamond", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_currentrecord.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.label_currentrecord.Location = New System.Drawing.Point(193, 71)
        Me.label_currentrecord.Name = "label_currentrecord"
        Me.label_currentrecord.Size = New System.Drawing.Size(65, 19)
        Me.label_currentrecord.TabIndex = 4
        Me.label_currentrecord.Text = "Label20"
        '
        'Label_outstandingdocuments
        '
        Me.Label_outstandingdocuments.AutoSize = True
        Me.Label_outstandingdocuments.Font = New System.Drawing.Font("Garamond", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_outstandingdocuments.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label_outstandingdocuments.Location = New System.Drawing.Point(486, 71)
        Me.Label_outstandingdocuments.Name = "Label_outstandingdocuments"
        Me.Label_outstandingdocuments.Size = New System.Drawing.Size(64, 19)
        Me.Label_outstandingdocuments.TabIndex = 5
        Me.Label_outstandingdocuments.Text = "Label21"
        '
        'label_totaldocuments
        '
        Me.label_totaldocuments.AutoSize = True
        Me.label_totaldocuments.Font = New System.Drawing.Font("Garamond", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_totaldocuments.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.label_totaldocuments.Location = New System.Drawing.Point(704, 71)
        Me.label_totaldocuments.Name = "label_totaldocuments"
        Me.label_totaldocuments.Size = New System.Drawing.Size(64, 19)
        Me.label_totaldocuments.TabIndex = 5
        Me.label_totaldocuments.Text = "Label21"
        '
        'buttonNextRecord
        '
        Me.buttonNextRecord.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.buttonNextRecord.Cursor = System.Windows.Forms.Cursors.Hand
        Me.buttonNextRecord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buttonNextRecord.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.buttonNextRecord.Image = CType(resources.GetObject("buttonNextRecord.Image"), System.Drawing.Image)
        Me.buttonNextRecord.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.buttonNextRecord.Location = New System.Drawing.Point(674, 38)
        Me.buttonNextRecord.Name = "buttonNextRecord"
        Me.buttonNextRecord.Size = New System.Drawing.Size(101, 24)
        Me.buttonNextRecord.TabIndex = 6
        Me.buttonNextRecord.TabStop = False
        Me.buttonNextRecord.Text = "Next Record"
        Me.buttonNextRecord.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.buttonNextRecord.UseVisualStyleBackColor = False
        '
        'buttonHelp
        '
        Me.buttonHelp.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.buttonHelp.ContextMenuStrip = Me.setupContextMenuStrip
        Me.buttonHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.buttonHelp.Image = CType(resources.GetObject("buttonHelp.Image"), System.Drawing.Image)
        Me.buttonHelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.buttonHelp.Location = New System.Drawing.Point(232, 0)
        Me.buttonHelp.Name = "buttonHelp"
        Me.buttonHelp.Size = New System.Drawing.Size(115, 31)
        Me.buttonHelp.TabIndex = 2
        Me.buttonHelp.TabStop = False
        Me.buttonHelp.Text = "Help         "
        Me.buttonHelp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.buttonHelp.UseVisualStyleBackColor = False
        '
        'buttonPreviousRecord
        '
        Me.buttonPreviousRecord.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.buttonPreviousRecord.Cursor = System.Windows.Forms.Cursors.Hand
        Me.buttonPreviousRecord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buttonPreviousRecord.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.buttonPreviousRecord.Image = CType(resources.GetObject("buttonPreviousRecord.Image"), System.Drawing.Image)
        Me.buttonPreviousRecord.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.buttonPreviousRecord.Location = New System.Drawing.Point(547, 38)
        Me.buttonPreviousRecord.Name = "buttonPreviousRecord"
        Me.buttonPreviousRecord.Size = New System.Drawing.Size(119, 24)
        Me.buttonPreviousRecord.TabIndex = 6
        Me.buttonPreviousRecord.TabStop = False
        Me.buttonPreviousRecord.Text = "Previous Record"
        Me.buttonPreviousRecord.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.buttonPreviousRecord.UseVisualStyleBackColor = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(281, 68)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(200, 19)
        Me.Label24.TabIndex = 7
        Me.Label24.Text = "Outstanding Documents"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(556, 68)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(142, 19)
        Me.Label32.TabIndex = 7
        Me.Label32.Text = "Total Documents"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(32, 68)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(155, 19)
        Me.Label36.TabIndex = 7
        Me.Label36.Text = "Current Document"
        '
        'duplicateRecordLabel
        '
        Me.duplicateRecordLabel.AutoSize = True
        Me.duplicateRecordLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.duplicateRecordLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.duplicateRecordLabel.Location = New System.Drawing.Point(209, 42)
        Me.duplicateRecordLabel.Name = "duplicateRecordLabel"
        Me.duplicateRecordLabel.Size = New System.Drawing.Size(129, 18)
        Me.duplicateRecordLabel.TabIndex = 8
        Me.duplicateRecordLabel.Text = "Duplicate Record"
        '
        'addRecordLabel
        '
        Me.addRecordLabel.AutoSize = True
        Me.addRecordLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.addRecordLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addRecordLabel.Location = New System.Drawing.Point(55, 42)
        Me.addRecordLabel.Name = "addRecordLabel"
        Me.addRecordLabel.Size = New System.Drawing.Size(92, 18)
        Me.addRecordLabel.TabIndex = 8
        Me.addRecordLabel.Text = "Add Record"
        '
        'buttonFindRecord
        '
        Me.buttonFindRecord.Cursor = System.Windows.Forms.Cursors.Hand
        Me.buttonFindRecord.Image = CType(resources.GetObject("buttonFindRecord.Image"), System.Drawing.Image)
        Me.buttonFindRecord.Location = New System.Drawing.Point(352, 37)
        Me.buttonFindRecord.Name = "buttonFindRecord"
        Me.buttonFindRecord.Size = New System.Drawing.Size(34, 23)
        Me.buttonFindRecord.TabIndex = 2
        Me.buttonFindRecord.TabStop = False
        Me.buttonFindRecord.UseVisualStyleBackColor = True
        '
        'labelFindRecord
        '
        Me.labelFindRecord.AutoSize = True
        Me.labelFindRecord.Cursor = System.Windows.Forms.Cursors.Hand
        Me.labelFindRecord.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelFindRecord.Location = New System.Drawing.Point(392, 42)
        Me.labelFindRecord.Name = "labelFindRecord"
        Me.labelFindRecord.Size = New System.Drawing.Size(94, 18)
        Me.labelFindRecord.TabIndex = 8
        Me.labelFindRecord.Text = "Find Record"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Controls.Add(Me.reportingButton)
        Me.Panel1.Controls.Add(Me.buttonHelp)
        Me.Panel1.Controls.Add(Me.setupButton)
        Me.Panel1.Location = New System.Drawing.Point(-1, -1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(792, 34)
        Me.Panel1.TabIndex = 9
        '
        'PendingPapersToolStripMenuItem
        '
        Me.PendingPapersToolStripMenuItem.Name = "PendingPapersToolStripMenuItem"
        Me.PendingPapersToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.PendingPapersToolStripMenuItem.Text = "Pending Papers"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(193, 6)
        '
        'frm_main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(792, 540)
        Me.Controls.Add(Me.labelFindRecord)
        Me.Controls.Add(Me.addRecordLabel)
        Me.Controls.Add(Me.buttonDuplicateRecord)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.buttonAddNewRecord)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.duplicateRecordLabel)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.buttonFindRecord)
        Me.Controls.Add(Me.buttonNextRecord)
        Me.Controls.Add(Me.buttonPreviousRecord)
        Me.Controls.Add(Me.label_totaldocuments)
        Me.Controls.Add(Me.statusStrip1)
        Me.Controls.Add(Me.Label_outstandingdocuments)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.label_currentrecord)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_main"
        Me.Text = "TALLARO Software"
        Me.TabControl1.ResumeLayout(False)
        Me.tabcontainer1.ResumeLayout(False)
        Me.processentryreturninformationgroupbox.ResumeLayout(False)
        Me.processentryreturninformationgroupbox.PerformLayout()
        Me.returnentryserverpaygroupbox.ResumeLayout(False)
        Me.returnentryserverpaygroupbox.PerformLayout()
        Me.clientInformationGroupBox.ResumeLayout(False)
        Me.clientInformationGroupBox.PerformLayout()
        Me.processentrycourtInformationGroupBox.ResumeLayout(False)
        Me.processentrycourtInformationGroupBox.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.additionalServicesGroupBox.ResumeLayout(False)
        Me.additionalServicesGroupBox.PerformLayout()
        Me.serviceofprocessinformation1groupbox.ResumeLayout(False)
        Me.serviceofprocessinformation1groupbox.PerformLayout()
        Me.statusStrip1.ResumeLayout(False)
        Me.statusStrip1.PerformLayout()
        Me.reportTypeContextMenuStrip.ResumeLayout(False)
        Me.setupContextMenuStrip.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
