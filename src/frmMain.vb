' Main window of the tool. On load it runs a platform check and then loads the backup archives.
' Each button click hands off to a single routine or opens another form. Each button also has a
' MouseEnter/MouseLeave pair that swaps its image between the hover and normal resources. Closing
' this form ends the whole application.
Option Explicit On
Public Class frmMain

    ''' <summary>
    ''' End stops the entire process at once, so any help or splash windows opened with Show close
    ''' along with the main form.
    ''' </summary>
    Private Sub frmMain_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        End
    End Sub

    ' function called each time the main form loads up
    Private Sub frmMain_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        ' check to see if the operating system is compatible
        Dim blnIsBadSystem As Boolean = False

        ' A return value of True is treated as an unsupported platform, despite what the
        ' function's name suggests.
        blnIsBadSystem = verifyCompatiblePlatform()

        If blnIsBadSystem = True Then
            ' ShowDialog is modal, so the log entry is written only after the user closes the
            ' warning. Loading then continues with loadArchives, so an unsupported system does not
            ' stop the program.
            frmUnsupported.ShowDialog()
            updateLogFile("Unsupported platform detected - " & My.Computer.Info.OSFullName.ToString)
        End If

        ' load backup archives
        loadArchives()

    End Sub

    ''' <summary>
    ''' Every hover pair follows the same rule: MouseEnter sets the button's _hover image and
    ''' MouseLeave restores its plain image. A new button needs both handlers pointing at its own
    ''' resources, or it will stay stuck on the hover image.
    ''' </summary>
    Private Sub btnLog_MouseEnter(sender As Object, e As System.EventArgs) Handles btnLog.MouseEnter
        btnLog.Image = My.Resources.resImages.btnLog_hover
    End Sub

    Private Sub btnLog_MouseLeave(sender As Object, e As System.EventArgs) Handles btnLog.MouseLeave
        btnLog.Image = My.Resources.resImages.btnLog
    End Sub

    Private Sub btnAbout_MouseEnter(sender As Object, e As System.EventArgs) Handles btnAbout.MouseEnter
        btnAbout.Image = My.Resources.resImages.btnAbout_hover
    End Sub

    Private Sub btnAbout_MouseLeave(sender As Object, e As System.EventArgs) Handles btnAbout.MouseLeave
        btnAbout.Image = My.Resources.resImages.btnAbout
    End Sub

    Private Sub btnHelp_MouseEnter(sender As Object, e As System.EventArgs) Handles btnHelp.MouseEnter
        btnHelp.Image = My.Resources.resImages.btnHelp_hover
    End Sub

    Private Sub btnHelp_MouseLeave(sender As Object, e As System.EventArgs) Handles btnHelp.MouseLeave
        btnHelp.Image = My.Resources.resImages.btnHelp
    End Sub

    ' about button clicked, show information about this application
    Private Sub btnAbout_Click(sender As Object, e As System.EventArgs) Handles btnAbout.Click
        ' Show is non-modal, so the main window stays usable while this form is open.
        frmSplash.Show()
    End Sub

    ' log button clicked, show the log file
    Private Sub btnLog_Click(sender As Object, e As System.EventArgs) Handles btnLog.Click
        showLogFile()
    End Sub

    ' backup button clicked, create a registry backup
    Private Sub btnBackup_Click(sender As Object, e As System.EventArgs) Handles btnBackup.Click
        backupRegistry()
    End Sub

    ' clean button clicked, start the cleaning process
    Private Sub btnClean_Click(sender As Object, e As System.EventArgs) Handles btnClean.Click
        processClean()
    End Sub

    Private Sub btnClean_MouseEnter(sender As Object, e As System.EventArgs) Handles btnClean.MouseEnter
        btnClean.Image = My.Resources.resImages.btnClean_hover
    End Sub

    Private Sub btnClean_MouseLeave(sender As Object, e As System.EventArgs) Handles btnClean.MouseLeave
        btnClean.Image = My.Resources.resImages.btnClean
    End Sub

    ' help button clicked, show help documentation
    Private Sub btnHelp_Click(sender As Object, e As System.EventArgs) Handles btnHelp.Click
        ' Opened non-modally, like the about form.
        frmHelp.Show()
    End Sub

    Private Sub btnBackup_MouseLeave(sender As Object, e As System.EventArgs) Handles btnBackup.MouseLeave
        btnBackup.Image = My.Resources.resImages.btnBackup
    End Sub

    Private Sub btnBackup_MouseEnter(sender As Object, e As System.EventArgs) Handles btnBackup.MouseEnter
        btnBackup.Image = My.Resources.resImages.btnBackup_hover
    End Sub

    ''' <summary>
    ''' The restore button calls getBackupList rather than a restore routine directly.
    ''' </summary>
    Private Sub btnRestore_Click(sender As Object, e As System.EventArgs) Handles btnRestore.Click
        ' restore a backup
        getBackupList()
    End Sub

    Private Sub btnRestore_MouseEnter(sender As Object, e As System.EventArgs) Handles btnRestore.MouseEnter
        btnRestore.Image = My.Resources.resImages.btnRestore_hover
    End Sub

    Private Sub btnRestore_MouseLeave(sender As Object, e As System.EventArgs) Handles btnRestore.MouseLeave
        btnRestore.Image = My.Resources.resImages.btnRestore
    End Sub
End Class
