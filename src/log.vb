''' <summary>
''' Log window that only hides when Close is clicked, so its text stays, and that saves its text box
''' contents to a chosen .txt file through functions.saveLog.
''' </summary>
Public Class log

    Private F As New functions

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Hide()
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        F.saveLog(Me.txtLog.Text)
    End Sub

    Private Sub txtLog_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLog.TextChanged
    End Sub
End Class
