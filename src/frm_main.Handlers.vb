' Handles the main data-entry form's events. Each Leave handler passes one control's name to
' saveControlData. The navigation, add and duplicate buttons move the shared currentDocumentNumber
' and then refresh or insert records. Menu items open modal setup, find and reporting dialogs.
' Drop-down choices come from two places: distinct names read from the clients and servers tables
' through the shared mySqlDataReaderInstance, and Chr(&H7F)-separated lists stored in config.ini
' under each control's name, which saveNewComboItem appends to and reloadComboBox reads back. A
' column name is a control name with everything through its first underscore removed.
Partial Public Class frm_main
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Maps a field key to the Name of a control on frm_mainInstance, not on Me. With trim set,
    ''' everything through the first underscore is removed, so "CourtDate" gives
    ''' "processEntryCourtDate". That is the same rule buttonDuplicateRecord uses to build column
    ''' names. Keys are matched case-sensitively. An unknown key leaves returnValue empty. When
    ''' trimming, IndexOf then returns -1, so Substring(0) still returns "".
    ''' </summary>
    Public Function convertToControlName(ByVal stringReference As String, ByVal trim As Boolean) As String
        Dim returnValue As String = ""
        Select Case stringReference
            Case "Capacity"
                returnValue = frm_mainInstance.ComboBox_returnentrycapacity.Name
            Case "ClientCharge"
                returnValue = frm_mainInstance.combobox_processentryclientcharge.Name
            Case "ClientName"
                returnValue = frm_mainInstance.combobox_processEntryClientName.Name
            Case "Comments"
                returnValue = frm_mainInstance.textbox_returnEntryComments.Name
            Case "CourtCaseNumber"
                returnValue = frm_mainInstance.textbox_processEntryCourtCaseNumber.Name
            Case "CourtDate"
                returnValue = frm_mainInstance.textbox_processEntryCourtDate.Name
            Case "CourtName"
                returnValue = frm_mainInstance.combobox_processEntryCourtName.Name
            Case "CustomAdditionalService"
                returnValue = frm_mainInstance.textbox_processEntryCustomAdditionalService.Name
            Case "CustomAdditionalServiceCharge"
                returnValue = frm_mainInstance.textbox_processEntryCustomAdditionalServiceCharge.Name
            Case "DateInvoiced"
                returnValue = frm_mainInstance.textbox_processEntryDateInvoiced.Name
            Case "DateReceived"
                returnValue = frm_mainInstance.textbox_processEntryDateReceived.Name
            Case "DateServed"
                returnValue = frm_mainInstance.textbox_returnEntryDateServed.Name
            Case "Description"
                returnValue = frm_mainInstance.TextBox_returnentrydescription.Name
            Case "Document"
                returnValue = frm_mainInstance.combobox_returnEntryDocument.Name
            Case "InReA"
                returnValue = frm_mainInstance.combobox_processEntryInReA.Name
            Case "InReAname"
                returnValue = frm_mainInstance.combobox_processEntryInReAname.Name
            Case "InReB"
                returnValue = frm_mainInstance.combobox_processEntryInReB.Name
            Case "InReBname"
                returnValue = frm_mainInstance.combobox_processEntryInReBname.Name
            Case "Instructions"
                returnValue = frm_mainInstance.textbox_processEntryInstructions.Name
            Case "LocationServed"
                returnValue = frm_mainInstance.combobox_returnEntryLocationServed.Name
            Case "PaymentDate"
                returnValue = frm_mainInstance.textbox_processentrypaymentdate.Name
            Case "PaymentReceived"
                returnValue = frm_mainInstance.textbox_processentrypaymentreceived.Name
            Case "PersonServed"
                returnValue = frm_mainInstance.combobox_returnEntryPersonServed.Name
            Case "Priority"
                returnValue = frm_mainInstance.combobox_processEntryPriority.Name
            Case "PriorityCharge"
                returnValue = frm_mainInstance.textbox_processEntryPriorityCharge.Name
            Case "ServerFee"
                returnValue = frm_mainInstance.textbox_returnentryserverfee.Name
            Case "ServerName"
                returnValue = frm_mainInstance.combobox_returnEntryServerName.Name
            Case "ServerPay"
                returnValue = frm_mainInstance.textbox_returnentryserverpay.Name
            Case "ServerPayDate"
                returnValue = frm_mainInstance.textbox_returnentryserverpaydate.Name
            Case "ServeToIndividual"
                returnValue = frm_mainInstance.combobox_processentryservetoindividual.Name
            Case "ServeToLocation"
                returnValue = frm_mainInstance.combobox_processEntryServeToLocation.Name
            Case "ServiceMethod"
                returnValue = frm_mainInstance.combobox_returnEntryServiceMethod.Name
            Case "Subpoena"
                returnValue = frm_mainInstance.textbox_processEntrySubPoena.Name
            Case "SubpoenaCharge"
                returnValue = frm_mainInstance.textbox_processEntrySubPoenaCharge.Name
        End Select

        ' If a name has no underscore, IndexOf returns -1 and the +1 makes the whole name come
        ' back unchanged.
        If trim = True Then
            Return returnValue.Substring(returnValue.IndexOf("_") + 1)
        Else
            Return returnValue
        End If
    End Function

    ''' <summary>
    ''' Adds a typed value to the list stored in config.ini under controlName, unless that value is
    ''' already there. Entries are separated by Chr(&amp;H7F). Example: the stored list "A",
    ''' Chr(&amp;H7F), "B" plus the value "c" is written back as A, B, c. The value "a" matches "A"
    ''' and writes nothing.
    ''' </summary>
    Private Sub saveNewComboItem(ByVal controlName As String, ByVal controlValue As String)
        ' Blank or whitespace-only text is never stored. Text that has some content is stored as
        ' typed, including any surrounding spaces.
        If controlValue.Trim = "" Then
            Exit Sub
        End If

        Dim itemCollectionList As String = readFromFile("config.ini", "=", controlName)
        ' Splitting an empty string yields a one-element array holding "", which the check after
        ' the loop relies on.
        Dim itemCollectionArray() As String = itemCollectionList.Split(Chr(&H7F))

        Dim i As Integer
        ' The comparison ignores case through ToLower on both sides, so "Smith" and "SMITH" count
        ' as one entry.
        For i = 0 To itemCollectionArray.GetUpperBound(0)
            If controlValue.ToLower = itemCollectionArray(i).ToLower Then
                Exit Sub
            End If
        Next

        ' After the loop, i is one past the upper bound, so i = 1 means the array has exactly one
        ' element. If that element is empty, nothing was stored yet, and the value becomes the
        ' whole list with no leading separator.
        If i = 1 And itemCollectionArray(0) = "" Then
            itemCollectionList = controlValue
        Else
            itemCollectionList = itemCollectionList & Chr(&H7F) & controlValue
        End If

        ' The whole list is rewritten under the same key each time, not only the new item.
        writeToFile("config.ini", controlName, "=", itemCollectionList, True)
    End Sub

    ''' <summary>
    ''' Rebuilds the client choices from distinct client names in the clients table, then appends a
    ''' blank item when there is none.
    ''' </summary>
    Private Sub loadClientsComboBox()
        combobox_processEntryClientName.Items.Clear()

        ' selectQuery leaves its result in the shared mySqlDataReaderInstance. The loop below
        ' reads that reader until it is exhausted, and closeDataReader then releases it.
        selectQuery("DISTINCT clientname", "clients", "", "")

        While mySqlDataReaderInstance.Read
            ' FindStringExact ignores case: a name that differs from a listed one only in case is not added.
            If combobox_processEntryClientName.FindStringExact(CStr(mySqlDataReaderInstance("clientname"))) = -1 Then
                combobox_processEntryClientName.Items.Add(mySqlDataReaderInstance("clientname"))
            End If
        End While

        closeDataReader()

        If combobox_processEntryClientName.FindStringExact("") = -1 Then
            combobox_processEntryClientName.Items.Add("")
        End If
    End Sub

    ''' <summary>
    ''' Does the same for servers: it rebuilds the server name choices from the distinct names in
    ''' the servers table, skips names already listed, and adds one blank item if none exists.
    ''' </summary>
    Private Sub loadServersComboBox()
        combobox_returnEntryServerName.Items.Clear()

        selectQuery("DISTINCT servername", "servers", "", "")

        While mySqlDataReaderInstance.Read
            ' FindStringExact ignores case, so a server name that differs from a listed one only
            ' in case is left out.
            If combobox_returnEntryServerName.FindStringExact(CStr(mySqlDataReaderInstance("servername"))) = -1 Then
                combobox_returnEntryServerName.Items.Add(mySqlDataReaderInstance("servername"))
            End If
        End While

        closeDataReader()

        If combobox_returnEntryServerName.FindStringExact("") = -1 Then
            combobox_returnEntryServerName.Items.Add("")
        End If
    End Sub

    ''' <summary>
    ''' Fills every combo box named comboBoxName with the Chr(&amp;H7F)-separated list stored under
    ''' that name in config.ini, and sorts its items. An empty stored list leaves one blank item.
    ''' </summary>
    Private Sub reloadComboBox(ByRef comboBoxName As String)
        Dim itemCollection As String = readFromFile("config.ini", "=", comboBoxName)
        Dim itemCollectionArray() As String = itemCollection.Split(Chr(&H7F))

        Dim i As Integer

        Try
            ' Searches only controls that sit directly inside a GroupBox placed directly on a
            ' TabPage of TabControl1. The search does not stop at the first match, so each group
            ' box holding a control of that name is filled.
            For Each controlReference As Control In Me.TabControl1.Controls
                If TypeOf controlReference Is TabPage Then
                    For Each groupBoxReference As Control In controlReference.Controls
                        If TypeOf groupBoxReference Is GroupBox Then
                            If Not groupBoxReference.Controls(comboBoxName) Is Nothing Then
                                ' If a control with that name is not a ComboBox, the whole search
                                ' ends there, and later group boxes are not visited.
                                If Not TypeOf groupBoxReference.Controls(comboBoxName) Is ComboBox Then
                                    Exit Sub
                                End If

                                DirectCast(groupBoxReference.Controls(comboBoxName), ComboBox).Items.Clear()

                                For i = 0 To itemCollectionArray.GetUpperBound(0)
                                    DirectCast(groupBoxReference.Controls(comboBoxName), ComboBox).Items.Add(itemCollectionArray(i))
                                Next

                                ' Setting Sorted to True sorts the items just added, so the order
                                ' in config.ini does not set the display order.
                                DirectCast(groupBoxReference.Controls(comboBoxName), ComboBox).Sorted = True
                            End If
                        End If
                    Next
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Stretches each text box, date picker, combo box and numeric box inside the group box so that
    ''' its right edge sits customMargin pixels from the box's right edge. Example: box width 355,
    ''' control Left 100 and margin 8 give a width of 247. Only direct children are resized.
    ''' </summary>
    Private Sub resizeSubControls(ByVal groupBoxReference As GroupBox, ByVal customMargin As Integer)
        For Each controlReference As Control In groupBoxReference.Controls
            If TypeOf controlReference Is TextBox Or TypeOf controlReference Is DateTimePicker Or TypeOf controlReference Is ComboBox Or TypeOf controlReference Is NumericUpDown Then
                ' These seven named controls keep their designed widths, so they are never
                ' stretched.
                If Not controlReference.Name = "combobox_returnEntrySex" And Not controlReference.Name = "combobox_returnEntryHair" And Not controlReference.Name = "NumericUpDown_returnEntryAge" And Not controlReference.Name = "NumericUpDown_returnEntryWeight" And Not controlReference.Name = "textbox_returnEntryHeight" And Not controlReference.Name = "textbox_returnEntryEyes" And Not controlReference.Name = "textbox_returnEntryRace" Then
                    controlReference.Width = groupBoxReference.Width - controlReference.Left - customMargin
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Lays out the group boxes as fractions of the tab control's width and then stretches their
    ''' inputs. Example: a form width of 749 gives a TabControl1 width of 734. Left-column boxes
    ''' then get Left 4, right-column boxes get Left 366, and every box gets width CInt(734 ×
    ''' 0.48365…) = 355.
    ''' </summary>
    Private Sub frm_sipss_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        TabControl1.Width = Me.Width - 8 - 7
        TabControl1.Left = 4

        ' Each box's Left and Width are recomputed from TabControl1.Width, so the tab control must
        ' be sized first, as it is above.
        processentrycourtInformationGroupBox.Left = CInt(TabControl1.Width * (0.005449591280653951)) ' 4/734
        processentrycourtInformationGroupBox.Width = CInt(TabControl1.Width * (0.48365122615803813))
        resizeSubControls(processentrycourtInformationGroupBox, 8)

        clientInformationGroupBox.Left = CInt(TabControl1.Width * (0.4986376021798365)) ' 366/734
        clientInformationGroupBox.Width = CInt(TabControl1.Width * (0.48365122615803813))
        resizeSubControls(clientInformationGroupBox, 8)

        returnentryserverpaygroupbox.Left = CInt(TabControl1.Width * (0.4986376021798365)) ' 366/734
        returnentryserverpaygroupbox.Width = CInt(TabControl1.Width * (0.48365122615803813))
        resizeSubControls(returnentryserverpaygroupbox, 8)

        processentryreturninformationgroupbox.Left = CInt(TabControl1.Width * (0.4986376021798365)) ' 366/734
        processentryreturninformationgroupbox.Width = CInt(TabControl1.Width * (0.48365122615803813))
        resizeSubControls(processentryreturninformationgroupbox, 8)

        serviceofprocessinformation1groupbox.Left = CInt(TabControl1.Width * (0.005449591280653951)) ' 4/734
        serviceofprocessinformation1groupbox.Width = CInt(TabControl1.Width * (0.48365122615803813))
        resizeSubControls(serviceofprocessinformation1groupbox, 8)

        additionalServicesGroupBox.Left = CInt(TabControl1.Width * (0.4986376021798365)) ' 366/734
        additionalServicesGroupBox.Width = CInt(TabControl1.Width * (0.48365122615803813))
        resizeSubControls(additionalServicesGroupBox, 8)
    End Sub

    ''' <summary>
    ''' Starts a blank record. The next document number is the current record count plus one,
    ''' converted through CDbl because getNumberOfRecords returns text. Example: a count of "12"
    ''' makes the new document number "13".
    ''' </summary>
    Private Sub button_addNewRecord_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles buttonAddNewRecord.Click
        currentDocumentNumber = CStr(CDbl(getNumberOfRecords()) + 1)

        setUnBusy(Me)
        clearEntryScreen()

        ' Each Text assignment followed by a direct call to the Leave handler runs saveControlData
        ' for the court name under the new document number. The value "{}" is passed first, then
        ' the empty text. This order of calls is kept as written.
        combobox_processEntryCourtName.Text = "{}"
        combobox_processEntryCourtName_Leave(sender, e)
        combobox_processEntryCourtName.Text = ""
        combobox_processEntryCourtName_Leave(sender, e)

        ' The manifest labels are refreshed only after currentDocumentNumber has been moved to the
        ' new number.
        updateRecordManifestLabels(False, True)
    End Sub

    ''' <summary>
    ''' Forwards to the add-record handler. There is no Handles clause here, so it runs only if it
    ''' is wired up elsewhere.
    ''' </summary>
    Private Sub Label40_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        button_addNewRecord_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Moves one record back. On the first record it shows a message and clears the busy state.
    ''' Otherwise it decrements currentDocumentNumber and leaves the display to updateEntryScreen,
    ''' with no setUnBusy call on that path.
    ''' </summary>
    Private Sub buttonPreviousRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonPreviousRecord.Click
        setBusy(Me, False, False)
        If CDbl(currentDocumentNumber) = 1 Then
            MsgBox("You are already viewing the first record in the database.", vbInformation)
            setUnBusy(Me)
            Exit Sub
        End If

        currentDocumentNumber = CStr(CDbl(currentDocumentNumber) - 1)
        updateEntryScreen()
    End Sub

    Private Sub buttonNextRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonNextRecord.Click
        setBusy(Me, False, False)
        ' The last-record check compares currentDocumentNumber as text with the count returned by
        ' getNumberOfRecords.
        If currentDocumentNumber = getNumberOfRecords() Then
            MsgBox("You are already viewing the last record in the database.", vbInformation)
            setUnBusy(Me)
            Exit Sub
        End If

        currentDocumentNumber = CStr(CDbl(currentDocumentNumber) + 1)
        updateEntryScreen()
    End Sub

    ''' <summary>
    ''' Copies the values now on screen into a new row whose document number is the record count
    ''' plus one. currentDocumentNumber then points at that new row, while the screen keeps showing
    ''' the same values.
    ''' </summary>
    Private Sub buttonDuplicateRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonDuplicateRecord.Click
        setBusy(Me, False, False)

        ' In VB the bound given is the upper index, so each array has controlArray.Length + 1
        ' slots. Slot 0 holds the document number and slots 1 onward hold the controls.
        Dim fieldNames(controlArray.Length) As String
        Dim fieldValues(controlArray.Length) As String

        Dim i As Integer

        currentDocumentNumber = CStr(CDbl(getNumberOfRecords()) + 1)

        fieldNames(0) = "DocumentNumber"
        fieldValues(0) = currentDocumentNumber

        For i = 0 To controlArray.Length - 1
            ' The column name is the control name minus everything through its first underscore.
            ' For example, "textbox_processEntryCourtDate" becomes "processEntryCourtDate", the
            ' same rule convertToControlName applies when trim is True.
            fieldNames(i + 1) = controlArray(i).Name.Substring(controlArray(i).Name.IndexOf("_") + 1)
            fieldValues(i + 1) = controlArray(i).Text
        Next

        insertQuery("records", fieldNames, fieldValues)

        updateRecordManifestLabels(False, True)
        setUnBusy(Me)
    End Sub

    ''' <summary>
    ''' The add and duplicate labels forward to their buttons' handlers, passing along their own
    ''' sender and event arguments.
    ''' </summary>
    Private Sub addRecordLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addRecordLabel.Click
        button_addNewRecord_Click(sender, e)
    End Sub

    Private Sub duplicateRecordLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles duplicateRecordLabel.Click
        buttonDuplicateRecord_Click(sender, e)
    End Sub


    ''' <summary>
    ''' Each handler like this one runs saveControlData when focus leaves its control. It passes the
    ''' control's own Name, so the storage step can match that name to its field.
    ''' </summary>
    Private Sub textbox_processEntryInstructions_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textbox_processEntryInstructions.Leave
        saveControlData(textbox_processEntryInstructions.Name)
    End Sub

    Private Sub textbox_returnEntryDateServed_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textbox_returnEntryDateServed.Leave
        saveControlData(textbox_returnEntryDateServed.Name)
    End Sub

    Private Sub combobox_returnEntryServiceMethod_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles combobox_returnEntryServiceMethod.Leave
        saveControlData(combobox_returnEntryServiceMethod.Name)
    End Sub

    Private Sub combobox_returnEntryLocationServed_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles combobox_returnEntryLocationServed.Leave
        saveControlData(combobox_returnEntryLocationServed.Name)
    End Sub

    Private Sub combobox_returnEntryPersonServed_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles combobox_returnEntryPersonServed.Leave
        saveControlData(combobox_returnEntryPersonServed.Name)
    End Sub

    Private Sub ComboBox_returnentrycapacity_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_returnentrycapacity.Leave
        saveControlData(ComboBox_returnentrycapacity.Name)
    End Sub

    Private Sub TextBox_returnentrydescription_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_returnentrydescription.Leave
        saveControlData(TextBox_returnentrydescription.Name)
    End Sub

    Private Sub textbox_returnEntryComments_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textbox_returnEntryComments.Leave
        saveControlData(textbox_returnEntryComments.Name)
    End Sub

    Private Sub combobox_processEntryPriority_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles combobox_processEntryPriority.Leave
        saveControlData(combobox_processEntryPriority.Name)
    End Sub

    Private Sub textbox_processEntryPriorityCharge_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textbox_processEntryPriorityCharge.Leave
        saveControlData(textbox_processEntryPriorityCharge.Name)
    End Sub

    Private Sub textbox_processEntrySubPoena_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textbox_processEntrySubPoena.Leave
        saveControlData(textbox_processEntrySubPoena.Name)
    End Sub

    Private Sub textbox_processEntrySubPoenaCharge_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textbox_processEntrySubPoenaCharge.Leave
        saveControlData(textbox_processEntrySubPoenaCharge.Name)
    End Sub

    Private Sub textbox_processEntryCustomAdditionalService_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textbox_processEntryCustomAdditionalService.Leave
        saveControlData(textbox_processEntryCustomAdditionalService.Name)
    End Sub

    Private Sub textbox_processEntryCustomAdditionalServiceCharge_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textbox_processEntryCustomAdditionalServiceCharge.Leave
        saveControlData(textbox_processEntryCustomAdditionalServiceCharge.Name)
    End Sub

    ''' <summary>
    ''' After saving, the client name text is also passed to updateClientVariables, so
    ''' client-dependent state follows the new entry.
    ''' </summary>
    Private Sub combobox_processEntryClientName_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles combobox_processEntryClientName.Leave
        saveControlData(combobox_processEntryClientName.Name)
        updateClientVariables(combobox_processEntryClientName.Text)
    End Sub

    Private Sub combobox_processentryclientcharge_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles combobox_processentryclientcharge.Leave
        saveControlData(combobox_processentryclientcharge.Name)
    End Sub

    Private Sub textbox_processEntryDateInvoiced_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textbox_processEntryDateInvoiced.Leave
        saveControlData(textbox_processEntryDateInvoiced.Name)
    End Sub

    Private Sub textbox_processentrypaymentreceived_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textbox_processentrypaymentreceived.Leave
        saveControlData(textbox_processentrypaymentreceived.Name)
    End Sub

    Private Sub textbox_processentrypaymentdate_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textbox_processentrypaymentdate.Leave
        saveControlData(textbox_processentrypaymentdate.Name)
    End Sub

    ''' <summary>
    ''' The server name is saved first, and then updateServerVariables runs with no argument, after
    ''' the saved value is in place.
    ''' </summary>
    Private Sub combobox_returnEntryServerName_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles combobox_returnEntryServerName.Leave
        saveControlData(combobox_returnEntryServerName.Name)
        updateServerVariables()
    End Sub

    Private Sub textbox_returnentryserverpay_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textbox_returnentryserverpay.Leave
        saveControlData(textbox_returnentryserverpay.Name)
    End Sub

    Private Sub textbox_returnentryserverpaydate_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textbox_returnentryserverpaydate.Leave
        saveControlData(textbox_returnentryserverpaydate.Name)
    End Sub

    Private Sub textbox_processEntryDateReceived_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textbox_processEntryDateReceived.Leave
        saveControlData(textbox_processEntryDateReceived.Name)
    End Sub

    Private Sub combobox_processentryservetoindividual_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles combobox_processentryservetoindividual.Leave
        saveControlData(combobox_processentryservetoindividual.Name)
    End Sub

    Private Sub combobox_processEntryServeToLocation_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles combobox_processEntryServeToLocation.Leave
        saveControlData(combobox_processEntryServeToLocation.Name)
    End Sub

    Private Sub combobox_processEntryCourtName_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles combobox_processEntryCourtName.Leave
        saveControlData(combobox_processEntryCourtName.Name)
    End Sub

    Private Sub textbox_processEntryCourtCaseNumber_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textbox_processEntryCourtCaseNumber.Leave
        saveControlData(textbox_processEntryCourtCaseNumber.Name)
    End Sub

    Private Sub textbox_processEntryCourtDate_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textbox_processEntryCourtDate.Leave
        saveControlData(textbox_processEntryCourtDate.Name)
    End Sub

    Private Sub combobox_processEntryInReA_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles combobox_processEntryInReA.Leave
        saveControlData(combobox_processEntryInReA.Name)
    End Sub

    Private Sub combobox_processEntryInReAname_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles combobox_processEntryInReAname.Leave
        saveControlData(combobox_processEntryInReAname.Name)
    End Sub

    Private Sub combobox_processEntryInReB_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles combobox_processEntryInReB.Leave
        saveControlData(combobox_processEntryInReB.Name)
    End Sub

    Private Sub combobox_returnEntryDocument_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles combobox_returnEntryDocument.Leave
        saveControlData(combobox_returnEntryDocument.Name)
    End Sub

    Private Sub combobox_processEntryInReBname_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles combobox_processEntryInReBname.Leave
        saveControlData(combobox_processEntryInReBname.Name)
    End Sub

    ''' <summary>
    ''' Opens the button's attached context menu at the cursor on any mouse press. This requires a
    ''' ContextMenuStrip to be assigned to reportingButton.
    ''' </summary>
    Private Sub reportingButton_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles reportingButton.MouseDown
        reportingButton.ContextMenuStrip.Show(System.Windows.Forms.Cursor.Position)
    End Sub

    Private Sub labelFindRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles labelFindRecord.Click
        buttonFindRecord_Click(sender, e)
    End Sub

    ''' <summary>
    ''' A new find dialog is created on each click and shown modally, so this handler waits until
    ''' that dialog closes.
    ''' </summary>
    Private Sub buttonFindRecord_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles buttonFindRecord.Click
        Dim frm_findInstance As frm_find = New frm_find
        frm_findInstance.ShowDialog()
    End Sub

    ''' <summary>
    ''' Each reporting menu item assigns mode before calling ShowDialog, so the dialog has its mode
    ''' set before it is shown. The three items differ only in the mode text they pass.
    ''' </summary>
    Private Sub preformattedreportsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles preformattedreportsToolStripMenuItem.Click
        Dim frm_reportingInstance As frm_reporting = New frm_reporting
        frm_reportingInstance.mode = "Pre-Formatted Reports"
        frm_reportingInstance.ShowDialog()
    End Sub

    Private Sub financialReportsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles financialReportsToolStripMenuItem.Click
        Dim frm_reportingInstance As frm_reporting = New frm_reporting
        frm_reportingInstance.mode = "Financial Reports"
        frm_reportingInstance.ShowDialog()
    End Sub

    Private Sub textbox_returnentryserverfee_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textbox_returnentryserverfee.Leave
        saveControlData(textbox_returnentryserverfee.Name)
    End Sub

    ''' <summary>
    ''' Shows a fixed help message in an information box and changes no state.
    ''' </summary>
    Private Sub buttonHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonHelp.Click
        MsgBox("If you encounter any problems or have any questions while using this software, please feel free to contact us toll-free at 1-800-555-0100 or 1-800-555-0199.", MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' Like the reporting button, this opens its assigned context menu at the cursor on any mouse
    ''' press.
    ''' </summary>
    Private Sub setupButton_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles setupButton.MouseDown
        setupButton.ContextMenuStrip.Show(System.Windows.Forms.Cursor.Position)
    End Sub

    ''' <summary>
    ''' Opens the setup dialog in alias mode. No combo box is reloaded afterward, unlike the client
    ''' and server entries.
    ''' </summary>
    Private Sub AddANewBusinessAliasDBAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddANewBusinessAliasDBAToolStripMenuItem.Click
        Dim frm_setupUsersInstance As frm_setupUsers = New frm_setupUsers
        frm_setupUsersInstance.mode = "Aliases"
        frm_setupUsersInstance.ShowDialog()
    End Sub

    ''' <summary>
    ''' The client combo box is rebuilt from the database only after the modal setup dialog closes,
    ''' so any clients added there appear at once.
    ''' </summary>
    Private Sub AddANewCompanyClientToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddANewCompanyClientToolStripMenuItem.Click
        Dim frm_setupUsersInstance As frm_setupUsers = New frm_setupUsers
        frm_setupUsersInstance.mode = "Clients"
        frm_setupUsersInstance.ShowDialog()

        loadClientsComboBox()
    End Sub

    ''' <summary>
    ''' The server name choices are reloaded after the modal dialog closes, so servers added there
    ''' can be picked right away.
    ''' </summary>
    Private Sub AddANewServerEmployeeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddANewServerEmployeeToolStripMenuItem.Click
        Dim frm_setupUsersInstance As frm_setupUsers = New frm_setupUsers
        frm_setupUsersInstance.mode = "Servers"
        frm_setupUsersInstance.ShowDialog()

        loadServersComboBox()
    End Sub

    Private Sub PendingPapersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PendingPapersToolStripMenuItem.Click
        Dim frm_reportingInstance As frm_reporting = New frm_reporting
        frm_reportingInstance.mode = "Pending Papers"
        frm_reportingInstance.ShowDialog()
    End Sub

End Class
