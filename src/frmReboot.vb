''' <summary>
''' Asks whether to restart now or later. Reboot hands off to restartComputer, and Later just closes
''' this prompt. Each button shows its hover image while the pointer is over it and its normal image
''' otherwise.
''' </summary>
Public Class frmReboot

    Private Sub btnReboot_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReboot.Click
        restartComputer()
    End Sub

    Private Sub btnReboot_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReboot.MouseEnter
        btnReboot.Image = My.Resources.resImages.btnReboot_hover
    End Sub

    Private Sub btnReboot_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReboot.MouseLeave
        btnReboot.Image = My.Resources.resImages.btnReboot
    End Sub

    Private Sub btnLater_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLater.MouseEnter
        btnLater.Image = My.Resources.resImages.btnLater_hover
    End Sub

    Private Sub btnLater_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLater.MouseLeave
        btnLater.Image = My.Resources.resImages.btnLater
    End Sub

    ''' <summary>
    ''' Later only closes the form and schedules nothing itself, so this form makes no later
    ''' restart.
    ''' </summary>
    Private Sub btnLater_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLater.Click
        Me.Close()
    End Sub
End Class
