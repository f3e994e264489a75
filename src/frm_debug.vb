''' <summary>
''' Rewrites date columns of the records table into their parsed-and-reformatted form, one value per
''' pass. Columns 1 to 6 of each row are checked in turn. The first value needing a change is
''' written back with updateQuery, the reader is closed, and the query runs again from label 9999.
''' Passes repeat until a full read finds nothing to change. Values ending in "A" or "P" that
''' contain "/2007" or "/07" get an "M" appended before being written.
''' </summary>
Public Class frm_debug

    ''' <summary>
    ''' Members equal the column positions in the SELECT below, so the loop index maps straight to a
    ''' column name.
    ''' </summary>
    Enum recordName
        documentnumber = 0
        processentrypaymentdate = 1
        processentrycourtdate = 2
        processentrydateinvoiced = 3
        processentrydatereceived = 4
        returnentrydateserved = 5
        returnentryserverpaydate = 6
    End Enum

    Private Sub debug_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

9999:

        Dim x As Integer
        Dim dateText As String
        Dim fieldName As String
        Dim documentNumber As String
        selectQuery("documentnumber, processentrypaymentdate, processentrycourtdate, processentrydateinvoiced, processentrydatereceived, returnentrydateserved, returnentryserverpaydate", _
                  "records", _
                  "", _
                  "")


        If mySqlDataReaderInstance.HasRows Then

            While mySqlDataReaderInstance.Read


                ' Column 0 holds the document number, which only identifies the row to update.
                For x = 1 To 6

                    If isDate(CStr(mySqlDataReaderInstance(x))) Then
                        Dim parsedDate As Date = CDate(mySqlDataReaderInstance(x).ToString)

                        ' A value equal to its own parsed-and-reformatted text is already
                        ' normalized, so it skips the update and goes on to the A/P check.
                        If (String.Compare(parsedDate.ToString, mySqlDataReaderInstance(x).ToString)) = 0 Then
                            GoTo 200
                        End If

                        dateText = mySqlDataReaderInstance(x).ToString

100:
                        If x = recordName.documentnumber Then
                            fieldName = "documentnumber"

                        ElseIf x = recordName.processentrycourtdate Then
                            fieldName = "processentrycourtdate"

                        ElseIf x = recordName.processentrydateinvoiced Then
                            fieldName = "processentrydateinvoiced"

                        ElseIf x = recordName.processentrydatereceived Then
                            fieldName = "processentrydatereceived"

                        ElseIf x = recordName.processentrypaymentdate Then
                            fieldName = "processentrypaymentdate"

                        ElseIf x = recordName.returnentrydateserved Then
                            fieldName = "returnentrydateserved"

                        Else
                            fieldName = "returnentryserverpaydate"

                        End If

                        documentNumber = mySqlDataReaderInstance(0).ToString

                        ' Once closed, the reader can't be read further, so after the update the
                        ' pass ends by jumping back to re-run the query.
                        mySqlDataReaderInstance.Close()

                        ' Pauses in an attached debugger when "001" appears after the first
                        ' character.
                        If dateText.IndexOf("001") > 0 AndAlso Debugger.IsAttached Then Stop

                        updateQuery("records", _
                                        New String() {fieldName}, _
                                        New String() {CDate(dateText).ToString}, _
                                        "documentnumber='" & documentNumber & "'")


                        mySqlDataReaderInstance.Close()
                        GoTo 9999

                    End If

200:
                    ' For example, "3/5/07 2:00  P" has its double space collapsed and becomes
                    ' "3/5/07 2:00 PM". Label 100 then writes back CDate of that text.
                    If mySqlDataReaderInstance(x).ToString <> "" _
                    AndAlso
                    (mySqlDataReaderInstance(x).ToString.Substring(mySqlDataReaderInstance(x).ToString.Length - 1, 1) = "A" Or _
                    mySqlDataReaderInstance(x).ToString.Substring(mySqlDataReaderInstance(x).ToString.Length - 1, 1) = "P") AndAlso _
                    (mySqlDataReaderInstance(x).ToString.IndexOf("/2007") > 0 _
                    Or mySqlDataReaderInstance(x).ToString.IndexOf("/07") > 0) Then

                        dateText = mySqlDataReaderInstance(x).ToString.Replace("  ", " ") & "M"
                        GoTo 100

                    End If

                Next
            End While

        End If
        closeDataReader()

    End Sub
End Class
