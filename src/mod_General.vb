Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Threading
Module mod_General
    ''' <summary>
    ''' Shared streams that writeToFile and readFromFile assign, use and set back to Nothing, so
    ''' those file calls must not overlap.
    ''' </summary>
    Public fs As System.IO.FileStream
    Public sr As System.IO.StreamReader
    Public sw As System.IO.StreamWriter
    Public preloadCrystalReportsThread As Thread
    ''' <summary>
    ''' Starts at -1, and preloadCrystalReports sets it to 0 when the preload throws.
    ''' </summary>
    Public crystalReportsPreloaded As Integer = -1
    Public Sub preloadCrystalReports()
        Try
            busy = True
            ' The lock is held for the whole throwaway "~preload" report run, so code that takes
            ' the same lock waits until the report form is closed and disposed.
            System.Threading.Monitor.Enter(mySqlLockObject)

            Dim frm_preloadreport As New frm_crystalreportscontainer_accountsreceivable()
            frm_preloadreport.runReport("~preload", "", False)
            frm_preloadreport.Close()
            frm_preloadreport.Dispose()
            Monitor.Exit(mySqlLockObject)

            ' This runs after the lock is released, so if the delete throws, the handler finds the
            ' lock not held and only records the failure.
            IO.File.Delete(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\" & currentDocumentNumber & ".doc")
        Catch ex As Exception
            ' Monitor.IsEntered is true only while this thread still holds the lock, that is when
            ' the failure came before the Exit call, so the lock is released exactly once.
            If Monitor.IsEntered(mySqlLockObject) Then Monitor.Exit(mySqlLockObject)
            crystalReportsPreloaded = 0
        End Try
    End Sub
    Public Function generateMD5hash(ByVal SourceText As String) As String
        ' UnicodeEncoding produces UTF-16 little-endian bytes, so the hash differs from one taken
        ' over the UTF-8 bytes of the same text; the 16-byte digest comes back as a 24-character
        ' Base64 string ending in ==.
        Dim Ue As New System.Text.UnicodeEncoding()
        Dim ByteSourceText As Byte() = Ue.GetBytes(SourceText)
        Dim Md5 As New System.Security.Cryptography.MD5CryptoServiceProvider()
        Dim ByteHash As Byte() = Md5.ComputeHash(ByteSourceText)
        Return Convert.ToBase64String(ByteHash)
    End Function
    ''' <summary>
    ''' setUnBusy reverses the cursor, the enabled state and the busy flag but never closes
    ''' frm_pleaseWaitInstance.
    ''' </summary>
    Public Sub setBusy(ByVal frm As Form, ByVal disableForm As Boolean, ByVal showPleaseWait As Boolean)
        busy = True
        frm.Cursor = Cursors.WaitCursor
        If disableForm Then
            frm.Enabled = False
        End If
        If showPleaseWait Then
            frm_pleaseWaitInstance = New frm_pleaseWait
            frm_pleaseWaitInstance.Show()
        End If
    End Sub
    Public Sub setUnBusy(ByVal frm As Form)
        ' A Nothing form is allowed, and then only the busy flag is cleared.
        If Not (frm Is Nothing) AndAlso Not (frm.Enabled) Then
            frm.Enabled = True
        End If
        If Not (frm Is Nothing) Then frm.Cursor = Cursors.Arrow
        busy = False
    End Sub
    ''' <summary>
    ''' A match exits the loop, so the prompt appears only when the last item also differs: with
    ''' items A and B and value C, i=0 mismatches, then i=1 mismatches and is last, so the prompt
    ''' shows. An empty list runs no iteration and never prompts, and matching is case-sensitive.
    ''' </summary>
    Public Sub checkList(ByVal stringvalue As String, ByRef comboboxreference As ComboBox)
        For i = 0 To comboboxreference.Items.Count() - 1 Step 1
            If Not comboboxreference.Items(i).ToString() = stringvalue Then
                If i = comboboxreference.Items.Count() - 1 Then
                    If MsgBox("The value that you entered for this field is not contained in the list. Click on [Ok] to add this value to the list or [Cancel] to change the value.", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
                        comboboxreference.Items.Add(stringvalue)
                        comboboxreference.Text = stringvalue
                    Else
                        comboboxreference.Text = ""
                        comboboxreference.Focus()
                    End If
                End If
            Else
                Exit For
            End If
        Next
    End Sub
    ''' <summary>
    ''' The search is depth-first and case-insensitive, comparing each child before searching its
    ''' own children, so the first match in Controls order wins; the parent itself is never
    ''' compared, and Nothing means no match.
    ''' </summary>
    Public Function findControl(controlName As String, parentControl As Control) As Control
        For Each ctl As Control In parentControl.Controls
            If ctl.Name.ToLower = controlName.ToLower Then
                Return ctl
            Else
                Dim subChildCtl = findControl(controlName, ctl)
                If subChildCtl IsNot Nothing Then
                    Return subChildCtl
                End If
            End If
        Next
        Return Nothing
    End Function
    Public Sub saveState()
        ' The relative path resolves against the current working directory, and True makes
        ' writeToFile drop any earlier line with the same key before appending.
        writeToFile("config.ini", "lastRecord", "=", currentDocumentNumber, True)
        writeToFile("config.ini", "lastaliasname", "=", global_aliasname, True)
    End Sub
    Public Function isDate(str As String) As Boolean
        Try
            ' CDate follows the current culture, so the same text can pass on one machine and fail
            ' on another; any conversion exception yields False.
            Dim tmpDate As Date = CDate(str)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Function stripNonDesired(ByVal str As String) As String
        ' Removes tab, the other control characters except LF and CR, DEL and every character from
        ' 0x80 to 0xFF such as é; characters above 0xFF pass through.
        Return Regex.Replace(str, "[\x00-\x09\x0B-\x0C\x0E-\x1F\x7F-\xFF]", "")
    End Function
    Public Sub ShellandWait(ProcessPath As String)
        Try
            ' The calling thread blocks until the started process exits, and any start or wait
            ' error is swallowed, so a bad path simply returns.
            Dim p As New Process
            p.StartInfo.FileName = ProcessPath
            p.StartInfo.WindowStyle = ProcessWindowStyle.Normal
            p.Start()
            p.WaitForExit()
            p.Close()
        Catch ex As Exception

        End Try
    End Sub
End Module
