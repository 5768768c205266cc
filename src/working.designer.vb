<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class working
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
        Me.lbWorking = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lbWorking
        '
        Me.lbWorking.AutoSize = True
        Me.lbWorking.Location = New System.Drawing.Point(20, 20)
        Me.lbWorking.Name = "lbWorking"
        Me.lbWorking.Size = New System.Drawing.Size(200, 13)
        Me.lbWorking.TabIndex = 0
        Me.lbWorking.Text = "Working, please wait..."
        '
        'working
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(240, 55)
        Me.Controls.Add(Me.lbWorking)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "working"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DalreVo"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbWorking As System.Windows.Forms.Label
End Class
