<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The tests' database (made by src/setup-database.sh ss_test) and the log-in that opens the
''' program's main window on it. config.ini lives in a folder of the tests' own.
''' </summary>
Module TestDatabase
    Public Const TestDatabaseName As String = "ss_test"
    Public Const MasterUsername As String = "office"
    Public Const MasterPassword As String = "office"
    Private connection As MySqlConnection

    Public Function Connect(ByVal username As String, ByVal password As String) As MySqlConnection
        Dim opened As New MySqlConnection("Server=127.0.0.1;Database=" & TestDatabaseName & ";Uid=" & username & ";Pwd=" & password & ";Pooling=false")
        opened.Open()
        Return opened
    End Function

    Public Function Query(ByVal sql As String, ParamArray values() As Object) As MySqlCommand
        If connection Is Nothing Then connection = Connect(MasterUsername, MasterPassword)
        Dim command As New MySqlCommand(sql, connection)
        For i = 0 To values.Length - 1
            command.Parameters.AddWithValue("@" & i, values(i))
        Next
        Return command
    End Function

    Public Function Scalar(ByVal sql As String, ParamArray values() As Object) As String
        Return CStr(Query(sql, values).ExecuteScalar())
    End Function

    Public Sub CloseMainWindow()
        If frm_mainInstance IsNot Nothing AndAlso Not frm_mainInstance.IsDisposed Then frm_mainInstance.Close()
    End Sub

    ''' <summary>
    ''' Closes the main window, which saves its state, then empties the tables and starts config.ini
    ''' anew with the server and the database.
    ''' </summary>
    Public Sub ResetDatabase()
        CloseMainWindow()
        Query("DELETE FROM records; DELETE FROM clients; DELETE FROM servers; DELETE FROM aliases").ExecuteNonQuery()
        Environment.CurrentDirectory = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "ss.Tests")).FullName
        IO.File.WriteAllText("config.ini", "server=127.0.0.1" & vbCrLf & "database=" & TestDatabaseName)
    End Sub

    ''' <summary>Adds a row from column and value pairs, such as Insert("records", "documentnumber", "1").</summary>
    Public Sub Insert(ByVal table As String, ParamArray columnsAndValues() As String)
        Dim columns = Enumerable.Range(0, columnsAndValues.Length \ 2).Select(Function(i) columnsAndValues(2 * i))
        Dim values = Enumerable.Range(0, columnsAndValues.Length \ 2).Select(Function(i) CObj(columnsAndValues(2 * i + 1)))
        Query("INSERT INTO " & table & " (" & String.Join(",", columns) & ") VALUES (" & String.Join(",", columns.Select(Function(c, i) "@" & i)) & ")", values.ToArray()).ExecuteNonQuery()
    End Sub

    ''' <summary>Closes the main window, if open, and logs in through frm_Login with the master login.</summary>
    Public Function LogIn(Optional ByVal password As String = MasterPassword) As frm_main
        CloseMainWindow()
        Dim loginForm As New frm_Login
        loginForm.Show()
        loginForm.textbox_username.Text = MasterUsername
        loginForm.textbox_password.Text = password
        loginForm.button_login.PerformClick()
        loginForm.Close()
        Return frm_mainInstance
    End Function

    ''' <summary>Raises a control's event as Windows Forms does, through its On... method.</summary>
    Public Sub Raise(ByVal target As Control, ByVal onEvent As String, ByVal args As EventArgs)
        GetType(Control).GetMethod(onEvent, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, New Object() {args})
    End Sub
End Module
