''' <summary>
''' Shared helpers that read and write controls on the main form. backupFolder copies the folder
''' named in main.txtDirPath, with all its files and subfolders, into a folder of the same short
''' name under main.lbBackupPath; copyContents does the copying recursively and refreshes the
''' working form for each file. The cut, copy and paste helpers move text between the clipboard and
''' the first selected cell, in row order, of the first two columns of main.StringTable. The other
''' helpers add empty table rows, take names apart and save log text to a file the user picks.
''' </summary>
Public Class functions

#Region "File Functions"

    Public Function backupFolder() As Boolean
        main.statusbar.Text = "Making a backup of " & main.txtDirPath.Text
        Dim shortname As String = getShortName(main.txtDirPath.Text)
        ' For "C:\data\proj" the short name is "proj", so the length is 12 - 4 - 1 = 7 and path is
        ' "C:\data".
        Dim path As String = main.txtDirPath.Text.Substring(0, main.txtDirPath.Text.Length - shortname.Length - 1) 'Do not include shortname backslash

        System.IO.Directory.CreateDirectory(main.lbBackupPath.Text & "\" & shortname)

        ' The parent path is passed as oldPath, so "C:\data\proj\a.txt" maps to backup\proj\a.txt
        ' and keeps the short name folder.
        copyContents(path, main.txtDirPath.Text)

        Return True
    End Function

    Public Function copyContents(ByVal oldPath As String, ByVal path As String) As Boolean
        Dim files() As String
        files = System.IO.Directory.GetFiles(path)
        For Each file As String In files
            working.Refresh()
            ' Every occurrence of oldPath in the file path is replaced with the backup root to
            ' build the target.
            FileCopy(file, file.Replace(oldPath, main.lbBackupPath.Text))
            Console.WriteLine("File copied: " & file.Replace(oldPath, main.lbBackupPath.Text))
        Next

        Dim dir() As String
        dir = System.IO.Directory.GetDirectories(path)

        Dim nPath As String
        For Each d As String In dir
            Console.WriteLine("Original: " & d)
            nPath = d.Replace(oldPath, main.lbBackupPath.Text)
            Console.WriteLine("New path: " & nPath)
            ' Each target folder is created before the recursion copies files into it.
            System.IO.Directory.CreateDirectory(nPath)
            copyContents(oldPath, d)
        Next
    End Function

#End Region

#Region "Cut, Copy, Paste"
    Public Function paste() As Boolean
        Dim i As Integer
        ' The loop runs one index past the last row; indexing that row throws, and the Catch ends
        ' the search quietly.
        For i = 0 To main.StringTable.RowCount
            Try
                ' Within a row, column 0 is checked before column 1, so only one cell is pasted
                ' into.
                If main.StringTable.Rows(i).Cells(0).Selected = True Then
                    'Then paste text in found
                    main.StringTable.Rows(i).Cells(0).Value = Clipboard.GetDataObject().GetData(DataFormats.Text)
                    Exit For
                ElseIf main.StringTable.Rows(i).Cells(1).Selected = True Then
                    'Then paste text in replace
                    main.StringTable.Rows(i).Cells(1).Value = Clipboard.GetDataObject().GetData(DataFormats.Text)
                    Exit For
                End If
            Catch
                Exit For
            End Try
        Next
    End Function

    Public Function copy() As Boolean
        Dim i As Integer
        For i = 0 To main.StringTable.RowCount
            Try
                If main.StringTable.Rows(i).Cells(0).Selected = True Then
                    ' If the cell's Value is Nothing, ToString throws and the Catch leaves the
                    ' clipboard unchanged.
                    Clipboard.SetDataObject(main.StringTable.Rows(i).Cells(0).Value.ToString)
                    Exit For
                ElseIf main.StringTable.Rows(i).Cells(1).Selected = True Then
                    Clipboard.SetDataObject(main.StringTable.Rows(i).Cells(1).Value.ToString)
                    Exit For
                End If
            Catch
                Exit For
            End Try
        Next
    End Function

    Public Function cut() As Boolean
        Dim i As Integer
        For i = 0 To main.StringTable.RowCount
            Try
                If main.StringTable.Rows(i).Cells(0).Selected = True Then
                    'Then copy text in found
                    Clipboard.SetDataObject(main.StringTable.Rows(i).Cells(0).Value.ToString)
                    ' The cell is cleared only after the clipboard is set, so a failed copy leaves
                    ' the text in place.
                    main.StringTable.Rows(i).Cells(0).Value = ""
                    Exit For
                ElseIf main.StringTable.Rows(i).Cells(1).Selected = True Then
                    'Then copy text in replace
                    Clipboard.SetDataObject(main.StringTable.Rows(i).Cells(1).Value.ToString)
                    main.StringTable.Rows(i).Cells(1).Value = ""
                    Exit For
                End If
            Catch
                Exit For
            End Try
        Next
    End Function
#End Region
    Public Sub creatRows()
        Dim i As Integer
        ' One row plus eleven from the loop (0 to 10) adds 12 empty rows.
        main.StringTable.Rows.Add()
        For i = 0 To 10
            main.StringTable.Rows.Add()
        Next
    End Sub

    Public Function getShortName(ByVal path As String) As String
        Try
            'Walk backwards until "\" or "/" is reached
            Dim i As Integer
            Dim result As String = ""
            ' No separator returns the whole path, and a trailing separator returns "".
            For i = Len(path) - 1 To 0 Step -1
                If path.Substring(i, 1) = "\" OrElse path.Substring(i, 1) = "/" Then Exit For
                result = path.Substring(i, 1) & result
            Next
            Return result
        Catch
            'On failure default shortname to the whole path
            Return path
        End Try
    End Function

    Public Function getNameWithoutExtension(ByVal s As String) As String
        Dim i As Integer
        Dim n As String = ""
        For i = 0 To s.Length - 1
            ' Stops at the first dot, so "a.tar.gz" gives "a" and ".hidden" gives "".
            If s.Substring(i, 1) = "." Then Exit For
            n = n & s.Substring(i, 1)
        Next
        Return n
    End Function

    Public Function saveLog(ByVal logText As String) As Boolean
        Dim savefile As New SaveFileDialog
        savefile.Title = "Save Log"
        savefile.Filter = "Text File |*.txt"
        ' If the dialog is cancelled, nothing is written.
        If savefile.ShowDialog() = DialogResult.OK Then
            Dim objWriter As System.IO.StreamWriter
            ' CreateText replaces any existing file at the chosen path.
            objWriter = System.IO.File.CreateText(savefile.FileName)
            objWriter.Write(logText)
            objWriter.Close()
        End If

    End Function

End Class
