' Displays accounts-payable style reports in a Crystal report viewer, loading rows from the MySQL
' records table for a chosen report type. runReport picks a fixed WHERE clause by type, fills a
' DataSet through a parameterized command on the shared connection, and rewrites three date
' columns as short date strings. On calls after the first, it fills header text objects from
' shared global values. On every call it then binds the table to the report and the viewer. The
' first call of a session only raises the shared preload flag and clears the main form's busy
' state, leaving the text objects untouched.
Imports MySql.Data.MySqlClient

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports CrystalDecisions.Windows.Forms

Public Class frm_crystalreportscontainer_accountspayable

    ''' <summary>
    ''' Viewer chrome is set once on load: the group tree is hidden, and the toolbar, status bar and
    ''' background edge are shown.
    ''' </summary>
    Private Sub frm_invoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CrystalReportViewer1.DisplayBackgroundEdge = True
        CrystalReportViewer1.DisplayGroupTree = False
        CrystalReportViewer1.DisplayStatusBar = True
        CrystalReportViewer1.DisplayToolbar = True
    End Sub

    Sub runReport(ByVal typeOfInvoice As String, ByVal whereConditional As String, ByVal displayAdditionalCharges As Boolean)
        '''''+++=====-----change the title
        Me.Text = typeOfInvoice

        Dim mySqlDataAdapterInstance As New MySqlDataAdapter
        Dim dataSetInstance As New DataSet
        Dim iterator As Integer

        Dim tempTextReportObject As CrystalDecisions.CrystalReports.Engine.TextObject

        Dim reportFilter As String = String.Empty


        ' Matching is case-insensitive through ToLower, so "Accounts Payable" selects the same
        ' filter. Only the invoice and aggregate invoice filters use @whereConditional. "~preload"
        ' uses TRUE, which returns every row.
        Select Case typeOfInvoice.ToLower
            Case "invoice"
                reportFilter = "documentnumber = @whereConditional"
            Case "aggregate invoice"
                reportFilter = "processentrypaymentreceived < (processentryclientcharge + processentrysubpoenacharge + processentryprioritycharge + processentrycustomadditionalservicecharge) AND records.processentryclientname=@whereConditional"
            Case "accounts payable"
                reportFilter = "returnentryserverfee > returnentryserverpay"
            Case "accounts receivable"
                reportFilter = "processentrypaymentreceived < (processentryclientcharge + processentrysubpoenacharge + processentryprioritycharge + processentrycustomadditionalservicecharge)"
            Case "~preload"
                reportFilter = "TRUE"
        End Select


        ' Column positions in this list matter. The date fix-up below relies on position 3 being
        ' processentrydatereceived, 15 being returnentrydateserved and 18 being
        ' processentrydateinvoiced, counting processentryclientname twice, at positions 4 and 6.
        mySqlCommandInstance.CommandText = "SELECT " + _
            "records.processentrycourtcasenumber, records.processentryinreaname, records.processentryinrebname, records.processentrydatereceived, " + _
            " records.processentryclientname, records.processentryclientcharge, records.processentryclientname, records.documentnumber, " + _
            "records.processentrypaymentreceived, records.processentrypriority, records.processentryprioritycharge, records.processentrysubpoena, " + _
            "records.processentrysubpoenacharge, records.processentrycustomadditionalservice, records.processentrycustomadditionalservicecharge, " + _
            "records.returnentrydateserved, records.returnentryservername, records.returnentrypersonserved, records.processentrydateinvoiced, records.returnentryserverpay, records.returnentryserverfee " + _
                        "FROM records " + _
                                    "WHERE " + reportFilter

        ' Only the text of the shared command is reused. A new MySqlCommand carries it, so the
        ' parameter added next goes on that new command and not on the shared object.
        mySqlDataAdapterInstance.SelectCommand = New MySqlCommand(mySqlCommandInstance.CommandText)
        mySqlDataAdapterInstance.SelectCommand.Connection = mySqlConnectionInstance
        mySqlDataAdapterInstance.SelectCommand.Parameters.AddWithValue("@whereConditional", whereConditional)

        Call verifyConnection()

        mySqlDataAdapterInstance.Fill(dataSetInstance)

        '>>---FOR EACH DATE-LIKE CELL IN RESULT SET, HARD-PARSE VALUE INTO SHORTDATETIMESTRING
        If dataSetInstance.Tables(0).DefaultView.Table.Rows.Count > 0 Then
            ' For each row, a cell in those three columns that IsDate accepts is replaced with its
            ' ToShortDateString text; Null cells and non-date values are left as they are.
            For iterator = 0 To dataSetInstance.Tables(0).DefaultView.Table.Rows.Count - 1
                If isDate(dataSetInstance.Tables(0).DefaultView.Table.Rows(iterator)(3)) Then
                    dataSetInstance.Tables(0).DefaultView.Table.Rows(iterator)(3) = CType(dataSetInstance.Tables(0).DefaultView.Table.Rows(iterator)(3), DateTime).ToShortDateString
                End If
                If isDate(dataSetInstance.Tables(0).DefaultView.Table.Rows(iterator)(15)) Then
                    dataSetInstance.Tables(0).DefaultView.Table.Rows(iterator)(15) = CType(dataSetInstance.Tables(0).DefaultView.Table.Rows(iterator)(15), DateTime).ToShortDateString
                End If
                If isDate(dataSetInstance.Tables(0).DefaultView.Table.Rows(iterator)(18)) Then
                    dataSetInstance.Tables(0).DefaultView.Table.Rows(iterator)(18) = CType(dataSetInstance.Tables(0).DefaultView.Table.Rows(iterator)(18), DateTime).ToShortDateString
                End If
            Next
        End If

        ' The accounts receivable form also sets this flag, so a run there counts as the first run
        ' here too.
        If crystalReportsPreloaded = 1 Then

            'invoice number is the only part of crystalreport that includes data from a single 'record' 
            'this removes the invoice number label and textbox for the aggregate invoice
            crystalReport_accountsPayable1.ReportHeaderSection1.ReportObjects.Item("invoiceNumberLabel").ObjectFormat.EnableSuppress = True
            ' crystalReport_accountsPayable1 is not recreated in this method, so these
            ' suppressions stay on it for later calls.
            crystalReport_accountsPayable1.ReportHeaderSection1.ReportObjects.Item("invoiceNumber").ObjectFormat.EnableSuppress = True

            'print the type of invoice we are producing
            tempTextReportObject = crystalReport_accountsPayable1.ReportHeaderSection1.ReportObjects.Item("typeofinvoice")
            tempTextReportObject.Text = typeOfInvoice
            tempTextReportObject = crystalReport_accountsPayable1.Section2.ReportObjects.Item("invoicenumber")
            tempTextReportObject.Text = currentDocumentNumber
            tempTextReportObject = crystalReport_accountsPayable1.Section2.ReportObjects.Item("aliasname")
            tempTextReportObject.Text = global_aliasname
            tempTextReportObject = crystalReport_accountsPayable1.Section2.ReportObjects.Item("fein")
            tempTextReportObject.Text = global_aliasfein
            tempTextReportObject = crystalReport_accountsPayable1.Section2.ReportObjects.Item("serverstreet1")
            tempTextReportObject.Text = global_aliasstreet1
            tempTextReportObject = crystalReport_accountsPayable1.Section2.ReportObjects.Item("servercitystatezip")
            ' For example, city Springfield, state IL and zip 62701 give "Springfield, IL 62701".
            tempTextReportObject.Text = global_aliascity + ", " + global_aliasstate + " " + global_aliaszip
            tempTextReportObject = crystalReport_accountsPayable1.Section2.ReportObjects.Item("serverphonenumber")
            tempTextReportObject.Text = global_aliasphone
            tempTextReportObject = crystalReport_accountsPayable1.Section2.ReportObjects.Item("serverfaxnumber")
            tempTextReportObject.Text = global_aliasfax

        Else
            ' On the first call the text objects keep their layout defaults, the flag is raised,
            ' and the main form is released from its busy state.
            crystalReportsPreloaded = 1
            Call setUnBusy(frm_mainInstance)

        End If

        ' Binding happens on both branches, including the first call, so the viewer always shows
        ' the freshly filled table.
        crystalReport_accountsPayable1.SetDataSource(dataSetInstance.Tables(0))

        CrystalReportViewer1.ReportSource = crystalReport_accountsPayable1

    End Sub

End Class
