''' <summary>
''' Shows replace progress in a topmost window whose title-bar close box is disabled, so it is left
''' through the Close button, which copies its log into the main form's log under a timestamped
''' header and mirrors that into the log form.
''' </summary>
Public Class progress
    Private F As New functions

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Const CS_NOCLOSE As Integer = &H200
            Dim C As CreateParams
            C = MyBase.CreateParams
            ' The base class style is replaced here, not combined with these bits.
            C.ClassStyle = CS_NOCLOSE Or &H8
            Return C
        End Get
    End Property

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        ' Setting Text rather than appending clears the earlier main log before this run's entries
        ' are added.
        main.txtLog.Text = "DalreVo    " & Date.Now & vbCrLf
        main.txtLog.AppendText("----------------------------------------------------------------" & vbCrLf & vbCrLf)
        main.txtLog.AppendText(Me.txtLog.Text)

        log.txtLog.Text = main.txtLog.Text

        Me.Close()
    End Sub
    Private Sub progress_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TopMost = True
        Me.lbName.Text = F.getShortName(main.txtFilePath.Text)
        Me.lbPath.Text = main.txtFilePath.Text
        Me.lbReplaced.Text = "0"
    End Sub

    Private Sub txtLog_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLog.TextChanged

    End Sub
End Class
