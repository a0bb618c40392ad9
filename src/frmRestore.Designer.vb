<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRestore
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRestore))
        Me.imgLogo = New System.Windows.Forms.PictureBox()
        Me.btnDone = New System.Windows.Forms.PictureBox()
        Me.imgIcon = New System.Windows.Forms.PictureBox()
        Me.imgWhite = New System.Windows.Forms.PictureBox()
        Me.lblProgress = New System.Windows.Forms.Label()
        Me.imgQuestion = New System.Windows.Forms.PictureBox()
        Me.lbRestorePoints = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnDone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgWhite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgQuestion, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.imgLogo.TabIndex = 3
        Me.imgLogo.TabStop = False
        '
        'btnDone
        '
        Me.btnDone.BackColor = System.Drawing.Color.Transparent
        Me.btnDone.Image = My.Resources.resImages.btnDone
        Me.btnDone.Location = New System.Drawing.Point(331, 293)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(138, 33)
        Me.btnDone.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnDone.TabIndex = 13
        Me.btnDone.TabStop = False
        '
        'imgIcon
        '
        Me.imgIcon.BackColor = System.Drawing.Color.White
        Me.imgIcon.Image = My.Resources.resImages.restore
        Me.imgIcon.Location = New System.Drawing.Point(31, 135)
        Me.imgIcon.Name = "imgIcon"
        Me.imgIcon.Size = New System.Drawing.Size(134, 134)
        Me.imgIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgIcon.TabIndex = 14
        Me.imgIcon.TabStop = False
        '
        'imgWhite
        '
        Me.imgWhite.BackColor = System.Drawing.Color.Transparent
        Me.imgWhite.Image = My.Resources.resImages.mainwhite
        Me.imgWhite.Location = New System.Drawing.Point(12, 69)
        Me.imgWhite.Name = "imgWhite"
        Me.imgWhite.Size = New System.Drawing.Size(457, 218)
        Me.imgWhite.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgWhite.TabIndex = 15
        Me.imgWhite.TabStop = False
        '
        'lblProgress
        '
        Me.lblProgress.BackColor = System.Drawing.Color.White
        Me.lblProgress.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgress.Location = New System.Drawing.Point(28, 82)
        Me.lblProgress.Name = "lblProgress"
        Me.lblProgress.Size = New System.Drawing.Size(385, 25)
        Me.lblProgress.TabIndex = 16
        Me.lblProgress.Text = "Restore"
        '
        'imgQuestion
        '
        Me.imgQuestion.BackColor = System.Drawing.Color.White
        Me.imgQuestion.Image = My.Resources.resImages.question
        Me.imgQuestion.Location = New System.Drawing.Point(436, 76)
        Me.imgQuestion.Name = "imgQuestion"
        Me.imgQuestion.Size = New System.Drawing.Size(28, 26)
        Me.imgQuestion.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgQuestion.TabIndex = 18
        Me.imgQuestion.TabStop = False
        '
        'lbRestorePoints
        '
        Me.lbRestorePoints.FormattingEnabled = True
        Me.lbRestorePoints.Items.AddRange(New Object() {"backup.ws"})
        Me.lbRestorePoints.Location = New System.Drawing.Point(188, 135)
        Me.lbRestorePoints.Name = "lbRestorePoints"
        Me.lbRestorePoints.ScrollAlwaysVisible = True
        Me.lbRestorePoints.Size = New System.Drawing.Size(263, 134)
        Me.lbRestorePoints.TabIndex = 19
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(28, 107)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(385, 25)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Double click on a backup file to restore your computer"
        '
        'frmRestore
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.resImages.mainback
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(481, 335)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbRestorePoints)
        Me.Controls.Add(Me.imgQuestion)
        Me.Controls.Add(Me.lblProgress)
        Me.Controls.Add(Me.imgIcon)
        Me.Controls.Add(Me.imgWhite)
        Me.Controls.Add(Me.btnDone)
        Me.Controls.Add(Me.imgLogo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmRestore"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Worm Sweeper"
        CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnDone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgIcon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgWhite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgQuestion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents imgLogo As System.Windows.Forms.PictureBox
    Friend WithEvents btnDone As System.Windows.Forms.PictureBox
    Friend WithEvents imgIcon As System.Windows.Forms.PictureBox
    Friend WithEvents imgWhite As System.Windows.Forms.PictureBox
    Friend WithEvents lblProgress As System.Windows.Forms.Label
    Friend WithEvents imgQuestion As System.Windows.Forms.PictureBox
    Friend WithEvents lbRestorePoints As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
