<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class main
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(main))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.CutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.ClearToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WindowToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.LogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.QuickTutorialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GoToWebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.CheckForUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PastToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.PreferencesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StringTable = New System.Windows.Forms.DataGridView
        Me.TargetStrings = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NewStrings = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.statusbar = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.cmdReplace = New System.Windows.Forms.Button
        Me.cmdClear = New System.Windows.Forms.Button
        Me.cmdAddRow = New System.Windows.Forms.Button
        Me.cmdQuit = New System.Windows.Forms.Button
        Me.tabLog = New System.Windows.Forms.TabPage
        Me.cmdSaveLog = New System.Windows.Forms.Button
        Me.txtLog = New System.Windows.Forms.TextBox
        Me.tabPrepreation = New System.Windows.Forms.TabPage
        Me.gbTarget = New System.Windows.Forms.GroupBox
        Me.lbChangeBackupPath = New System.Windows.Forms.Label
        Me.lbBackupPath = New System.Windows.Forms.Label
        Me.chkBackup = New System.Windows.Forms.CheckBox
        Me.chkSubfolders = New System.Windows.Forms.CheckBox
        Me.lbExtension = New System.Windows.Forms.Label
        Me.comboExtension = New System.Windows.Forms.ComboBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.radioFolder = New System.Windows.Forms.RadioButton
        Me.radioFile = New System.Windows.Forms.RadioButton
        Me.cmdBrowseFolder = New System.Windows.Forms.Button
        Me.cmdBrowseFile = New System.Windows.Forms.Button
        Me.txtDirPath = New System.Windows.Forms.TextBox
        Me.txtFilePath = New System.Windows.Forms.TextBox
        Me.TabControl = New System.Windows.Forms.TabControl
        Me.ToolStripOpen = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSave = New System.Windows.Forms.ToolStripButton
        Me.ToolStripNew = New System.Windows.Forms.ToolStripButton
        Me.ToolStripCut = New System.Windows.Forms.ToolStripButton
        Me.ToolStripCopy = New System.Windows.Forms.ToolStripButton
        Me.ToolStripPaste = New System.Windows.Forms.ToolStripButton
        Me.moreFreewareLB = New System.Windows.Forms.LinkLabel
        Me.freeGamesLB = New System.Windows.Forms.LinkLabel
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.CutToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.CopyToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.PasteToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.MenuStrip1.SuspendLayout()
        CType(Me.StringTable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.tabLog.SuspendLayout()
        Me.tabPrepreation.SuspendLayout()
        Me.gbTarget.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabControl.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem1, Me.WindowToolStripMenuItem1, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(917, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'EditToolStripMenuItem1
        '
        Me.EditToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CutToolStripMenuItem1, Me.CopyToolStripMenuItem1, Me.PasteToolStripMenuItem, Me.ToolStripSeparator8, Me.ClearToolStripMenuItem})
        Me.EditToolStripMenuItem1.Name = "EditToolStripMenuItem1"
        Me.EditToolStripMenuItem1.Size = New System.Drawing.Size(37, 20)
        Me.EditToolStripMenuItem1.Text = "Edit"
        '
        'CutToolStripMenuItem1
        '
        Me.CutToolStripMenuItem1.Name = "CutToolStripMenuItem1"
        Me.CutToolStripMenuItem1.Size = New System.Drawing.Size(101, 22)
        Me.CutToolStripMenuItem1.Text = "Cut"
        '
        'CopyToolStripMenuItem1
        '
        Me.CopyToolStripMenuItem1.Name = "CopyToolStripMenuItem1"
        Me.CopyToolStripMenuItem1.Size = New System.Drawing.Size(101, 22)
        Me.CopyToolStripMenuItem1.Text = "Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(101, 22)
        Me.PasteToolStripMenuItem.Text = "Paste"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(98, 6)
        '
        'ClearToolStripMenuItem
        '
        Me.ClearToolStripMenuItem.Name = "ClearToolStripMenuItem"
        Me.ClearToolStripMenuItem.Size = New System.Drawing.Size(101, 22)
        Me.ClearToolStripMenuItem.Text = "Clear"
        '
        'WindowToolStripMenuItem1
        '
        Me.WindowToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LogToolStripMenuItem})
        Me.WindowToolStripMenuItem1.Name = "WindowToolStripMenuItem1"
        Me.WindowToolStripMenuItem1.Size = New System.Drawing.Size(57, 20)
        Me.WindowToolStripMenuItem1.Text = "Window"
        '
        'LogToolStripMenuItem
        '
        Me.LogToolStripMenuItem.Name = "LogToolStripMenuItem"
        Me.LogToolStripMenuItem.Size = New System.Drawing.Size(91, 22)
        Me.LogToolStripMenuItem.Text = "Log"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.QuickTutorialToolStripMenuItem, Me.GoToWebsiteToolStripMenuItem, Me.ToolStripSeparator4, Me.CheckForUpdatesToolStripMenuItem, Me.ToolStripSeparator6, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'QuickTutorialToolStripMenuItem
        '
        Me.QuickTutorialToolStripMenuItem.Name = "QuickTutorialToolStripMenuItem"
        Me.QuickTutorialToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.QuickTutorialToolStripMenuItem.Text = "Quick tutorial"
        '
        'GoToWebsiteToolStripMenuItem
        '
        Me.GoToWebsiteToolStripMenuItem.Name = "GoToWebsiteToolStripMenuItem"
        Me.GoToWebsiteToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.GoToWebsiteToolStripMenuItem.Text = "More software"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(160, 6)
        '
        'CheckForUpdatesToolStripMenuItem
        '
        Me.CheckForUpdatesToolStripMenuItem.Name = "CheckForUpdatesToolStripMenuItem"
        Me.CheckForUpdatesToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.CheckForUpdatesToolStripMenuItem.Text = "Check for Updates"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(160, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.AboutToolStripMenuItem.Text = "About..."
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(35, 20)
        Me.ToolStripMenuItem1.Text = "File"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(100, 22)
        Me.ToolStripMenuItem2.Text = "New"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PastToolStripMenuItem, Me.DeleteToolStripMenuItem, Me.ToolStripSeparator1, Me.PreferencesToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.CutToolStripMenuItem.Text = "Cut"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.CopyToolStripMenuItem.Text = "Copy"
        '
        'PastToolStripMenuItem
        '
        Me.PastToolStripMenuItem.Name = "PastToolStripMenuItem"
        Me.PastToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.PastToolStripMenuItem.Text = "Past"
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.DeleteToolStripMenuItem.Text = "Delete"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(129, 6)
        '
        'PreferencesToolStripMenuItem
        '
        Me.PreferencesToolStripMenuItem.Name = "PreferencesToolStripMenuItem"
        Me.PreferencesToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.PreferencesToolStripMenuItem.Text = "Preferences"
        '
        'WindowToolStripMenuItem
        '
        Me.WindowToolStripMenuItem.Name = "WindowToolStripMenuItem"
        Me.WindowToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.WindowToolStripMenuItem.Text = "Window"
        '
        'StringTable
        '
        Me.StringTable.AllowUserToResizeColumns = False
        Me.StringTable.AllowUserToResizeRows = False
        Me.StringTable.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.StringTable.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TargetStrings, Me.NewStrings})
        Me.StringTable.Location = New System.Drawing.Point(10, 64)
        Me.StringTable.Name = "StringTable"
        Me.StringTable.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.StringTable.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.StringTable.Size = New System.Drawing.Size(896, 292)
        Me.StringTable.TabIndex = 0
        '
        'TargetStrings
        '
        Me.TargetStrings.FillWeight = 500.0!
        Me.TargetStrings.Frozen = True
        Me.TargetStrings.HeaderText = "Target Strings"
        Me.TargetStrings.Name = "TargetStrings"
        Me.TargetStrings.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TargetStrings.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TargetStrings.Width = 420
        '
        'NewStrings
        '
        Me.NewStrings.DividerWidth = 5
        Me.NewStrings.FillWeight = 500.0!
        Me.NewStrings.Frozen = True
        Me.NewStrings.HeaderText = "New Strings"
        Me.NewStrings.Name = "NewStrings"
        Me.NewStrings.Width = 430
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.statusbar})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 574)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(917, 22)
        Me.StatusStrip1.TabIndex = 3
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'statusbar
        '
        Me.statusbar.Name = "statusbar"
        Me.statusbar.Size = New System.Drawing.Size(38, 17)
        Me.statusbar.Text = "Ready"
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(38, 17)
        Me.ToolStripStatusLabel.Text = "Ready"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'cmdReplace
        '
        Me.cmdReplace.Enabled = False
        Me.cmdReplace.Location = New System.Drawing.Point(765, 536)
        Me.cmdReplace.Name = "cmdReplace"
        Me.cmdReplace.Size = New System.Drawing.Size(139, 29)
        Me.cmdReplace.TabIndex = 14
        Me.cmdReplace.Text = "Replace"
        Me.cmdReplace.UseVisualStyleBackColor = True
        '
        'cmdClear
        '
        Me.cmdClear.Location = New System.Drawing.Point(765, 418)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(139, 29)
        Me.cmdClear.TabIndex = 12
        Me.cmdClear.Text = "Clear"
        Me.cmdClear.UseVisualStyleBackColor = True
        '
        'cmdAddRow
        '
        Me.cmdAddRow.Location = New System.Drawing.Point(765, 384)
        Me.cmdAddRow.Name = "cmdAddRow"
        Me.cmdAddRow.Size = New System.Drawing.Size(139, 29)
        Me.cmdAddRow.TabIndex = 11
        Me.cmdAddRow.Text = "Add row"
        Me.cmdAddRow.UseVisualStyleBackColor = True
        '
        'cmdQuit
        '
        Me.cmdQuit.Location = New System.Drawing.Point(765, 450)
        Me.cmdQuit.Name = "cmdQuit"
        Me.cmdQuit.Size = New System.Drawing.Size(139, 29)
        Me.cmdQuit.TabIndex = 13
        Me.cmdQuit.Text = "Exit"
        Me.cmdQuit.UseVisualStyleBackColor = True
        '
        'tabLog
        '
        Me.tabLog.Controls.Add(Me.cmdSaveLog)
        Me.tabLog.Controls.Add(Me.txtLog)
        Me.tabLog.Location = New System.Drawing.Point(4, 22)
        Me.tabLog.Name = "tabLog"
        Me.tabLog.Padding = New System.Windows.Forms.Padding(3)
        Me.tabLog.Size = New System.Drawing.Size(737, 174)
        Me.tabLog.TabIndex = 1
        Me.tabLog.Text = "Log"
        Me.tabLog.UseVisualStyleBackColor = True
        '
        'cmdSaveLog
        '
        Me.cmdSaveLog.Location = New System.Drawing.Point(642, 9)
        Me.cmdSaveLog.Name = "cmdSaveLog"
        Me.cmdSaveLog.Size = New System.Drawing.Size(75, 23)
        Me.cmdSaveLog.TabIndex = 2
        Me.cmdSaveLog.Text = "Save log"
        Me.cmdSaveLog.UseVisualStyleBackColor = True
        '
        'txtLog
        '
        Me.txtLog.Location = New System.Drawing.Point(15, 9)
        Me.txtLog.Multiline = True
        Me.txtLog.Name = "txtLog"
        Me.txtLog.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtLog.Size = New System.Drawing.Size(610, 140)
        Me.txtLog.TabIndex = 0
        '
        'tabPrepreation
        '
        Me.tabPrepreation.Controls.Add(Me.gbTarget)
        Me.tabPrepreation.Location = New System.Drawing.Point(4, 22)
        Me.tabPrepreation.Name = "tabPrepreation"
        Me.tabPrepreation.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPrepreation.Size = New System.Drawing.Size(737, 174)
        Me.tabPrepreation.TabIndex = 0
        Me.tabPrepreation.Text = "Prepreration"
        Me.tabPrepreation.UseVisualStyleBackColor = True
        '
        'gbTarget
        '
        Me.gbTarget.Controls.Add(Me.lbChangeBackupPath)
        Me.gbTarget.Controls.Add(Me.lbBackupPath)
        Me.gbTarget.Controls.Add(Me.chkBackup)
        Me.gbTarget.Controls.Add(Me.chkSubfolders)
        Me.gbTarget.Controls.Add(Me.lbExtension)
        Me.gbTarget.Controls.Add(Me.comboExtension)
        Me.gbTarget.Controls.Add(Me.Panel1)
        Me.gbTarget.Controls.Add(Me.cmdBrowseFolder)
        Me.gbTarget.Controls.Add(Me.cmdBrowseFile)
        Me.gbTarget.Controls.Add(Me.txtDirPath)
        Me.gbTarget.Controls.Add(Me.txtFilePath)
        Me.gbTarget.Location = New System.Drawing.Point(14, 11)
        Me.gbTarget.Name = "gbTarget"
        Me.gbTarget.Size = New System.Drawing.Size(705, 150)
        Me.gbTarget.TabIndex = 1
        Me.gbTarget.TabStop = False
        Me.gbTarget.Text = "Target"
        '
        'lbChangeBackupPath
        '
        Me.lbChangeBackupPath.AutoSize = True
        Me.lbChangeBackupPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lbChangeBackupPath.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbChangeBackupPath.Location = New System.Drawing.Point(648, 125)
        Me.lbChangeBackupPath.Name = "lbChangeBackupPath"
        Me.lbChangeBackupPath.Size = New System.Drawing.Size(44, 13)
        Me.lbChangeBackupPath.TabIndex = 10
        Me.lbChangeBackupPath.Text = "Change"
        '
        'lbBackupPath
        '
        Me.lbBackupPath.AutoSize = True
        Me.lbBackupPath.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbBackupPath.Location = New System.Drawing.Point(154, 125)
        Me.lbBackupPath.Name = "lbBackupPath"
        Me.lbBackupPath.Size = New System.Drawing.Size(28, 13)
        Me.lbBackupPath.TabIndex = 9
        Me.lbBackupPath.Text = "path"
        '
        'chkBackup
        '
        Me.chkBackup.AutoSize = True
        Me.chkBackup.Checked = True
        Me.chkBackup.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkBackup.Location = New System.Drawing.Point(89, 124)
        Me.chkBackup.Name = "chkBackup"
        Me.chkBackup.Size = New System.Drawing.Size(66, 17)
        Me.chkBackup.TabIndex = 9
        Me.chkBackup.Text = "Backup:"
        Me.chkBackup.UseVisualStyleBackColor = True
        '
        'chkSubfolders
        '
        Me.chkSubfolders.AutoSize = True
        Me.chkSubfolders.Enabled = False
        Me.chkSubfolders.Location = New System.Drawing.Point(286, 93)
        Me.chkSubfolders.Name = "chkSubfolders"
        Me.chkSubfolders.Size = New System.Drawing.Size(185, 17)
        Me.chkSubfolders.TabIndex = 8
        Me.chkSubfolders.Text = "Include subfolders in this directory"
        Me.chkSubfolders.UseVisualStyleBackColor = True
        '
        'lbExtension
        '
        Me.lbExtension.AutoSize = True
        Me.lbExtension.Enabled = False
        Me.lbExtension.Location = New System.Drawing.Point(86, 94)
        Me.lbExtension.Name = "lbExtension"
        Me.lbExtension.Size = New System.Drawing.Size(56, 13)
        Me.lbExtension.TabIndex = 6
        Me.lbExtension.Text = "Extension:"
        '
        'comboExtension
        '
        Me.comboExtension.Enabled = False
        Me.comboExtension.FormattingEnabled = True
        Me.comboExtension.Items.AddRange(New Object() {"*.as", "*.asp", "*.c", "*.cfc", "*.cfm", "*.css", "*.dtd", "*.dwt", "*.edml", "*.htm", "*.html", "*.java", "*.js", "*.jsf", "*.jsp", "*.jst", "*.lasso", "*.lbi", "*.php", "*.php3", "*.php4", "*.shtm", "*.shtml", "*.ssi", "*.tld", "*.txt", "*.wml", "*.xml", "*.xsd", "*.xsl", "*.xslt"})
        Me.comboExtension.Location = New System.Drawing.Point(145, 91)
        Me.comboExtension.Name = "comboExtension"
        Me.comboExtension.Size = New System.Drawing.Size(121, 21)
        Me.comboExtension.Sorted = True
        Me.comboExtension.TabIndex = 7
        Me.comboExtension.Text = "*.txt"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.radioFolder)
        Me.Panel1.Controls.Add(Me.radioFile)
        Me.Panel1.Location = New System.Drawing.Point(22, 23)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(66, 66)
        Me.Panel1.TabIndex = 4
        '
        'radioFolder
        '
        Me.radioFolder.AutoSize = True
        Me.radioFolder.Location = New System.Drawing.Point(11, 36)
        Me.radioFolder.Name = "radioFolder"
        Me.radioFolder.Size = New System.Drawing.Size(54, 17)
        Me.radioFolder.TabIndex = 4
        Me.radioFolder.Text = "Folder"
        Me.radioFolder.UseVisualStyleBackColor = True
        '
        'radioFile
        '
        Me.radioFile.AutoSize = True
        Me.radioFile.Checked = True
        Me.radioFile.Location = New System.Drawing.Point(11, 5)
        Me.radioFile.Name = "radioFile"
        Me.radioFile.Size = New System.Drawing.Size(41, 17)
        Me.radioFile.TabIndex = 1
        Me.radioFile.TabStop = True
        Me.radioFile.Text = "File"
        Me.radioFile.UseVisualStyleBackColor = True
        '
        'cmdBrowseFolder
        '
        Me.cmdBrowseFolder.Enabled = False
        Me.cmdBrowseFolder.Location = New System.Drawing.Point(421, 59)
        Me.cmdBrowseFolder.Name = "cmdBrowseFolder"
        Me.cmdBrowseFolder.Size = New System.Drawing.Size(75, 23)
        Me.cmdBrowseFolder.TabIndex = 6
        Me.cmdBrowseFolder.Text = "Browse"
        Me.cmdBrowseFolder.UseVisualStyleBackColor = True
        '
        'cmdBrowseFile
        '
        Me.cmdBrowseFile.Location = New System.Drawing.Point(421, 26)
        Me.cmdBrowseFile.Name = "cmdBrowseFile"
        Me.cmdBrowseFile.Size = New System.Drawing.Size(75, 23)
        Me.cmdBrowseFile.TabIndex = 3
        Me.cmdBrowseFile.Text = "Browse"
        Me.cmdBrowseFile.UseVisualStyleBackColor = True
        '
        'txtDirPath
        '
        Me.txtDirPath.Enabled = False
        Me.txtDirPath.Location = New System.Drawing.Point(92, 60)
        Me.txtDirPath.Name = "txtDirPath"
        Me.txtDirPath.Size = New System.Drawing.Size(323, 20)
        Me.txtDirPath.TabIndex = 5
        '
        'txtFilePath
        '
        Me.txtFilePath.Location = New System.Drawing.Point(92, 27)
        Me.txtFilePath.Name = "txtFilePath"
        Me.txtFilePath.Size = New System.Drawing.Size(323, 20)
        Me.txtFilePath.TabIndex = 2
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.tabPrepreation)
        Me.TabControl.Controls.Add(Me.tabLog)
        Me.TabControl.Location = New System.Drawing.Point(10, 365)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(745, 200)
        Me.TabControl.TabIndex = 5
        '
        'ToolStripOpen
        '
        Me.ToolStripOpen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripOpen.Image = CType(resources.GetObject("ToolStripOpen.Image"), System.Drawing.Image)
        Me.ToolStripOpen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripOpen.Name = "ToolStripOpen"
        Me.ToolStripOpen.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripOpen.Text = "ToolStripButton1"
        '
        'ToolStripSave
        '
        Me.ToolStripSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSave.Image = CType(resources.GetObject("ToolStripSave.Image"), System.Drawing.Image)
        Me.ToolStripSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSave.Name = "ToolStripSave"
        Me.ToolStripSave.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripSave.Text = "ToolStripSave"
        '
        'ToolStripNew
        '
        Me.ToolStripNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripNew.Image = CType(resources.GetObject("ToolStripNew.Image"), System.Drawing.Image)
        Me.ToolStripNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripNew.Name = "ToolStripNew"
        Me.ToolStripNew.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripNew.Text = "ToolStripButton2"
        '
        'ToolStripCut
        '
        Me.ToolStripCut.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripCut.Image = CType(resources.GetObject("ToolStripCut.Image"), System.Drawing.Image)
        Me.ToolStripCut.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripCut.Name = "ToolStripCut"
        Me.ToolStripCut.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripCut.Text = "ToolStripCut"
        '
        'ToolStripCopy
        '
        Me.ToolStripCopy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripCopy.Image = CType(resources.GetObject("ToolStripCopy.Image"), System.Drawing.Image)
        Me.ToolStripCopy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripCopy.Name = "ToolStripCopy"
        Me.ToolStripCopy.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripCopy.Text = "ToolStripButton3"
        '
        'ToolStripPaste
        '
        Me.ToolStripPaste.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripPaste.Image = CType(resources.GetObject("ToolStripPaste.Image"), System.Drawing.Image)
        Me.ToolStripPaste.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripPaste.Name = "ToolStripPaste"
        Me.ToolStripPaste.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripPaste.Text = "ToolStripButton4"
        '
        'moreFreewareLB
        '
        Me.moreFreewareLB.AutoSize = True
        Me.moreFreewareLB.LinkColor = System.Drawing.Color.SteelBlue
        Me.moreFreewareLB.Location = New System.Drawing.Point(829, 578)
        Me.moreFreewareLB.Name = "moreFreewareLB"
        Me.moreFreewareLB.Size = New System.Drawing.Size(78, 13)
        Me.moreFreewareLB.TabIndex = 17
        Me.moreFreewareLB.TabStop = True
        Me.moreFreewareLB.Text = "More Freeware"
        Me.moreFreewareLB.VisitedLinkColor = System.Drawing.Color.SteelBlue
        '
        'freeGamesLB
        '
        Me.freeGamesLB.AutoSize = True
        Me.freeGamesLB.LinkColor = System.Drawing.Color.SteelBlue
        Me.freeGamesLB.Location = New System.Drawing.Point(730, 578)
        Me.freeGamesLB.Name = "freeGamesLB"
        Me.freeGamesLB.Size = New System.Drawing.Size(97, 13)
        Me.freeGamesLB.TabIndex = 18
        Me.freeGamesLB.TabStop = True
        Me.freeGamesLB.Text = "Free Online Games"
        Me.freeGamesLB.VisitedLinkColor = System.Drawing.Color.SteelBlue
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewToolStripButton.Image = CType(resources.GetObject("NewToolStripButton.Image"), System.Drawing.Image)
        Me.NewToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripButton.Name = "NewToolStripButton"
        Me.NewToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.NewToolStripButton.Text = "Clear"
        '
        'CutToolStripButton
        '
        Me.CutToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CutToolStripButton.Image = CType(resources.GetObject("CutToolStripButton.Image"), System.Drawing.Image)
        Me.CutToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CutToolStripButton.Name = "CutToolStripButton"
        Me.CutToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.CutToolStripButton.Text = "C&ut"
        '
        'CopyToolStripButton
        '
        Me.CopyToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CopyToolStripButton.Image = CType(resources.GetObject("CopyToolStripButton.Image"), System.Drawing.Image)
        Me.CopyToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyToolStripButton.Name = "CopyToolStripButton"
        Me.CopyToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.CopyToolStripButton.Text = "&Copy"
        '
        'PasteToolStripButton
        '
        Me.PasteToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PasteToolStripButton.Image = CType(resources.GetObject("PasteToolStripButton.Image"), System.Drawing.Image)
        Me.PasteToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PasteToolStripButton.Name = "PasteToolStripButton"
        Me.PasteToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PasteToolStripButton.Text = "&Paste"
        '
        'toolStripSeparator7
        '
        Me.toolStripSeparator7.Name = "toolStripSeparator7"
        Me.toolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'HelpToolStripButton
        '
        Me.HelpToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpToolStripButton.Image = CType(resources.GetObject("HelpToolStripButton.Image"), System.Drawing.Image)
        Me.HelpToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        Me.HelpToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.HelpToolStripButton.Text = "He&lp"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator3, Me.CutToolStripButton, Me.CopyToolStripButton, Me.PasteToolStripButton, Me.NewToolStripButton, Me.toolStripSeparator7, Me.HelpToolStripButton})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(917, 25)
        Me.ToolStrip1.TabIndex = 4
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(917, 596)
        Me.Controls.Add(Me.freeGamesLB)
        Me.Controls.Add(Me.moreFreewareLB)
        Me.Controls.Add(Me.cmdQuit)
        Me.Controls.Add(Me.cmdAddRow)
        Me.Controls.Add(Me.cmdClear)
        Me.Controls.Add(Me.cmdReplace)
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.StringTable)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(923, 626)
        Me.MinimumSize = New System.Drawing.Size(923, 626)
        Me.Name = "main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DalreVo"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.StringTable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.tabLog.ResumeLayout(False)
        Me.tabLog.PerformLayout()
        Me.tabPrepreation.ResumeLayout(False)
        Me.gbTarget.ResumeLayout(False)
        Me.gbTarget.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabControl.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PastToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PreferencesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StringTable As System.Windows.Forms.DataGridView
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents cmdReplace As System.Windows.Forms.Button
    Friend WithEvents cmdClear As System.Windows.Forms.Button
    Friend WithEvents cmdAddRow As System.Windows.Forms.Button
    Friend WithEvents cmdQuit As System.Windows.Forms.Button
    Friend WithEvents TargetStrings As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NewStrings As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripOpen As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripCut As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripCopy As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripPaste As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents statusbar As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tabLog As System.Windows.Forms.TabPage
    Friend WithEvents cmdSaveLog As System.Windows.Forms.Button
    Friend WithEvents txtLog As System.Windows.Forms.TextBox
    Friend WithEvents tabPrepreation As System.Windows.Forms.TabPage
    Friend WithEvents gbTarget As System.Windows.Forms.GroupBox
    Friend WithEvents lbChangeBackupPath As System.Windows.Forms.Label
    Friend WithEvents lbBackupPath As System.Windows.Forms.Label
    Friend WithEvents chkBackup As System.Windows.Forms.CheckBox
    Friend WithEvents chkSubfolders As System.Windows.Forms.CheckBox
    Friend WithEvents lbExtension As System.Windows.Forms.Label
    Friend WithEvents comboExtension As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents radioFolder As System.Windows.Forms.RadioButton
    Friend WithEvents radioFile As System.Windows.Forms.RadioButton
    Friend WithEvents cmdBrowseFolder As System.Windows.Forms.Button
    Friend WithEvents cmdBrowseFile As System.Windows.Forms.Button
    Friend WithEvents txtDirPath As System.Windows.Forms.TextBox
    Friend WithEvents txtFilePath As System.Windows.Forms.TextBox
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents QuickTutorialToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoToWebsiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents moreFreewareLB As System.Windows.Forms.LinkLabel
    Friend WithEvents freeGamesLB As System.Windows.Forms.LinkLabel
    Friend WithEvents CheckForUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ClearToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NewToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CutToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CopyToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PasteToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip

End Class
