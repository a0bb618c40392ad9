''' <summary>
''' Shows a progress window in which the Cancel button, the Done button and any closing of the
''' window all call the same cancelProgress routine, while Details opens the frmResult window
''' alongside it. Each of the three buttons swaps to its hover image from the resource set on mouse
''' enter and back to its normal image on mouse leave.
''' </summary>
Public Class frmProgress
    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        cancelProgress()
    End Sub
    Private Sub btnCancel_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.MouseEnter
        btnCancel.Image = My.Resources.resImages.btnCancel_hover
    End Sub
    Private Sub btnCancel_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.MouseLeave
        btnCancel.Image = My.Resources.resImages.btnCancel
    End Sub

    ''' <summary>
    ''' This handler runs on every close, including the title-bar close box, so shutting the window
    ''' goes through the same cancelProgress path as the buttons.
    ''' </summary>
    Private Sub frmProgress_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        cancelProgress()
    End Sub

    Private Sub btnDone_Click(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnDone.Click
        cancelProgress()
    End Sub

    Private Sub btnDone_MouseEnter(sender As Object, e As System.EventArgs) Handles btnDone.MouseEnter
        btnDone.Image = My.Resources.resImages.btnDone_hover
    End Sub
    Private Sub btnDone_MouseLeave(sender As Object, e As System.EventArgs) Handles btnDone.MouseLeave
        btnDone.Image = My.Resources.resImages.btnDone
    End Sub
    ''' <summary>
    ''' Show opens the default frmResult instance without blocking, so this progress window stays
    ''' usable while the details window is open.
    ''' </summary>
    Private Sub btnDetails_Click(sender As System.Object, e As System.EventArgs) Handles btnDetails.Click
        frmResult.Show()
    End Sub

    Private Sub btnDetails_MouseEnter(sender As Object, e As System.EventArgs) Handles btnDetails.MouseEnter
        btnDetails.Image = My.Resources.resImages.btnDetails_hover
    End Sub

    Private Sub btnDetails_MouseLeave(sender As Object, e As System.EventArgs) Handles btnDetails.MouseLeave
        btnDetails.Image = My.Resources.resImages.btnDetails
    End Sub
End Class
