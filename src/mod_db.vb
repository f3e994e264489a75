Imports MySql.Data
Imports MySql.Data.MySqlClient
Module mod_db
    Dim mySqlError As String
    Public Function getNumberOfRecords() As String
        ' selectQuery leaves its reader open in mySqlDataReaderInstance, so the single COUNT(*)
        ' row is read and the reader closed before returning, freeing the shared connection for
        ' the next command.
        selectQuery("COUNT(*)", "records")
        mySqlDataReaderInstance.Read()

        Dim numRecs As String
        numRecs = CStr(mySqlDataReaderInstance.Item(0))
        closeDataReader()

        Return numRecs

    End Function
    Public Function isConnected(ByRef _mySqlConnectionInstance As MySqlConnection) As Boolean
        ' Returns True after reopening a connection that was not open or failed a ping, and False
        ' if that reopen throws; otherwise it returns a fresh ping. Both pings go to the
        ' module-level mySqlConnectionInstance while Open goes to the argument, and the caller
        ' shown here passes that same field.
        If _mySqlConnectionInstance.State <> ConnectionState.Open OrElse (Not mySqlConnectionInstance.Ping()) Then
            Try
                _mySqlConnectionInstance.Open()
                Return True
            Catch ex As Exception

            End Try
            Return False
        End If
        If mySqlConnectionInstance.Ping Then
            Return True
        Else
            Return False
        End If
    End Function
    Public Function connecttoserver(loginInProgress As Boolean, silently As Boolean) As Boolean
        Dim updateNotifyCount As Integer
        Try

            ' The existing connection is kept when isConnected can use or reopen it; otherwise a
            ' new one is opened and stored only after Open succeeds, so a failed Open leaves the
            ' old field untouched.
            If mySqlConnectionInstance Is Nothing OrElse Not isConnected(mySqlConnectionInstance) Then
                Dim mySqlConnectorInstance As New MySqlConnection()
                mySqlConnectorInstance.ConnectionString = "Server=" & webServerIP & ";Port=" & webServerPort & ";Database='" & databaseName & "';Uid=" & master_username & ";Pwd=" & master_password & ";"
                mySqlConnectorInstance.Open()
                mySqlConnectionInstance = mySqlConnectorInstance
            End If


            ' Each successful call stores a new command bound to the current connection, and every
            ' query helper below runs through mySqlCommandInstance.
            mySqlCommandInstance = mySqlConnectionInstance.CreateCommand

            Return True
        Catch ex As Exception
            Dim connectionError As String
            connectionError = ex.Message
            ' The message is chosen by exception text: Access denied is a substring test, the
            ' others are exact matches checked in order, and anything unmatched gets the generic
            ' Error# 6. With silently set, no box is shown and only False is returned.
            If ex.Message.Contains("Access denied ") Then
                If Not silently Then
                    MsgBox("The system is unable to log you in. Please verify your username and password and try again." & Environment.NewLine & " ----- " & Environment.NewLine & "If you continue to experience this difficulty, give us a call at (555) 010-0199.", MsgBoxStyle.Exclamation, "Error# 2:" & connectionError)
                End If
            ElseIf ex.Message = "Writing to the stream failed." And updateNotifyCount = 0 Then
                updateNotifyCount = 1
                If Not silently Then

                    MsgBox(connectionError & Environment.NewLine & " ----- " & Environment.NewLine & "If you continue to experience this difficulty, give us a call at (555) 010-0199.", MsgBoxStyle.Exclamation, "Error# 3 : " & connectionError)

                End If
            ElseIf connectionError = "Unable to connect to any of the specified MySQL hosts" Then
                If Not silently Then

                    MsgBox(connectionError & Environment.NewLine & " ----- " & Environment.NewLine & "If you continue to experience this difficulty, give us a call at (555) 010-0199.", MsgBoxStyle.Exclamation, "Error# 4 : " & connectionError)

                End If
            ElseIf connectionError = "Connection unexpectedly terminated." Then
                If Not silently Then

                    MsgBox("Unable to establish a connection to the server. Please verify that you are not logged into another session." & Environment.NewLine & " ----- " & Environment.NewLine & "If you continue to experience this difficulty, give us a call at (555) 010-0199.", MsgBoxStyle.Exclamation, "Error# 5 : " & connectionError)

                End If
            Else
                If Not silently Then

                    MsgBox("A connection error has occurred. Please verify your internet connection to ensure against possible data loss." & Environment.NewLine & " ----- " & Environment.NewLine & "If you continue to experience this difficulty, give us a call at (555) 010-0199.", MsgBoxStyle.Exclamation, "Error# 6 : " & connectionError)

                End If
            End If

        End Try
        Return False
    End Function
    Public Function deleteQuery(tableName As String, Optional ByVal where As String = "", Optional ByVal retried As Boolean = False) As Boolean
        verifyConnection()
        Try
            ' An empty where becomes WHERE TRUE, so deleteQuery("t") deletes every row of t.
            ' ExecuteReader leaves a reader in mySqlDataReaderInstance that must be closed before
            ' the next command.
            mySqlCommandInstance.CommandText = "DELETE FROM " & tableName & " WHERE " & IIf(where = String.Empty, "TRUE", where)

            mySqlDataReaderInstance = mySqlCommandInstance.ExecuteReader()
            Return True
        Catch ex As Exception
            ' Each helper retries once on any exception, passing retried = True, and a second
            ' failure returns False without detail.
            If retried Then Return False
            Return deleteQuery(tableName, where, True)
        End Try
    End Function
    Public Function selectQuery(selection As String, tableName As String, Optional where As String = "", Optional ByVal limit As String = "", Optional ByVal retried As Boolean = False) As Boolean
        verifyConnection()
        Try
            ' Selection COUNT(*), table records, an empty where and limit 5 give SELECT COUNT(*)
            ' FROM records WHERE TRUE LIMIT 5.
            mySqlCommandInstance.CommandText = "SELECT " & selection & " FROM " & tableName & " WHERE " & IIf(where = String.Empty, "TRUE", where) & IIf(limit = String.Empty, "", " LIMIT " & limit)
            mySqlDataReaderInstance = mySqlCommandInstance.ExecuteReader()
            Return True
        Catch ex As Exception
            If retried Then Return False
            Return selectQuery(selection, tableName, where, limit, True)

        End Try
    End Function
    Public Function insertQuery(tableName As String, variables() As String, values() As String, Optional ByVal retried As Boolean = False) As Boolean
        Dim insertvalues As String = String.Empty
        For i = 0 To values.Length - 1 Step 1
            ' Each value is quoted and escaped, while column names are joined as given. Columns a
            ' and b with values x and O'Neil give INSERT INTO t (a,b) VALUES ('x','O\'Neil').
            insertvalues = insertvalues & "'" & makeSQLSafe(values(i)) & "',"
        Next
        ' This drops the trailing comma; an empty values array makes Substring throw
        ' ArgumentOutOfRangeException here, outside the Try, before any SQL runs.
        insertvalues = insertvalues.Substring(0, insertvalues.Length - 1)
        verifyConnection()
        Try
            mySqlCommandInstance.CommandText = "INSERT INTO " & tableName & " (" & String.Join(",", variables) & ") VALUES (" & insertvalues & ")"
            mySqlCommandInstance.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            If retried Then Return False
            Return insertQuery(tableName, variables, values, True)
        End Try
    End Function
    Public Function updateQuery(tableName As String, variables() As String, values() As String, Optional where As String = "", Optional ByVal retried As Boolean = False) As Boolean
        Dim setvalues As String = String.Empty
        For i = 0 To variables.Length - 1 Step 1
            ' Pairs are taken by index over variables, so values must be at least as long. Column
            ' a, value 1 and where id=3 give UPDATE t SET a = '1' WHERE id=3, and an empty where
            ' updates every row.
            setvalues = setvalues & variables(i) & " = '" & makeSQLSafe(values(i)) & "',"
        Next
        setvalues = setvalues.Substring(0, setvalues.Length - 1)
        verifyConnection()
        Try
            mySqlCommandInstance.CommandText = "UPDATE " & tableName & " SET " & setvalues & " WHERE " & IIf(where = String.Empty, "TRUE", where)

            mySqlCommandInstance.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            If retried Then Return False
            Return updateQuery(tableName, variables, values, where, True)
        End Try
    End Function
    Public Function rawQuery(sqlStatement As String, Optional ByVal retried As Boolean = False) As Boolean
        verifyConnection()
        Try
            ' The statement runs exactly as given, with no escaping.
            mySqlCommandInstance.CommandText = sqlStatement
            mySqlCommandInstance.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            If retried Then Return False
            Return rawQuery(sqlStatement, True)
        End Try
    End Function
    Public Sub closeDataReader()
        Try
            ' Close errors are swallowed, and the field keeps its reference to the closed reader.
            If Not (mySqlDataReaderInstance Is Nothing) Then mySqlDataReaderInstance.Close()
        Catch ex As Exception

        End Try
    End Sub
    Public Sub verifyConnection()
        Try
            mySqlConnectionInstance.Ping()
            ' A failed ping reopens the connection. On the open-DataReader error, the reader is
            ' closed and the check repeats; any other error is swallowed, and the caller's command
            ' then fails and retries.
            If Not mySqlConnectionInstance.Ping() Then
                mySqlConnectionInstance.Open()
            End If
        Catch ex As Exception
            If ex.Message = "There is already an open DataReader associated with this Connection which must be closed first." Then
                closeDataReader()
                verifyConnection()
            End If
        End Try
    End Sub
    Public Sub createSubUser(ByVal user As String, ByVal pass As String, ByVal permissions As String)
        ' The account name is master_username, a dot and user. If the first matching mysql.user
        ' row equals that name after trimming and lowercasing, the account exists and nothing is
        ' granted.
        selectQuery("User", "mysql.user", "User='" & master_username & "." & makeSQLSafe(user) & "'")
        If mySqlDataReaderInstance.HasRows Then
            mySqlDataReaderInstance.Read()
            If mySqlDataReaderInstance.Item(0).ToString().Trim.ToLower = (master_username & "." & user).Trim.ToLower Then
                closeDataReader()
                Exit Sub
            End If
        End If
        closeDataReader()
        ' permissions and databaseName are inserted as given, and only the user and password pass
        ' through makeSQLSafe.
        rawQuery("GRANT " & permissions & " ON " & databaseName & ".* TO '" & master_username & "." & makeSQLSafe(user) & "' IDENTIFIED BY '" & makeSQLSafe(pass) & "'")
        closeDataReader()
        Exit Sub
    End Sub
    Public Sub deleteSubUser(ByVal user As String)
        verifyConnection()
        ' The account name is sent as a bound parameter rather than through makeSQLSafe, and IF
        ' EXISTS makes a missing account a no-op.
        MySqlHelper.ExecuteNonQuery(mySqlConnectionInstance, "DROP USER IF EXISTS @login", New MySqlParameter("@login", master_username & "." & user))
        closeDataReader()
    End Sub
    Public Function makeSQLSafe(ByVal inStr As String)
        ' Backslashes are doubled before quotes are escaped, because the reverse order would
        ' double the backslash added to each quote. O'Neil becomes O\'Neil and a\b becomes a\\b;
        ' with no declared type, the return is Object.
        Return inStr.Replace("\", "\\").Replace("'", "\'")
    End Function
End Module
