<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReboot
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReboot))
        Me.imgLogo = New System.Windows.Forms.PictureBox()
        Me.imgWhite = New System.Windows.Forms.PictureBox()
        Me.btnReboot = New System.Windows.Forms.PictureBox()
        Me.btnLater = New System.Windows.Forms.PictureBox()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.imgIcon = New System.Windows.Forms.PictureBox()
        CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgWhite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnReboot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLater, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'imgLogo
        '
        Me.imgLogo.BackColor = System.Drawing.Color.Transparent
        Me.imgLogo.Image = My.Resources.resImages.logo
        Me.imgLogo.Location = New System.Drawing.Point(12, 12)
        Me.imgLogo.Name = "imgLogo"
        Me.imgLogo.Size = New System.Drawing.Size(288, 51)
        Me.imgLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgLogo.TabIndex = 1
        Me.imgLogo.TabStop = False
        '
        'imgWhite
        '
        Me.imgWhite.BackColor = System.Drawing.Color.Transparent
        Me.imgWhite.Image = My.Resources.resImages.mainwhite
        Me.imgWhite.Location = New System.Drawing.Point(12, 69)
        Me.imgWhite.Name = "imgWhite"
        Me.imgWhite.Size = New System.Drawing.Size(471, 150)
        Me.imgWhite.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgWhite.TabIndex = 2
        Me.imgWhite.TabStop = False
        '
        'btnReboot
        '
        Me.btnReboot.BackColor = System.Drawing.Color.Transparent
        Me.btnReboot.Image = My.Resources.resImages.btnReboot
        Me.btnReboot.Location = New System.Drawing.Point(213, 225)
        Me.btnReboot.Name = "btnReboot"
        Me.btnReboot.Size = New System.Drawing.Size(132, 33)
        Me.btnReboot.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnReboot.TabIndex = 4
        Me.btnReboot.TabStop = False
        '
        'btnLater
        '
        Me.btnLater.BackColor = System.Drawing.Color.Transparent
        Me.btnLater.Image = My.Resources.resImages.btnLater
        Me.btnLater.Location = New System.Drawing.Point(351, 225)
        Me.btnLater.Name = "btnLater"
        Me.btnLater.Size = New System.Drawing.Size(132, 33)
        Me.btnLater.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnLater.TabIndex = 5
        Me.btnLater.TabStop = False
        '
        'lblStatus
        '
        Me.lblStatus.BackColor = System.Drawing.Color.White
        Me.lblStatus.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(149, 106)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(321, 68)
        Me.lblStatus.TabIndex = 13
        Me.lblStatus.Text = "Reboot your computer to finish cleaning"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'imgIcon
        '
        Me.imgIcon.BackColor = System.Drawing.Color.White
        Me.imgIcon.Image = My.Resources.resImages.restart
        Me.imgIcon.Location = New System.Drawing.Point(37, 93)
        Me.imgIcon.Name = "imgIcon"
        Me.imgIcon.Size = New System.Drawing.Size(95, 94)
        Me.imgIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgIcon.TabIndex = 12
        Me.imgIcon.TabStop = False
        '
        'frmReboot
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.resImages.mainback
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(495, 267)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.imgIcon)
        Me.Controls.Add(Me.btnLater)
        Me.Controls.Add(Me.btnReboot)
        Me.Controls.Add(Me.imgWhite)
        Me.Controls.Add(Me.imgLogo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmReboot"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Worm Sweeper"
        CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgWhite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnReboot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLater, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents imgLogo As System.Windows.Forms.PictureBox
    Friend WithEvents imgWhite As System.Windows.Forms.PictureBox
    Friend WithEvents btnReboot As System.Windows.Forms.PictureBox
    Friend WithEvents btnLater As System.Windows.Forms.PictureBox
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents imgIcon As System.Windows.Forms.PictureBox
End Class
