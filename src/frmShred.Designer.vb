<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmShred
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents CHFile As System.Windows.Forms.ColumnHeader
    Friend WithEvents CHResult As System.Windows.Forms.ColumnHeader
    Friend WithEvents livSelFile As System.Windows.Forms.ListView
    Friend WithEvents sbEncrypt As System.Windows.Forms.StatusBar
    Friend WithEvents sbpDec As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sbpProgressbar As System.Windows.Forms.StatusBarPanel
    Friend WithEvents pbEncrypt As System.Windows.Forms.ProgressBar
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnShred As System.Windows.Forms.Button
    Friend WithEvents ILShred As System.Windows.Forms.ImageList
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents chkDoneClose As CheckBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShred))
        Me.livSelFile = New System.Windows.Forms.ListView()
        Me.CHFile = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.CHResult = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ILShred = New System.Windows.Forms.ImageList(Me.components)
        Me.sbEncrypt = New System.Windows.Forms.StatusBar()
        Me.sbpDec = CType(New System.Windows.Forms.StatusBarPanel(), System.Windows.Forms.StatusBarPanel)
        Me.sbpProgressbar = CType(New System.Windows.Forms.StatusBarPanel(), System.Windows.Forms.StatusBarPanel)
        Me.btnShred = New System.Windows.Forms.Button()
        Me.pbEncrypt = New System.Windows.Forms.ProgressBar()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.chkDoneClose = New System.Windows.Forms.CheckBox()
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
        Me.livSelFile.Location = New System.Drawing.Point(9, 59)
        Me.livSelFile.Name = "livSelFile"
        Me.livSelFile.Size = New System.Drawing.Size(463, 209)
        Me.livSelFile.SmallImageList = Me.ILShred
        Me.livSelFile.TabIndex = 0
        Me.livSelFile.UseCompatibleStateImageBehavior = False
        Me.livSelFile.View = System.Windows.Forms.View.Details
        '
        'CHFile
        '
        Me.CHFile.Text = "File"
        Me.CHFile.Width = 357
        '
        'CHResult
        '
        Me.CHResult.Text = "Result"
        Me.CHResult.Width = 75
        '
        'ILShred
        '
        Me.ILShred.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ILShred.ImageSize = New System.Drawing.Size(16, 16)
        Me.ILShred.TransparentColor = System.Drawing.Color.Transparent
        '
        'sbEncrypt
        '
        Me.sbEncrypt.Location = New System.Drawing.Point(0, 309)
        Me.sbEncrypt.Name = "sbEncrypt"
        Me.sbEncrypt.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.sbpDec, Me.sbpProgressbar})
        Me.sbEncrypt.ShowPanels = True
        Me.sbEncrypt.Size = New System.Drawing.Size(481, 24)
        Me.sbEncrypt.TabIndex = 1
        '
        'sbpDec
        '
        Me.sbpDec.Name = "sbpDec"
        Me.sbpDec.Width = 300
        '
        'sbpProgressbar
        '
        Me.sbpProgressbar.Name = "sbpProgressbar"
        Me.sbpProgressbar.Width = 125
        '
        'btnShred
        '
        Me.btnShred.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnShred.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnShred.Location = New System.Drawing.Point(355, 276)
        Me.btnShred.Name = "btnShred"
        Me.btnShred.Size = New System.Drawing.Size(114, 27)
        Me.btnShred.TabIndex = 6
        Me.btnShred.Text = "Shred File"
        '
        'pbEncrypt
        '
        Me.pbEncrypt.Location = New System.Drawing.Point(313, 315)
        Me.pbEncrypt.Name = "pbEncrypt"
        Me.pbEncrypt.Size = New System.Drawing.Size(157, 15)
        Me.pbEncrypt.TabIndex = 9
        Me.pbEncrypt.Visible = False
        '
        'btnBack
        '
        Me.btnBack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBack.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnBack.Location = New System.Drawing.Point(222, 276)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(114, 27)
        Me.btnBack.TabIndex = 10
        Me.btnBack.Text = "< Back"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(10, 271)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(135, 31)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        '
        'PanelEx1
        '
        Me.PanelEx1.AntiAlias = True
        Me.PanelEx1.Controls.Add(Me.chkDoneClose)
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx1.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(481, 51)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(4, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(130, Byte), Integer))
        Me.PanelEx1.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx1.TabIndex = 18
        Me.PanelEx1.Text = "The file list to be shreded"
        '
        'chkDoneClose
        '
        Me.chkDoneClose.AutoSize = True
        Me.chkDoneClose.BackColor = System.Drawing.Color.Transparent
        Me.chkDoneClose.Checked = True
        Me.chkDoneClose.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDoneClose.ForeColor = System.Drawing.Color.White
        Me.chkDoneClose.Location = New System.Drawing.Point(362, 30)
        Me.chkDoneClose.Name = "chkDoneClose"
        Me.chkDoneClose.Size = New System.Drawing.Size(117, 19)
        Me.chkDoneClose.TabIndex = 14
        Me.chkDoneClose.Text = "Close when done"
        Me.chkDoneClose.UseVisualStyleBackColor = False
        '
        'frmShred
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(481, 333)
        Me.Controls.Add(Me.PanelEx1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.pbEncrypt)
        Me.Controls.Add(Me.btnShred)
        Me.Controls.Add(Me.sbEncrypt)
        Me.Controls.Add(Me.livSelFile)
        Me.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmShred"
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
