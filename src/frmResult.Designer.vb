<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmResult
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmResult))
        Me.imgLogo = New System.Windows.Forms.PictureBox()
        Me.imgWhite = New System.Windows.Forms.PictureBox()
        Me.btnDone = New System.Windows.Forms.PictureBox()
        Me.dgResults = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblItemCount = New System.Windows.Forms.Label()
        Me.ItemName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Data = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RegPath = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgWhite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnDone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgResults, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.imgLogo.TabIndex = 2
        Me.imgLogo.TabStop = False
        '
        'imgWhite
        '
        Me.imgWhite.BackColor = System.Drawing.Color.Transparent
        Me.imgWhite.Image = My.Resources.resImages.mainwhite
        Me.imgWhite.Location = New System.Drawing.Point(12, 72)
        Me.imgWhite.Name = "imgWhite"
        Me.imgWhite.Size = New System.Drawing.Size(563, 238)
        Me.imgWhite.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgWhite.TabIndex = 3
        Me.imgWhite.TabStop = False
        '
        'btnDone
        '
        Me.btnDone.BackColor = System.Drawing.Color.Transparent
        Me.btnDone.Image = My.Resources.resImages.btnDone
        Me.btnDone.Location = New System.Drawing.Point(587, 346)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(138, 33)
        Me.btnDone.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnDone.TabIndex = 13
        Me.btnDone.TabStop = False
        '
        'dgResults
        '
        Me.dgResults.AllowUserToAddRows = False
        Me.dgResults.AllowUserToDeleteRows = False
        Me.dgResults.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.dgResults.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgResults.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ItemName, Me.fStatus, Me.Data, Me.RegPath})
        Me.dgResults.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgResults.Location = New System.Drawing.Point(12, 72)
        Me.dgResults.MultiSelect = False
        Me.dgResults.Name = "dgResults"
        Me.dgResults.Size = New System.Drawing.Size(713, 268)
        Me.dgResults.TabIndex = 15
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(619, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 16)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "startup items"
        '
        'lblItemCount
        '
        Me.lblItemCount.AutoSize = True
        Me.lblItemCount.BackColor = System.Drawing.Color.Transparent
        Me.lblItemCount.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblItemCount.ForeColor = System.Drawing.Color.White
        Me.lblItemCount.Location = New System.Drawing.Point(593, 50)
        Me.lblItemCount.Name = "lblItemCount"
        Me.lblItemCount.Size = New System.Drawing.Size(17, 16)
        Me.lblItemCount.TabIndex = 17
        Me.lblItemCount.Text = "0"
        Me.lblItemCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ItemName
        '
        Me.ItemName.HeaderText = "Item Name"
        Me.ItemName.Name = "ItemName"
        Me.ItemName.Width = 200
        '
        'fStatus
        '
        Me.fStatus.HeaderText = "Comments"
        Me.fStatus.Name = "fStatus"
        '
        'Data
        '
        Me.Data.HeaderText = "Data"
        Me.Data.Name = "Data"
        Me.Data.Width = 300
        '
        'RegPath
        '
        Me.RegPath.HeaderText = "Path"
        Me.RegPath.Name = "RegPath"
        Me.RegPath.Width = 500
        '
        'frmResult
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.resImages.mainback
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(737, 389)
        Me.Controls.Add(Me.lblItemCount)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dgResults)
        Me.Controls.Add(Me.btnDone)
        Me.Controls.Add(Me.imgWhite)
        Me.Controls.Add(Me.imgLogo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmResult"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Worm Sweeper"
        CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgWhite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnDone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgResults, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents imgLogo As System.Windows.Forms.PictureBox
    Friend WithEvents imgWhite As System.Windows.Forms.PictureBox
    Friend WithEvents btnDone As System.Windows.Forms.PictureBox
    Friend WithEvents dgResults As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblItemCount As System.Windows.Forms.Label
    Friend WithEvents ItemName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fStatus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Data As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RegPath As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
