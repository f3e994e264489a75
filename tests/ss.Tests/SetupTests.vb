''' <summary>
''' Exercises frm_setupUsers in its Aliases, Clients and Servers modes. Each test seeds the matching
''' table, logs in, and sets the global name field that picks which row the form edits. Saving is
''' driven by buttonSaveClose. The results are then checked in the table, in the globals and in
''' MySQL accounts. Those accounts are named MasterUsername, a dot, then the typed username, and are
''' checked by querying mysql.user or by connecting with Connect.
''' </summary>
Public Class SetupTests

    ''' <summary>
    ''' The mode is set before Show, so the form opens already in that mode.
    ''' </summary>
    Private Function OpenSetup(ByVal mode As String) As frm_setupUsers
        Dim setup As New frm_setupUsers With {.mode = mode}
        setup.Show()
        Return setup
    End Function

    ''' <summary>A login name of the username box's four characters, new to each run.</summary>
    Private Function NewUsername(ByVal first As Char) As String
        ' One given character plus three hex digits from a new GUID, four characters in all, so
        ' logins left by earlier runs do not clash.
        Return first & Guid.NewGuid().ToString("N").Substring(0, 3)
    End Function

    Private Function LoginExists(ByVal username As String) As Boolean
        ' Counts rows in mysql.user under the full account name, MasterUsername, a dot, then the
        ' username; "1" means the account exists.
        Return Scalar("SELECT COUNT(*) FROM mysql.user WHERE User=@0", MasterUsername & "." & username) = "1"
    End Function

    <Theory>
    <InlineData("Aliases", "aliases", "alias")>
    <InlineData("Clients", "clients", "client")>
    <InlineData("Servers", "servers", "server")>
    Public Sub SaveAndCloseWritesTheModesColumnsAndTheGlobalsFollow(ByVal mode As String, ByVal table As String, ByVal singular As String)
        ResetDatabase()
        Insert(table, singular & "name", "First")
        Insert(table, singular & "name", "Chosen")
        LogIn()
        ' The global's name depends on the theory's table, so it is set by reflection to point the
        ' form at the Chosen row.
        GetType(mod_Globals).GetField("global_" & singular & "name").SetValue(Nothing, "Chosen")

        Dim setup = OpenSetup(mode)
        setup.cityTextbox.Text = "Springfield"
        setup.zipTextbox.Text = "12345"
        setup.buttonSaveClose.PerformClick()

        ' Save and close must dispose the window, write city and zip only to Chosen, leave First
        ' blank and copy the city into the matching global.
        Assert.True(setup.IsDisposed)
        Assert.Equal("Springfield", Scalar("SELECT " & singular & "city FROM " & table & " WHERE " & singular & "name='Chosen'"))
        Assert.Equal("12345", Scalar("SELECT " & singular & "zip FROM " & table & " WHERE " & singular & "name='Chosen'"))
        Assert.Equal("", Scalar("SELECT " & singular & "city FROM " & table & " WHERE " & singular & "name='First'"))
        Assert.Equal("Springfield", GetType(mod_Globals).GetField("global_" & singular & "city").GetValue(Nothing))
    End Sub

    <Fact>
    Public Sub FormOpensOnTheGlobalsNameOrOnTheFirstRow()
        ResetDatabase()
        Insert("clients", "clientname", "Acme", "clientcity", "Springfield")
        Insert("clients", "clientname", "Bolt", "clientcity", "Shelbyville")
        LogIn()

        ' With the global set to Bolt the form must open on Bolt's row; with it empty the form
        ' must open on the first row, Acme.
        global_clientname = "Bolt"
        Dim onGlobal = OpenSetup("Clients")
        Assert.Equal("Bolt", onGlobal.nameComboBox.Text)
        Assert.Equal("Shelbyville", onGlobal.cityTextbox.Text)
        onGlobal.Close()

        global_clientname = ""
        Dim onFirst = OpenSetup("Clients")
        Assert.Equal("Acme", onFirst.nameComboBox.Text)
        Assert.Equal("Springfield", onFirst.cityTextbox.Text)
        onFirst.Close()
    End Sub

    <Fact>
    Public Sub ClientLoginMayOnlyReadAndServerLoginMayAlsoWrite()
        ResetDatabase()
        Insert("clients", "clientname", "Acme")
        Insert("servers", "servername", "Sam")
        LogIn()
        Dim clientUsername = NewUsername("c"c), serverUsername = NewUsername("s"c)

        global_clientname = "Acme"
        Dim clientSetup = OpenSetup("Clients")
        clientSetup.usernameTextbox.Text = clientUsername
        clientSetup.passwordTextbox.Text = "clientpw"
        clientSetup.buttonSaveClose.PerformClick()
        global_servername = "Sam"
        Dim serverSetup = OpenSetup("Servers")
        serverSetup.usernameTextbox.Text = serverUsername
        serverSetup.passwordTextbox.Text = "serverpw"
        serverSetup.buttonSaveClose.PerformClick()

        Using client = Connect(MasterUsername & "." & clientUsername, "clientpw")
            ' The client account reads one row from clients but must fail to insert a record.
            Assert.Equal(1L, New MySqlCommand("SELECT COUNT(*) FROM clients", client).ExecuteScalar())
            Assert.Throws(Of MySqlException)(Sub() Call New MySqlCommand("INSERT INTO records (documentnumber) VALUES (1)", client).ExecuteNonQuery())
        End Using
        Using server = Connect(MasterUsername & "." & serverUsername, "serverpw")
            ' The server account's insert must affect exactly one row.
            Assert.Equal(1, New MySqlCommand("INSERT INTO records (documentnumber) VALUES (1)", server).ExecuteNonQuery())
        End Using
    End Sub

    <Theory>
    <InlineData("Aliases")>
    <InlineData("Clients")>
    <InlineData("Servers")>
    Public Sub PlaceholderOfAnEmptyTableLoadsNothingAndTheListStaysUsable(ByVal mode As String)
        ResetDatabase()
        LogIn()
        Dim setup = OpenSetup(mode)

        ' On an empty table item 0 is only a placeholder; selecting it must keep its text and
        ' leave the list enabled.
        setup.nameComboBox.SelectedIndex = 0

        Assert.Equal(setup.nameComboBox.Items(0), setup.nameComboBox.Text)
        Assert.True(setup.nameComboBox.Enabled)
        setup.Close()
    End Sub

    <Fact>
    Public Sub EmptiedUsernameRemovesTheLoginAndBlanksThePassword()
        ResetDatabase()
        Dim username = NewUsername("c"c)
        Insert("clients", "clientname", "Acme")
        LogIn()
        global_clientname = "Acme"
        Dim first = OpenSetup("Clients")
        first.usernameTextbox.Text = username
        first.passwordTextbox.Text = "clientpw"
        first.buttonSaveClose.PerformClick()
        Assert.True(LoginExists(username))

        Dim second = OpenSetup("Clients")
        ' Blanking the username on a later save must drop the account, refuse the old password and
        ' empty the stored password column.
        second.usernameTextbox.Text = ""
        second.buttonSaveClose.PerformClick()

        Assert.False(LoginExists(username))
        Assert.Throws(Of MySqlException)(Function() Connect(MasterUsername & "." & username, "clientpw"))
        Assert.Equal("", Scalar("SELECT password FROM clients WHERE clientname='Acme'"))
    End Sub

    <Fact>
    Public Sub ChangedUsernameRenamesTheLoginWithItsRightsAndChangedPasswordIsApplied()
        ResetDatabase()
        Dim firstUsername = NewUsername("s"c), secondUsername = NewUsername("s"c)
        Insert("servers", "servername", "Sam")
        LogIn()
        global_servername = "Sam"
        Dim first = OpenSetup("Servers")
        first.usernameTextbox.Text = firstUsername
        first.passwordTextbox.Text = "serverpw"
        first.buttonSaveClose.PerformClick()

        Dim second = OpenSetup("Servers")
        ' Only the username is typed on this save, yet the renamed account must keep serverpw and
        ' its insert right, and the servers row must hold the new name.
        second.usernameTextbox.Text = secondUsername
        second.buttonSaveClose.PerformClick()

        Assert.True(second.IsDisposed)
        Assert.True(LoginExists(secondUsername))
        Assert.False(LoginExists(firstUsername))
        Assert.Equal(secondUsername, Scalar("SELECT username FROM servers WHERE servername='Sam'"))
        Using server = Connect(MasterUsername & "." & secondUsername, "serverpw")
            Assert.Equal(1, New MySqlCommand("INSERT INTO records (documentnumber) VALUES (1)", server).ExecuteNonQuery())
        End Using

        Dim third = OpenSetup("Servers")
        ' Only the password is typed on this save; the new password must connect and the old one
        ' must be refused.
        third.passwordTextbox.Text = "newpw"
        third.buttonSaveClose.PerformClick()

        Connect(MasterUsername & "." & secondUsername, "newpw").Close()
        Assert.Throws(Of MySqlException)(Function() Connect(MasterUsername & "." & secondUsername, "serverpw"))
    End Sub

End Class
