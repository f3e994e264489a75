''' <summary>
''' Drives the main entry window returned by LogIn through raised Leave and KeyPress events and
''' button clicks, then checks the records table, config.ini and the window's labels and fields.
''' Every test begins with ResetDatabase and seeds rows through Insert before calling LogIn, so the
''' window loads the seeded data. A second LogIn call stands for closing and reopening the window.
''' Find builds a search window whose results later assertions read, and the last test calls
''' writeToFile and readFromFile directly against config.ini.
''' </summary>
Public Class EntryScreenTests

    ''' <summary>
    ''' Seeds count paired rows: client n, and record n whose case number is CASE-n and whose client
    ''' is Client n. With count 3 that gives documents 1 to 3 holding CASE-1 to CASE-3.
    ''' </summary>
    Private Sub AddRecords(ByVal count As Integer)
        For number = 1 To count
            Insert("clients", "clientname", "Client " & number)
            Insert("records", "documentnumber", CStr(number), "processentrycourtcasenumber", "CASE-" & number, "processentryclientname", "Client " & number)
        Next
    End Sub

    <Fact>
    Public Sub FieldIsSavedOnLeavingItAsANewRecordThenAnUpdate()
        ResetDatabase()
        Dim main = LogIn()
        ' With no records the tab container starts disabled; saving the first field must create
        ' document 1 and enable it.
        Assert.False(main.tabcontainer1.Enabled)

        main.textbox_returnEntryComments.Text = "first"
        Raise(main.textbox_returnEntryComments, "OnLeave", EventArgs.Empty)
        Assert.Equal("first", Scalar("SELECT returnentrycomments FROM records WHERE documentnumber=1"))
        Assert.True(main.tabcontainer1.Enabled)

        ' A second leave on the same field must update document 1 rather than insert, which the
        ' row count of 1 confirms.
        main.textbox_returnEntryComments.Text = "second"
        Raise(main.textbox_returnEntryComments, "OnLeave", EventArgs.Empty)
        Assert.Equal("second", Scalar("SELECT returnentrycomments FROM records WHERE documentnumber=1"))
        Assert.Equal("1", Scalar("SELECT COUNT(*) FROM records"))

        ' A value containing a comma and a space must be stored exactly as typed.
        main.textbox_returnEntryComments.Text = "Smith, John"
        Raise(main.textbox_returnEntryComments, "OnLeave", EventArgs.Empty)
        Assert.Equal("Smith, John", Scalar("SELECT returnentrycomments FROM records WHERE documentnumber=1"))
    End Sub

    <Fact>
    Public Sub EntryFieldsRefuseEqualsAndParentheses()
        ResetDatabase()
        AddRecords(1)
        Dim main = LogIn()

        ' Looping over the string yields each of the three characters, and every keypress must
        ' come back marked Handled.
        For Each refused In "=()"
            Dim press As New KeyPressEventArgs(refused)
            Raise(main.textbox_processEntryCourtCaseNumber, "OnKeyPress", press)
            Assert.True(press.Handled)
        Next
        ' An ordinary letter, sent to a different control, the court-name combo box, must pass
        ' through unhandled.
        Dim allowed As New KeyPressEventArgs("a"c)
        Raise(main.combobox_processEntryCourtName, "OnKeyPress", allowed)
        Assert.False(allowed.Handled)
    End Sub

    <Fact>
    Public Sub EmptiedChargeIsSavedAsZero()
        ResetDatabase()
        Insert("records", "documentnumber", "1", "processentryprioritycharge", "15")
        Dim main = LogIn()
        Assert.Equal("15", main.textbox_processEntryPriorityCharge.Text)

        ' Clearing the field and leaving it must store 0, not an empty value.
        main.textbox_processEntryPriorityCharge.Text = ""
        Raise(main.textbox_processEntryPriorityCharge, "OnLeave", EventArgs.Empty)

        Assert.Equal("0", Scalar("SELECT processentryprioritycharge FROM records WHERE documentnumber=1"))
    End Sub

    <Fact>
    Public Sub RecordWithoutClientOrServerShowsThemEmptyAndLeavingKeepsItsClientEmpty()
        ResetDatabase()
        Insert("clients", "clientname", "Baker Law")
        Insert("clients", "clientname", "Baker")
        Insert("servers", "servername", "Sam Server")
        ' Record 2 has no client or server, while the client list holds both Baker Law and Baker,
        ' a prefix of it.
        Insert("records", "documentnumber", "1", "processentryclientname", "Baker Law", "returnentryservername", "Sam Server")
        Insert("records", "documentnumber", "2", "processentrycourtcasenumber", "CASE-2")
        Dim main = LogIn()
        Assert.Equal("Baker Law", main.combobox_processEntryClientName.Text)
        Assert.Equal("Sam Server", main.combobox_returnEntryServerName.Text)

        ' Moving to record 2 must not carry record 1's client or server names into the combo
        ' boxes.
        main.buttonNextRecord.PerformClick()
        Assert.Equal("", main.combobox_processEntryClientName.Text)
        Assert.Equal("", main.combobox_returnEntryServerName.Text)
        ' Leaving the empty client box must save an empty client while both client names stay in
        ' the list.
        Raise(main.combobox_processEntryClientName, "OnLeave", EventArgs.Empty)

        Assert.Equal("", Scalar("SELECT processentryclientname FROM records WHERE documentnumber=2"))
        Assert.Contains("Baker Law", main.combobox_processEntryClientName.Items.Cast(Of Object).Select(Function(item) item.ToString))
        Assert.Contains("Baker", main.combobox_processEntryClientName.Items.Cast(Of Object).Select(Function(item) item.ToString))
    End Sub

    <Fact>
    Public Sub NewComboValueIsKeptInConfigAndOfferedAfterAReload()
        ResetDatabase()
        AddRecords(1)
        Dim main = LogIn()

        main.combobox_processEntryCourtName.Text = "Circuit Court"
        Raise(main.combobox_processEntryCourtName, "OnLeave", EventArgs.Empty)
        main.combobox_processEntryCourtName.Text = "District Court"
        Raise(main.combobox_processEntryCourtName, "OnLeave", EventArgs.Empty)

        ' Both names are kept under the control's name in config.ini, in entry order and joined by
        ' ChrW(&H7F); the fresh LogIn must then offer both.
        Assert.Equal("Circuit Court" & ChrW(&H7F) & "District Court", readFromFile("config.ini", "=", "combobox_processEntryCourtName"))
        main = LogIn()
        Assert.Contains("Circuit Court", main.combobox_processEntryCourtName.Items.Cast(Of Object).Select(Function(item) item.ToString))
        Assert.Contains("District Court", main.combobox_processEntryCourtName.Items.Cast(Of Object).Select(Function(item) item.ToString))
    End Sub

    <Fact>
    Public Sub LastRecordIsReturnedToAfterTheWindowIsClosedAndOpenedAgain()
        ResetDatabase()
        AddRecords(3)
        Dim main = LogIn()
        ' Two clicks move from record 1 to record 3, so the fresh LogIn must reopen on 3 rather
        ' than 1.
        main.buttonNextRecord.PerformClick()
        main.buttonNextRecord.PerformClick()

        main = LogIn()

        Assert.Equal("3", main.label_currentrecord.Text)
        Assert.Equal("CASE-3", main.textbox_processEntryCourtCaseNumber.Text)
    End Sub

    <Fact>
    Public Sub MissingRecordOneOpensTheLowestNumber()
        ResetDatabase()
        ' No document 1 exists, so startup must fall back to the lowest number present, 2.
        Insert("records", "documentnumber", "2", "processentrycourtcasenumber", "CASE-2")
        Insert("records", "documentnumber", "3", "processentrycourtcasenumber", "CASE-3")

        Dim main = LogIn()

        Assert.Equal("2", main.label_currentrecord.Text)
        Assert.Equal("CASE-2", main.textbox_processEntryCourtCaseNumber.Text)
    End Sub

    <Fact>
    Public Sub AddRecordStartsTheNextDocumentEmpty()
        ResetDatabase()
        AddRecords(1)
        Dim main = LogIn()

        ' With one record, adding must show document 2, raise the total to 2 and leave a stored
        ' row with an empty case number.
        main.buttonAddNewRecord.PerformClick()

        Assert.Equal("2", main.label_currentrecord.Text)
        Assert.Equal("2", main.label_totaldocuments.Text)
        Assert.Equal("", main.textbox_processEntryCourtCaseNumber.Text)
        Assert.Equal("", Scalar("SELECT processentrycourtcasenumber FROM records WHERE documentnumber=2"))
    End Sub

    <Fact>
    Public Sub DuplicateRecordCopiesTheFieldsIntoTheNextDocument()
        ResetDatabase()
        AddRecords(1)
        Dim main = LogIn()

        ' Duplicating document 1 must produce document 2 carrying CASE-1 and Client 1.
        main.buttonDuplicateRecord.PerformClick()

        Assert.Equal("2", main.label_currentrecord.Text)
        Assert.Equal("CASE-1", Scalar("SELECT processentrycourtcasenumber FROM records WHERE documentnumber=2"))
        Assert.Equal("Client 1", Scalar("SELECT processentryclientname FROM records WHERE documentnumber=2"))
    End Sub

    <Fact>
    Public Sub NextAndPreviousRecordMoveThroughTheDocuments()
        ResetDatabase()
        AddRecords(2)
        Dim main = LogIn()

        main.buttonNextRecord.PerformClick()
        Assert.Equal("2", main.label_currentrecord.Text)
        Assert.Equal("CASE-2", main.textbox_processEntryCourtCaseNumber.Text)

        main.buttonPreviousRecord.PerformClick()
        Assert.Equal("1", main.label_currentrecord.Text)
        Assert.Equal("CASE-1", main.textbox_processEntryCourtCaseNumber.Text)
    End Sub

    ''' <summary>
    ''' Opens a search window, sets the search text and the column to search, clicks Find and
    ''' returns the window still open so callers can read ListViewResults and close it.
    ''' </summary>
    Private Function Find(ByVal searchFor As String, ByVal searchIn As String) As frm_find
        Dim finder As New frm_find
        finder.Show()
        finder.ComboBox_searchfor.Text = searchFor
        finder.combobox_searchin.SelectedItem = searchIn
        finder.button_findRecord.PerformClick()
        Return finder
    End Function

    <Fact>
    Public Sub FindByNumberByAFieldAndByStarThenEnterOpensTheRecord()
        ResetDatabase()
        AddRecords(3)
        Dim main = LogIn()

        ' A search by number lists the document numbers in the second column, SubItems(1).
        Dim byNumber = Find("2", "DocumentNumber")
        Assert.Equal({"2"}, byNumber.ListViewResults.Items.Cast(Of ListViewItem).Select(Function(item) item.SubItems(1).Text))
        ' No row is selected here, so Enter must leave the search window open.
        Raise(byNumber.ListViewResults, "OnKeyUp", New KeyEventArgs(Keys.Enter))
        Assert.False(byNumber.IsDisposed)
        byNumber.Close()

        ' A field search matches the fragment "ient 3" inside Client 3, and the first column shows
        ' the matched field.
        Dim byField = Find("ient 3", "ClientName")
        Assert.Equal({"Client 3"}, byField.ListViewResults.Items.Cast(Of ListViewItem).Select(Function(item) item.Text))
        ' With the row selected, Enter must close the window and move the main window to document
        ' 3.
        byField.ListViewResults.Items(0).Selected = True
        Raise(byField.ListViewResults, "OnKeyUp", New KeyEventArgs(Keys.Enter))
        Assert.True(byField.IsDisposed)
        Assert.Equal("3", main.label_currentrecord.Text)
        Assert.Equal("CASE-3", main.textbox_processEntryCourtCaseNumber.Text)

        ' A star matches every document, listed in ascending order 1, 2, 3.
        Dim all = Find("*", "DocumentNumber")
        Assert.Equal({"1", "2", "3"}, all.ListViewResults.Items.Cast(Of ListViewItem).Select(Function(item) item.SubItems(1).Text))
        all.Close()
    End Sub

    <Fact>
    Public Sub WriteToFileKeepsEveryKeyOverRepeatedWrites()
        ResetDatabase()
        ' Each round rewrites the same three keys, which must replace their lines rather than
        ' append. The file therefore ends with four lines: these three keys plus the database key
        ' already present before the loop. Round 3 leaves lastRecord at 30 (3 × 10) and Alias 3.
        For round = 1 To 3
            writeToFile("config.ini", "lastRecord", "=", CStr(round * 10), True)
            writeToFile("config.ini", "server", "=", "127.0.0.1", True)
            writeToFile("config.ini", "lastaliasname", "=", "Alias " & round, True)
        Next

        Assert.Equal("127.0.0.1", readFromFile("config.ini", "=", "server"))
        Assert.Equal(TestDatabaseName, readFromFile("config.ini", "=", "database"))
        Assert.Equal("30", readFromFile("config.ini", "=", "lastRecord"))
        Assert.Equal("Alias 3", readFromFile("config.ini", "=", "lastaliasname"))
        Assert.Equal(4, IO.File.ReadAllLines("config.ini").Length)

        ' A key written in another case replaces its line; a blank line is passed over.
        writeToFile("config.ini", "LASTRECORD", "=", "40", True)
        ' Prepends an empty line to the file, so the next write must pass over it and still find
        ' lastaliasname.
        IO.File.WriteAllText("config.ini", vbCrLf & IO.File.ReadAllText("config.ini"))
        writeToFile("config.ini", "lastaliasname", "=", "Alias 4", True)
        Assert.Equal("40", readFromFile("config.ini", "=", "lastRecord"))
        Assert.Equal("Alias 4", readFromFile("config.ini", "=", "lastaliasname"))
        ' The database line must survive both writes unchanged.
        Assert.Equal(TestDatabaseName, readFromFile("config.ini", "=", "database"))
    End Sub

End Class
