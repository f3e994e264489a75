' Holds the program's shared state as public module fields: single instances of its forms, MySQL
' login and server settings, one connection, reader and command object, and string fields for the
' current server, client and alias records. Because a Module's members are shared, every form
' reads and writes the same copies, so a value set in one place is seen everywhere. Two small
' structures keep a mode string for the user setup and reporting screens, turning whatever text is
' passed in into one of a fixed set of labels.
Imports MySql.Data.MySqlClient
Module mod_Globals
    ' global forms
    Public frm_loginInstance As frm_Login
    Public frm_mainInstance As frm_main
    Public debugInstance As frm_debug
    Public frm_findInstance As frm_find
    Public frm_pleaseWaitInstance As frm_pleaseWait
    ' server general properties
    Public master_username As String
    Public master_password As String
    Public webServerIP As String
    ''' <summary>
    ''' 3306 is the standard MySQL port; as a Const it is fixed at compile time rather than set at
    ''' runtime like the other server settings.
    ''' </summary>
    Public Const webServerPort As Integer = 3306
    Public databaseName As String
    ' set the sql connection object
    Public mySqlConnectionInstance As MySqlConnection
    Public mySqlDataReaderInstance As MySqlDataReader
    ' recordsaffected after an insert, update or delete operation
    Public recordsAffected As Integer
    Public thread As Threading.Thread

    ' set to true to see sql incoming and outgoing queries
    Public debugging As Boolean = False

    Public currentDocumentNumber As String
    Public outstandingDocuments As Long
    ' used during searches and query actions
    Public busy As Boolean

    ' company info
    Public global_servername As String = String.Empty
    Public global_servercompany As String = String.Empty
    Public global_serverfein As String = String.Empty
    Public global_serverusername As String = String.Empty
    Public global_serverpassword As String = String.Empty
    Public global_serverstreet1 As String = String.Empty
    Public global_servercity As String = String.Empty
    Public global_serverstate As String = String.Empty
    Public global_serverzip As String = String.Empty
    Public global_serverphone As String = String.Empty
    Public global_servercellphone As String = String.Empty
    Public global_serverfax As String = String.Empty
    Public global_serveremail As String = String.Empty
    Public global_servercountiesserved As String = String.Empty

    ' global client info
    Public global_clientname As String = String.Empty
    Public global_clientfein As String = String.Empty
    Public global_clientstreet1 As String = String.Empty
    Public global_clientcity As String = String.Empty
    Public global_clientstate As String = String.Empty
    Public global_clientzip As String = String.Empty
    Public global_clientphone As String = String.Empty
    Public global_clientcellphone As String = String.Empty
    Public global_clientfax As String = String.Empty
    Public global_clientemail As String = String.Empty
    Public global_clientwebsite As String = String.Empty
    Public global_clientusername As String = String.Empty
    Public global_clientpassword As String = String.Empty

    ' global alias info
    Public global_aliasname As String = String.Empty
    Public global_aliasfein As String = String.Empty
    Public global_aliasstreet1 As String = String.Empty
    Public global_aliascity As String = String.Empty
    Public global_aliasstate As String = String.Empty
    Public global_aliaszip As String = String.Empty
    Public global_aliasphone As String = String.Empty
    Public global_aliasfax As String = String.Empty

    ' BOD AND EOD TIMES
    Public bodTime As String = "12:00:01 AM"
    Public eodTime As String = "11:59:59 PM"

    ' set mysql connection object
    Public mySqlCommandInstance As MySqlCommand = New MySqlCommand
    ' set the lock for databaase connection
    Public mySqlLockObject As New Object

    Public null As DBNull
    Public fso As Object

    Public firstRecord As Boolean
    ' setup users mode structure for toggleing of modes
    Public Structure frm_setupUsersMode
        Const clientmode As String = "Clients"
        Const servermode As String = "Servers"
        Const aliasmode As String = "Aliases"
        Private mode As String

        Public Sub setMode(ByVal _mode As String)
            ' Text matching none of the three cases leaves the current mode unchanged.
            Select Case _mode.ToLower
                Case "clients"
                    mode = clientmode
                Case "servers"
                    mode = servermode
                Case "aliases"
                    mode = aliasmode
            End Select
        End Sub

        Public Function getMode() As String
            ' Calls ToLower on mode, so setMode must first have stored a value; until then mode is
            ' Nothing.
            Select Case mode.ToLower
                Case "clients"
                    Return clientmode
                Case "servers"
                    Return servermode
                Case "aliases"
                    Return aliasmode
            End Select
            Return String.Empty
        End Function
    End Structure
    ' reporting main page will be stateful
    Public Structure frm_reportingMode
        Const pendingPapersReport As String = "Pending Papers"
        Const financialReport As String = "Financial Reports"
        Const preformattedReport As String = "Pre-Formatted Reports"
        Private mode As String
        Public Sub setMode(ByVal _mode As String)
            ' This is a case-sensitive exact match: only "Financial Reports" selects the financial
            ' mode, while "financial reports" or any other text gives "Pre-Formatted Reports".
            If _mode = financialReport Then
                mode = financialReport
            Else
                mode = preformattedReport
            End If
        End Sub

        Public Function getMode() As String
            ' An unset mode (Nothing) does not equal the financial label, so before any setMode
            ' call this returns "Pre-Formatted Reports".
            If mode = financialReport Then
                Return financialReport
            Else
                Return preformattedReport
            End If
        End Function
    End Structure


End Module
