' Shows a report of pending papers. Records with a positive document number and an empty served
' date are loaded into a DataSet, three date columns are shortened, and the table is handed to the
' report. The Load handler only sets up the viewer. Each runReport call builds a fresh report and
' labels it with the caption it is given. The query text is also written into the shared command
' object.
Imports MySql.Data.MySqlClient

Public Class frm_crystalreportscontainer_pendingPapers
    Private crystalReportInstance As CrystalReport_pendingPapers

    Private Sub frm_invoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CrystalReportViewer1.DisplayBackgroundEdge = True
        CrystalReportViewer1.DisplayGroupTree = False
        CrystalReportViewer1.DisplayStatusBar = True
        CrystalReportViewer1.DisplayToolbar = True

    End Sub

    Sub runReport(ByVal typeOfInvoice As String)
        Dim dataAdapter As New MySqlDataAdapter
        Dim dataSetInstance As New DataSet
        Dim x As Integer

        Me.Text = typeOfInvoice

        crystalReportInstance = New CrystalReport_pendingPapers

        ' Only rows whose served date is an empty string count as pending.
        Dim pendingFilter As String = "returnentrydateserved=''"
        mySqlCommandInstance.CommandText = "SELECT * FROM records WHERE documentnumber>0 AND " &
          pendingFilter

        ' Only the text of the shared command is reused. The adapter gets its own command, which
        ' the next line binds to the shared connection.
        dataAdapter.SelectCommand = New MySqlCommand(mySqlCommandInstance.CommandText)
        dataAdapter.SelectCommand.Connection = mySqlConnectionInstance

        verifyConnection()
        dataAdapter.Fill(dataSetInstance)


        ' Columns 3, 15 and 18 are rewritten in place before SetDataSource, so the report prints
        ' dates without a time. A cell that does not parse as a date keeps its text. Under a US
        ' culture, "3/5/2007 2:00:00 PM" becomes "3/5/2007".
        If dataSetInstance.Tables(0).DefaultView.Table.Rows.Count > 0 Then
            For x = 0 To dataSetInstance.Tables(0).DefaultView.Table.Rows.Count - 1
                If isDate(CStr(dataSetInstance.Tables(0).DefaultView.Table.Rows(x).Item(3))) Then _
                    dataSetInstance.Tables(0).DefaultView.Table.Rows(x).Item(3) = _
                    CDate(dataSetInstance.Tables(0).DefaultView.Table.Rows(x).Item(3)).ToShortDateString 'court filing date
                If isDate(CStr(dataSetInstance.Tables(0).DefaultView.Table.Rows(x).Item(15))) Then _
                    dataSetInstance.Tables(0).DefaultView.Table.Rows(x).Item(15) = _
                    CDate(dataSetInstance.Tables(0).DefaultView.Table.Rows(x).Item(15)).ToShortDateString 'date invoice date
                If isDate(CStr(dataSetInstance.Tables(0).DefaultView.Table.Rows(x).Item(18))) Then _
                    dataSetInstance.Tables(0).DefaultView.Table.Rows(x).Item(18) = _
                    CDate(dataSetInstance.Tables(0).DefaultView.Table.Rows(x).Item(18)).ToShortDateString 'serve date
            Next
        End If

        Dim textElement As CrystalDecisions.CrystalReports.Engine.TextObject
        ' A text object named "typeofinvoice" must exist in Section1. It shows the same caption
        ' that the form title gets.
        textElement = _
        CType(crystalReportInstance.Section1.ReportObjects("typeofinvoice"), Global.CrystalDecisions.CrystalReports.Engine.TextObject)
        textElement.Text = typeOfInvoice

        crystalReportInstance.SetDataSource(dataSetInstance.Tables(0))

        CrystalReportViewer1.ReportSource = crystalReportInstance


    End Sub

End Class
