Public Class frmUnsupported

    Private Sub btnDone_MouseEnter(sender As System.Object, e As System.EventArgs) Handles btnDone.MouseEnter
        btnDone.Image = My.Resources.resImages.btnDone_hover
    End Sub

    Private Sub btnDone_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnDone.MouseLeave
        btnDone.Image = My.Resources.resImages.btnDone
    End Sub

    ''' <summary>
    ''' End stops the whole process at once.
    ''' </summary>
    Private Sub btnDone_Click(sender As System.Object, e As System.EventArgs) Handles btnDone.Click
        End
    End Sub

    ''' <summary>
    ''' Any close, including the title-bar X, ends the whole application, so the program cannot go on.
    ''' </summary>
    Private Sub frmUnsupported_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        End
    End Sub
End Class
