''' <summary>
''' Done hides the form instead of closing it, so the instance and whatever dgResults holds stay
''' available to be shown again, and the Done image swaps to its hover version while the pointer is
''' over it.
''' </summary>
Public Class frmResult

    Private Sub btnDone_Click(sender As System.Object, e As System.EventArgs) Handles btnDone.Click
        'hide it
        Me.Hide()
    End Sub


    Private Sub btnDone_MouseEnter(sender As System.Object, e As System.EventArgs) Handles btnDone.MouseEnter
        btnDone.Image = My.Resources.resImages.btnDone_hover
    End Sub

    Private Sub btnDone_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnDone.MouseLeave
        btnDone.Image = My.Resources.resImages.btnDone
    End Sub

    Private Sub dgResults_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgResults.CellContentClick

    End Sub
End Class
