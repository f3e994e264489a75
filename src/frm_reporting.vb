''' <summary>
''' Lets the user pick a report kind for the mode held in the public mode field, then opens the
''' matching report form and closes itself. On load, the mode fills the combo box with its report
''' names and selects the first one. When the run button is clicked, the selected text, not the
''' mode, decides which report container form is created, run and shown.
''' </summary>
Public Class frm_reporting

    ''' <summary>
    ''' "Pending Papers", "Pre-Formatted Reports" or "Financial Reports", set before the form loads.
    ''' </summary>
    Public mode As String
    Private reportingMode As frm_reportingMode

    Private Sub frm_reporting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        reportingMode.setMode(mode)
        Me.Text = mode

        ' frm_reportingMode knows only the pre-formatted and financial modes.
        If mode = "Pending Papers" Then
            combobox_reportType.Items.Add("Pending Papers")
            checkbox_displayAdditionalCharges.Visible = False
        ElseIf reportingMode.getMode() = "Financial Reports" Then
            combobox_reportType.Items.AddRange(New String() {"Accounts Receivable", "Accounts Payable"})
        Else
            combobox_reportType.Items.AddRange(New String() {"Invoice", "Aggregate Invoice"})
        End If
        combobox_reportType.SelectedIndex = 0
    End Sub

    Private Sub button_runReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_runReport.Click
        Select Case combobox_reportType.Text
            Case "Pending Papers"
                Dim frm_pendingPapers As New frm_crystalreportscontainer_pendingPapers
                frm_pendingPapers.runReport(combobox_reportType.Text)
                frm_pendingPapers.Show()
            Case "Accounts Payable"
                Dim frm_accountsPayable As New frm_crystalreportscontainer_accountspayable
                frm_accountsPayable.runReport(combobox_reportType.Text, "", checkbox_displayAdditionalCharges.Checked)
                frm_accountsPayable.Show()
            Case Else
                ' An invoice is for the current document, an aggregate invoice for its client.
                Dim frm_accountsReceivable As New frm_crystalreportscontainer_accountsreceivable
                ' Accounts Receivable also falls to this case and, since it is not "Invoice", is
                ' passed global_clientname. IIf evaluates both values in every case.
                frm_accountsReceivable.runReport(combobox_reportType.Text, IIf(combobox_reportType.Text = "Invoice", currentDocumentNumber, global_clientname), checkbox_displayAdditionalCharges.Checked)
                frm_accountsReceivable.Show()
        End Select
        Me.Close()
    End Sub

End Class
