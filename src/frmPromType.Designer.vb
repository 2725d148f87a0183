<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPromType
  Inherits System.Windows.Forms.Form

  'Form overrides dispose to clean up the component list.
  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    If disposing AndAlso components IsNot Nothing Then
      components.Dispose()
    End If
    MyBase.Dispose(disposing)
  End Sub
  Friend WithEvents btnEncrypt As System.Windows.Forms.Button
  Friend WithEvents btnShredder As System.Windows.Forms.Button
  Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
  Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
  Friend WithEvents chkAutoClose As System.Windows.Forms.CheckBox
  Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox

  'Required by the Windows Form Designer
  Private components As System.ComponentModel.IContainer

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPromType))
    Me.btnEncrypt = New System.Windows.Forms.Button()
    Me.btnShredder = New System.Windows.Forms.Button()
    Me.PictureBox1 = New System.Windows.Forms.PictureBox()
    Me.PictureBox2 = New System.Windows.Forms.PictureBox()
    Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
    Me.chkAutoClose = New System.Windows.Forms.CheckBox()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.PanelEx1.SuspendLayout()
    Me.SuspendLayout()
    '
    'btnEncrypt
    '
    Me.btnEncrypt.Cursor = System.Windows.Forms.Cursors.Hand
    Me.btnEncrypt.FlatStyle = System.Windows.Forms.FlatStyle.System
    Me.btnEncrypt.ImageAlign = System.Drawing.ContentAlignment.TopCenter
    Me.btnEncrypt.Location = New System.Drawing.Point(100, 85)
    Me.btnEncrypt.Name = "btnEncrypt"
    Me.btnEncrypt.Size = New System.Drawing.Size(225, 29)
    Me.btnEncrypt.TabIndex = 2
    Me.btnEncrypt.Text = "Encrypt or Decrypt File"
    '
    'btnShredder
    '
    Me.btnShredder.Cursor = System.Windows.Forms.Cursors.Hand
    Me.btnShredder.FlatStyle = System.Windows.Forms.FlatStyle.System
    Me.btnShredder.ImageAlign = System.Drawing.ContentAlignment.TopCenter
    Me.btnShredder.Location = New System.Drawing.Point(100, 153)
    Me.btnShredder.Name = "btnShredder"
    Me.btnShredder.Size = New System.Drawing.Size(225, 29)
    Me.btnShredder.TabIndex = 3
    Me.btnShredder.Text = "File Shredder"
    '
    'PictureBox1
    '
    Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
    Me.PictureBox1.Location = New System.Drawing.Point(40, 81)
    Me.PictureBox1.Name = "PictureBox1"
    Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
    Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
    Me.PictureBox1.TabIndex = 5
    Me.PictureBox1.TabStop = False
    '
    'PictureBox2
    '
    Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
    Me.PictureBox2.Location = New System.Drawing.Point(40, 149)
    Me.PictureBox2.Name = "PictureBox2"
    Me.PictureBox2.Size = New System.Drawing.Size(32, 32)
    Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
    Me.PictureBox2.TabIndex = 6
    Me.PictureBox2.TabStop = False
    '
    'PanelEx1
    '
    Me.PanelEx1.AntiAlias = True
    Me.PanelEx1.Controls.Add(Me.chkAutoClose)
    Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Top
    Me.PanelEx1.Location = New System.Drawing.Point(0, 0)
    Me.PanelEx1.Name = "PanelEx1"
    Me.PanelEx1.Size = New System.Drawing.Size(368, 51)
    Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
    Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(4, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(130, Byte), Integer))
    Me.PanelEx1.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(133, Byte), Integer))
    Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
    Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
    Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
    Me.PanelEx1.TabIndex = 16
    Me.PanelEx1.Text = "Encrypt or Shred your sensitive files"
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
    'frmPromType
    '
    Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
    Me.BackColor = System.Drawing.SystemColors.Window
    Me.ClientSize = New System.Drawing.Size(368, 232)
    Me.Controls.Add(Me.PanelEx1)
    Me.Controls.Add(Me.PictureBox2)
    Me.Controls.Add(Me.PictureBox1)
    Me.Controls.Add(Me.btnShredder)
    Me.Controls.Add(Me.btnEncrypt)
    Me.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "frmPromType"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.PanelEx1.ResumeLayout(False)
    Me.PanelEx1.PerformLayout()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
End Class
