''' <summary>
''' Drives the main window through its buttons, menus and toolbar, each test on a UI thread of its
''' own from Ui.Run. The tests check the string table's row counts, clipboard editing, the switch
''' between file and folder modes, the windows the main window opens, and the saved backup folder.
''' Tests that touch the saved folder go through RunWithoutSavedBackupFolder, which removes the
''' stored file first and afterwards puts back its old text, or its absence. Modal windows are
''' answered through Ui.AnsweringOK, and its count of answered windows is asserted.
''' </summary>
Public Class MainTests

    ''' <summary>Runs body on the UI thread with no saved backup folder, and puts the saved one back after.</summary>
    Private Shared Sub RunWithoutSavedBackupFolder(ByVal body As Action(Of String))
        Ui.Run(Sub()
                   ' The saved backup folder is kept as plain text in this file. Its path is
                   ' passed to body so the test can write, delete or block it.
                   Dim db = Path.Combine(FileIO.SpecialDirectories.ProgramFiles, "dalrevo", "backupPath.db")
                   ' Nothing here means no file existed, so the Finally block deletes the file
                   ' rather than writing it back.
                   Dim before = If(File.Exists(db), File.ReadAllText(db), Nothing)
                   Try
                       File.Delete(db)
                       body(db)
                   Finally
                       ' A test may put a directory at the file's path to make saving fail. That
                       ' directory must go before the old text can be written back.
                       If Directory.Exists(db) Then Directory.Delete(db)
                       If before Is Nothing Then File.Delete(db) Else File.WriteAllText(db, before)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub StartShowsTwelveRowsAndTheSavedBackupFolder()
        RunWithoutSavedBackupFolder(Sub(db)
                                        Dim m = Ui.ShowMain()
                                        Assert.Equal(13, m.StringTable.RowCount) ' twelve rows and the new row
                                        ' Row 11 is the last of the twelve, and its empty first
                                        ' cell shows the rows start blank.
                                        Assert.Null(m.StringTable.Rows(11).Cells(0).Value)
                                        ' With no saved file, the expected default backup folder
                                        ' is My Documents.
                                        Assert.Equal(FileIO.SpecialDirectories.MyDocuments, m.lbBackupPath.Text)

                                        Directory.CreateDirectory(Path.GetDirectoryName(db))
                                        File.WriteAllText(db, "/tmp/saved-backups")
                                        ' Dropping the default instance makes ShowMain build a
                                        ' fresh main window, which then reads the file just
                                        ' written.
                                        Ui.Forms.main = Nothing
                                        Assert.Equal("/tmp/saved-backups", Ui.ShowMain().lbBackupPath.Text)
                                    End Sub)
    End Sub

    <Fact>
    Public Sub ChangeSavesTheChosenBackupFolderOrSaysItCannot()
        RunWithoutSavedBackupFolder(Sub(db)
                                        Dim m = Ui.ShowMain()
                                        ' Emptying the label lets the test see that the click put
                                        ' a folder into it.
                                        m.lbBackupPath.Text = ""
                                        ' The label has no PerformClick and OnClick is protected,
                                        ' so reflection raises its Click event.
                                        Dim clickChange = Sub() GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(m.lbChangeBackupPath, {EventArgs.Empty})
                                        ' Only the folder dialog is expected here, with no message
                                        ' after a successful save.
                                        Assert.Equal(1, Ui.AnsweringOK(clickChange))
                                        Dim chosen = m.lbBackupPath.Text
                                        Assert.NotEqual("", chosen)
                                        ' The chosen folder is written as the whole text of the
                                        ' file.
                                        Assert.Equal(chosen, File.ReadAllText(db))

                                        ' A folder that cannot be saved is still shown and used, after a message.
                                        File.Delete(db)
                                        ' A directory at the file's path makes writing the file
                                        ' fail.
                                        Directory.CreateDirectory(db)
                                        m.lbBackupPath.Text = ""
                                        ' Two windows are expected now: the folder dialog, then
                                        ' the message saying the folder cannot be saved.
                                        Assert.Equal(2, Ui.AnsweringOK(clickChange))
                                        ' AnsweringOK picks the same first folder again, so the
                                        ' label matches the earlier choice.
                                        Assert.Equal(chosen, m.lbBackupPath.Text)
                                    End Sub)
    End Sub

    <Fact>
    Public Sub AddRowAddsOneAndEachClearRebuildsTwelve()
        Ui.Run(Sub()
                   Dim m = Ui.ShowMain()
                   m.cmdAddRow.PerformClick()
                   ' Add Row turns 13 rows into 14.
                   Assert.Equal(14, m.StringTable.RowCount)
                   ' Nothing stands for the Clear button, which is not a ToolStripItem. Each of
                   ' the three clears must restore the starting table.
                   For Each clear As ToolStripItem In New ToolStripItem() {Nothing, m.ClearToolStripMenuItem, m.NewToolStripButton}
                       Ui.SetRows(m, "a", "b")
                       ' The extra row makes the count differ from 13, so a clear that only
                       ' blanked cells would fail.
                       m.StringTable.Rows.Add()
                       If clear Is Nothing Then m.cmdClear.PerformClick() Else clear.PerformClick()
                       Assert.Equal(13, m.StringTable.RowCount)
                       ' Row 0 held "a", so Nothing here shows its contents are gone.
                       Assert.Null(m.StringTable.Rows(0).Cells(0).Value)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub CutCopyAndPasteGoThroughTheClipboard()
        Ui.Run(Sub()
                   Dim m = Ui.ShowMain()
                   Dim table = m.StringTable
                   Ui.SetRows(m, "alpha", "beta")
                   ' Clearing the selection first means only the cell selected next is acted on.
                   table.ClearSelection()
                   table.Rows(0).Cells(1).Selected = True
                   m.CopyToolStripMenuItem1.PerformClick()
                   ' Copy takes the selected cell's text, here the new string of row 0.
                   Assert.Equal("beta", Clipboard.GetText())

                   table.ClearSelection()
                   table.Rows(0).Cells(0).Selected = True
                   m.CutToolStripButton.PerformClick()
                   Assert.Equal("alpha", Clipboard.GetText())
                   ' Cut leaves an empty string in the cell, not Nothing.
                   Assert.Equal("", table.Rows(0).Cells(0).Value)

                   table.ClearSelection()
                   table.Rows(2).Cells(1).Selected = True
                   m.PasteToolStripMenuItem.PerformClick()
                   ' Row 2 was never filled, so its value can only come from the clipboard text
                   ' left by the cut.
                   Assert.Equal("alpha", table.Rows(2).Cells(1).Value)

                   ' An empty selected cell leaves the clipboard as it was.
                   table.ClearSelection()
                   table.Rows(3).Cells(0).Selected = True
                   ' The toolbar Copy and the menu Cut are both tried here, so all four copy and
                   ' cut items run once in this test.
                   m.CopyToolStripButton.PerformClick()
                   m.CutToolStripMenuItem1.PerformClick()
                   Assert.Equal("alpha", Clipboard.GetText())
               End Sub)
    End Sub

    <Fact>
    Public Sub FolderModeSwapsTheEnabledGroups()
        Ui.Run(Sub()
                   Dim m = Ui.ShowMain()
                   ' A file was browsed, so Replace is on; the folder mode has no folder yet.
                   m.txtFilePath.Text = "/tmp/page.txt"
                   m.cmdReplace.Enabled = True
                   ' Folder mode runs first, so Replace starts enabled and must be switched off.
                   ' Switching back must then turn it on again, because a file path is set.
                   For Each folder In {True, False}
                       m.radioFolder.Checked = folder
                       m.radioFile.Checked = Not folder
                       For Each c As Control In {m.txtDirPath, m.cmdBrowseFolder, m.comboExtension, m.chkSubfolders, m.lbExtension}
                           Assert.Equal(folder, c.Enabled)
                       Next
                       Assert.Equal(Not folder, m.txtFilePath.Enabled)
                       Assert.Equal(Not folder, m.cmdBrowseFile.Enabled)
                       ' Replace follows file mode: off in folder mode, and back on in file mode.
                       Assert.Equal(Not folder, m.cmdReplace.Enabled)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub WindowLogShowsTheLogWindowAndCloseHidesIt()
        Ui.Run(Sub()
                   Dim m = Ui.ShowMain()
                   m.LogToolStripMenuItem.PerformClick()
                   Dim log = Ui.Forms.log
                   Assert.True(log.Visible)
                   log.txtLog.Text = "kept"
                   ' Close only hides the log window, so the default instance stays the same
                   ' object and keeps its text.
                   log.cmdClose.PerformClick()
                   Assert.False(log.Visible)
                   Assert.Same(log, Ui.Forms.log)
                   Assert.Equal("kept", log.txtLog.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub HelpAboutOpensTheAboutWindow()
        Ui.Run(Sub()
                   Ui.ShowMain().AboutToolStripMenuItem.PerformClick()
                   Assert.True(Ui.Forms.about.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub QuickTutorialAndTheHelpButtonOpenTheTutorial()
        Ui.Run(Sub()
                   Dim m = Ui.ShowMain()
                   m.QuickTutorialToolStripMenuItem.PerformClick()
                   Assert.True(Ui.Forms.tutorial.Visible)
                   ' Closing the tutorial first means the second check cannot pass on the window
                   ' the menu item opened.
                   Ui.Forms.tutorial.cmdClose.PerformClick()
                   m.HelpToolStripButton.PerformClick()
                   Assert.True(Ui.Forms.tutorial.Visible)
               End Sub)
    End Sub
End Class
