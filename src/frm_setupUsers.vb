' Maintains one of three record tables (clients, aliases or servers), chosen by the public mode
' field, which must be set before the form loads. On load the form reshapes its layout for that
' mode, fills the name combo box from the table and shows one record. Choosing a name reloads the
' fields through updateFields, which dispatches to the mode's populate method and then copies the
' form into the shared global_ variables. Add and delete act on the table at once, while Save &
' Close writes the edited fields back with one update keyed by name. For clients and servers,
' saving also creates, renames, re-passwords or drops a database login, by comparing the form
' against the username and password the globals held when the record was loaded.
Imports MySql.Data.MySqlClient

Public Class frm_setupUsers

    ''' <summary>
    ''' Expected to be "Clients", "Aliases" or "Servers". It picks the table, the visible fields and
    ''' which populate method runs. Any other value matches no branch, so the singular and plural
    ''' words stay unset and no record is loaded.
    ''' </summary>
    Public mode As String
    ''' <summary>
    ''' Set on load from mode. The lowercased plural is the table name, and the singular plus "name"
    ''' is the key column. For example, mode "Servers" gives table servers and column Servername,
    ''' which MySQL matches to servername since column names ignore case.
    ''' </summary>
    Dim modeSingularForm As String
    Dim modePluralForm As String

    Private Sub frm_setupUsers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'On Load, setup the form based on the mode this form was called for        
        If mode = "Clients" Then
            modeSingularForm = "Client"
            modePluralForm = "Clients"
            Label3.Visible = False
            countiesservedTextbox.Visible = False
            Label2.Visible = False
            companyTextbox.Visible = False
            ' Clients lose the company and counties rows, so the general box shrinks by 40 pixels.
            ' Each later box is then restacked 10 pixels below the bottom of the box above it.
            generalInformationGroupBox.Height = generalInformationGroupBox.Height - 40
            contactInformationGroupBox.Top = generalInformationGroupBox.Top + generalInformationGroupBox.Height + 10
            onlineCredentialsGroupBox.Top = contactInformationGroupBox.Top + contactInformationGroupBox.Height + 10
            Me.Height = Me.Height - 20
            ' Names must be in the combo box before updateFields runs, which loads the record
            ' named by the global left from the last client shown. An empty global falls back to
            ' the table's first row.
            loadNames()
            updateFields(global_clientname)
        ElseIf mode = "Aliases" Then
            modeSingularForm = "Alias"
            modePluralForm = "Aliases"
            'Hide the email, cell phone, website and online credential fields
            generalInformationGroupBox.Height = generalInformationGroupBox.Height - 40
            contactInformationGroupBox.Top = generalInformationGroupBox.Top + generalInformationGroupBox.Height + 10
            contactInformationGroupBox.Height = contactInformationGroupBox.Height - 70
            Label9.Visible = False
            emailTextbox.Visible = False
            Label2.Visible = False
            companyTextbox.Visible = False
            Label3.Visible = False
            countiesservedTextbox.Visible = False
            Label12.Visible = False
            cellPhoneTextbox.Visible = False
            Label13.Visible = False
            websiteTextbox.Visible = False
            onlineCredentialsGroupBox.Visible = False
            ' Aliases also hide the whole credentials box and four contact rows, which is why the
            ' form shrinks by far more here than in the other modes.
            Me.Height = Me.Height - 170
            loadNames()
            updateFields(global_aliasname)
        ElseIf mode = "Servers" Then
            modeSingularForm = "Server"
            modePluralForm = "Servers"
            'Hide the website field
            Label13.Visible = False
            websiteTextbox.Visible = False
            'Move up the email label
            Label9.Top = Label9.Top - 20
            'Move up the email textbox
            emailTextbox.Top = emailTextbox.Top - 20
            'Reduce the height of the contact information group box
            contactInformationGroupBox.Height = contactInformationGroupBox.Height - 20
            'Move up the online credentials group box
            onlineCredentialsGroupBox.Top = contactInformationGroupBox.Top + contactInformationGroupBox.Height + 10
            'Reduce the height of the form
            Me.Height = Me.Height - 20
            ' Servers keep company, counties and credentials, so only the website row is removed
            ' and everything below shifts up 20 pixels.
            loadNames()
            updateFields(global_servername)
        End If

        ' These captions come after the branch because they use the singular and plural words it
        ' sets.
        bigCaptionLabel.Text = "Setup " & modePluralForm
        Me.Text = "Add/Delete " & modePluralForm
        addUserButton.Text = "Add " & modeSingularForm
        deleteUserButton.Text = "Delete " & modeSingularForm

        'Position the form in the center of the main form
        Me.Left = frm_mainInstance.Left + ((frm_mainInstance.Width / 2) - (Me.Width / 2))
        ' With the Left line above, this centres the form on the main form. The / operator yields
        ' Doubles, which are rounded when assigned to the integer position. For example, a main
        ' form at Left 100 and 800 wide, with this form 400 wide, gives 100 + (400 - 200) = 300.
        Me.Top = frm_mainInstance.Top + ((frm_mainInstance.Height / 2) - (Me.Height / 2))

    End Sub

    Private Sub addUserButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addUserButton.Click

        ' InputBox returns an empty string both on Cancel and on a blank entry, so neither inserts
        ' anything.
        Dim newName As String = InputBox("Please enter a new " & IIf(mode = "Servers", "server", IIf(mode = "Clients", "client", "alias")) & " name.", "", "")
        If newName <> "" Then
            insertQuery(modePluralForm.ToLower, {modeSingularForm & "name"}, {newName})
            closeDataReader()
            ' While the combo box is disabled, the populate methods return at their guard. The
            ' SelectedIndexChanged raised by changing Items or Text therefore does not load a
            ' record mid-update. updateFields then loads the new row explicitly once the box is
            ' enabled again.
            nameComboBox.Enabled = False
            nameComboBox.Items.Add(newName)
            nameComboBox.Text = newName
            nameComboBox.Enabled = True
            updateFields(newName)
        End If

    End Sub

    ''' <summary>
    ''' Forwards to addUserButton_Click with the same arguments, so both controls behave
    ''' identically.
    ''' </summary>
    Private Sub addUserLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        addUserButton_Click(sender, e)
    End Sub

    Private Sub deleteUserButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deleteUserButton.Click

        If nameComboBox.Text.Trim = "" Then Exit Sub
        If MsgBox("Are you sure that you would like to delete this " & modeSingularForm & "?", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo) = vbYes Then
            ' The row is deleted by the shown name. The login removed next is the one held in the
            ' globals, which updateFields set when this record was loaded.
            deleteQuery(modePluralForm.ToLower, modeSingularForm & "name='" & MySqlHelper.EscapeString(nameComboBox.Text) & "'")
            closeDataReader()
            ' A client's or server's database login goes with it.
            If mode = "Clients" AndAlso global_clientusername <> "" Then deleteSubUser(global_clientusername)
            If mode = "Servers" AndAlso global_serverusername <> "" Then deleteSubUser(global_serverusername)
            ' Clears the fields before reloading. If the table is now empty, populate finds no
            ' record and leaves the fields untouched, so the form and then the globals end up
            ' blank instead of keeping the deleted record.
            blankFields(nameComboBox.Text)
            nameComboBox.Enabled = False
            ' Remove takes out the first item equal to the text. Because the box is disabled, the
            ' resulting selection change does not reload anything.
            nameComboBox.Items.Remove(nameComboBox.Text)
            nameComboBox.Enabled = True
            ' An empty name makes the populate method fall back to the table's first row.
            updateFields("")

        End If

    End Sub

    ''' <summary>
    ''' Forwards to deleteUserButton_Click with the same arguments.
    ''' </summary>
    Private Sub deleteUserLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        deleteUserButton_Click(sender, e)
    End Sub

    Private Sub buttonSaveClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonSaveClose.Click

        'Update the fields based on the mode
        Dim fieldsToUpdate() As String = {}
        ' ReDim n creates n + 1 slots, so ReDim 6 holds the seven alias columns at indexes 0 to 6.
        ' Each column name must sit at the same index as its value, since the two arrays are
        ' passed together and matched by position.
        Dim fieldsValues() As String = {}
        If mode = "Aliases" Then
            ReDim fieldsToUpdate(6)
            ReDim fieldsValues(6)
            fieldsToUpdate(0) = "aliasfein" : fieldsValues(0) = idTextbox.Text
            fieldsToUpdate(1) = "aliasstreet1" : fieldsValues(1) = addressTextbox.Text
            fieldsToUpdate(2) = "aliascity" : fieldsValues(2) = cityTextbox.Text
            fieldsToUpdate(3) = "aliasstate" : fieldsValues(3) = stateTextbox.Text
            fieldsToUpdate(4) = "aliaszip" : fieldsValues(4) = zipTextbox.Text
            fieldsToUpdate(5) = "aliasphone" : fieldsValues(5) = officePhoneTextbox.Text
            fieldsToUpdate(6) = "aliasfax" : fieldsValues(6) = faxTextbox.Text
        ElseIf mode = "Clients" Then
            ' Runs before updateGlobals, so it still sees the username and password loaded from
            ' the database. It also runs before the values are read, so a password it clears is
            ' saved blank.
            createEditOrRemoveUser(global_clientusername, global_clientpassword)
            ReDim fieldsToUpdate(11)
            ReDim fieldsValues(11)
            fieldsToUpdate(0) = "clientfein" : fieldsValues(0) = idTextbox.Text
            fieldsToUpdate(1) = "clientstreet1" : fieldsValues(1) = addressTextbox.Text
            fieldsToUpdate(2) = "clientcity" : fieldsValues(2) = cityTextbox.Text
            fieldsToUpdate(3) = "clientstate" : fieldsValues(3) = stateTextbox.Text
            fieldsToUpdate(4) = "clientzip" : fieldsValues(4) = zipTextbox.Text
            fieldsToUpdate(5) = "clientphone" : fieldsValues(5) = officePhoneTextbox.Text
            fieldsToUpdate(6) = "clientfax" : fieldsValues(6) = faxTextbox.Text
            fieldsToUpdate(7) = "username" : fieldsValues(7) = usernameTextbox.Text
            fieldsToUpdate(8) = "password" : fieldsValues(8) = passwordTextbox.Text
            fieldsToUpdate(9) = "clientwebsite" : fieldsValues(9) = websiteTextbox.Text
            fieldsToUpdate(10) = "clientemail" : fieldsValues(10) = emailTextbox.Text
            fieldsToUpdate(11) = "clientcellphone" : fieldsValues(11) = cellPhoneTextbox.Text
        ElseIf mode = "Servers" Then
            ' Same ordering as for clients. A server login that gets created receives SELECT,
            ' UPDATE and INSERT rights instead of SELECT only.
            createEditOrRemoveUser(global_serverusername, global_serverpassword)
            ReDim fieldsToUpdate(12)
            ReDim fieldsValues(12)
            fieldsToUpdate(0) = "servercity" : fieldsValues(0) = cityTextbox.Text
            fieldsToUpdate(1) = "servercompany" : fieldsValues(1) = companyTextbox.Text
            fieldsToUpdate(2) = "servercountiesserved" : fieldsValues(2) = countiesservedTextbox.Text
            fieldsToUpdate(3) = "serveremail" : fieldsValues(3) = emailTextbox.Text
            fieldsToUpdate(4) = "serverfax" : fieldsValues(4) = faxTextbox.Text
            fieldsToUpdate(5) = "username" : fieldsValues(5) = usernameTextbox.Text
            fieldsToUpdate(6) = "password" : fieldsValues(6) = passwordTextbox.Text
            fieldsToUpdate(7) = "serverphone" : fieldsValues(7) = officePhoneTextbox.Text
            fieldsToUpdate(8) = "serverstate" : fieldsValues(8) = stateTextbox.Text
            fieldsToUpdate(9) = "serverstreet1" : fieldsValues(9) = addressTextbox.Text
            fieldsToUpdate(10) = "serverzip" : fieldsValues(10) = zipTextbox.Text
            fieldsToUpdate(11) = "serverfein" : fieldsValues(11) = idTextbox.Text
            fieldsToUpdate(12) = "servercellphone" : fieldsValues(12) = cellPhoneTextbox.Text
        End If
        ' Copies the edited form into the globals, now that the login step has finished using
        ' their old values.
        updateGlobals()
        ' The row is keyed by the combo box text. The name itself is not among the columns
        ' written, so renaming is not possible here.
        updateQuery(modePluralForm.ToLower, fieldsToUpdate, fieldsValues, modeSingularForm & "name" & "='" & MySqlHelper.EscapeString(nameComboBox.Text) & "'")
        closeDataReader()

        Me.Close()

    End Sub

    ''' <summary>
    ''' Returns the key column of whichever row the unfiltered select yields first, or String.Empty
    ''' when the table has no rows. Callers test that with = Nothing, which VB treats as equal to an
    ''' empty string.
    ''' </summary>
    Private Function getFirstRecord() As String
        Dim fieldToReturn As String = String.Empty
        selectQuery("*", modePluralForm.ToLower, "", "")
        If mySqlDataReaderInstance.HasRows = True Then
            mySqlDataReaderInstance.Read()
            fieldToReturn = mySqlDataReaderInstance(modeSingularForm & "name")
        End If
        closeDataReader()
        Return fieldToReturn
    End Function

    ''' <summary>
    ''' Appends every key in the table to the combo box's existing items. An empty table gets one
    ''' placeholder such as "Server #1" so the box has something to show. No database row stands
    ''' behind that placeholder.
    ''' </summary>
    Private Sub loadNames()
        selectQuery("*", modePluralForm.ToLower, "", "")
        While mySqlDataReaderInstance.Read
            nameComboBox.Items.Add(mySqlDataReaderInstance(modeSingularForm.ToLower & "name"))
        End While
        If nameComboBox.Items.Count = 0 Then
            nameComboBox.Items.Add(modeSingularForm & " #1")
        End If
        closeDataReader()
    End Sub

    Private Sub populateAlias(ByVal name As String)

        ' This guard is what lets other code disable the combo box to suppress the reload that its
        ' own Text and Items changes would trigger.
        If Not nameComboBox.Enabled Then
            Exit Sub
        End If

        If name = "" Then
            name = getFirstRecord()
            ' Nothing equals "" for VB strings, so this stops when the table is empty and leaves
            ' the fields as they were.
            If name = Nothing Then
                Exit Sub
            End If
        End If

        ' Builds a condition such as aliasname='Smith', with the name escaped before it is placed
        ' between the quotes.
        selectQuery("*", modePluralForm.ToLower, modeSingularForm.ToLower & "name='" & MySqlHelper.EscapeString(name) & "'", "")
        ' A name with no row, such as the placeholder of an empty table, loads nothing.
        If Not mySqlDataReaderInstance.Read() Then
            closeDataReader()
            Exit Sub
        End If

        'Re-assign the combo box value here since this is the first time we're loading it
        nameComboBox.Enabled = False
        ' Setting Text can raise SelectedIndexChanged. Because the box is disabled at this point,
        ' that re-entry returns at the guard above.
        nameComboBox.Text = mySqlDataReaderInstance("aliasname")
        nameComboBox.Enabled = True

        'Assign the dynamic values one by one
        '------------------------------------
        idTextbox.Text = mySqlDataReaderInstance("aliasfein")
        addressTextbox.Text = mySqlDataReaderInstance("aliasstreet1")
        cityTextbox.Text = mySqlDataReaderInstance("aliascity")
        stateTextbox.Text = mySqlDataReaderInstance("aliasstate")
        zipTextbox.Text = mySqlDataReaderInstance("aliaszip")
        officePhoneTextbox.Text = mySqlDataReaderInstance("aliasphone")
        faxTextbox.Text = mySqlDataReaderInstance("aliasfax")

        closeDataReader()

    End Sub

    Private Sub populateServer(ByVal name As String)

        ' Same guard, empty-name fallback and missing-row exit as populateAlias, reading the
        ' server columns instead.
        If Not nameComboBox.Enabled Then
            Exit Sub
        End If

        If name = "" Then
            name = getFirstRecord()
            If name = Nothing Then
                Exit Sub
            End If
        End If

        selectQuery("*", modePluralForm.ToLower, modeSingularForm.ToLower & "name='" & MySqlHelper.EscapeString(name) & "'", "")
        If Not mySqlDataReaderInstance.Read() Then
            closeDataReader()
            Exit Sub
        End If

        'Re-assign the combo box value here since this is the first time we're loading it
        nameComboBox.Enabled = False
        nameComboBox.Text = mySqlDataReaderInstance("servername")
        nameComboBox.Enabled = True

        'Assign the dynamic values one by one
        '------------------------------------
        cityTextbox.Text = mySqlDataReaderInstance("servercity")
        companyTextbox.Text = mySqlDataReaderInstance("servercompany")
        countiesservedTextbox.Text = mySqlDataReaderInstance("servercountiesserved")
        emailTextbox.Text = mySqlDataReaderInstance("serveremail")
        faxTextbox.Text = mySqlDataReaderInstance("serverfax")
        usernameTextbox.Text = mySqlDataReaderInstance("username")
        passwordTextbox.Text = mySqlDataReaderInstance("password")
        officePhoneTextbox.Text = mySqlDataReaderInstance("serverphone")
        stateTextbox.Text = mySqlDataReaderInstance("serverstate")
        addressTextbox.Text = mySqlDataReaderInstance("serverstreet1")
        zipTextbox.Text = mySqlDataReaderInstance("serverzip")
        idTextbox.Text = mySqlDataReaderInstance("serverfein")
        cellPhoneTextbox.Text = mySqlDataReaderInstance("servercellphone")

        closeDataReader()

    End Sub

    Private Sub populateClient(ByVal name As String)

        If Not nameComboBox.Enabled Then
            Exit Sub
        End If

        If name = "" Then
            name = getFirstRecord()
            If name = Nothing Then
                Exit Sub
            End If
        End If

        selectQuery("*", modePluralForm.ToLower, modeSingularForm.ToLower & "name='" & MySqlHelper.EscapeString(name) & "'", "")
        If Not mySqlDataReaderInstance.Read() Then
            closeDataReader()
            Exit Sub
        End If

        'Re-assign the combo box value here since this is the first time we're loading it
        nameComboBox.Enabled = False
        ' Any exception from these assignments is swallowed. Assignment stops at the failing line,
        ' fields below it keep their previous text, and the reader is still closed afterwards.
        Try
            nameComboBox.Text = mySqlDataReaderInstance("clientname")
            nameComboBox.Enabled = True
            idTextbox.Text = mySqlDataReaderInstance("clientfein")
            addressTextbox.Text = mySqlDataReaderInstance("clientstreet1")
            cityTextbox.Text = mySqlDataReaderInstance("clientcity")
            stateTextbox.Text = mySqlDataReaderInstance("clientstate")
            zipTextbox.Text = mySqlDataReaderInstance("clientzip")
            officePhoneTextbox.Text = mySqlDataReaderInstance("clientphone")
            faxTextbox.Text = mySqlDataReaderInstance("clientfax")
            usernameTextbox.Text = mySqlDataReaderInstance("username")
            passwordTextbox.Text = mySqlDataReaderInstance("password")
            websiteTextbox.Text = mySqlDataReaderInstance("clientwebsite")
            emailTextbox.Text = mySqlDataReaderInstance("clientemail")
            cellPhoneTextbox.Text = mySqlDataReaderInstance("clientcellphone")
        Catch ex As Exception
        End Try

        closeDataReader()

    End Sub

    Private Sub nameComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nameComboBox.SelectedIndexChanged

        ' Also runs when code changes the selection. The guard in the populate methods decides
        ' whether that actually reloads.
        updateFields(nameComboBox.Text)

    End Sub

    ''' <summary>
    ''' Clears exactly the fields that the matching populate method fills, so no value from the
    ''' deleted record remains. The name argument plays no part in the result.
    ''' </summary>
    Private Sub blankFields(ByVal name As String)

        'Depending on the mode, blank out the unique fields
        If mode = "Servers" Then
            cityTextbox.Text = ""
            companyTextbox.Text = ""
            countiesservedTextbox.Text = ""
            emailTextbox.Text = ""
            faxTextbox.Text = ""
            usernameTextbox.Text = ""
            passwordTextbox.Text = ""
            officePhoneTextbox.Text = ""
            stateTextbox.Text = ""
            addressTextbox.Text = ""
            zipTextbox.Text = ""
            idTextbox.Text = ""
            cellPhoneTextbox.Text = ""
        ElseIf mode = "Clients" Then
            idTextbox.Text = ""
            addressTextbox.Text = ""
            cityTextbox.Text = ""
            stateTextbox.Text = ""
            zipTextbox.Text = ""
            officePhoneTextbox.Text = ""
            faxTextbox.Text = ""
            usernameTextbox.Text = ""
            passwordTextbox.Text = ""
            websiteTextbox.Text = ""
            emailTextbox.Text = ""
            cellPhoneTextbox.Text = ""
        ElseIf mode = "Aliases" Then
            idTextbox.Text = ""
            addressTextbox.Text = ""
            cityTextbox.Text = ""
            stateTextbox.Text = ""
            zipTextbox.Text = ""
            officePhoneTextbox.Text = ""
            faxTextbox.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Dispatches on mode. With an unrecognised mode no populate method runs, and updateGlobals
    ''' copies nothing.
    ''' </summary>
    Private Sub updateFields(ByVal name As String)

        'Populate the form fields given a selected item of the name combo box
        If mode = "Servers" Then
            populateServer(name)
        ElseIf mode = "Clients" Then
            populateClient(name)
        ElseIf mode = "Aliases" Then
            populateAlias(name)
        End If
        ' After every load the globals match the form. createEditOrRemoveUser compares against
        ' these values at save time.
        updateGlobals()
    End Sub

    ''' <summary>
    ''' Only the current mode's globals are written. The other modes' globals keep whatever they
    ''' last held.
    ''' </summary>
    Private Sub updateGlobals()
        'Update global variables

        If mode = "Servers" Then
            global_servername = nameComboBox.Text
            global_servercity = cityTextbox.Text
            global_servercompany = companyTextbox.Text
            global_servercountiesserved = countiesservedTextbox.Text
            global_serveremail = emailTextbox.Text
            global_serverfax = faxTextbox.Text
            global_serverusername = usernameTextbox.Text
            global_serverpassword = passwordTextbox.Text
            global_serverphone = officePhoneTextbox.Text
            global_serverstate = stateTextbox.Text
            global_serverstreet1 = addressTextbox.Text
            global_serverzip = zipTextbox.Text
            global_serverfein = idTextbox.Text
            global_servercellphone = cellPhoneTextbox.Text
        ElseIf mode = "Clients" Then
            global_clientname = nameComboBox.Text
            global_clientfein = idTextbox.Text
            global_clientstreet1 = addressTextbox.Text
            global_clientcity = cityTextbox.Text
            global_clientstate = stateTextbox.Text
            global_clientzip = zipTextbox.Text
            global_clientphone = officePhoneTextbox.Text
            global_clientfax = faxTextbox.Text
            global_clientusername = usernameTextbox.Text
            global_clientpassword = passwordTextbox.Text
            global_clientwebsite = websiteTextbox.Text
            global_clientemail = emailTextbox.Text
            global_clientcellphone = cellPhoneTextbox.Text
        ElseIf mode = "Aliases" Then
            global_aliasname = nameComboBox.Text
            global_aliasfein = idTextbox.Text
            global_aliasstreet1 = addressTextbox.Text
            global_aliascity = cityTextbox.Text
            global_aliasstate = stateTextbox.Text
            global_aliaszip = zipTextbox.Text
            global_aliasphone = officePhoneTextbox.Text
            global_aliasfax = faxTextbox.Text
        End If

    End Sub

    ''' <summary>
    ''' Takes the username and password as they were last loaded and brings the database login into
    ''' line with the form. Logins are named master_username, a dot, then the username. For example,
    ''' old "bob" with new "rob" renames the login, old "" with new "amy" creates it, and old "bob"
    ''' with a blank field drops it.
    ''' </summary>
    Private Sub createEditOrRemoveUser(ByVal oldUsername As String, ByVal oldPassword As String)

        'Delete the subuser if the new username field is empty
        If usernameTextbox.Text.Trim = "" Then
            ' A blank username with no old login means there is nothing to drop, so the method
            ' just exits.
            If oldUsername <> "" Then
                deleteSubUser(oldUsername)
                ' The login is gone, so the password box is cleared, and that blank is what Save
                ' then writes to the row.
                passwordTextbox.Text = ""
            End If
            Exit Sub
        End If

        'Username is present. Proceed to add or edit subuser credentials
        If oldUsername.Trim <> usernameTextbox.Text.Trim Then
            ' Reached only when the trimmed names differ, so "bob " and "bob" count as the same
            ' login. An existing login is renamed. Otherwise a new one is created with the typed
            ' password, which is why the password step below requires a non-empty old username.
            If oldUsername <> "" Then
                ' Renames the existing login, with its rights, instead of creating a second login.
                MySqlHelper.ExecuteNonQuery(mySqlConnectionInstance, "RENAME USER @oldLogin TO @newLogin", New MySqlParameter("@oldLogin", master_username & "." & oldUsername), New MySqlParameter("@newLogin", master_username & "." & usernameTextbox.Text))
            Else
                'Create the user
                createSubUser(usernameTextbox.Text, passwordTextbox.Text, IIf(mode = "Clients", "SELECT", "SELECT, UPDATE, INSERT"))
            End If
        End If

        'Update the password of a login that existed, whether or not it was renamed
        If oldUsername <> "" AndAlso oldPassword.Trim <> passwordTextbox.Text.Trim Then
            ' Must follow the rename, because it names the login by its new name.
            MySqlHelper.ExecuteNonQuery(mySqlConnectionInstance, "ALTER USER @login IDENTIFIED BY @password", New MySqlParameter("@login", master_username & "." & usernameTextbox.Text), New MySqlParameter("@password", passwordTextbox.Text))
        End If

    End Sub

End Class
