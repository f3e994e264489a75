' Displays accounts receivable and related invoice reports in a Crystal report viewer, building a
' fresh report instance for each run from rows in the MySQL records table. runReport selects a
' fixed WHERE clause by report type and fills a DataSet through a parameterized command. It can
' suppress the three additional-charge detail sections, and it rewrites three date columns as
' short date strings. After the first run, tracked by a flag the payable form also sets, it
' rearranges report objects by type and fills header text from shared global values. Finally it
' binds the table to the report and shows it in the viewer.
Imports MySql.Data.MySqlClient

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports CrystalDecisions.Windows.Forms

''' <summary>
''' Holds the report for the latest run. The field is replaced on each runReport call, so layout
''' changes never carry over between runs.
''' </summary>
Public Class frm_crystalreportscontainer_accountsreceivable
    'for future usage

    Private crystalReportInstance As CrystalReport_accountsReceivable

    Private Sub frm_invoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These are the same viewer settings as the payable form: the group tree is hidden, and
        ' the toolbar, status bar and background edge are shown.
        With CrystalReportViewer1
            .DisplayBackgroundEdge = True
            .DisplayGroupTree = False
            .DisplayStatusBar = True
            .DisplayToolbar = True
        End With
    End Sub

    Sub runReport(ByVal typeOfInvoice As String, ByVal whereConditional As String, ByVal displayAdditionalCharges As Boolean)
        '''''+++=====-----change the title
        Me.Text = typeOfInvoice

        Dim mySqlDataAdapterInstance As New MySqlDataAdapter
        Dim dataSetInstance As New DataSet
        Dim iterator As Integer

        ' A new instance per run means every suppression and moved object below starts from the
        ' layout's defaults. This differs from the payable form, which edits a report it does not
        ' recreate.
        crystalReportInstance = New CrystalReport_accountsReceivable

        Dim tempTextReportObject As CrystalDecisions.CrystalReports.Engine.TextObject

        Dim reportFilter As String = String.Empty


        ' ToLower makes matching case-insensitive, while Me.Text above keeps the caller's casing.
        ' The aggregate invoice filter is the accounts receivable unpaid-balance test plus a
        ' client-name match through @whereConditional.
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


        ' This is the same column list as the payable form. Positions 3, 15 and 18 are the three
        ' date columns converted below, with processentryclientname listed twice, at positions 4
        ' and 6.
        mySqlCommandInstance.CommandText = "SELECT " + _
            "records.processentrycourtcasenumber, records.processentryinreaname, records.processentryinrebname, records.processentrydatereceived, " + _
            " records.processentryclientname, records.processentryclientcharge, records.processentryclientname, records.documentnumber, " + _
            "records.processentrypaymentreceived, records.processentrypriority, records.processentryprioritycharge, records.processentrysubpoena, " + _
            "records.processentrysubpoenacharge, records.processentrycustomadditionalservice, records.processentrycustomadditionalservicecharge, " + _
                        "records.returnentrydateserved, records.returnentryservername, records.returnentrypersonserved, records.processentrydateinvoiced, records.returnentryserverpay, records.returnentryserverfee " + _
                        "FROM records " + _
                                    "WHERE " + reportFilter

        ' The parameter is added even when the chosen filter does not reference it, as with
        ' accounts receivable.
        mySqlDataAdapterInstance.SelectCommand = New MySqlCommand(mySqlCommandInstance.CommandText)
        mySqlDataAdapterInstance.SelectCommand.Connection = mySqlConnectionInstance
        mySqlDataAdapterInstance.SelectCommand.Parameters.AddWithValue("@whereConditional", whereConditional)

        ' This suppression runs on every call, before the preload check, so additional charges
        ' stay hidden whenever the caller passes False, even on the first run.
        If Not displayAdditionalCharges Then
            crystalReportInstance.ReportDefinition.Sections.Item("DetailSection1").SectionFormat.EnableSuppress = True
            crystalReportInstance.ReportDefinition.Sections.Item("DetailSection2").SectionFormat.EnableSuppress = True
            crystalReportInstance.ReportDefinition.Sections.Item("DetailSection3").SectionFormat.EnableSuppress = True
        End If


        Call verifyConnection()

        mySqlDataAdapterInstance.Fill(dataSetInstance)

        '>>---FOR EACH DATE-LIKE CELL IN RESULT SET, HARD-PARSE VALUE INTO SHORTDATETIMESTRING
        If dataSetInstance.Tables(0).DefaultView.Table.Rows.Count > 0 Then
            ' Each date-valued cell in those three columns is replaced with its short date string;
            ' cells IsDate rejects, such as Null, keep their values.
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
        ' On the first run, while the flag is not yet 1, none of the layout work below happens, so
        ' the report appears with its default positions and text.
        If crystalReportsPreloaded = 1 Then
            'for accounts payable and accounts receivable move the Invoice Date/Invoice Number etc off the header and into the Detail sction beside the documentnumber and dateinvoiced fields
            If typeOfInvoice.ToLower = "accounts receivable" Or typeOfInvoice.ToLower = "accounts payable" Then
                crystalReportInstance.ReportHeaderSection1.ReportObjects.Item("forname").Top = 0
                crystalReportInstance.ReportHeaderSection1.ReportObjects.Item("foraddress1").Top = 0
                crystalReportInstance.ReportHeaderSection1.ReportObjects.Item("forcitystatezip").Top = 0
                crystalReportInstance.ReportHeaderSection1.Height = 1428

                crystalReportInstance.ReportHeaderSection1.ReportObjects.Item("forname").ObjectFormat.EnableSuppress = True
                crystalReportInstance.ReportHeaderSection1.ReportObjects.Item("foraddress1").ObjectFormat.EnableSuppress = True
                crystalReportInstance.ReportHeaderSection1.ReportObjects.Item("forcitystatezip").ObjectFormat.EnableSuppress = True
                'this will move the relavant information per case
                'and is a MAJOR aesthetic enhancement
                crystalReportInstance.Section3.ReportObjects.Item("courtcasenumbertext").ObjectFormat.EnableSuppress = True
                crystalReportInstance.Section3.ReportObjects.Item("plaintiffText").ObjectFormat.EnableSuppress = True
                crystalReportInstance.Section3.ReportObjects.Item("defendentText").ObjectFormat.EnableSuppress = True
                crystalReportInstance.Section3.ReportObjects.Item("personServedText").ObjectFormat.EnableSuppress = True
                crystalReportInstance.Section3.ReportObjects.Item("processentrycourtcasenumber1").ObjectFormat.EnableSuppress = True
                crystalReportInstance.Section3.ReportObjects.Item("processentryinreaname1").ObjectFormat.EnableSuppress = True
                crystalReportInstance.Section3.ReportObjects.Item("processentryinrebname1").ObjectFormat.EnableSuppress = True
                crystalReportInstance.Section3.ReportObjects.Item("returnentrypersonserved1").ObjectFormat.EnableSuppress = True

                crystalReportInstance.Section3.ReportObjects.Item("processentryinrebname1").Top = 0
                crystalReportInstance.Section3.ReportObjects.Item("returnentrypersonserved1").Top = 0
                crystalReportInstance.Section3.Height = 480
            Else
                ' For the other types, processentryinrebname1 is placed at 480 and
                ' returnentrypersonserved1 at 720, 240 apart, within a section 960 high.
                crystalReportInstance.Section3.ReportObjects.Item("processentryinrebname1").Top = 480
                crystalReportInstance.Section3.ReportObjects.Item("returnentrypersonserved1").Top = 720
                crystalReportInstance.Section3.Height = 960

                'hide the client name/document number in the detail section
                crystalReportInstance.Section3.ReportObjects.Item("clientdocumenttext").ObjectFormat.EnableSuppress = True
                crystalReportInstance.Section3.ReportObjects.Item("documentnumber1").ObjectFormat.EnableSuppress = True
                crystalReportInstance.Section3.ReportObjects.Item("clientnametext").ObjectFormat.EnableSuppress = True
                crystalReportInstance.Section3.ReportObjects.Item("processentryclientname1").ObjectFormat.EnableSuppress = True

            End If
            ' A single invoice hides the per-row invoice number and date, keeping the header's
            ' invoice number. Every other type hides the header's invoice number instead.
            If typeOfInvoice.ToLower = "invoice" Then
                crystalReportInstance.Section2.ReportObjects.Item("invoicenumberdateinvoicedlabel1").ObjectFormat.EnableSuppress = True
                crystalReportInstance.Section2.ReportObjects.Item("invoicenumberdateinvoicedlabel2").ObjectFormat.EnableSuppress = True
                crystalReportInstance.Section3.ReportObjects.Item("invoicenumber1").ObjectFormat.EnableSuppress = True
                crystalReportInstance.Section3.ReportObjects.Item("processEntryDateInvoiced1").ObjectFormat.EnableSuppress = True
            Else    'not one of the special invoice types, remove the invoice number from the header and instead forward it to the invoice number label in the section
                'invoice number is the only part of crystalreport that includes data from a single 'record' 
                'this removes the invoice number label and textbox for the aggregate invoice
                crystalReportInstance.ReportHeaderSection1.ReportObjects.Item("invoiceNumberLabel").ObjectFormat.EnableSuppress = True
                crystalReportInstance.ReportHeaderSection1.ReportObjects.Item("invoiceNumber").ObjectFormat.EnableSuppress = True
            End If
            'print the type of invoice we are producing
            tempTextReportObject = crystalReportInstance.ReportHeaderSection1.ReportObjects.Item("typeofinvoice")
            tempTextReportObject.Text = typeOfInvoice
            ' currentDocumentNumber fills the Section2 invoice number for every type, even where
            ' the header invoice number is hidden.
            tempTextReportObject = crystalReportInstance.Section2.ReportObjects.Item("invoicenumber")
            tempTextReportObject.Text = currentDocumentNumber
            tempTextReportObject = crystalReportInstance.Section2.ReportObjects.Item("aliasname")
            tempTextReportObject.Text = global_aliasname
            tempTextReportObject = crystalReportInstance.Section2.ReportObjects.Item("fein")
            tempTextReportObject.Text = global_aliasfein
            tempTextReportObject = crystalReportInstance.Section2.ReportObjects.Item("serverstreet1")
            tempTextReportObject.Text = global_aliasstreet1
            tempTextReportObject = crystalReportInstance.Section2.ReportObjects.Item("servercitystatezip")
            tempTextReportObject.Text = global_aliascity + ", " + global_aliasstate + " " + global_aliaszip
            tempTextReportObject = crystalReportInstance.Section2.ReportObjects.Item("serverphonenumber")
            tempTextReportObject.Text = global_aliasphone
            tempTextReportObject = crystalReportInstance.Section2.ReportObjects.Item("serverfaxnumber")
            tempTextReportObject.Text = global_aliasfax
            'print information on "FOR:" client name
            tempTextReportObject = crystalReportInstance.Section2.ReportObjects.Item("forname")
            tempTextReportObject.Text = global_clientname
            tempTextReportObject = crystalReportInstance.Section2.ReportObjects.Item("foraddress1")
            tempTextReportObject.Text = global_clientstreet1
            tempTextReportObject = crystalReportInstance.Section2.ReportObjects.Item("forcitystatezip")
            ' For example, Austin, TX and 78701 give "Austin, TX 78701".
            tempTextReportObject.Text = global_clientcity + ", " + global_clientstate + " " + global_clientzip
        Else
            ' This marks the first run done; unlike the payable form, it does not clear the main
            ' form's busy state.
            crystalReportsPreloaded = 1
        End If

        ' Binding uses the new instance on both branches, so the viewer drops the previous run's
        ' report.
        crystalReportInstance.SetDataSource(dataSetInstance.Tables(0))

        CrystalReportViewer1.ReportSource = crystalReportInstance

    End Sub


End Class
