<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class tutorial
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbSteps = New System.Windows.Forms.Label()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbSteps
        '
        Me.lbSteps.Location = New System.Drawing.Point(12, 12)
        Me.lbSteps.Name = "lbSteps"
        Me.lbSteps.Size = New System.Drawing.Size(400, 100)
        Me.lbSteps.TabIndex = 0
        Me.lbSteps.Text = "1. Type each target string and its new string in a row of the table." & vbCrLf & _
            "2. Choose File and Browse for one file, or Folder, Browse for a folder and" & _
            " pick the extension (and Include subfolders if you want them)." & vbCrLf & _
            "3. Keep Backup checked to copy the originals to the backup folder first (Change" & _
            " picks another folder)." & vbCrLf & _
            "4. Click Replace and follow the progress window; Close it when it is done." & vbCrLf & _
            "5. The Log tab and Window > Log show the run's log, and Save log writes it to a" & _
            " file."
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(337, 115)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(75, 23)
        Me.cmdClose.TabIndex = 1
        Me.cmdClose.Text = "Close"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'tutorial
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 150)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.lbSteps)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "tutorial"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Quick tutorial"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbSteps As System.Windows.Forms.Label
    Friend WithEvents cmdClose As System.Windows.Forms.Button
End Class
