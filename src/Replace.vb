Imports System.IO

Public Class Replace

    Private F As New functions

    Public replacedFile As Integer = 0

    ''' <summary>
    ''' Walks subfolders depth first, each before its own files; files directly in path are not
    ''' listed by this call.
    ''' </summary>
    Public Function listFolders(ByVal path As String) As Boolean
        Try

            Dim dirs() As String = IO.Directory.GetDirectories(path)

            Dim dir As String
            For Each dir In dirs

                ' A subfolder that cannot be read is skipped, and the folders beside it are still
                ' walked.
                Try
                    listFolders(dir)

                    listFiles(dir)
                Catch ex As Exception
                    Console.WriteLine("This folder cannot be read: " & dir)
                End Try

            Next

        Catch e As Exception

            Console.WriteLine("This folder cannot be read: " & path)

        End Try
    End Function
    Function listFiles(ByVal path As String) As Boolean

        Dim fileExt = main.comboExtension.Text
        Console.WriteLine(fileExt)

        ' The combo text is used as the search pattern, such as *.txt; GetFiles does not recurse,
        ' so listFolders does.
        Dim dataFiles() As String = IO.Directory.GetFiles(path, fileExt)
        Dim file As String
        For Each file In dataFiles
            replaceStrings(file)
        Next
    End Function
    Function replaceStrings(ByVal path As String) As Boolean
        Try

            Dim sw As StreamWriter

            ' A file that is not UTF-8 is read, and written back, in the system's legacy code page,
            ' so its accented characters stay as they were.
            Dim bytes() As Byte = File.ReadAllBytes(path)
            Dim encoding As Text.Encoding = New Text.UTF8Encoding(False)
            Try
                Call New Text.UTF8Encoding(False, True).GetCharCount(bytes)
            Catch ex As Text.DecoderFallbackException
                encoding = Text.Encoding.GetEncoding(Globalization.CultureInfo.CurrentCulture.TextInfo.ANSICodePage)
            End Try
            Dim sr As StreamReader = New StreamReader(New MemoryStream(bytes), encoding)
            Dim fileContent As String = sr.ReadToEnd()
            encoding = sr.CurrentEncoding
            sr.Close()

            'For monitoring
            Dim rowsWithValue = 0
            Dim rows = 0
            Dim replaced = 0

            'For Progress Bar
            progress.ProgressBar.Value = 0


            For rows = 0 To main.StringTable.RowCount

                Try
                    If main.StringTable.Rows(rows).Cells(0).Value.ToString() <> "" Then
                        rowsWithValue += 1
                    End If
                Catch
                End Try

            Next
            ' Rows apply in order to the whole text, so later rows see earlier output: a to b,
            ' then b to c, turns a into c. An empty new string deletes the target text. An empty
            ' search text makes Replace throw, so an empty row is skipped and the pass goes on.
            For rows = 0 To main.StringTable.RowCount + 1

                Try
                    fileContent = fileContent.Replace(main.StringTable.Rows(rows).Cells(0).Value.ToString(), Convert.ToString(main.StringTable.Rows(rows).Cells(1).Value))

                    replaced += 1

                    ' If we processed all the rows send updated/latest monitoring data for refresh
                    If rowsWithValue = replaced Then
                        progress.Refresh()
                        working.Refresh()
                        monitorData(path, rowsWithValue, replaced)

                    End If

                Catch
                End Try

            Next

            sw = New StreamWriter(path, False, encoding)
            sw.Write(fileContent)
            sw.Close()

            replacedFile += 1

            progress.lbFiles.Text = "Complete:  " & replacedFile & "  files"


        Catch
            MsgBox("This file cannot be open because it is an unsupported format", MsgBoxStyle.Exclamation, "Error")
        End Try


    End Function
    Public Sub monitorData(ByVal path As String, ByVal rowsWithValue As Integer, ByVal replaced As Integer)

        ' Progress Bar
        progress.ProgressBar.Value = 100 * replaced / rowsWithValue

        ' Lebel complete
        progress.lbComplete.Text = Convert.ToInt32(100 * replaced / rowsWithValue) & " %"
        progress.txtLog.AppendText(F.getShortName(path) & vbCrLf)
        progress.txtLog.AppendText(path & vbCrLf)
        progress.txtLog.AppendText("Replaced: " & replaced.ToString & vbCrLf & vbCrLf)


        progress.lbName.Text = F.getShortName(path)
        progress.lbPath.Text = path

        progress.lbReplaced.Text = replaced.ToString & ""

    End Sub

End Class
