<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFileOrFolder
  Inherits System.Windows.Forms.Form

  'Form overrides dispose to clean up the component list.
  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    If disposing AndAlso components IsNot Nothing Then
      components.Dispose()
    End If
    MyBase.Dispose(disposing)
  End Sub
  Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
  Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
  Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
  Friend WithEvents btnNext As System.Windows.Forms.Button
  Friend WithEvents radFolder As System.Windows.Forms.RadioButton
  Friend WithEvents radFile As System.Windows.Forms.RadioButton
  Friend WithEvents ofdFind As System.Windows.Forms.OpenFileDialog
  Friend WithEvents btnBack As System.Windows.Forms.Button
  Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
  Friend WithEvents chkAutoClose As System.Windows.Forms.CheckBox
  Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog

  'Required by the Windows Form Designer
  Private components As System.ComponentModel.IContainer

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFileOrFolder))
    Me.GroupBox1 = New System.Windows.Forms.GroupBox()
    Me.radFolder = New System.Windows.Forms.RadioButton()
    Me.PictureBox2 = New System.Windows.Forms.PictureBox()
    Me.radFile = New System.Windows.Forms.RadioButton()
    Me.PictureBox1 = New System.Windows.Forms.PictureBox()
    Me.btnNext = New System.Windows.Forms.Button()
    Me.ofdFind = New System.Windows.Forms.OpenFileDialog()
    Me.btnBack = New System.Windows.Forms.Button()
    Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
    Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
    Me.chkAutoClose = New System.Windows.Forms.CheckBox()
    Me.GroupBox1.SuspendLayout()
    CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.PanelEx1.SuspendLayout()
    Me.SuspendLayout()
    '
    'GroupBox1
    '
    Me.GroupBox1.Controls.Add(Me.radFolder)
    Me.GroupBox1.Controls.Add(Me.PictureBox2)
    Me.GroupBox1.Controls.Add(Me.radFile)
    Me.GroupBox1.Controls.Add(Me.PictureBox1)
    Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
    Me.GroupBox1.Location = New System.Drawing.Point(15, 54)
    Me.GroupBox1.Name = "GroupBox1"
    Me.GroupBox1.Size = New System.Drawing.Size(339, 134)
    Me.GroupBox1.TabIndex = 2
    Me.GroupBox1.TabStop = False
    '
    'radFolder
    '
    Me.radFolder.FlatStyle = System.Windows.Forms.FlatStyle.System
    Me.radFolder.Location = New System.Drawing.Point(226, 58)
    Me.radFolder.Name = "radFolder"
    Me.radFolder.Size = New System.Drawing.Size(78, 26)
    Me.radFolder.TabIndex = 3
    Me.radFolder.Text = "Folder"
    '
    'PictureBox2
    '
    Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
    Me.PictureBox2.Location = New System.Drawing.Point(183, 50)
    Me.PictureBox2.Name = "PictureBox2"
    Me.PictureBox2.Size = New System.Drawing.Size(32, 32)
    Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
    Me.PictureBox2.TabIndex = 2
    Me.PictureBox2.TabStop = False
    '
    'radFile
    '
    Me.radFile.Checked = True
    Me.radFile.FlatStyle = System.Windows.Forms.FlatStyle.System
    Me.radFile.Location = New System.Drawing.Point(82, 56)
    Me.radFile.Name = "radFile"
    Me.radFile.Size = New System.Drawing.Size(70, 26)
    Me.radFile.TabIndex = 1
    Me.radFile.TabStop = True
    Me.radFile.Text = "Files"
    '
    'PictureBox1
    '
    Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
    Me.PictureBox1.Location = New System.Drawing.Point(34, 50)
    Me.PictureBox1.Name = "PictureBox1"
    Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
    Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
    Me.PictureBox1.TabIndex = 0
    Me.PictureBox1.TabStop = False
    '
    'btnNext
    '
    Me.btnNext.Cursor = System.Windows.Forms.Cursors.Hand
    Me.btnNext.FlatStyle = System.Windows.Forms.FlatStyle.System
    Me.btnNext.Location = New System.Drawing.Point(258, 194)
    Me.btnNext.Name = "btnNext"
    Me.btnNext.Size = New System.Drawing.Size(98, 26)
    Me.btnNext.TabIndex = 3
    Me.btnNext.Text = "Next >"
    '
    'ofdFind
    '
    Me.ofdFind.Multiselect = True
    '
    'btnBack
    '
    Me.btnBack.Cursor = System.Windows.Forms.Cursors.Hand
    Me.btnBack.FlatStyle = System.Windows.Forms.FlatStyle.System
    Me.btnBack.Location = New System.Drawing.Point(148, 194)
    Me.btnBack.Name = "btnBack"
    Me.btnBack.Size = New System.Drawing.Size(98, 26)
    Me.btnBack.TabIndex = 4
    Me.btnBack.Text = "< Back"
    '
    'PanelEx1
    '
    Me.PanelEx1.AntiAlias = True
    Me.PanelEx1.Controls.Add(Me.chkAutoClose)
    Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Top
    Me.PanelEx1.Location = New System.Drawing.Point(0, 0)
    Me.PanelEx1.Name = "PanelEx1"
    Me.PanelEx1.Size = New System.Drawing.Size(368, 48)
    Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
    Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(4, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(130, Byte), Integer))
    Me.PanelEx1.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(133, Byte), Integer))
    Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
    Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
    Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
    Me.PanelEx1.TabIndex = 15
    Me.PanelEx1.Text = "What would you like to select"
    '
    'chkAutoClose
    '
    Me.chkAutoClose.AutoSize = True
    Me.chkAutoClose.BackColor = System.Drawing.SystemColors.Control
    Me.chkAutoClose.Checked = True
    Me.chkAutoClose.CheckState = System.Windows.Forms.CheckState.Checked
    Me.chkAutoClose.FlatStyle = System.Windows.Forms.FlatStyle.System
    Me.chkAutoClose.Location = New System.Drawing.Point(380, 28)
    Me.chkAutoClose.Name = "chkAutoClose"
    Me.chkAutoClose.Size = New System.Drawing.Size(123, 20)
    Me.chkAutoClose.TabIndex = 12
    Me.chkAutoClose.Text = "Close when done"
    Me.chkAutoClose.UseVisualStyleBackColor = False
    '
    'frmFileOrFolder
    '
    Me.AcceptButton = Me.btnNext
    Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
    Me.BackColor = System.Drawing.SystemColors.Window
    Me.ClientSize = New System.Drawing.Size(368, 232)
    Me.Controls.Add(Me.PanelEx1)
    Me.Controls.Add(Me.btnBack)
    Me.Controls.Add(Me.btnNext)
    Me.Controls.Add(Me.GroupBox1)
    Me.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "frmFileOrFolder"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.GroupBox1.ResumeLayout(False)
    Me.GroupBox1.PerformLayout()
    CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.PanelEx1.ResumeLayout(False)
    Me.PanelEx1.PerformLayout()
    Me.ResumeLayout(False)

  End Sub

End Class
