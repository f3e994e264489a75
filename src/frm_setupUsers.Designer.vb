<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_setupUsers
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_setupUsers))
        Me.Label1 = New System.Windows.Forms.Label
        Me.companyTextbox = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.countiesservedTextbox = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.cityTextbox = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.contactInformationGroupBox = New System.Windows.Forms.GroupBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.faxTextbox = New System.Windows.Forms.TextBox
        Me.websiteTextbox = New System.Windows.Forms.TextBox
        Me.cellPhoneTextbox = New System.Windows.Forms.TextBox
        Me.officePhoneTextbox = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.emailTextbox = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.zipTextbox = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.stateTextbox = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.addressTextbox = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.generalInformationGroupBox = New System.Windows.Forms.GroupBox
        Me.nameComboBox = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.idTextbox = New System.Windows.Forms.TextBox
        Me.onlineCredentialsGroupBox = New System.Windows.Forms.GroupBox
        Me.usernameTextbox = New System.Windows.Forms.TextBox
        Me.passwordTextbox = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.deleteUserButton = New System.Windows.Forms.Button
        Me.addUserButton = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.bigCaptionLabel = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.buttonSaveClose = New System.Windows.Forms.Button
        Me.contactInformationGroupBox.SuspendLayout()
        Me.generalInformationGroupBox.SuspendLayout()
        Me.onlineCredentialsGroupBox.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(16, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Name"
        '
        'companyTextbox
        '
        Me.companyTextbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.companyTextbox.Location = New System.Drawing.Point(115, 58)
        Me.companyTextbox.Name = "companyTextbox"
        Me.companyTextbox.Size = New System.Drawing.Size(183, 20)
        Me.companyTextbox.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(16, 61)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Company"
        '
        'countiesservedTextbox
        '
        Me.countiesservedTextbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.countiesservedTextbox.Location = New System.Drawing.Point(115, 79)
        Me.countiesservedTextbox.Name = "countiesservedTextbox"
        Me.countiesservedTextbox.Size = New System.Drawing.Size(183, 20)
        Me.countiesservedTextbox.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(16, 82)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Counties Served"
        '
        'cityTextbox
        '
        Me.cityTextbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cityTextbox.Location = New System.Drawing.Point(115, 38)
        Me.cityTextbox.Name = "cityTextbox"
        Me.cityTextbox.Size = New System.Drawing.Size(183, 20)
        Me.cityTextbox.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(16, 41)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "City"
        '
        'contactInformationGroupBox
        '
        Me.contactInformationGroupBox.Controls.Add(Me.Label13)
        Me.contactInformationGroupBox.Controls.Add(Me.faxTextbox)
        Me.contactInformationGroupBox.Controls.Add(Me.websiteTextbox)
        Me.contactInformationGroupBox.Controls.Add(Me.cellPhoneTextbox)
        Me.contactInformationGroupBox.Controls.Add(Me.officePhoneTextbox)
        Me.contactInformationGroupBox.Controls.Add(Me.Label11)
        Me.contactInformationGroupBox.Controls.Add(Me.emailTextbox)
        Me.contactInformationGroupBox.Controls.Add(Me.Label12)
        Me.contactInformationGroupBox.Controls.Add(Me.Label10)
        Me.contactInformationGroupBox.Controls.Add(Me.zipTextbox)
        Me.contactInformationGroupBox.Controls.Add(Me.Label9)
        Me.contactInformationGroupBox.Controls.Add(Me.stateTextbox)
        Me.contactInformationGroupBox.Controls.Add(Me.Label6)
        Me.contactInformationGroupBox.Controls.Add(Me.addressTextbox)
        Me.contactInformationGroupBox.Controls.Add(Me.cityTextbox)
        Me.contactInformationGroupBox.Controls.Add(Me.Label5)
        Me.contactInformationGroupBox.Controls.Add(Me.Label7)
        Me.contactInformationGroupBox.Controls.Add(Me.Label4)
        Me.contactInformationGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.contactInformationGroupBox.ForeColor = System.Drawing.Color.Black
        Me.contactInformationGroupBox.Location = New System.Drawing.Point(5, 184)
        Me.contactInformationGroupBox.Name = "contactInformationGroupBox"
        Me.contactInformationGroupBox.Size = New System.Drawing.Size(315, 224)
        Me.contactInformationGroupBox.TabIndex = 1
        Me.contactInformationGroupBox.TabStop = False
        Me.contactInformationGroupBox.Text = "Contact Information"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(16, 167)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(46, 13)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Website"
        '
        'faxTextbox
        '
        Me.faxTextbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.faxTextbox.Location = New System.Drawing.Point(115, 122)
        Me.faxTextbox.Name = "faxTextbox"
        Me.faxTextbox.Size = New System.Drawing.Size(183, 20)
        Me.faxTextbox.TabIndex = 9
        '
        'websiteTextbox
        '
        Me.websiteTextbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.websiteTextbox.Location = New System.Drawing.Point(115, 164)
        Me.websiteTextbox.Name = "websiteTextbox"
        Me.websiteTextbox.Size = New System.Drawing.Size(183, 20)
        Me.websiteTextbox.TabIndex = 11
        '
        'cellPhoneTextbox
        '
        Me.cellPhoneTextbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPhoneTextbox.Location = New System.Drawing.Point(115, 143)
        Me.cellPhoneTextbox.Name = "cellPhoneTextbox"
        Me.cellPhoneTextbox.Size = New System.Drawing.Size(183, 20)
        Me.cellPhoneTextbox.TabIndex = 10
        '
        'officePhoneTextbox
        '
        Me.officePhoneTextbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.officePhoneTextbox.Location = New System.Drawing.Point(115, 101)
        Me.officePhoneTextbox.Name = "officePhoneTextbox"
        Me.officePhoneTextbox.Size = New System.Drawing.Size(183, 20)
        Me.officePhoneTextbox.TabIndex = 8
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(16, 125)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(24, 13)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Fax"
        '
        'emailTextbox
        '
        Me.emailTextbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emailTextbox.Location = New System.Drawing.Point(115, 185)
        Me.emailTextbox.Name = "emailTextbox"
        Me.emailTextbox.Size = New System.Drawing.Size(183, 20)
        Me.emailTextbox.TabIndex = 12
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(16, 146)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(58, 13)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Cell Phone"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(16, 104)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(69, 13)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Office Phone"
        '
        'zipTextbox
        '
        Me.zipTextbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zipTextbox.Location = New System.Drawing.Point(115, 80)
        Me.zipTextbox.Name = "zipTextbox"
        Me.zipTextbox.Size = New System.Drawing.Size(183, 20)
        Me.zipTextbox.TabIndex = 7
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(16, 188)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 13)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Email"
        '
        'stateTextbox
        '
        Me.stateTextbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stateTextbox.Location = New System.Drawing.Point(115, 59)
        Me.stateTextbox.Name = "stateTextbox"
        Me.stateTextbox.Size = New System.Drawing.Size(183, 20)
        Me.stateTextbox.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(16, 83)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(22, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Zip"
        '
        'addressTextbox
        '
        Me.addressTextbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addressTextbox.Location = New System.Drawing.Point(115, 16)
        Me.addressTextbox.Name = "addressTextbox"
        Me.addressTextbox.Size = New System.Drawing.Size(183, 20)
        Me.addressTextbox.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(16, 62)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "State"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(16, 19)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(45, 13)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Address"
        '
        'generalInformationGroupBox
        '
        Me.generalInformationGroupBox.Controls.Add(Me.nameComboBox)
        Me.generalInformationGroupBox.Controls.Add(Me.Label8)
        Me.generalInformationGroupBox.Controls.Add(Me.Label2)
        Me.generalInformationGroupBox.Controls.Add(Me.idTextbox)
        Me.generalInformationGroupBox.Controls.Add(Me.Label3)
        Me.generalInformationGroupBox.Controls.Add(Me.companyTextbox)
        Me.generalInformationGroupBox.Controls.Add(Me.Label1)
        Me.generalInformationGroupBox.Controls.Add(Me.countiesservedTextbox)
        Me.generalInformationGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.generalInformationGroupBox.ForeColor = System.Drawing.Color.Black
        Me.generalInformationGroupBox.Location = New System.Drawing.Point(5, 70)
        Me.generalInformationGroupBox.Name = "generalInformationGroupBox"
        Me.generalInformationGroupBox.Size = New System.Drawing.Size(315, 110)
        Me.generalInformationGroupBox.TabIndex = 0
        Me.generalInformationGroupBox.TabStop = False
        Me.generalInformationGroupBox.Text = "General Information"
        '
        'nameComboBox
        '
        Me.nameComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.nameComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nameComboBox.FormattingEnabled = True
        Me.nameComboBox.Location = New System.Drawing.Point(115, 15)
        Me.nameComboBox.Name = "nameComboBox"
        Me.nameComboBox.Size = New System.Drawing.Size(183, 21)
        Me.nameComboBox.TabIndex = 0
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(16, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(25, 13)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "ID#"
        '
        'idTextbox
        '
        Me.idTextbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idTextbox.Location = New System.Drawing.Point(115, 37)
        Me.idTextbox.Name = "idTextbox"
        Me.idTextbox.Size = New System.Drawing.Size(183, 20)
        Me.idTextbox.TabIndex = 1
        '
        'onlineCredentialsGroupBox
        '
        Me.onlineCredentialsGroupBox.BackColor = System.Drawing.SystemColors.Control
        Me.onlineCredentialsGroupBox.Controls.Add(Me.usernameTextbox)
        Me.onlineCredentialsGroupBox.Controls.Add(Me.passwordTextbox)
        Me.onlineCredentialsGroupBox.Controls.Add(Me.Label19)
        Me.onlineCredentialsGroupBox.Controls.Add(Me.Label20)
        Me.onlineCredentialsGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.onlineCredentialsGroupBox.ForeColor = System.Drawing.Color.Black
        Me.onlineCredentialsGroupBox.Location = New System.Drawing.Point(5, 411)
        Me.onlineCredentialsGroupBox.Name = "onlineCredentialsGroupBox"
        Me.onlineCredentialsGroupBox.Size = New System.Drawing.Size(315, 70)
        Me.onlineCredentialsGroupBox.TabIndex = 2
        Me.onlineCredentialsGroupBox.TabStop = False
        Me.onlineCredentialsGroupBox.Text = "Online Credentials"
        '
        'usernameTextbox
        '
        Me.usernameTextbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.usernameTextbox.Location = New System.Drawing.Point(115, 16)
        Me.usernameTextbox.MaxLength = 4
        Me.usernameTextbox.Name = "usernameTextbox"
        Me.usernameTextbox.Size = New System.Drawing.Size(183, 20)
        Me.usernameTextbox.TabIndex = 13
        '
        'passwordTextbox
        '
        Me.passwordTextbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.passwordTextbox.Location = New System.Drawing.Point(115, 38)
        Me.passwordTextbox.Name = "passwordTextbox"
        Me.passwordTextbox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.passwordTextbox.Size = New System.Drawing.Size(183, 20)
        Me.passwordTextbox.TabIndex = 14
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(16, 19)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(55, 13)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "Username"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(16, 41)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(53, 13)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "Password"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.deleteUserButton)
        Me.Panel1.Controls.Add(Me.addUserButton)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Location = New System.Drawing.Point(-1, -1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(327, 66)
        Me.Panel1.TabIndex = 13
        '
        'deleteUserButton
        '
        Me.deleteUserButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.deleteUserButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.deleteUserButton.Image = CType(resources.GetObject("deleteUserButton.Image"), System.Drawing.Image)
        Me.deleteUserButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.deleteUserButton.Location = New System.Drawing.Point(213, 33)
        Me.deleteUserButton.Name = "deleteUserButton"
        Me.deleteUserButton.Size = New System.Drawing.Size(110, 24)
        Me.deleteUserButton.TabIndex = 16
        Me.deleteUserButton.TabStop = False
        Me.deleteUserButton.Text = "Delete User"
        Me.deleteUserButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.deleteUserButton.UseVisualStyleBackColor = False
        '
        'addUserButton
        '
        Me.addUserButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.addUserButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.addUserButton.Image = CType(resources.GetObject("addUserButton.Image"), System.Drawing.Image)
        Me.addUserButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.addUserButton.Location = New System.Drawing.Point(104, 33)
        Me.addUserButton.Name = "addUserButton"
        Me.addUserButton.Size = New System.Drawing.Size(110, 24)
        Me.addUserButton.TabIndex = 15
        Me.addUserButton.TabStop = False
        Me.addUserButton.Text = "Add User  "
        Me.addUserButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.addUserButton.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Panel2.Controls.Add(Me.bigCaptionLabel)
        Me.Panel2.Location = New System.Drawing.Point(0, 8)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(327, 30)
        Me.Panel2.TabIndex = 14
        '
        'bigCaptionLabel
        '
        Me.bigCaptionLabel.AutoSize = True
        Me.bigCaptionLabel.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bigCaptionLabel.Location = New System.Drawing.Point(11, 0)
        Me.bigCaptionLabel.Name = "bigCaptionLabel"
        Me.bigCaptionLabel.Size = New System.Drawing.Size(111, 23)
        Me.bigCaptionLabel.TabIndex = 13
        Me.bigCaptionLabel.Text = "Setup Users"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Georgia", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(12, 38)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(0, 18)
        Me.Label14.TabIndex = 13
        '
        'buttonSaveClose
        '
        Me.buttonSaveClose.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.buttonSaveClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.buttonSaveClose.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.buttonSaveClose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.buttonSaveClose.Location = New System.Drawing.Point(0, 497)
        Me.buttonSaveClose.Name = "buttonSaveClose"
        Me.buttonSaveClose.Size = New System.Drawing.Size(325, 24)
        Me.buttonSaveClose.TabIndex = 16
        Me.buttonSaveClose.TabStop = False
        Me.buttonSaveClose.Text = "Save && Close"
        Me.buttonSaveClose.UseVisualStyleBackColor = False
        '
        'frm_setupUsers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(325, 521)
        Me.Controls.Add(Me.buttonSaveClose)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.generalInformationGroupBox)
        Me.Controls.Add(Me.onlineCredentialsGroupBox)
        Me.Controls.Add(Me.contactInformationGroupBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frm_setupUsers"
        Me.ShowInTaskbar = False
        Me.contactInformationGroupBox.ResumeLayout(False)
        Me.contactInformationGroupBox.PerformLayout()
        Me.generalInformationGroupBox.ResumeLayout(False)
        Me.generalInformationGroupBox.PerformLayout()
        Me.onlineCredentialsGroupBox.ResumeLayout(False)
        Me.onlineCredentialsGroupBox.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents companyTextbox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents countiesservedTextbox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cityTextbox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents contactInformationGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents zipTextbox As System.Windows.Forms.TextBox
    Friend WithEvents stateTextbox As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents addressTextbox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents generalInformationGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents idTextbox As System.Windows.Forms.TextBox
    Friend WithEvents faxTextbox As System.Windows.Forms.TextBox
    Friend WithEvents officePhoneTextbox As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents emailTextbox As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cellPhoneTextbox As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents onlineCredentialsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents usernameTextbox As System.Windows.Forms.TextBox
    Friend WithEvents passwordTextbox As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents bigCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents websiteTextbox As System.Windows.Forms.TextBox
    Friend WithEvents deleteUserButton As System.Windows.Forms.Button
    Friend WithEvents addUserButton As System.Windows.Forms.Button
    Friend WithEvents nameComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents buttonSaveClose As System.Windows.Forms.Button
End Class
