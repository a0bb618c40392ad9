''' <summary>
''' Shows a splash window whose Done button closes the form, while the web button and the website
''' label both open the game website through showWebsite. Each mouse enter swaps in a hover image
''' and each mouse leave restores the normal one.
''' </summary>
Public Class frmSplash

    Private Sub btnDone_Click(sender As System.Object, e As System.EventArgs) Handles btnDone.Click
        Me.Close()
    End Sub

    Private Sub btnDone_MouseEnter(sender As System.Object, e As System.EventArgs) Handles btnDone.MouseEnter
        btnDone.Image = My.Resources.resImages.btnDone_hover
    End Sub

    Private Sub btnDone_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnDone.MouseLeave
        btnDone.Image = My.Resources.resImages.btnDone
    End Sub

    Private Sub btnWeb_Click(sender As System.Object, e As System.EventArgs) Handles btnWeb.Click
        showWebsite()
    End Sub

    Private Sub btnWeb_MouseEnter(sender As System.Object, e As System.EventArgs) Handles btnWeb.MouseEnter
        btnWeb.Image = My.Resources.resImages.web_hover
    End Sub

    Private Sub btnWeb_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnWeb.MouseLeave
        btnWeb.Image = My.Resources.resImages.web
    End Sub

    Private Sub lblWebsite_Click(sender As System.Object, e As System.EventArgs) Handles lblWebsite.Click
        showWebsite()
    End Sub

    Private Sub lblWebsite_MouseEnter(sender As System.Object, e As System.EventArgs) Handles lblWebsite.MouseEnter
        ' Hovering the label lights up btnWeb rather than the label, so the label and the button
        ' behave as one link.
        btnWeb.Image = My.Resources.resImages.web_hover
    End Sub

    Private Sub lblWebsite_MouseLeave(sender As System.Object, e As System.EventArgs) Handles lblWebsite.MouseLeave
        btnWeb.Image = My.Resources.resImages.web
    End Sub

    Private Sub showWebsite()
        ' Passes the URL to Process.Start so the system's default handler opens the page.
        System.Diagnostics.Process.Start("http://www.game-site.example")
    End Sub

End Class
