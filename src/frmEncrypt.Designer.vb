<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEncrypt
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents btnDecryptData As System.Windows.Forms.Button
    Friend WithEvents btnEncryptData As System.Windows.Forms.Button
    Friend WithEvents CHFile As System.Windows.Forms.ColumnHeader
    Friend WithEvents CHResult As System.Windows.Forms.ColumnHeader
    Friend WithEvents livSelFile As System.Windows.Forms.ListView
    Friend WithEvents sbEncrypt As System.Windows.Forms.StatusBar
    Friend WithEvents sbpDec As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sbpProgressbar As System.Windows.Forms.StatusBarPanel
    Friend WithEvents pbEncrypt As System.Windows.Forms.ProgressBar
    Friend WithEvents ILEncrypt As System.Windows.Forms.ImageList
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents chkAutoClose As System.Windows.Forms.CheckBox

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEncrypt))
        Me.livSelFile = New System.Windows.Forms.ListView()
        Me.CHFile = New System.Windows.Forms.ColumnHeader()
        Me.CHResult = New System.Windows.Forms.ColumnHeader()
        Me.ILEncrypt = New System.Windows.Forms.ImageList(Me.components)
        Me.sbEncrypt = New System.Windows.Forms.StatusBar()
        Me.sbpDec = New System.Windows.Forms.StatusBarPanel()
        Me.sbpProgressbar = New System.Windows.Forms.StatusBarPanel()
        Me.btnDecryptData = New System.Windows.Forms.Button()
        Me.btnEncryptData = New System.Windows.Forms.Button()
        Me.pbEncrypt = New System.Windows.Forms.ProgressBar()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.chkAutoClose = New System.Windows.Forms.CheckBox()
        CType(Me.sbpDec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sbpProgressbar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx1.SuspendLayout()
        Me.SuspendLayout()
        '
        'livSelFile
        '
        Me.livSelFile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.livSelFile.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.CHFile, Me.CHResult})
        Me.livSelFile.FullRowSelect = True
        Me.livSelFile.Location = New System.Drawing.Point(9, 49)
        Me.livSelFile.Name = "livSelFile"
        Me.livSelFile.Size = New System.Drawing.Size(455, 215)
        Me.livSelFile.SmallImageList = Me.ILEncrypt
        Me.livSelFile.TabIndex = 0
        Me.livSelFile.UseCompatibleStateImageBehavior = False
        Me.livSelFile.View = System.Windows.Forms.View.Details
        '
        'CHFile
        '
        Me.CHFile.Text = "File"
        Me.CHFile.Width = 336
        '
        'CHResult
        '
        Me.CHResult.Text = "Result"
        Me.CHResult.Width = 90
        '
        'ILEncrypt
        '
        Me.ILEncrypt.ImageStream = CType(resources.GetObject("ILEncrypt.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ILEncrypt.TransparentColor = System.Drawing.Color.Transparent
        Me.ILEncrypt.Images.SetKeyName(0, "")
        Me.ILEncrypt.Images.SetKeyName(1, "")
        '
        'sbEncrypt
        '
        Me.sbEncrypt.Location = New System.Drawing.Point(0, 305)
        Me.sbEncrypt.Name = "sbEncrypt"
        Me.sbEncrypt.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.sbpDec, Me.sbpProgressbar})
        Me.sbEncrypt.ShowPanels = True
        Me.sbEncrypt.Size = New System.Drawing.Size(473, 22)
        Me.sbEncrypt.TabIndex = 1
        '
        'sbpDec
        '
        Me.sbpDec.Name = "sbpDec"
        Me.sbpDec.Width = 320
        '
        'sbpProgressbar
        '
        Me.sbpProgressbar.Name = "sbpProgressbar"
        Me.sbpProgressbar.Width = 125
        '
        'btnDecryptData
        '
        Me.btnDecryptData.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDecryptData.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnDecryptData.Location = New System.Drawing.Point(372, 270)
        Me.btnDecryptData.Name = "btnDecryptData"
        Me.btnDecryptData.Size = New System.Drawing.Size(89, 25)
        Me.btnDecryptData.TabIndex = 7
        Me.btnDecryptData.Text = "Decrypt"
        '
        'btnEncryptData
        '
        Me.btnEncryptData.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEncryptData.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnEncryptData.Location = New System.Drawing.Point(277, 270)
        Me.btnEncryptData.Name = "btnEncryptData"
        Me.btnEncryptData.Size = New System.Drawing.Size(89, 25)
        Me.btnEncryptData.TabIndex = 6
        Me.btnEncryptData.Text = "Encrypt"
        '
        'pbEncrypt
        '
        Me.pbEncrypt.Location = New System.Drawing.Point(331, 310)
        Me.pbEncrypt.Name = "pbEncrypt"
        Me.pbEncrypt.Size = New System.Drawing.Size(130, 15)
        Me.pbEncrypt.TabIndex = 9
        Me.pbEncrypt.Visible = False
        '
        'btnBack
        '
        Me.btnBack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBack.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnBack.Location = New System.Drawing.Point(163, 270)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(89, 25)
        Me.btnBack.TabIndex = 10
        Me.btnBack.Text = "< Back"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(8, 270)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(135, 31)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        '
        'PanelEx1
        '
        Me.PanelEx1.AntiAlias = True
        Me.PanelEx1.Controls.Add(Me.chkAutoClose)
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx1.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(473, 43)
        '
        '
        '
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(4, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(130, Byte), Integer))
        Me.PanelEx1.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx1.TabIndex = 14
        Me.PanelEx1.Text = "Encrypt / Decrypt Files List"
        '
        'chkAutoClose
        '
        Me.chkAutoClose.AutoSize = True
        Me.chkAutoClose.BackColor = System.Drawing.Color.Transparent
        Me.chkAutoClose.Checked = True
        Me.chkAutoClose.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAutoClose.ForeColor = System.Drawing.Color.White
        Me.chkAutoClose.Location = New System.Drawing.Point(344, 21)
        Me.chkAutoClose.Name = "chkAutoClose"
        Me.chkAutoClose.Size = New System.Drawing.Size(117, 19)
        Me.chkAutoClose.TabIndex = 13
        Me.chkAutoClose.Text = "Close when done"
        Me.chkAutoClose.UseVisualStyleBackColor = False
        '
        'frmEncrypt
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(473, 327)
        Me.Controls.Add(Me.PanelEx1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.pbEncrypt)
        Me.Controls.Add(Me.btnDecryptData)
        Me.Controls.Add(Me.btnEncryptData)
        Me.Controls.Add(Me.sbEncrypt)
        Me.Controls.Add(Me.livSelFile)
        Me.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmEncrypt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.sbpDec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbpProgressbar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx1.ResumeLayout(False)
        Me.PanelEx1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
