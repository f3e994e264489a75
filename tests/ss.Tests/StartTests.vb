''' <summary>
''' Checks startup and the module-level query and connection helpers. LogIn must open the main
''' window with its counters filled and set crystalReportsPreloaded. Each query helper must return
''' False on a failing statement. connecttoserver must fail and leave no connection when the master
''' password is wrong.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub LogInOpensTheMainWindowOnRecordOneWithItsCounters()
        ResetDatabase()
        Insert("records", "documentnumber", "1", "processentrycourtcasenumber", "CASE-1")
        Insert("records", "documentnumber", "2", "returnentrydateserved", "3/5/2008 9:00:00 AM")
        ' Starting the counter at -1 shows that LogIn itself sets it to 1.
        crystalReportsPreloaded = -1

        Dim main = LogIn()

        Assert.True(main.Visible)
        Assert.Equal("1", main.label_currentrecord.Text)
        Assert.Equal("CASE-1", main.textbox_processEntryCourtCaseNumber.Text)
        Assert.Equal("2", main.label_totaldocuments.Text)
        ' Only record 1 lacks a served date, and the outstanding count must be 1.
        Assert.Equal("1", main.Label_outstandingdocuments.Text)
        Assert.Equal(1, crystalReportsPreloaded)
        setUnBusy(Nothing)
        Assert.False(busy)
    End Sub

    <Fact>
    Public Sub StatementsThatFailForGoodReturnFalse()
        ResetDatabase()
        Insert("records", "documentnumber", "1")
        LogIn()

        Assert.False(selectQuery("*", "no_such_table"))
        Assert.False(deleteQuery("no_such_table"))
        ' Document 1 is already seeded, and inserting it again must return False.
        Assert.False(insertQuery("records", {"documentnumber"}, {"1"}))
        Assert.False(updateQuery("records", {"no_such_column"}, {"1"}))
        Assert.False(rawQuery("NO SUCH STATEMENT"))
        Assert.True(selectQuery("*", "records"))
        closeDataReader()
    End Sub

    <Fact>
    Public Sub WrongPasswordLogsNobodyIn()
        ResetDatabase()
        ' The connection settings are set by hand with a wrong master password, so connecttoserver
        ' must return False and leave the connection Nothing.
        mySqlConnectionInstance = Nothing
        webServerIP = "127.0.0.1"
        databaseName = TestDatabaseName
        master_username = MasterUsername
        master_password = "wrong"

        Assert.False(connecttoserver(True, True))
        Assert.Null(mySqlConnectionInstance)
        verifyConnection()
    End Sub

End Class
