<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUnsupported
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUnsupported))
        Me.imgLogo = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnDone = New System.Windows.Forms.PictureBox()
        Me.imgComputer = New System.Windows.Forms.PictureBox()
        Me.imgWhite = New System.Windows.Forms.PictureBox()
        CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnDone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgComputer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgWhite, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(29, 79)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(413, 32)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Sorry but it looks like your system is not supported yet :("
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(230, 140)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(213, 64)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Supported Platforms:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Windows 7 32/64-bit"
        '
        'btnDone
        '
        Me.btnDone.BackColor = System.Drawing.Color.Transparent
        Me.btnDone.Image = My.Resources.resImages.btnDone
        Me.btnDone.Location = New System.Drawing.Point(315, 256)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(138, 33)
        Me.btnDone.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnDone.TabIndex = 13
        Me.btnDone.TabStop = False
        '
        'imgComputer
        '
        Me.imgComputer.BackColor = System.Drawing.Color.White
        Me.imgComputer.Image = My.Resources.resImages.computer
        Me.imgComputer.Location = New System.Drawing.Point(61, 108)
        Me.imgComputer.Name = "imgComputer"
        Me.imgComputer.Size = New System.Drawing.Size(131, 127)
        Me.imgComputer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgComputer.TabIndex = 14
        Me.imgComputer.TabStop = False
        '
        'imgWhite
        '
        Me.imgWhite.BackColor = System.Drawing.Color.Transparent
        Me.imgWhite.Image = My.Resources.resImages.mainwhite
        Me.imgWhite.Location = New System.Drawing.Point(12, 67)
        Me.imgWhite.Name = "imgWhite"
        Me.imgWhite.Size = New System.Drawing.Size(441, 183)
        Me.imgWhite.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgWhite.TabIndex = 15
        Me.imgWhite.TabStop = False
        '
        'frmUnsupported
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.resImages.mainback
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(465, 299)
        Me.Controls.Add(Me.imgComputer)
        Me.Controls.Add(Me.btnDone)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.imgLogo)
        Me.Controls.Add(Me.imgWhite)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmUnsupported"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Worm Sweeper"
        Me.TopMost = True
        CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnDone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgComputer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgWhite, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents imgLogo As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnDone As System.Windows.Forms.PictureBox
    Friend WithEvents imgComputer As System.Windows.Forms.PictureBox
    Friend WithEvents imgWhite As System.Windows.Forms.PictureBox
End Class
