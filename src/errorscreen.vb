' The modal error dialog that returnapp closes, returning to the launcher.
Imports System.Drawing.Drawing2D
Public Class errorscreen

    Private Sub returnapp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles returnapp.Click
        Me.Close()
    End Sub
End Class
