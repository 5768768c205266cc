''' <summary>
''' Shows the tutorial window; its Close button closes the window.
''' </summary>
Public Class tutorial

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
End Class
