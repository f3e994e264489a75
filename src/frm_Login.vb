Public Class frm_Login

    Private Sub button_login_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_login.Click
        webServerIP = readFromFile("config.ini", "=", "server")
        databaseName = readFromFile("config.ini", "=", "database")
        master_username = textbox_username.Text
        master_password = textbox_password.Text

        ' connecttoserver tells the user why a log-in failed.
        If connecttoserver(True, False) Then
            ' /debug repairs the stored dates through frm_debug before the main window opens.
            If My.Application.CommandLineArgs.Contains("/debug") Then
                debugInstance = New frm_debug
                debugInstance.Show()
            End If
            frm_mainInstance = New frm_main
            frm_mainInstance.Show()
        End If
    End Sub

End Class
