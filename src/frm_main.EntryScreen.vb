Partial Public Class frm_main
    Inherits System.Windows.Forms.Form

    ' INITIALIZE FORM
    Private Sub ssipss_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The next free slot in controlArray during the scan; when the scan ends it equals the
        ' number of input controls found.
        Dim arrayCount As Integer = 0

        ' improve user controls's smoothness
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        ' Double buffering, with all painting done in WM_PAINT, cuts flicker when the many group
        ' boxes repaint.
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        ' center the form
        Me.Location = New Point((Screen.PrimaryScreen.WorkingArea.Width / 2) - (Me.Width / 2), (Screen.PrimaryScreen.WorkingArea.Height / 2) - (Me.Height / 2))

        ' ReDim to maxControls - 1 gives 34 slots, indices 0 to 33; finding more controls than
        ' that throws inside the Try, which goes to the Catch.
        Const maxControls As Integer = 11 + 11 + 12

        ' reinitialize the "main controlArray" array
        ReDim controlArray(maxControls - 1)

        ' collect the input controls in the order they appear in the tab control
        Try
            Dim containerControl1 As System.Windows.Forms.Control
            Dim containerControl2 As System.Windows.Forms.Control
            Dim containerControl3 As System.Windows.Forms.Control
            ' Only three fixed levels are walked: a TabPage, a GroupBox placed directly on it,
            ' then that group box's own children. A control nested deeper or sitting directly on a
            ' tab page is never collected.
            For Each containerControl1 In TabControl1.Controls
                If TypeOf containerControl1 Is TabPage Then
                    For Each containerControl2 In containerControl1.Controls
                        If TypeOf containerControl2 Is GroupBox Then
                            For Each containerControl3 In containerControl2.Controls
                                ' Only these four input types are stored; updateEntryScreen
                                ' filters with the same types in the same walk, so both visit
                                ' controls in the same order.
                                If TypeOf containerControl3 Is ComboBox Or TypeOf containerControl3 Is TextBox Or TypeOf containerControl3 Is NumericUpDown Or TypeOf containerControl3 Is DateTimePicker Then
                                    controlArray(arrayCount) = containerControl3
                                    arrayCount += 1
                                End If
                            Next
                        End If
                    Next
                End If
            Next
        Catch ex As Exception
            ' Any failure in the scan stops in the debugger, and loading goes on with whatever
            ' slots were filled.
            Debugger.Break()
        End Try

        Dim controlToChange As Control
        Dim maxLength As Integer = 0
        Dim i As Integer
        For Each controlToChange In controlArray
            maxLength = 0
            ' One shared KeyPress handler serves every collected control and filters keys through
            ' processKeyPressFor.
            AddHandler controlToChange.KeyPress, AddressOf controlArray_KeyPress
            ' combobox
            If TypeOf controlToChange Is ComboBox Then

                ' Items are reloaded from config.ini before the width pass below, so the
                ' measurement sees the current list.
                reloadComboBox(controlToChange.Name)

            End If

            ' resize combobox contents if word exceeds boundary
            If TypeOf controlToChange Is ComboBox Then
                ' Finds the longest item text in characters; maxLength was reset to 0 for this
                ' control at the top of the loop.
                For i = 0 To CType(controlToChange, ComboBox).Items.Count - 1
                    If CType(controlToChange, ComboBox).Items(i).ToString.Length > maxLength Then
                        maxLength = CType(controlToChange, ComboBox).Items(i).ToString.Length
                    End If
                Next

                If maxLength > 0 Then
                    ' Estimates 5.5 pixels per character: a 40-character item asks for 220 pixels.
                    ' The drop-down only grows here and never drops below its designer width.
                    If maxLength * 5.5 > CType(controlToChange, ComboBox).DropDownWidth Then
                        CType(controlToChange, ComboBox).DropDownWidth = maxLength * 5.5
                        ' Caps the drop-down so it ends 30 pixels short of the form width: a
                        ' 749-wide form and a combo at left 400 give a cap of 319, so 220 stands.
                        If CType(controlToChange, ComboBox).DropDownWidth > Me.Width - controlToChange.Left - 30 Then
                            CType(controlToChange, ComboBox).DropDownWidth = Me.Width - controlToChange.Left - 30
                        End If
                    End If
                End If
            End If
        Next

        ' fill the clients and servers combobox
        loadClientsComboBox()
        ' Client and server names come from their database tables rather than config.ini, so they
        ' are filled here after the config-driven combos.
        loadServersComboBox()

        Dim lastRecord As String
        lastRecord = readFromFile("config.ini", "=", "lastRecord")
        ' Falls back to document 1 when config.ini has no lastRecord value or holds non-numeric
        ' text such as "abc".
        If IsNumeric(lastRecord) = False Or lastRecord = "" Then
            currentDocumentNumber = 1
        Else
            ' A numeric value below 1, such as 0 or -3, also falls back to 1; any other value is
            ' kept only if that document exists in the records table.
            currentDocumentNumber = lastRecord
            If currentDocumentNumber < 1 Then
                currentDocumentNumber = 1
            Else
                selectQuery("*", "records", "DocumentNumber='" & currentDocumentNumber & "'", "")
                ' Only row existence is checked; the reader is closed unread, because
                ' updateEntryScreen queries the record again.
                If Not mySqlDataReaderInstance.HasRows Then
                    currentDocumentNumber = 1
                End If
                mySqlDataReaderInstance.Close()
            End If
        End If

        ' show the selected document number
        updateEntryScreen()

        Text = Text & " - v" & Application.ProductVersion.Substring(0, Application.ProductVersion.LastIndexOf("."))

        ' pre-load crystal reports delivery package on startup if not present
        If crystalReportsPreloaded = True Then
            ' The preload runs on its own thread at above-normal priority while this method waits
            ' for the flag to change.
            preloadCrystalReportsThread = New System.Threading.Thread(AddressOf preloadCrystalReports)
            preloadCrystalReportsThread.Priority = System.Threading.ThreadPriority.AboveNormal
            preloadCrystalReportsThread.Start()

            Do Until crystalReportsPreloaded <> True
                ' Join returns after at most one second each pass; the loop decides only by
                ' crystalReportsPreloaded, not by whether the thread has finished.
                preloadCrystalReportsThread.Join(1000 * 1)
            Loop

            ' A False flag means the runtime could not be loaded: the busy state is cleared so the
            ' message box can be used, and End then stops the whole application whatever the user
            ' answers.
            If crystalReportsPreloaded = False Then

                Call setUnBusy(Me)

                ' Yes opens the download address through Process.Start; No skips that, and both
                ' lead to End.
                If MsgBox("It appears that your system does not have the Crystal Reports 2008 runtimes installed. You will not be able to use TALLARO Software until the Crystal Reports 2008 runtimes have installed successfully. TALLARO Software requires this technology to function optimally. If you would like to download the runtimes at this time, click on [Yes].", MsgBoxStyle.YesNo, "Download Crystal Reports 2008 Runtime?") = MsgBoxResult.Yes Then
                    System.Diagnostics.Process.Start("http://www.tallarosoftware.example/tallarosoftware/software/CRRedist2008_x86.msi")
                End If

                End
            End If
        End If

        ' The login form is closed only once loading has got this far; the End above exits before
        ' reaching it.
        frm_Login.Close()

    End Sub

    ' PROCESS THE KEYPRESS EVENT
    Public Function processKeyPressFor(ByVal ctrl As Control, ByVal keyChar As Char) As Char

        ' Returning Nothing marks a key as blocked. config.ini entries are read and written with
        ' "=" as the separator, and combo values typed here are stored there by saveNewComboItem.
        If keyChar = "=" Then
            Return Nothing
        End If
        If keyChar = ")" Then
            Return Nothing
        End If
        If keyChar = "(" Then
            Return Nothing
        End If

        ' Every other key, including control keys such as Backspace, passes through unchanged.
        Return keyChar

    End Function

    Private Sub controlArray_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        ' Nothing as a Char is Chr(0), so Handled becomes True for the three blocked keys and for
        ' a typed null character, and the control then does not insert it.
        e.Handled = (processKeyPressFor(sender, e.KeyChar) = Nothing)
    End Sub

    ' SAVE THE INPUT DATA
    Public Function saveControlData(ByVal controlName As String) As String
        ' Paired with setUnBusy at the end; no Return or Exit occurs between them.
        Call setBusy(Me, False, False)

        Dim insertingRecord As Boolean

        Dim c As ComboBox
        ' The control's text is replaced with its stripNonDesired form before the value is taken
        ' from the control of the same name in controlArray.
        Dim ctrlTochange As Control = findControl(controlName, Me)

        ctrlTochange.Text = stripNonDesired(ctrlTochange.Text)

        ' convert the control name into a database column name
        Dim fieldName As String
        ' The column name is the text after the first underscore: "textbox_processEntryCourtDate"
        ' gives "processEntryCourtDate", and a name without an underscore is used whole because
        ' IndexOf gives -1.
        fieldName = controlName.Substring(controlName.IndexOf("_") + 1)

        ' If no control in controlArray has this name, the value stays empty and an empty string
        ' is written to the column.
        Dim controlValue As String = ""

        ' loop through all the controls
        Dim q As Integer
        Dim containerControl3 As Control

        ' Names are compared without regard to case, and the search stops at the first match.
        For Each containerControl3 In controlArray
            If containerControl3.Name.ToLower = controlName.ToLower Then
                controlValue = containerControl3.Text
                ' only proceed to add a new combo item if this is a combo box control
                If TypeOf containerControl3 Is ComboBox Then
                    c = CType(containerControl3, ComboBox)
                    ' A case-insensitive match with any listed item jumps past the save and
                    ' reload, so "smith" is not added when "Smith" is listed.
                    For q = 0 To c.Items.Count - 1

                        ' if the selected word is in the list, we don't need to add anything; acknowledge this
                        If c.Items(q).ToString.ToLower = controlValue.ToLower Then
                            GoTo FOUND_WORD
                        End If
                        ' if we've looped through the entire combobox, the selected word obviously was never found
                        If q = c.Items.Count Then
                            Exit For
                        End If
                    Next
                    ' if we've gotten this far it means the user input word isn't in the combobox; add it
                    saveNewComboItem(controlName, controlValue)

                    ' reload the combo box
                    reloadComboBox(controlName)

' The found and added paths meet here; for a control that is not a combo, only controlValue was
' set.
FOUND_WORD:
                End If
                Exit For
            End If
        Next


        ' create the record if the user inputs data here, not yet had a chance to record an empty record
        selectQuery("*", "records", "DocumentNumber='" & currentDocumentNumber & "'", "")
        ' The insert-or-update choice needs the reader; when mySqlDataReaderInstance is Nothing,
        ' no write happens.
        If Not mySqlDataReaderInstance Is Nothing Then
            ' Text that IsDate accepts, such as "March 4, 2010", is rewritten with Date.ToString
            ' and stored in the current culture's general date-time format, midnight included.
            If isDate(controlValue) Then
                Dim newDate As Date = CDate(controlValue)
                controlValue = newDate.ToString
            End If
            ' No row yet for this document number means this is the first value entered for it, so
            ' the row is created with DocumentNumber and this one column.
            If mySqlDataReaderInstance.HasRows = False Then
                insertingRecord = True
            Else
                insertingRecord = False
            End If

            ' Closed before insertQuery or updateQuery run their own statements.
            closeDataReader()

            If insertingRecord = True Then
                insertQuery("records", New String() {"DocumentNumber", fieldName}, New String() {currentDocumentNumber, controlValue})
            Else
                ' Only the one column changes, keyed by DocumentNumber.
                updateQuery("records", New String() {fieldName}, New String() {controlValue}, "DocumentNumber='" & currentDocumentNumber & "'")
            End If

        End If

        ' This second close covers the path that skipped the block above.
        closeDataReader()

        ' if this is the first record, update the form
        If firstRecord = True Then
            ' firstRecord is set by updateEntryScreen when the current document had no row;
            ' refreshing now loads the row just created and turns the disabled controls back on.
            updateEntryScreen()
        End If

        ' update the record manifest
        Call updateRecordManifestLabels(True, insertingRecord)

        Call setUnBusy(Me)

        ' Returns the value as written, after any date rewrite; the Leave handlers do not use it.
        Return controlValue
    End Function

    ' NEW ENTRY SCREEN
    Public Sub updateEntryScreen()
        ' The busy state set here is cleared on every exit path below.
        Call setBusy(Me, False, False)

        selectQuery("*", "records", "documentnumber='" & currentDocumentNumber & "'", "")

        ' A missing current record has two outcomes, decided by the total count from
        ' getNumberOfRecords.
        If Not mySqlDataReaderInstance.HasRows Then
            closeDataReader()

            ' if there are more than one records, set to the first document, the lowest number
            If getNumberOfRecords() > 1 Then
                ' Logs the missing number with a timestamp to debug.txt before moving away from
                ' it.
                writeToFile("debug.txt", Date.Now, "    ", "Error. Record '" & currentDocumentNumber & "' missing or corrupt.", False)

                ' The lowest existing document number becomes current, and the method calls itself
                ' to load it; that call finds the row and takes the normal path.
                selectQuery("MIN(documentnumber)", "records")
                mySqlDataReaderInstance.Read()
                currentDocumentNumber = mySqlDataReaderInstance(0).ToString
                closeDataReader()
                updateEntryScreen()

                ' The recursive call has already cleared the busy state; this clears it again
                ' before returning.
                Call setUnBusy(Me)
                Exit Sub
            Else
                ' clear all the fields on the main form if there are no records in the database
                firstRecord = True
                ' With at most one record, the form resets to document 1, and firstRecord tells
                ' saveControlData that the next saved value creates the record and must refresh
                ' this screen.
                currentDocumentNumber = 1

                ' disable any unnecessary functionality
                combobox_processentryservetoindividual.Enabled = False
                tabcontainer1.Enabled = False
                buttonAddNewRecord.Enabled = False
                buttonFindRecord.Enabled = False
                returnentryserverpaygroupbox.Enabled = False

                Call setUnBusy(Me)
                Exit Sub
            End If
        Else
            firstRecord = False
        End If

        ' Holds the column name, taken from the part of the control name after its first
        ' underscore.
        Dim fieldName As String ' controlName with prefix truncated

        ' enable any disabled functionality
        combobox_processentryservetoindividual.Enabled = True
        tabcontainer1.Enabled = True
        buttonAddNewRecord.Enabled = True
        buttonFindRecord.Enabled = True
        returnentryserverpaygroupbox.Enabled = True

        ' read the current record
        mySqlDataReaderInstance.Read()

        ' Same three-level walk and same four input types as the scan in ssipss_Load, so the
        ' controls filled here are those held in controlArray.
        Dim containerControl1 As Control
        Dim containerControl2 As Control
        Dim containerControl3 As Control
        For Each containerControl1 In TabControl1.Controls
            If TypeOf containerControl1 Is TabPage Then
                For Each containerControl2 In containerControl1.Controls
                    If TypeOf containerControl2 Is GroupBox Then
                        For Each containerControl3 In containerControl2.Controls
                            If TypeOf containerControl3 Is ComboBox Or TypeOf containerControl3 Is TextBox Or TypeOf containerControl3 Is NumericUpDown Or TypeOf containerControl3 Is DateTimePicker Then
                                Try
                                    ' IndexOf gives 0 when the name starts with an underscore, and
                                    ' only then is the name used whole; with no underscore, -1 + 1
                                    ' = 0 also keeps the whole name.
                                    If containerControl3.Name.IndexOf("_") <> 0 Then
                                        fieldName = containerControl3.Name.Substring(containerControl3.Name.IndexOf("_") + 1)
                                    Else
                                        fieldName = containerControl3.Name
                                    End If
                                    If mySqlDataReaderInstance(fieldName).ToString.CompareTo(null) = 0 Then
                                        containerControl3.Text = ""
                                        GoTo CONTINUE_LOOP
                                    End If
                                    ' A column missing from the result makes the reader's indexer
                                    ' throw; the empty Catch skips that control and leaves its
                                    ' previous text.
                                    containerControl3.Text = mySqlDataReaderInstance(fieldName).ToString
                                Catch ex As Exception
                                End Try
                            End If
CONTINUE_LOOP:
                        Next
                    End If
                Next
            End If
        Next

        ' Closed before the three refreshes below, each of which runs its own query.
        closeDataReader()

        ' update each component box
        Call updateServerVariables()
        ' Client values follow the client name just loaded from the record; company values follow
        ' the alias last stored in config.ini, not the record.
        Call updateClientVariables(combobox_processEntryClientName.Text)
        Call updateCompanyVariables(readFromFile("config.ini", "=", "lastaliasname"))

        ' update the record manifest
        Call updateRecordManifestLabels(True, True)
        Call setUnBusy(Me)
    End Sub

    ' UPDATE THE CONFIG CLASS BASED ON THE CURRENT SERVERNAME
    Private Sub updateServerVariables()
        ' The name is escaped for quoting, but % and _ in it still act as LIKE wildcards; the
        ' first row read is used, and with no match the global_server values keep their previous
        ' contents.
        If selectQuery("*", "servers", "servername LIKE '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(combobox_returnEntryServerName.Text) & "'", "") Then
            If mySqlDataReaderInstance.HasRows Then
                mySqlDataReaderInstance.Read()
                global_servername = mySqlDataReaderInstance("servername")
                global_servercompany = mySqlDataReaderInstance("servercompany")
                global_serverfein = mySqlDataReaderInstance("serverfein")
                global_serverusername = mySqlDataReaderInstance("username")
                global_serverstreet1 = mySqlDataReaderInstance("serverstreet1")
                global_servercity = mySqlDataReaderInstance("servercity")
                global_serverstate = mySqlDataReaderInstance("serverstate")
                global_serverzip = mySqlDataReaderInstance("serverzip")
                global_serverphone = mySqlDataReaderInstance("serverphone")
                global_servercellphone = mySqlDataReaderInstance("servercellphone")
                global_serverfax = mySqlDataReaderInstance("serverfax")
                global_serveremail = mySqlDataReaderInstance("serveremail")
                global_servercountiesserved = mySqlDataReaderInstance("servercountiesserved")
            End If
        End If
        closeDataReader()
    End Sub

    ' UPDATE THE CLIENT VARIABLES
    Private Sub updateClientVariables(ByVal clientName As String)
        ' If(clientName, "") turns Nothing into an empty pattern; with no matching row, the
        ' global_client values stay as they were.
        If selectQuery("*", "clients", "clientname LIKE '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(If(clientName, "")) & "'", "") Then
            If mySqlDataReaderInstance.HasRows Then
                mySqlDataReaderInstance.Read()
                global_clientname = mySqlDataReaderInstance("clientname")
                global_clientfein = mySqlDataReaderInstance("clientfein")
                global_clientstreet1 = mySqlDataReaderInstance("clientstreet1")
                global_clientcity = mySqlDataReaderInstance("clientcity")
                global_clientstate = mySqlDataReaderInstance("clientstate")
                global_clientzip = mySqlDataReaderInstance("clientzip")
                global_clientphone = mySqlDataReaderInstance("clientphone")
                global_clientcellphone = mySqlDataReaderInstance("clientcellphone")
                global_clientfax = mySqlDataReaderInstance("clientfax")
                global_clientemail = mySqlDataReaderInstance("clientemail")
            End If
        End If
        closeDataReader()
    End Sub

    ' UPDATE THE CONFIG CLASS BASED ON THE CURRENT ALIASNAME
    Private Sub updateCompanyVariables(ByVal aliasName As String)
        ' Same pattern for aliases: the first matching row fills the global_alias values, and with
        ' no match they are left unchanged.
        If selectQuery("*", "aliases", "aliasname LIKE '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(If(aliasName, "")) & "'", "") Then
            If mySqlDataReaderInstance.HasRows Then
                mySqlDataReaderInstance.Read()
                global_aliasname = mySqlDataReaderInstance("aliasname")
                global_aliasfein = mySqlDataReaderInstance("aliasfein")
                global_aliasstreet1 = mySqlDataReaderInstance("aliasstreet1")
                global_aliascity = mySqlDataReaderInstance("aliascity")
                global_aliasstate = mySqlDataReaderInstance("aliasstate")
                global_aliaszip = mySqlDataReaderInstance("aliaszip")
                global_aliasphone = mySqlDataReaderInstance("aliasphone")
                global_aliasfax = mySqlDataReaderInstance("aliasfax")
            End If
        End If
        closeDataReader()
    End Sub

    ' CLEAR THE ENTIRE ENTRY SCREEN
    Private Sub clearEntryScreen()
        Dim i As Integer
        ' Blanks every collected control without saving; button_addNewRecord_Click saves
        ' afterwards through the court name's Leave handler.
        For i = 0 To controlArray.GetUpperBound(0)
            controlArray(i).Text = ""
        Next
    End Sub

    ' UPDATE THE RECORD MANIFEST LABELS
    Private Sub updateRecordManifestLabels(ByVal updateOutstandingRecords As Boolean, ByVal updateNumberOfRecords As Boolean)

        ' update number of outstanding records
        If updateOutstandingRecords Then
            ' Outstanding documents are those whose returnentrydateserved is an empty string; if
            ' the count query fails, the method returns before touching any label.
            If Not selectQuery("COUNT(documentnumber)", "records", "returnentrydateserved=''", "") Then
                Exit Sub
            End If
            mySqlDataReaderInstance.Read()
            ' When updateOutstandingRecords is False, this value is not refreshed, and the label
            ' below shows the count from the last time it was.
            outstandingDocuments = mySqlDataReaderInstance(0)

            closeDataReader()
        End If

        If updateNumberOfRecords Then
            ' update the outstanding number of records
            Label_outstandingdocuments.Text = outstandingDocuments

            ' update the total number of records
            Dim recordCount As Integer

            ' The total comes from getNumberOfRecords, the same count that record navigation and
            ' new document numbers rely on.
            recordCount = getNumberOfRecords()

            label_totaldocuments.Text = recordCount

            ' update the current record number
            label_currentrecord.Text = currentDocumentNumber
        End If

        ' The status strip follows the served-date text box whatever the two flags are.
        If textbox_returnEntryDateServed.Text <> "" Then
            Try
                frm_ssStatusStripDateCompletedToolStripStatusLabel.Text = "Date Completed: " & textbox_returnEntryDateServed.Text
                frm_ssStatusStripDateCompletedToolStripStatusLabel.ForeColor = Color.FromArgb(0, 64, 0)
            Catch ex As Exception
                ' An error while setting the label jumps to the clearing line in the Else branch.
                GoTo CLEAR_DATE_COMPLETED
            End Try
        Else
CLEAR_DATE_COMPLETED:
            frm_ssStatusStripDateCompletedToolStripStatusLabel.Text = ""
        End If

    End Sub

    ' CONVERT CONTROL NAME TO DATABASE NAME
    Public Function convertFromControlName(ByVal controlReference As String) As String
        ' Lowercasing the input makes every comparison case-insensitive, unlike
        ' convertToControlName, which matches its keys exactly.
        controlReference = controlReference.ToLower
        ' A fixed key with no control behind it, returned in title case.
        If controlReference.Equals("pending papers") Then
            Return "Pending Papers"
        ElseIf controlReference.Equals(frm_mainInstance.ComboBox_returnentrycapacity.Name.ToLower) Then
            Return "Capacity"
        ElseIf controlReference.Equals(frm_mainInstance.combobox_processentryclientcharge.Name.ToLower) Then
            Return "ClientCharge"
        ElseIf controlReference.Equals(frm_mainInstance.combobox_processEntryClientName.Name.ToLower) Then
            Return "ClientName"
        ElseIf controlReference.Equals(frm_mainInstance.textbox_returnEntryComments.Name.ToLower) Then
            Return "Comments"
        ElseIf controlReference.Equals(frm_mainInstance.textbox_processEntryCourtCaseNumber.Name.ToLower) Then
            Return "CourtCaseNumber"
        ElseIf controlReference.Equals(frm_mainInstance.textbox_processEntryCourtDate.Name.ToLower) Then
            Return "CourtDate"
        ElseIf controlReference.Equals(frm_mainInstance.combobox_processEntryCourtName.Name.ToLower) Then
            Return "CourtName"
        ElseIf controlReference.Equals(frm_mainInstance.textbox_processEntryCustomAdditionalService.Name.ToLower) Then
            Return "CustomAdditionalService"
        ElseIf controlReference.Equals(frm_mainInstance.textbox_processEntryCustomAdditionalServiceCharge.Name.ToLower) Then
            Return "CustomAdditionalServiceCharge"
        ElseIf controlReference.Equals(frm_mainInstance.textbox_processEntryDateInvoiced.Name.ToLower) Then
            Return "DateInvoiced"
        ElseIf controlReference.Equals(frm_mainInstance.textbox_processEntryDateReceived.Name.ToLower) Then
            Return "DateReceived"
        ElseIf controlReference.Equals(frm_mainInstance.textbox_returnEntryDateServed.Name.ToLower) Then
            Return "DateServed"
        ElseIf controlReference.Equals(frm_mainInstance.TextBox_returnentrydescription.Name.ToLower) Then
            Return "Description"
        ElseIf controlReference.Equals(frm_mainInstance.combobox_returnEntryDocument.Name.ToLower) Then
            Return "Document"
        ElseIf controlReference.Equals(frm_mainInstance.combobox_processEntryInReAname.Name.ToLower) Then
            Return "InReAname"
        ElseIf controlReference.Equals(frm_mainInstance.combobox_processEntryInReA.Name.ToLower) Then
            Return "InReA"
        ElseIf controlReference.Equals(frm_mainInstance.combobox_processEntryInReBname.Name.ToLower) Then
            Return "InReBname"
        ElseIf controlReference.Equals(frm_mainInstance.combobox_processEntryInReB.Name.ToLower) Then
            Return "InReB"
        ElseIf controlReference.Equals(frm_mainInstance.textbox_processEntryInstructions.Name.ToLower) Then
            Return "Instructions"
        ElseIf controlReference.Equals(frm_mainInstance.combobox_returnEntryLocationServed.Name.ToLower) Then
            Return "LocationServed"
        ElseIf controlReference.Equals(frm_mainInstance.textbox_processentrypaymentdate.Name.ToLower) Then
            Return "PaymentDate"
        ElseIf controlReference.Equals(frm_mainInstance.textbox_processentrypaymentreceived.Name.ToLower) Then
            Return "PaymentReceived"
        ElseIf controlReference.Equals(frm_mainInstance.combobox_returnEntryPersonServed.Name.ToLower) Then
            Return "PersonServed"
        ElseIf controlReference.Equals(frm_mainInstance.combobox_processEntryPriority.Name.ToLower) Then
            Return "Priority"
        ElseIf controlReference.Equals(frm_mainInstance.textbox_processEntryPriorityCharge.Name.ToLower) Then
            Return "PriorityCharge"
        ElseIf controlReference.Equals(frm_mainInstance.textbox_returnentryserverfee.Name.ToLower) Then
            Return "ServerFee"
        ElseIf controlReference.Equals(frm_mainInstance.combobox_returnEntryServerName.Name.ToLower) Then
            Return "ServerName"
        ElseIf controlReference.Equals(frm_mainInstance.textbox_returnentryserverpay.Name.ToLower) Then
            Return "ServerPay"
        ElseIf controlReference.Equals(frm_mainInstance.textbox_returnentryserverpaydate.Name.ToLower) Then
            Return "ServerPayDate"
        ElseIf controlReference.Equals(frm_mainInstance.combobox_processentryservetoindividual.Name.ToLower) Then
            Return "ServeToIndividual"
        ElseIf controlReference.Equals(frm_mainInstance.combobox_processEntryServeToLocation.Name.ToLower) Then
            Return "ServeToLocation"
        ElseIf controlReference.Equals(frm_mainInstance.combobox_returnEntryServiceMethod.Name.ToLower) Then
            Return "ServiceMethod"
        ElseIf controlReference.Equals(frm_mainInstance.textbox_processEntrySubPoena.Name.ToLower) Then
            Return "Subpoena"
        ElseIf controlReference.Equals(frm_mainInstance.textbox_processEntrySubPoenaCharge.Name.ToLower) Then
            Return "SubpoenaCharge"
        Else
            ' An unknown name gives an empty string rather than an error.
            Return ""
        End If
    End Function

End Class
