''' <summary>
''' The "please wait" window of a Replace run: main shows it while the backup is made, and the
''' copy and replace loops repaint it.
''' </summary>
Public Class working

End Class
