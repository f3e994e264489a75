<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_find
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
        Me.ListViewResults = New System.Windows.Forms.ListView
        Me.combobox_searchin = New System.Windows.Forms.ComboBox
        Me.ComboBox_searchfor = New System.Windows.Forms.ComboBox
        Me.button_findRecord = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'ListViewResults
        '
        Me.ListViewResults.Location = New System.Drawing.Point(15, 55)
        Me.ListViewResults.Name = "ListViewResults"
        Me.ListViewResults.Size = New System.Drawing.Size(287, 134)
        Me.ListViewResults.TabIndex = 2
        Me.ListViewResults.UseCompatibleStateImageBehavior = False
        '
        'combobox_searchin
        '
        Me.combobox_searchin.FormattingEnabled = True
        Me.combobox_searchin.Location = New System.Drawing.Point(106, 28)
        Me.combobox_searchin.Name = "combobox_searchin"
        Me.combobox_searchin.Size = New System.Drawing.Size(196, 21)
        Me.combobox_searchin.TabIndex = 1
        '
        'ComboBox_searchfor
        '
        Me.ComboBox_searchfor.FormattingEnabled = True
        Me.ComboBox_searchfor.Location = New System.Drawing.Point(106, 3)
        Me.ComboBox_searchfor.Name = "ComboBox_searchfor"
        Me.ComboBox_searchfor.Size = New System.Drawing.Size(196, 21)
        Me.ComboBox_searchfor.TabIndex = 0
        '
        'button_findRecord
        '
        Me.button_findRecord.Location = New System.Drawing.Point(89, 192)
        Me.button_findRecord.Name = "button_findRecord"
        Me.button_findRecord.Size = New System.Drawing.Size(137, 23)
        Me.button_findRecord.TabIndex = 3
        Me.button_findRecord.Text = " Find Matching Records"
        Me.button_findRecord.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Search for:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Search field:"
        '
        'frm_find
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(314, 218)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.button_findRecord)
        Me.Controls.Add(Me.ComboBox_searchfor)
        Me.Controls.Add(Me.combobox_searchin)
        Me.Controls.Add(Me.ListViewResults)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frm_find"
        Me.ShowInTaskbar = False
        Me.Text = "Find Record"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListViewResults As System.Windows.Forms.ListView
    Friend WithEvents combobox_searchin As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_searchfor As System.Windows.Forms.ComboBox
    Friend WithEvents button_findRecord As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
