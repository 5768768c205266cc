''' <summary>
''' Runs Replace end to end on temporary files. ReplaceFile and ReplaceFolder fill the string table
''' and set the paths and backup folder as a user would, then click Replace. The tests then read
''' back the changed files, the backups and the progress window. One-file runs check the backup
''' name, the order rows apply in, the count and log in the progress window, and that a legacy
''' encoding is kept. Folder runs check the extension filter, the subfolder switch, and that nothing
''' is touched when the backup folder is refused or cannot be made.
''' </summary>
Public Class ReplaceTests

    ''' <summary>Sets the path box and safe file name as the browse dialog does, then clicks Replace.</summary>
    Private Shared Function ReplaceFile(ByVal file As String, ByVal backup As String) As Global.DalreVo.main
        Dim m = Ui.ShowMain()
        ' The rows are a to b, then b to c. Applied in order they turn "a" into "c", which shows
        ' that order matters.
        Ui.SetRows(m, "a", "b", "b", "c")
        m.txtFilePath.Text = file
        ' safeFileName is a private field filled by the browse dialog, and reflection sets it
        ' here. The backup name is expected to come from it, as Backup_page.txt.
        GetType(Global.DalreVo.main).GetField("safeFileName", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(m, Path.GetFileName(file))
        m.lbBackupPath.Text = backup
        ' Replace is only enabled once a file has been browsed, so the test enables it directly.
        m.cmdReplace.Enabled = True
        m.cmdReplace.PerformClick()
        Return m
    End Function

    <Fact>
    Public Sub ReplaceInOneFileBacksUpAndAppliesRowsInOrder()
        Ui.Run(Sub()
                   Dim dir = Ui.NewFolder()
                   Dim file = Path.Combine(dir, "page.txt")
                   ' The é checks that non-ASCII text survives the rewrite.
                   IO.File.WriteAllText(file, "a x é")
                   Dim m = ReplaceFile(file, Directory.CreateDirectory(Path.Combine(dir, "bak")).FullName)
                   Assert.Equal("c x é", IO.File.ReadAllText(file))
                   Assert.Equal("a x é", IO.File.ReadAllText(Path.Combine(dir, "bak", "Backup_page.txt")))
                   Dim progress = Ui.Forms.progress
                   Assert.Equal("page.txt", progress.lbName.Text)
                   ' The count is two: row 0 turns a into b, then row 1 turns that b into c.
                   Assert.Equal("2", progress.lbReplaced.Text)
                   Assert.Equal("100 %", progress.lbComplete.Text)
                   ' A completion of 100 % and an enabled Close button mark the end of the run.
                   Assert.True(progress.cmdClose.Enabled)

                   ' An empty row is skipped: the rows on either side of it both apply. A row with
                   ' no new string deletes its target. A file in a legacy code page keeps its bytes.
                   progress.cmdClose.PerformClick()
                   ' Writing the file with this encoding lets the byte comparison below show
                   ' whether the file was saved back in the same encoding.
                   Dim legacy = Text.Encoding.GetEncoding(1252)
                   IO.File.WriteAllText(file, "a x! é", legacy)
                   ' Trace of the run: "a x! é" becomes "b x! é" after row 0 and "c x! é" after
                   ' row 1. Empty row 2 is skipped. Row 3 gives "c y! é", and row 4, with no new
                   ' string, gives "c y é".
                   m.StringTable.Rows(3).Cells(0).Value = "x"
                   m.StringTable.Rows(3).Cells(1).Value = "y"
                   m.StringTable.Rows(4).Cells(0).Value = "!"
                   ' Backup is turned off, so this run only replaces.
                   m.chkBackup.Checked = False
                   m.cmdReplace.PerformClick()
                   Assert.Equal(legacy.GetBytes("c y é"), IO.File.ReadAllBytes(file))
                   Assert.Contains(file, Ui.Forms.progress.txtLog.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ClosingProgressSendsItsLogToTheMainLogTabAndTheLogWindow()
        Ui.Run(Sub()
                   Dim dir = Ui.NewFolder()
                   Dim file = Path.Combine(dir, "page.txt")
                   IO.File.WriteAllText(file, "a")
                   ' The file's own folder serves as the backup folder here.
                   Dim m = ReplaceFile(file, dir)
                   Dim runLog = Ui.Forms.progress.txtLog.Text
                   Assert.Contains(file, runLog)
                   Ui.Forms.progress.cmdClose.PerformClick()
                   ' The main window's log starts with a fixed header naming the program and ends
                   ' with the progress window's log.
                   Assert.StartsWith("DalreVo    ", m.txtLog.Text)
                   Assert.EndsWith(runLog, m.txtLog.Text)
                   Assert.Equal(m.txtLog.Text, Ui.Forms.log.txtLog.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' These paths are relative to the site folder. Path.Combine gives separators that suit the
    ''' platform.
    ''' </summary>
    Private Shared ReadOnly SubFile As String = Path.Combine("sub", "c.txt")
    Private Shared ReadOnly DeepFile As String = Path.Combine("sub", "deep", "d.txt")

    ''' <summary>
    ''' site holds a.txt, b.htm and two levels of subfolders, each file "old"; the row turns "old"
    ''' into "new". The backup folder is dir\bak unless backup names another.
    ''' </summary>
    Private Shared Function ReplaceFolder(ByVal subfolders As Boolean, Optional ByVal backup As Func(Of String, String) = Nothing) As String
        Dim dir = Ui.NewFolder()
        Dim site = Path.Combine(dir, "site")
        ' Creating sub/deep makes both subfolder levels in one call.
        Directory.CreateDirectory(Path.Combine(site, "sub", "deep"))
        For Each name In {"a.txt", "b.htm", SubFile, DeepFile}
            File.WriteAllText(Path.Combine(site, name), "old")
        Next
        Dim m = Ui.ShowMain()
        Ui.SetRows(m, "old", "new")
        m.radioFolder.Checked = True
        m.txtDirPath.Text = site
        ' Only .txt files match, so b.htm is the file that must stay "old".
        m.comboExtension.Text = "*.txt"
        m.chkSubfolders.Checked = subfolders
        ' backup receives the temporary folder and returns the backup path to use.
        m.lbBackupPath.Text = If(backup Is Nothing, Directory.CreateDirectory(Path.Combine(dir, "bak")).FullName, backup(dir))
        m.cmdReplace.Enabled = True
        m.cmdReplace.PerformClick()
        ' dir, not site, is returned so tests can reach both site and bak.
        Return dir
    End Function

    <Fact>
    Public Sub ReplaceInAFolderBacksUpTheTreeAndReplacesMatchingFiles()
        Ui.Run(Sub()
                   Dim dir = ReplaceFolder(True)
                   Assert.True(Ui.Forms.progress.cmdClose.Enabled)
                   For Each name In {"a.txt", "b.htm", SubFile, DeepFile}
                       ' The whole site tree is backed up under bak/site, b.htm included, even
                       ' though only .txt files are replaced.
                       Assert.Equal("old", File.ReadAllText(Path.Combine(dir, "bak", "site", name)))
                   Next
                   For Each name In {"a.txt", SubFile, DeepFile}
                       Assert.Equal("new", File.ReadAllText(Path.Combine(dir, "site", name)))
                   Next
                   Assert.Equal("old", File.ReadAllText(Path.Combine(dir, "site", "b.htm")))
               End Sub)
    End Sub

    <Fact>
    Public Sub ReplaceInAFolderWithoutSubfoldersLeavesThemAsTheyWere()
        Ui.Run(Sub()
                   Dim dir = ReplaceFolder(False)
                   Assert.True(Ui.Forms.progress.cmdClose.Enabled)
                   Assert.Equal("new", File.ReadAllText(Path.Combine(dir, "site", "a.txt")))
                   ' Without subfolders, only the top folder's .txt files change.
                   Assert.Equal("old", File.ReadAllText(Path.Combine(dir, "site", SubFile)))
               End Sub)
    End Sub

    <Fact>
    Public Sub ReplaceInAFolderStopsWhenTheBackupIsRefusedOrFails()
        Ui.Run(Sub()
                   ' The target folder itself, its parent (where the backup would land on the
                   ' target), and a file, where no backup folder can be made.
                   For Each backup As Func(Of String, String) In {
                           Function(dir) Path.Combine(dir, "site"),
                           Function(dir) dir,
                           Function(dir) Path.Combine(dir, "site", "a.txt")}
                       ' dir is assigned inside the lambda because ReplaceFolder runs within
                       ' AnsweringOK.
                       Dim dir As String = Nothing
                       ' Each case must raise exactly one message, and every file under site must
                       ' keep its old text.
                       Assert.Equal(1, Ui.AnsweringOK(Sub() dir = ReplaceFolder(True, backup)))
                       For Each name In {"a.txt", "b.htm", SubFile, DeepFile}
                           Assert.Equal("old", File.ReadAllText(Path.Combine(dir, "site", name)))
                       Next
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub GetShortNameTakesThePartAfterTheLastSeparator()
        Dim f As New Global.DalreVo.functions
        ' getShortName splits on both \ and /. A name with no separator comes back whole, and a
        ' trailing separator leaves an empty name.
        Assert.Equal("site", f.getShortName("C:\Work\site"))
        Assert.Equal("site", f.getShortName("/tmp/work/site"))
        Assert.Equal("site", f.getShortName("site"))
        Assert.Equal("", f.getShortName("/tmp/work/"))
    End Sub
End Class
