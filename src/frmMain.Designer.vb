<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.imgLogo = New System.Windows.Forms.PictureBox()
        Me.btnAbout = New System.Windows.Forms.PictureBox()
        Me.btnHelp = New System.Windows.Forms.PictureBox()
        Me.btnLog = New System.Windows.Forms.PictureBox()
        Me.btnClean = New System.Windows.Forms.PictureBox()
        Me.lblProgress = New System.Windows.Forms.Label()
        Me.imgWhite = New System.Windows.Forms.PictureBox()
        Me.btnBackup = New System.Windows.Forms.PictureBox()
        Me.btnRestore = New System.Windows.Forms.PictureBox()
        CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAbout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLog, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnClean, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgWhite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBackup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnRestore, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'imgLogo
        '
        Me.imgLogo.BackColor = System.Drawing.Color.Transparent
        Me.imgLogo.Image = My.Resources.resImages.logo
        Me.imgLogo.Location = New System.Drawing.Point(20, 13)
        Me.imgLogo.Name = "imgLogo"
        Me.imgLogo.Size = New System.Drawing.Size(378, 65)
        Me.imgLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgLogo.TabIndex = 0
        Me.imgLogo.TabStop = False
        '
        'btnAbout
        '
        Me.btnAbout.BackColor = System.Drawing.Color.White
        Me.btnAbout.Image = My.Resources.resImages.btnAbout
        Me.btnAbout.Location = New System.Drawing.Point(453, 372)
        Me.btnAbout.Name = "btnAbout"
        Me.btnAbout.Size = New System.Drawing.Size(134, 40)
        Me.btnAbout.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnAbout.TabIndex = 9
        Me.btnAbout.TabStop = False
        '
        'btnHelp
        '
        Me.btnHelp.BackColor = System.Drawing.Color.White
        Me.btnHelp.Image = My.Resources.resImages.btnHelp
        Me.btnHelp.Location = New System.Drawing.Point(313, 372)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(134, 40)
        Me.btnHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnHelp.TabIndex = 8
        Me.btnHelp.TabStop = False
        '
        'btnLog
        '
        Me.btnLog.BackColor = System.Drawing.Color.White
        Me.btnLog.Image = My.Resources.resImages.btnLog
        Me.btnLog.Location = New System.Drawing.Point(33, 372)
        Me.btnLog.Name = "btnLog"
        Me.btnLog.Size = New System.Drawing.Size(134, 40)
        Me.btnLog.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnLog.TabIndex = 7
        Me.btnLog.TabStop = False
        '
        'btnClean
        '
        Me.btnClean.BackColor = System.Drawing.Color.White
        Me.btnClean.Image = My.Resources.resImages.btnClean
        Me.btnClean.Location = New System.Drawing.Point(33, 97)
        Me.btnClean.Name = "btnClean"
        Me.btnClean.Size = New System.Drawing.Size(554, 126)
        Me.btnClean.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnClean.TabIndex = 5
        Me.btnClean.TabStop = False
        '
        'lblProgress
        '
        Me.lblProgress.BackColor = System.Drawing.Color.Transparent
        Me.lblProgress.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgress.ForeColor = System.Drawing.Color.White
        Me.lblProgress.Location = New System.Drawing.Point(485, 53)
        Me.lblProgress.Name = "lblProgress"
        Me.lblProgress.Size = New System.Drawing.Size(114, 25)
        Me.lblProgress.TabIndex = 10
        Me.lblProgress.Text = "v0.1 beta"
        Me.lblProgress.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'imgWhite
        '
        Me.imgWhite.BackColor = System.Drawing.Color.Transparent
        Me.imgWhite.Image = My.Resources.resImages.mainwhite
        Me.imgWhite.Location = New System.Drawing.Point(20, 84)
        Me.imgWhite.Name = "imgWhite"
        Me.imgWhite.Size = New System.Drawing.Size(579, 338)
        Me.imgWhite.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgWhite.TabIndex = 11
        Me.imgWhite.TabStop = False
        '
        'btnBackup
        '
        Me.btnBackup.BackColor = System.Drawing.Color.White
        Me.btnBackup.Image = My.Resources.resImages.btnBackup
        Me.btnBackup.Location = New System.Drawing.Point(32, 235)
        Me.btnBackup.Name = "btnBackup"
        Me.btnBackup.Size = New System.Drawing.Size(555, 126)
        Me.btnBackup.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnBackup.TabIndex = 6
        Me.btnBackup.TabStop = False
        '
        'btnRestore
        '
        Me.btnRestore.BackColor = System.Drawing.Color.White
        Me.btnRestore.Image = My.Resources.resImages.btnRestore
        Me.btnRestore.Location = New System.Drawing.Point(173, 372)
        Me.btnRestore.Name = "btnRestore"
        Me.btnRestore.Size = New System.Drawing.Size(134, 40)
        Me.btnRestore.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnRestore.TabIndex = 12
        Me.btnRestore.TabStop = False
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.resImages.mainback
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(618, 441)
        Me.Controls.Add(Me.btnRestore)
        Me.Controls.Add(Me.btnAbout)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.btnLog)
        Me.Controls.Add(Me.btnBackup)
        Me.Controls.Add(Me.btnClean)
        Me.Controls.Add(Me.lblProgress)
        Me.Controls.Add(Me.imgLogo)
        Me.Controls.Add(Me.imgWhite)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Worm Sweeper"
        CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAbout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLog, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnClean, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgWhite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBackup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnRestore, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents imgLogo As System.Windows.Forms.PictureBox
    Friend WithEvents btnAbout As System.Windows.Forms.PictureBox
    Friend WithEvents btnHelp As System.Windows.Forms.PictureBox
    Friend WithEvents btnLog As System.Windows.Forms.PictureBox
    Friend WithEvents btnClean As System.Windows.Forms.PictureBox
    Friend WithEvents lblProgress As System.Windows.Forms.Label
    Friend WithEvents imgWhite As System.Windows.Forms.PictureBox
    Friend WithEvents btnBackup As System.Windows.Forms.PictureBox
    Friend WithEvents btnRestore As System.Windows.Forms.PictureBox

End Class
