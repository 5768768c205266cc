' Drives a window that replaces strings in one chosen file or in every file of a chosen folder,
' with an optional backup before any change. The form keeps the user's choices in its controls and
' the browsed file name in a field. It hands the replacing to a Replace object, while a functions
' instance fills the string table, handles clipboard commands, saves the log and backs up folders.
' The backup folder is read at load from a one-line file under Program Files, and it is rewritten
' whenever the user picks another folder. Typing into the path boxes is swallowed, so a run needs
' a browse first, and the browse handlers are what enable Replace.
Imports DalreVo.functions
Imports System.IO


Public Class main

    ''' <summary>
    ''' File name without its folder, kept from the last file browse; it is used only to name the
    ''' single-file backup.
    ''' </summary>
    Dim safeFileName As String
    Dim F As New functions
    ''' <summary>
    ''' One instance serves every run; its replacedFile count is set back to zero at the end of each
    ''' run.
    ''' </summary>
    Dim replacer As New Replace



    Private Sub main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Fills the string table's starting rows before the backup folder is restored.
        F.creatRows()
        Try
            Dim file As System.IO.StreamReader
            ' Only the first line is read; any failure, such as the file not existing yet, falls
            ' back to My Documents.
            file = System.IO.File.OpenText(My.Computer.FileSystem.SpecialDirectories.ProgramFiles + "\dalrevo\backupPath.db")
            lbBackupPath.Text = file.ReadLine()
            file.Close()
        Catch ex As Exception
            lbBackupPath.Text = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        End Try

    End Sub

    ''' <summary>
    ''' A chosen file fills the read-only path box and enables Replace; Cancel leaves the earlier
    ''' choice and button state unchanged.
    ''' </summary>
    Private Sub cmdBrowseFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBrowseFile.Click

        Dim openfile As New OpenFileDialog
        openfile.Title = "Open file"
        openfile.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        openfile.Filter = "Text File|*.txt|Web Page|*.html;*.htm;*.xhtml|PHP|*.php;*.php3;*.php4|XML|*.xml|All files|*.*"

        If openfile.ShowDialog = Windows.Forms.DialogResult.OK Then

            txtFilePath.Text = openfile.FileName
            ' SafeFileName has no folder part, so the backup copy can sit directly in the backup
            ' folder.
            safeFileName = openfile.SafeFileName
            cmdReplace.Enabled = True

            cmdReplace.Focus()


        End If

    End Sub

    Private Sub radioFolder_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioFolder.CheckedChanged

        ' CheckedChanged fires when radioFolder is checked and again when it is unchecked, so each
        ' switch of mode toggles the controls once.
        Me.enableFileInput()
        ' Replace stays enabled only when the chosen mode already has its path from a browse.
        cmdReplace.Enabled = If(radioFolder.Checked, txtDirPath.Text, txtFilePath.Text) <> ""


    End Sub

    ''' <summary>
    ''' Flips every control between file mode and folder mode by inverting its current Enabled
    ''' state, so it must run exactly once per mode change to keep the two groups opposite.
    ''' txtDirPath reads lbExtension before lbExtension flips, so both end with the same new value:
    ''' if lbExtension was False, both become True.
    ''' </summary>
    Public Sub enableFileInput()
        txtDirPath.Enabled = Not lbExtension.Enabled
        lbExtension.Enabled = Not lbExtension.Enabled
        chkSubfolders.Enabled = Not chkSubfolders.Enabled
        comboExtension.Enabled = Not comboExtension.Enabled
        cmdBrowseFolder.Enabled = Not cmdBrowseFolder.Enabled
        txtFilePath.Enabled = Not txtFilePath.Enabled
        cmdBrowseFile.Enabled = Not cmdBrowseFile.Enabled
    End Sub

    Private Sub cmdBrowseFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBrowseFolder.Click

        Dim openfolder As New FolderBrowserDialog
        If openfolder.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtDirPath.Text = openfolder.SelectedPath
            comboExtension.Focus()
            cmdReplace.Enabled = True
            cmdReplace.Focus()

        End If
    End Sub

    Private Sub cmdAddRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddRow.Click

        StringTable.Rows.Add()


    End Sub

    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click

        ' Clearing and then calling creatRows restores the table's starting rows instead of
        ' leaving it empty; the Clear menu item and the New button do the same.
        StringTable.Rows.Clear()
        F.creatRows()

    End Sub

    Private Sub txtLog_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLog.KeyPress

        ' Marking every key as handled keeps the log from being typed into, while code can still
        ' set its Text, as a run does when it clears it.
        e.Handled = True

    End Sub

    ''' <summary>
    ''' Runs one pass. It shows the working window, optionally makes a backup, then gives the file
    ''' or the folder to replacer, and finally resets the status and the replaced-file count. An
    ''' early Exit Sub skips that final reset.
    ''' </summary>
    Private Sub cmdReplace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReplace.Click

        working.Show()
        txtLog.Text = ""

        If radioFile.Checked Then

            If chkBackup.Checked Then


                statusbar.Text = "Backup files..."
                ' The backup name comes from safeFileName, which is set only by the browse dialog.
                ' An existing backup of the same name is overwritten. A failed backup stops the run.
                Try
                    File.Copy(txtFilePath.Text, lbBackupPath.Text + "\Backup_" + safeFileName, True)
                Catch ex As Exception
                    backupFailed(ex)
                    Exit Sub
                End Try


            End If
            ' The working window closes before progress opens; in file mode the progress window's
            ' Close button is enabled once replaceStrings returns.
            working.Close()

            progress.Show()
            replacer.replaceStrings(txtFilePath.Text)
            progress.cmdClose.Enabled = True
        Else
            If chkBackup.Checked Then


                statusbar.Text = "Backup files..."

                ' Plain text comparison of the paths. The backup goes to the backup folder under the
                ' target folder's name, so the target's own parent is refused too. A refused or
                ' failed backup stops the run, so no file is changed without its backup.
                If txtDirPath.Text = lbBackupPath.Text OrElse Path.GetDirectoryName(txtDirPath.Text) = lbBackupPath.Text Then
                    MsgBox("Destination folder and backup folder cannot be the same." + Chr(13) + "Please change the backup folder")
                    working.Close()
                    statusbar.Text = "Ready"
                    Exit Sub
                Else
                    Try
                        ' backupFolder's Boolean result only decides the console message; a False
                        ' result lets the run go on, and only an exception stops it.
                        If F.backupFolder Then


                            Console.WriteLine("Backup completed")
                        End If
                    Catch ex As Exception
                        backupFailed(ex)
                        Exit Sub
                    End Try
                End If

            End If

            working.Close()
            progress.Show()

            ' Close on the progress window stays disabled while folders and files are processed,
            ' and is enabled again after listFiles returns.
            progress.cmdClose.Enabled = False

            ' With subfolders checked, listFolders runs on the chosen folder before listFiles
            ' handles the top folder's own files.
            If chkSubfolders.Checked Then
                replacer.listFolders(txtDirPath.Text)
            End If
            statusbar.Text = "Replacing Files..."
            replacer.listFiles(txtDirPath.Text)
            progress.cmdClose.Enabled = True

        End If

        statusbar.Text = "Ready"
        ' Reset so the next run's count starts from zero.
        replacer.replacedFile = 0
    End Sub

    ''' <summary>Says why the backup could not be made; the run then ends before any file is changed.</summary>
    Private Sub backupFailed(ByVal ex As Exception)
        MsgBox("The backup could not be made." + Chr(13) + ex.Message, MsgBoxStyle.Exclamation, "Error")
        ' The caller exits right after this, so the working window and the status must be restored
        ' here.
        working.Close()
        statusbar.Text = "Ready"
    End Sub

    Private Sub txtFilePath_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFilePath.KeyPress
        ' The path boxes take no typing, so their text comes only from the browse dialogs, which
        ' keeps safeFileName in step with txtFilePath.
        e.Handled = True
    End Sub

    Private Sub txtDirPath_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDirPath.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' The new folder is used at once. Writing it to the backup-path file lets it survive a
    ''' restart, and the folder under Program Files is created first if it is missing.
    ''' </summary>
    Private Sub lbChangeBackupPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbChangeBackupPath.Click

        Dim openfolder As New FolderBrowserDialog
        If openfolder.ShowDialog = Windows.Forms.DialogResult.OK Then

            lbBackupPath.Text = openfolder.SelectedPath
            ' A folder that cannot be saved, for want of rights under Program Files, is still used
            ' until the program ends.
            Try
                If Not System.IO.Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles + "\dalrevo") Then

                    System.IO.Directory.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.ProgramFiles + "\dalrevo")

                End If


                Dim file As System.IO.StreamWriter
                ' CreateText replaces any earlier content, so the file holds just the one path
                ' that main_Load reads back.
                file = System.IO.File.CreateText(My.Computer.FileSystem.SpecialDirectories.ProgramFiles + "\dalrevo\backupPath.db")
                file.Write(openfolder.SelectedPath)
                file.Close()
            Catch ex As Exception
                MsgBox("The backup folder could not be saved." + Chr(13) + ex.Message, MsgBoxStyle.Exclamation, "Error")
            End Try

        End If

    End Sub

    Private Sub stCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        F.copy()

    End Sub

    Private Sub stPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        F.paste()

    End Sub

    Private Sub cmdQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdQuit.Click
        End
    End Sub

    Private Sub CopyToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem1.Click

        F.copy()

    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click

        F.paste()

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    Private Sub LogToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogToolStripMenuItem.Click
        log.Show()
    End Sub

    Private Sub cmdSaveLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveLog.Click
        ' The current log text is passed as it stands; writing it to disk is left to saveLog.
        F.saveLog(txtLog.Text)
    End Sub

    Private Sub stCut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        F.cut()

    End Sub

    Private Sub CutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem1.Click

        F.cut()

    End Sub

    Private Sub GoToWebsiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoToWebsiteToolStripMenuItem.Click
        ' Process.Start with a web address opens it in the system's default browser.
        System.Diagnostics.Process.Start("http://freeware.example")
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click

        about.Show()

    End Sub

    Private Sub QuickTutorialToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuickTutorialToolStripMenuItem.Click

        tutorial.Show()

    End Sub

    Private Sub moreFreewareLB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("http://freeware.example")
    End Sub

    Private Sub moreFreewareLB_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles moreFreewareLB.LinkClicked
        System.Diagnostics.Process.Start("http://freeware.example")
    End Sub

    Private Sub freeGamesLB_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles freeGamesLB.LinkClicked

        System.Diagnostics.Process.Start("http://games.example")
    End Sub

    Private Sub CheckForUpdatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckForUpdatesToolStripMenuItem.Click

        System.Diagnostics.Process.Start("http://freeware.example/p/dalrevo.html")

    End Sub

    Private Sub ClearToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearToolStripMenuItem.Click

        StringTable.Rows.Clear()
        ' Same reset as cmdClear_Click: the table is emptied and its starting rows are recreated.
        F.creatRows()

    End Sub

    Private Sub NewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
        StringTable.Rows.Clear()
        F.creatRows()
    End Sub

    Private Sub CutToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripButton.Click
        F.cut()
    End Sub

    Private Sub CopyToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripButton.Click
        F.copy()
    End Sub

    Private Sub PasteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripButton.Click
        F.paste()
    End Sub

    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        ' The Help button opens the same tutorial window as the Quick Tutorial menu item.
        tutorial.Show()
    End Sub
End Class
