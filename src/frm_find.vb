' Searches the records table and lets the user pick a hit to open on the main form. On load, the
' search-in list gets "DocumentNumber" plus a display name for each control in the main form's
' control array. A search runs one selectQuery and fills a two-column list from the shared data
' reader. Picking an item by double-click or Enter stores its document number in
' currentDocumentNumber, refreshes the main form's entry screen and closes this form.
Imports MySql.Data.MySqlClient

Public Class frm_find

    Private Sub frm_find_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        e.SuppressKeyPress = True

    End Sub

    Private Sub frm_find_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Centers the form on the primary screen's working area. For example, a 1920-wide area and
        ' a 400-wide form give x = 960 - 200 = 760.
        Me.Location = New System.Drawing.Point(System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Width / 2 - Me.Width / 2, _
                                              System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Height / 2 - Me.Height / 2)

        combobox_searchin.Items.Clear()
        combobox_searchin.Items.Add("DocumentNumber")

        For x As Integer = 0 To frm_mainInstance.controlArray.GetUpperBound(0)
            ' Execution pauses here when a control name converts to blank text.
            If Trim(frm_mainInstance.convertFromControlName(frm_mainInstance.controlArray(x).Name)) = "" Then Stop

            combobox_searchin.Items.Add(frm_mainInstance.convertFromControlName(frm_mainInstance.controlArray(x).Name))

        Next

        ' Starts with the exact "DocumentNumber" entry selected, so a plain search matches on
        ' document number.
        combobox_searchin.SelectedIndex = combobox_searchin.FindStringExact("DocumentNumber")

    End Sub

    Private Sub button_findRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_findRecord.Click
        Dim queryRan As Boolean
        'run query with wildcard

        If ComboBox_searchfor.Text = "*" Then
            ' "*" ignores the search-in choice and returns every row.
            queryRan = selectQuery("*", "records", "", "")

        Else

            If combobox_searchin.Text = "DocumentNumber" Then
                ' Document numbers must match exactly. Any other field matches values containing
                ' the text, and its display name is first converted back to a column name. The
                ' search text is escaped before it goes into the SQL string in both cases.
                queryRan = selectQuery("*", "records", "documentnumber = '" & MySqlHelper.EscapeString(ComboBox_searchfor.Text) & "'", "")
            Else
                queryRan = selectQuery("*", "records", frm_mainInstance.convertToControlName(combobox_searchin.Text, True) & _
                                                " LIKE '%" & MySqlHelper.EscapeString(ComboBox_searchfor.Text) & "%'", "")
            End If

        End If

        ' A failed query closes the search form without any message from this method.
        If Not queryRan Then
            Me.Close()
            Exit Sub
        End If


        ' display results in the list box

        If mySqlDataReaderInstance.HasRows Then

            ListViewResults.Columns.Clear()
            ListViewResults.Columns.Add(combobox_searchin.Text)
            ListViewResults.Columns.Add("DocumentNumber")
            ListViewResults.View = View.Details

            ListViewResults.Items.Clear()
            While mySqlDataReaderInstance.Read

                ' add items to listview
                If combobox_searchin.Text = "DocumentNumber" Then

                    ' In document-number mode, rows numbered "0" are skipped. The first column
                    ' only repeats the label "DocumentNumber", and the number sits in the second
                    ' column, which processFoundItem reads.
                    If mySqlDataReaderInstance("documentnumber").ToString <> "0" Then
                        ListViewResults.Items.Add(combobox_searchin.Text)
                        ListViewResults.Items(ListViewResults.Items.Count - 1).SubItems.Add(mySqlDataReaderInstance("documentnumber").ToString)
                    End If

                Else

                    ' Because of Or, a row is listed when the field has text or the document
                    ' number is not "0". Numbered records with an empty field still appear.
                    If (mySqlDataReaderInstance(frm_mainInstance.convertToControlName(combobox_searchin.Text, True)).ToString <> "" Or _
                        mySqlDataReaderInstance("documentnumber").ToString <> "0") Then

                        ListViewResults.Items.Add(mySqlDataReaderInstance(frm_mainInstance.convertToControlName(combobox_searchin.Text, True)).ToString)
                        ListViewResults.Items(ListViewResults.Items.Count - 1).SubItems.Add(mySqlDataReaderInstance("DocumentNumber").ToString)
                    End If
                End If
            End While

            closeDataReader()

            ' Widths are set after the rows are added and only when there were results.
            ListViewResults.Columns(0).Width = 150
            ListViewResults.Columns(1).Width = 125

        Else
            MsgBox("Your search did not produce any results. Please check your request and try again.")
            ListViewResults.Columns.Clear()
            ListViewResults.Items.Clear()

        End If

    End Sub

    Private Sub listviewresults_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles ListViewResults.ColumnClick

        ' Each header click flips the order. The ListView sorts by item text, so the first column
        ' decides the order whichever header was clicked.
        If ListViewResults.Sorting = SortOrder.Ascending Then
            ListViewResults.Sorting = SortOrder.Descending

        Else
            ListViewResults.Sorting = SortOrder.Ascending

        End If
    End Sub

    Private Sub listviewresults_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListViewResults.DoubleClick

        processFoundItem()

    End Sub

    ''' <summary>
    ''' Does nothing without a selected item, whose second column holds the document number.
    ''' Passing it through Int32 turns "007" into "7". Text that is not a number throws.
    ''' </summary>
    Private Sub processFoundItem()

        If ListViewResults.SelectedItems.Count = 0 Then Exit Sub
        currentDocumentNumber = Convert.ToInt32(ListViewResults.SelectedItems(0).SubItems(1).Text()).ToString

        frm_mainInstance.updateEntryScreen()
        Me.Close()

    End Sub

    Private Sub listviewresults_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListViewResults.KeyUp

        ' Only the Enter key opens the selected item.
        If e.KeyValue.CompareTo(Keys.Enter) = 0 Then

            processFoundItem()
        End If

    End Sub

End Class
