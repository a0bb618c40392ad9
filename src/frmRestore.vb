''' <summary>
''' Lists restore points in lbRestorePoints and restores the one the user double-clicks, building
''' its path from BACKUP_DIR and the selected item text before passing it to restoreBackup. The Done
''' and question images swap to hover versions on MouseEnter and back on MouseLeave, and clicking
''' the question icon shows help text. Done closes the form, while a successful restore only hides
''' it.
''' </summary>
Public Class frmRestore

    Private Sub frmRestore_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub btnDone_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.MouseEnter
        btnDone.Image = My.Resources.resImages.btnDone_hover
    End Sub

    Private Sub btnDone_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.MouseLeave
        btnDone.Image = My.Resources.resImages.btnDone
    End Sub

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        Me.Close()
    End Sub

    Private Sub imgQuestion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgQuestion.Click
        MsgBox("This is a list of the backups you made. To restore an earlier state, just double click on the one you would like.", MsgBoxStyle.Information, "Worm Sweeper")
    End Sub

    Private Sub imgQuestion_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgQuestion.MouseEnter
        imgQuestion.Image = My.Resources.resImages.question_hover
    End Sub

    Private Sub imgQuestion_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgQuestion.MouseLeave
        imgQuestion.Image = My.Resources.resImages.question
    End Sub

    Private Sub btnCreateBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        backupRegistry()
    End Sub

    Private Sub lbRestorePoints_DoubleClick(sender As System.Object, e As System.EventArgs) Handles lbRestorePoints.DoubleClick
        Try
            Dim strBackupPath As String

            ' The item text is appended straight to BACKUP_DIR with no separator inserted, so the
            ' path is only well formed if BACKUP_DIR already ends with one.
            strBackupPath = BACKUP_DIR + lbRestorePoints.SelectedItem.ToString()
            restoreBackup(strBackupPath)
            Me.Hide()
        Catch
            MsgBox("Must select a valid backup file", MsgBoxStyle.Exclamation, "Worm Sweeper")
        End Try
    End Sub

    Private Sub lbRestorePoints_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbRestorePoints.SelectedIndexChanged

    End Sub
End Class
