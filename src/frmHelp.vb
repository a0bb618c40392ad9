' Closes the help window when Done is clicked, and shows a hover image on Done while the pointer
' is over it.
Option Strict On
Option Explicit On
Option Infer Off

Public Class frmHelp
    Private Sub btnDone_Click(sender As Object, e As EventArgs) Handles btnDone.Click
        Me.Close()
    End Sub

    Private Sub btnDone_MouseEnter(sender As Object, e As EventArgs) Handles btnDone.MouseEnter
        btnDone.Image = My.Resources.resImages.btnDone_hover
    End Sub

    ''' <summary>
    ''' Restores the normal image, or the hover image would stay after the pointer leaves.
    ''' </summary>
    Private Sub btnDone_MouseLeave(sender As Object, e As EventArgs) Handles btnDone.MouseLeave
        btnDone.Image = My.Resources.resImages.btnDone
    End Sub
End Class
