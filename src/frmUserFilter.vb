Public Class frmUserFilter

    Private Sub btnDone_Click(sender As Object, e As EventArgs) Handles btnDone.Click

        ' The grid edits on enter, so the last ticked box may still be uncommitted; ending the
        ' edit first lets grayToMalicious see it.
        dgUnknown.EndEdit()

        grayToMalicious()
        ' Cleared on every confirm, so a cancel from an earlier run does not carry over.
        canceledMidClean = False

        ' Closing ends ShowDialog and enables the other windows again. A form shown with ShowDialog
        ' is not disposed by Close, so the form and its rows stay available.
        Me.Close()

        Return

    End Sub

    Private Sub btnDone_MouseEnter(sender As Object, e As EventArgs) Handles btnDone.MouseEnter
        btnDone.Image = My.Resources.resImages.btnDone_hover
    End Sub

    Private Sub btnDone_MouseLeave(sender As Object, e As EventArgs) Handles btnDone.MouseLeave
        btnDone.Image = My.Resources.resImages.btnDone
    End Sub

    Private Sub imgQuestion_Click(sender As Object, e As EventArgs) Handles imgQuestion.Click
        MsgBox("Items that look like legitimate programs generally have recognizable names and include the product and or company name. Malicious software tends to be less recognizable and can take many different forms.", MsgBoxStyle.Information, "Worm Sweeper")
        Return
    End Sub

    Private Sub imgQuestion_MouseEnter(sender As Object, e As EventArgs) Handles imgQuestion.MouseEnter
        imgQuestion.Image = My.Resources.resImages.question_hover
    End Sub

    Private Sub imgQuestion_MouseLeave(sender As Object, e As EventArgs) Handles imgQuestion.MouseLeave
        imgQuestion.Image = My.Resources.resImages.question
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Cancel closes this form, hides the progress form, then shows the main screen again.
        canceledMidClean = True
        updateLogFile("Clean canceled by user")

        Me.Close()
        frmProgress.Hide()
        frmMain.Visible = True
        Return
    End Sub

    Private Sub btnCancel_MouseEnter(sender As Object, e As EventArgs) Handles btnCancel.MouseEnter
        btnCancel.Image = My.Resources.resImages.btnCancel_hover
    End Sub

    Private Sub btnCancel_MouseLeave(sender As Object, e As EventArgs) Handles btnCancel.MouseLeave
        btnCancel.Image = My.Resources.resImages.btnCancel
    End Sub

End Class
