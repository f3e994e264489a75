<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_reporting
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.combobox_reportType = New System.Windows.Forms.ComboBox
        Me.checkbox_displayAdditionalCharges = New System.Windows.Forms.CheckBox
        Me.button_runReport = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Report:"
        '
        'combobox_reportType
        '
        Me.combobox_reportType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combobox_reportType.Location = New System.Drawing.Point(70, 12)
        Me.combobox_reportType.Name = "combobox_reportType"
        Me.combobox_reportType.Size = New System.Drawing.Size(190, 21)
        Me.combobox_reportType.TabIndex = 0
        '
        'checkbox_displayAdditionalCharges
        '
        Me.checkbox_displayAdditionalCharges.AutoSize = True
        Me.checkbox_displayAdditionalCharges.Checked = True
        Me.checkbox_displayAdditionalCharges.Location = New System.Drawing.Point(70, 40)
        Me.checkbox_displayAdditionalCharges.Name = "checkbox_displayAdditionalCharges"
        Me.checkbox_displayAdditionalCharges.TabIndex = 1
        Me.checkbox_displayAdditionalCharges.Text = "Display additional charges"
        Me.checkbox_displayAdditionalCharges.UseVisualStyleBackColor = True
        '
        'button_runReport
        '
        Me.button_runReport.Location = New System.Drawing.Point(70, 66)
        Me.button_runReport.Name = "button_runReport"
        Me.button_runReport.Size = New System.Drawing.Size(190, 23)
        Me.button_runReport.TabIndex = 2
        Me.button_runReport.Text = "Open Report"
        Me.button_runReport.UseVisualStyleBackColor = True
        '
        'frm_reporting
        '
        Me.AcceptButton = Me.button_runReport
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(274, 101)
        Me.Controls.Add(Me.button_runReport)
        Me.Controls.Add(Me.checkbox_displayAdditionalCharges)
        Me.Controls.Add(Me.combobox_reportType)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frm_reporting"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents combobox_reportType As System.Windows.Forms.ComboBox
    Friend WithEvents checkbox_displayAdditionalCharges As System.Windows.Forms.CheckBox
    Friend WithEvents button_runReport As System.Windows.Forms.Button
End Class
