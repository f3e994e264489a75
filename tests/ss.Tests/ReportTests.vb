Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Windows.Forms

Public Class ReportTests

    ''' <summary>
    ''' Opens frm_reporting in a mode, chooses a report and opens it, then returns the report window
    ''' that the program shows and closes it.
    ''' </summary>
    Private Function OpenReport(Of T As Form)(ByVal mode As String, ByVal report As String, ByVal displayAdditionalCharges As Boolean) As CrystalReportViewer
        ' The mode goes onto the form before Show, so it is already set when the window first
        ' appears.
        Dim reporting As New frm_reporting With {.mode = mode}
        reporting.Show()
        reporting.combobox_reportType.SelectedItem = report
        reporting.checkbox_displayAdditionalCharges.Checked = displayAdditionalCharges
        reporting.button_runReport.PerformClick()

        ' Last() picks the most recently opened window of type T; its caption must equal the
        ' report name.
        Dim window = Application.OpenForms.OfType(Of T)().Last()
        Assert.Equal(report, window.Text)
        ' Single() requires exactly one viewer on the window. The viewer is returned after its
        ' window closes, and callers read Text and ReportSource from it then.
        Dim viewer = window.Controls.OfType(Of CrystalReportViewer)().Single()
        window.Close()
        Return viewer
    End Function

    ''' <summary>
    ''' Every charged record gets the same served date, 1/2/2009; charge and paid are passed as text
    ''' amounts.
    ''' </summary>
    Private Sub AddChargedRecord(ByVal number As String, ByVal client As String, ByVal caseNumber As String, ByVal charge As String, ByVal paid As String)
        Insert("records", "documentnumber", number, "processentryclientname", client, "processentrycourtcasenumber", caseNumber,
               "processentryclientcharge", charge, "processentrypaymentreceived", paid, "returnentrydateserved", "1/2/2009")
    End Sub

    <Fact>
    Public Sub InvoiceHoldsOnlyItsOwnDocumentUnderTheAliasAndClient()
        ResetDatabase()
        ' Appending lastaliasname to config.ini names the alias the invoice must show, and its
        ' city row is seeded next.
        IO.File.AppendAllText("config.ini", vbCrLf & "lastaliasname=Alias Co")
        Insert("aliases", "aliasname", "Alias Co", "aliascity", "Springfield")
        Insert("clients", "clientname", "Acme")
        ' Two documents belong to the same client. The invoice opened from record 1 must show
        ' CASE-A but not CASE-B.
        AddChargedRecord("1", "Acme", "CASE-A", "100", "0")
        AddChargedRecord("2", "Acme", "CASE-B", "100", "0")
        LogIn()

        Dim viewer = OpenReport(Of frm_crystalreportscontainer_accountsreceivable)("Pre-Formatted Reports", "Invoice", True)

        Assert.Contains("Alias Co", viewer.Text)
        ' The city must appear followed by a comma and a space.
        Assert.Contains("Springfield, ", viewer.Text)
        Assert.Contains("Acme", viewer.Text)
        Assert.Contains("CASE-A", viewer.Text)
        Assert.DoesNotContain("CASE-B", viewer.Text)
        ' With the charges box checked, the first detail section must stay visible.
        Assert.False(CType(viewer.ReportSource, ReportDocument).ReportDefinition.Sections("DetailSection1").SectionFormat.EnableSuppress)
    End Sub

    <Fact>
    Public Sub AggregateInvoiceHoldsTheClientsUnpaidDocumentsOnly()
        ResetDatabase()
        Insert("clients", "clientname", "Acme")
        ' Of Acme's records only document 1 is unpaid (40 of 100 paid); document 2 is paid in full
        ' and document 3 belongs to another client.
        AddChargedRecord("1", "Acme", "CASE-UNPAID", "100", "40")
        AddChargedRecord("2", "Acme", "CASE-PAID", "100", "100")
        AddChargedRecord("3", "Other", "CASE-OTHER", "100", "0")
        LogIn()

        Dim viewer = OpenReport(Of frm_crystalreportscontainer_accountsreceivable)("Pre-Formatted Reports", "Aggregate Invoice", True)

        Assert.Contains("CASE-UNPAID", viewer.Text)
        Assert.DoesNotContain("CASE-PAID", viewer.Text)
        Assert.DoesNotContain("CASE-OTHER", viewer.Text)
    End Sub

    <Fact>
    Public Sub AccountsReceivableHoldsUnderpaidRecordsAndSuppressesChargesWhenTheBoxIsOff()
        ResetDatabase()
        ' 85 charged with 60 paid leaves 25 owed, so only record 1 is receivable; record 2 is paid
        ' 85 of 85.
        AddChargedRecord("1", "Acme", "CASE-UNDERPAID", "85", "60")
        AddChargedRecord("2", "Other", "CASE-PAID", "85", "85")
        LogIn()

        Dim viewer = OpenReport(Of frm_crystalreportscontainer_accountsreceivable)("Financial Reports", "Accounts Receivable", False)

        Assert.Contains("CASE-UNDERPAID", viewer.Text)
        Assert.DoesNotContain("CASE-PAID", viewer.Text)
        Dim sections = CType(viewer.ReportSource, ReportDocument).ReportDefinition.Sections
        ' With the charges box unchecked, all three detail sections must be suppressed.
        Assert.All({"DetailSection1", "DetailSection2", "DetailSection3"}, Sub(name) Assert.True(sections(name).SectionFormat.EnableSuppress))
    End Sub

    <Fact>
    Public Sub AccountsPayableHoldsRecordsWhoseServerFeeIsAboveThePay()
        ResetDatabase()
        ' A fee above the pay counts as owed. Here 40 > 25 is owed; 25 = 25 below is settled.
        Insert("records", "documentnumber", "1", "processentrycourtcasenumber", "CASE-OWED", "returnentryserverfee", "40", "returnentryserverpay", "25")
        Insert("records", "documentnumber", "2", "processentrycourtcasenumber", "CASE-SETTLED", "returnentryserverfee", "25", "returnentryserverpay", "25")
        ' As text "100" sorts before "25", so this row appears only under a numeric comparison.
        Insert("records", "documentnumber", "3", "processentrycourtcasenumber", "CASE-HUNDRED", "returnentryserverfee", "100", "returnentryserverpay", "25")
        ' As text "40" sorts after "300", so only a numeric comparison keeps this overpaid row
        ' out.
        Insert("records", "documentnumber", "4", "processentrycourtcasenumber", "CASE-OVERPAID", "returnentryserverfee", "40", "returnentryserverpay", "300")
        LogIn()

        Dim viewer = OpenReport(Of frm_crystalreportscontainer_accountspayable)("Financial Reports", "Accounts Payable", True)

        Assert.Contains("CASE-OWED", viewer.Text)
        Assert.DoesNotContain("CASE-SETTLED", viewer.Text)
        ' Compared as numbers, not as text.
        Assert.Contains("CASE-HUNDRED", viewer.Text)
        Assert.DoesNotContain("CASE-OVERPAID", viewer.Text)
    End Sub

    <Fact>
    Public Sub PendingPapersHoldsUnservedRecordsWithShortenedDates()
        ResetDatabase()
        ' Record 1 has a court date with a time but no served date; record 2 has a served date.
        Insert("records", "documentnumber", "1", "processentrycourtcasenumber", "CASE-PENDING", "processentrycourtdate", "3/5/2008 2:10:00 PM")
        Insert("records", "documentnumber", "2", "processentrycourtcasenumber", "CASE-SERVED", "returnentrydateserved", "3/6/2008 9:00:00 AM")
        LogIn()

        Dim viewer = OpenReport(Of frm_crystalreportscontainer_pendingPapers)("Pending Papers", "Pending Papers", True)

        Assert.Contains("Pending Papers", viewer.Text)
        Assert.Contains("CASE-PENDING", viewer.Text)
        ' The court date must appear in short form followed by a space, and its time, 2:10, must
        ' not appear anywhere.
        Assert.Contains(CDate("3/5/2008 2:10:00 PM").ToShortDateString & " ", viewer.Text)
        Assert.DoesNotContain("2:10", viewer.Text)
        Assert.DoesNotContain("CASE-SERVED", viewer.Text)
    End Sub

End Class
