''' <summary>
''' Stores key, delimiter and value lines in a plain text file, such as lastRecord=42 in config.ini.
''' When asked to overwrite, writeToFile reads the whole file, removes that key's line, rewrites the
''' rest and calls itself to append the new line, so an updated key moves to the end. readFromFile
''' returns the value of the last matching line, and both set the shared fs, sr and sw back to
''' Nothing.
''' </summary>
Module mod_fileio
    Public Sub writeToFile(strFileName As String, linetopic As String, delimiter As String, lineValue As String, overWriteDuplicate As Boolean)
        Dim content As String
        If overWriteDuplicate Then
            fs = New System.IO.FileStream(strFileName, IO.FileMode.OpenOrCreate)
            sr = New System.IO.StreamReader(fs)
            sr.BaseStream.Seek(0, IO.SeekOrigin.Begin)
            Dim incrementedLine As String = ""
            Dim currentLineTopic As String
            content = ""
            While Not sr.EndOfStream
                incrementedLine = sr.ReadLine
                ' Lines without the delimiter are skipped, and the key is the text before its
                ' first occurrence, compared case-insensitively. If no line matches, content stays
                ' empty and control goes to the plain append below.
                If incrementedLine.IndexOf(delimiter) < 0 Then Continue While
                currentLineTopic = incrementedLine.Substring(0, incrementedLine.IndexOf(delimiter))
                If Not (currentLineTopic.ToLower = linetopic.ToLower) Then
                Else
                    sr.Close()
                    fs.Close()
                    fs = New System.IO.FileStream(strFileName, IO.FileMode.OpenOrCreate)
                    sr = New System.IO.StreamReader(fs)
                    sr.BaseStream.Seek(0, IO.SeekOrigin.Begin)
                    While Not sr.EndOfStream
                        content = content & sr.ReadLine & vbCrLf
                    End While
                    ' Strips the CRLF added after the last line.
                    content = content.Substring(0, content.Length - 2)
                    Exit While
                End If
            End While
            fs.Close()
        Else
            content = ""
        End If

        If content <> "" Then
            fs = New System.IO.FileStream(strFileName, IO.FileMode.Truncate)
            sw = New System.IO.StreamWriter(fs)
            sw.BaseStream.Seek(0, IO.SeekOrigin.Begin)

            Dim foundAt As Integer = content.IndexOf(vbCrLf & linetopic & delimiter, StringComparison.OrdinalIgnoreCase)
            Dim endLineAt As Integer
            ' This branch handles a key on the first line, where no CRLF precedes it. With a=1
            ' CRLF b=2 and key a, the search from index 3 finds CRLF at 3, endLineAt is 4, and
            ' Substring(0, 5) removes a=1 with its CRLF; a single-line file empties completely.
            If foundAt < 1 And content.IndexOf(linetopic & delimiter, StringComparison.OrdinalIgnoreCase) < 1 Then
                foundAt = 1
                endLineAt = content.IndexOf(vbCrLf, (foundAt + 2)) + 1
                If endLineAt < 1 Then
                    content = ""
                Else
                    content = content.Replace(content.Substring(foundAt - 1, endLineAt + 1), "")
                End If
            Else

                ' For key b in a=1 CRLF b=2 CRLF c=3, foundAt is 3 and endLineAt 9, so
                ' Substring(5, 5) removes b=2 with its CRLF. For the last line endLineAt is 0, and
                ' the line goes with its leading CRLF. Replace removes every copy of that text.
                endLineAt = content.IndexOf(vbCrLf, (foundAt + 2)) + 1
                If endLineAt = 0 Then
                    content = content.Replace(content.Substring(foundAt), "")
                Else
                    content = content.Replace(content.Substring(foundAt + 2, (endLineAt + 1 - (foundAt + 2))), "")
                End If
            End If

            sw.Write(content)
            sw.Close()
            fs.Close()
            writeToFile(strFileName, linetopic, delimiter, lineValue, False)
        Else
            fs = New System.IO.FileStream(strFileName, IO.FileMode.Append)
            sw = New System.IO.StreamWriter(fs)
            sw.BaseStream.Seek(0, IO.SeekOrigin.End)
            ' A CRLF separator is written only when the file already has content, so appending
            ' never leaves a trailing line break.
            If sw.BaseStream.Position = 0 Then
                sw.Write(linetopic & delimiter & lineValue)
            Else
                sw.Write(vbCrLf & linetopic & delimiter & lineValue)
            End If
            sw.Close()
            fs.Close()
        End If
        sw = Nothing
        fs = Nothing
    End Sub
    Public Function readFromFile(strFileName As String, delimiter As String, lineTopic As String) As String
        Dim line As String
        Dim returnval As String = ""
        ' OpenOrCreate creates a missing file, which then reads as an empty string.
        fs = New System.IO.FileStream(strFileName, IO.FileMode.OpenOrCreate)
        If Not (fs.CanRead = True) Or Not (fs.CanWrite = True) Or Not (fs.CanSeek = True) Then
            fs.Close()
            fs = Nothing
            Return ""
        End If
        sr = New System.IO.StreamReader(fs)
        sr.BaseStream.Seek(0, IO.SeekOrigin.Begin)
        While Not sr.EndOfStream
            line = sr.ReadLine
            ' Later matches overwrite earlier ones, and the value is everything after the first
            ' delimiter, so lastRecord=42 yields 42.
            If line.IndexOf(delimiter) >= 0 AndAlso (line.Substring(0, line.IndexOf(delimiter)).ToLower = lineTopic.ToLower) Then
                returnval = line.Substring(line.IndexOf(delimiter) + delimiter.Length)
            End If
        End While
        sr.Close()
        fs.Close()
        sr = Nothing
        fs = Nothing
        Return returnval
    End Function

End Module
