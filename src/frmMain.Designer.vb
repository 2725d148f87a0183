Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.Bar1 = New DevComponents.DotNetBar.Bar()
        Me.LabelItem1 = New DevComponents.DotNetBar.LabelItem()
        Me.ProgressBarItem1 = New DevComponents.DotNetBar.ProgressBarItem()
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.AdvTabStrip1 = New DevComponents.DotNetBar.TabControl()
        Me.TabControlPanel2 = New DevComponents.DotNetBar.TabControlPanel()
        Me.AdvBar1 = New DevComponents.DotNetBar.ItemPanel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ButtonItem4 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem5 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem6 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem7 = New DevComponents.DotNetBar.ButtonItem()
        Me.CheckBoxItem1 = New DevComponents.DotNetBar.CheckBoxItem()
        Me.CheckBoxItem2 = New DevComponents.DotNetBar.CheckBoxItem()
        Me.ButtonItem9 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem8 = New DevComponents.DotNetBar.ButtonItem()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ItemContainer13 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel3 = New DevComponents.DotNetBar.TabControlPanel()
        Me.AdvBar2 = New DevComponents.DotNetBar.ItemPanel()
        Me.ButtonItem10 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem11 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem12 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem13 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem14 = New DevComponents.DotNetBar.ButtonItem()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ItemContainer14 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel4 = New DevComponents.DotNetBar.TabControlPanel()
        Me.AdvBar3 = New DevComponents.DotNetBar.ItemPanel()
        Me.ButtonItem15 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem16 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem17 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem18 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem19 = New DevComponents.DotNetBar.ButtonItem()
        Me.ListView3 = New System.Windows.Forms.ListView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ItemContainer15 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel1 = New DevComponents.DotNetBar.TabControlPanel()
        Me.AdvanceBar3 = New DevComponents.DotNetBar.ItemPanel()
        Me.ButtonItem20 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem21 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem22 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem23 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem24 = New DevComponents.DotNetBar.ButtonItem()
        Me.ListView4 = New System.Windows.Forms.ListView()
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ItemContainer16 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.BalloonTip1 = New DevComponents.DotNetBar.BalloonTip()
        Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdvTabStrip1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AdvTabStrip1.SuspendLayout()
        Me.TabControlPanel2.SuspendLayout()
        Me.AdvBar1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.TabControlPanel3.SuspendLayout()
        Me.TabControlPanel4.SuspendLayout()
        Me.TabControlPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Bar1
        '
        Me.Bar1.AntiAlias = True
        Me.Bar1.BarType = DevComponents.DotNetBar.eBarType.StatusBar
        Me.Bar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Bar1.Font = New System.Drawing.Font("Sakkal Majalla", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Bar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelItem1, Me.ProgressBarItem1})
        Me.Bar1.Location = New System.Drawing.Point(0, 491)
        Me.Bar1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Bar1.Name = "Bar1"
        Me.Bar1.Size = New System.Drawing.Size(729, 20)
        Me.Bar1.Stretch = True
        Me.Bar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Bar1.TabIndex = 36
        Me.Bar1.TabStop = False
        '
        'LabelItem1
        '
        Me.LabelItem1.Name = "LabelItem1"
        Me.LabelItem1.Width = 500
        '
        'ProgressBarItem1
        '
        Me.ProgressBarItem1.BackStyle.Class = ""
        Me.ProgressBarItem1.BackStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProgressBarItem1.ChunkGradientAngle = 0.0!
        Me.ProgressBarItem1.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.ProgressBarItem1.MenuVisibility = DevComponents.DotNetBar.eMenuVisibility.VisibleAlways
        Me.ProgressBarItem1.Name = "ProgressBarItem1"
        Me.ProgressBarItem1.RecentlyUsed = False
        Me.ProgressBarItem1.Visible = False
        Me.ProgressBarItem1.Width = 220
        '
        'ButtonItem1
        '
        Me.ButtonItem1.BeginGroup = True
        Me.ButtonItem1.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonItem1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ButtonItem1.HotFontUnderline = True
        Me.ButtonItem1.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.ButtonItem1.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Glow
        Me.ButtonItem1.Image = CType(resources.GetObject("ButtonItem1.Image"), System.Drawing.Image)
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.Text = "Check All"
        '
        'ButtonItem2
        '
        Me.ButtonItem2.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonItem2.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ButtonItem2.HotFontUnderline = True
        Me.ButtonItem2.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.ButtonItem2.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Glow
        Me.ButtonItem2.Image = CType(resources.GetObject("ButtonItem2.Image"), System.Drawing.Image)
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.Text = "Uncheck all"
        '
        'ButtonItem3
        '
        Me.ButtonItem3.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonItem3.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ButtonItem3.HotFontUnderline = True
        Me.ButtonItem3.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.ButtonItem3.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Glow
        Me.ButtonItem3.Image = CType(resources.GetObject("ButtonItem3.Image"), System.Drawing.Image)
        Me.ButtonItem3.Name = "ButtonItem3"
        Me.ButtonItem3.Text = "Invert All"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Multiselect = True
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx1.Font = New System.Drawing.Font("Sakkal Majalla", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.PanelEx1.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(729, 40)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 0
        Me.PanelEx1.Text = "Files to encrypt or decrypt"
        '
        'AdvTabStrip1
        '
        Me.AdvTabStrip1.BackColor = System.Drawing.SystemColors.Window
        Me.AdvTabStrip1.CanReorderTabs = True
        Me.AdvTabStrip1.Controls.Add(Me.TabControlPanel2)
        Me.AdvTabStrip1.Controls.Add(Me.TabControlPanel3)
        Me.AdvTabStrip1.Controls.Add(Me.TabControlPanel4)
        Me.AdvTabStrip1.Controls.Add(Me.TabControlPanel1)
        Me.AdvTabStrip1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AdvTabStrip1.Location = New System.Drawing.Point(0, 40)
        Me.AdvTabStrip1.Name = "AdvTabStrip1"
        Me.AdvTabStrip1.SelectedTabFont = New System.Drawing.Font("Sakkal Majalla", 9.5!, System.Drawing.FontStyle.Bold)
        Me.AdvTabStrip1.SelectedTabIndex = 0
        Me.AdvTabStrip1.Size = New System.Drawing.Size(729, 451)
        Me.AdvTabStrip1.Style = DevComponents.DotNetBar.eTabStripStyle.VS2010
        Me.AdvTabStrip1.TabIndex = 1
        Me.AdvTabStrip1.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.AdvTabStrip1.Tabs.Add(Me.ItemContainer14)
        Me.AdvTabStrip1.Tabs.Add(Me.ItemContainer16)
        Me.AdvTabStrip1.Tabs.Add(Me.ItemContainer15)
        Me.AdvTabStrip1.Tabs.Add(Me.ItemContainer13)
        '
        'TabControlPanel2
        '
        Me.TabControlPanel2.Controls.Add(Me.AdvBar1)
        Me.TabControlPanel2.Controls.Add(Me.Panel2)
        Me.TabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel2.Location = New System.Drawing.Point(0, 33)
        Me.TabControlPanel2.Name = "TabControlPanel2"
        Me.TabControlPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel2.Size = New System.Drawing.Size(729, 418)
        Me.TabControlPanel2.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel2.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel2.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel2.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel2.Style.GradientAngle = 90
        Me.TabControlPanel2.TabIndex = 4
        Me.TabControlPanel2.TabItem = Me.ItemContainer13
        '
        'AdvBar1
        '
        Me.AdvBar1.BackgroundStyle.Class = "TextBoxBorder"
        Me.AdvBar1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AdvBar1.ContainerControlProcessDialogKey = True
        Me.AdvBar1.Controls.Add(Me.PictureBox1)
        Me.AdvBar1.Cursor = System.Windows.Forms.Cursors.Default
        Me.AdvBar1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AdvBar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem4, Me.ButtonItem5, Me.ButtonItem6, Me.ButtonItem7, Me.CheckBoxItem1, Me.CheckBoxItem2, Me.ButtonItem9, Me.ButtonItem8})
        Me.AdvBar1.ItemSpacing = 8
        Me.AdvBar1.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.AdvBar1.Location = New System.Drawing.Point(581, 1)
        Me.AdvBar1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdvBar1.Name = "AdvBar1"
        Me.AdvBar1.Size = New System.Drawing.Size(147, 416)
        Me.AdvBar1.TabIndex = 70
        Me.AdvBar1.Text = "AdvBar1"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(62, 382)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 140
        Me.PictureBox1.TabStop = False
        '
        'ButtonItem4
        '
        Me.ButtonItem4.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonItem4.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ButtonItem4.HotFontUnderline = True
        Me.ButtonItem4.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.ButtonItem4.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Glow
        Me.ButtonItem4.Image = CType(resources.GetObject("ButtonItem4.Image"), System.Drawing.Image)
        Me.ButtonItem4.Name = "ButtonItem4"
        Me.ButtonItem4.Text = "Add File(s)"
        '
        'ButtonItem5
        '
        Me.ButtonItem5.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonItem5.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ButtonItem5.HotFontUnderline = True
        Me.ButtonItem5.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.ButtonItem5.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Glow
        Me.ButtonItem5.Image = CType(resources.GetObject("ButtonItem5.Image"), System.Drawing.Image)
        Me.ButtonItem5.Name = "ButtonItem5"
        Me.ButtonItem5.Text = "Remove"
        '
        'ButtonItem6
        '
        Me.ButtonItem6.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonItem6.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ButtonItem6.HotFontUnderline = True
        Me.ButtonItem6.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.ButtonItem6.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Glow
        Me.ButtonItem6.Image = CType(resources.GetObject("ButtonItem6.Image"), System.Drawing.Image)
        Me.ButtonItem6.Name = "ButtonItem6"
        Me.ButtonItem6.Text = "Add Folder"
        '
        'ButtonItem7
        '
        Me.ButtonItem7.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonItem7.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ButtonItem7.HotFontUnderline = True
        Me.ButtonItem7.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.ButtonItem7.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Glow
        Me.ButtonItem7.Image = CType(resources.GetObject("ButtonItem7.Image"), System.Drawing.Image)
        Me.ButtonItem7.Name = "ButtonItem7"
        Me.ButtonItem7.Text = "Clear"
        '
        'CheckBoxItem1
        '
        Me.CheckBoxItem1.BeginGroup = True
        Me.CheckBoxItem1.Checked = True
        Me.CheckBoxItem1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxItem1.Name = "CheckBoxItem1"
        Me.CheckBoxItem1.Text = "Secure Delete"
        Me.CheckBoxItem1.TextColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxItem1.Tooltip = "SecureDelete means data in file will cannot be recreated [such deleted data]. if " & _
    "deselected file will be deleted from disk but still can be re-created"
        '
        'CheckBoxItem2
        '
        Me.CheckBoxItem2.Checked = True
        Me.CheckBoxItem2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxItem2.Name = "CheckBoxItem2"
        Me.CheckBoxItem2.Text = "Compress File(s)"
        Me.CheckBoxItem2.TextColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxItem2.Tooltip = "Compress file or files before encrypt"
        '
        'ButtonItem9
        '
        Me.ButtonItem9.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonItem9.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ButtonItem9.HotFontUnderline = True
        Me.ButtonItem9.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.ButtonItem9.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Glow
        Me.ButtonItem9.Image = CType(resources.GetObject("ButtonItem9.Image"), System.Drawing.Image)
        Me.ButtonItem9.Name = "ButtonItem9"
        Me.ButtonItem9.Text = "Check Files MAC"
        '
        'ButtonItem8
        '
        Me.ButtonItem8.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonItem8.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ButtonItem8.HotFontUnderline = True
        Me.ButtonItem8.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.ButtonItem8.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Glow
        Me.ButtonItem8.Image = CType(resources.GetObject("ButtonItem8.Image"), System.Drawing.Image)
        Me.ButtonItem8.Name = "ButtonItem8"
        Me.ButtonItem8.Text = "Settings"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Window
        Me.Panel2.Controls.Add(Me.CheckBox5)
        Me.Panel2.Controls.Add(Me.ListView1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(1, 1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(580, 416)
        Me.Panel2.TabIndex = 69
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Checked = True
        Me.CheckBox5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox5.Location = New System.Drawing.Point(9, 391)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(79, 21)
        Me.CheckBox5.TabIndex = 14
        Me.CheckBox5.Text = "Select All"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'ListView1
        '
        Me.ListView1.CheckBoxes = True
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader5})
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ListView1.FullRowSelect = True
        Me.ListView1.Location = New System.Drawing.Point(0, 0)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(580, 386)
        Me.ListView1.TabIndex = 6
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "File"
        Me.ColumnHeader4.Width = 420
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Size"
        Me.ColumnHeader5.Width = 120
        '
        'ItemContainer13
        '
        Me.ItemContainer13.AttachedControl = Me.TabControlPanel2
        Me.ItemContainer13.Image = CType(resources.GetObject("ItemContainer13.Image"), System.Drawing.Image)
        Me.ItemContainer13.Name = "ItemContainer13"
        Me.ItemContainer13.Text = "Encrypt"
        '
        'TabControlPanel3
        '
        Me.TabControlPanel3.Controls.Add(Me.AdvBar2)
        Me.TabControlPanel3.Controls.Add(Me.ListView2)
        Me.TabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel3.Location = New System.Drawing.Point(0, 33)
        Me.TabControlPanel3.Name = "TabControlPanel3"
        Me.TabControlPanel3.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel3.Size = New System.Drawing.Size(729, 418)
        Me.TabControlPanel3.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel3.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel3.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel3.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel3.Style.GradientAngle = 90
        Me.TabControlPanel3.TabIndex = 1
        Me.TabControlPanel3.TabItem = Me.ItemContainer14
        '
        'AdvBar2
        '
        Me.AdvBar2.BackgroundStyle.Class = "TextBoxBorder"
        Me.AdvBar2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AdvBar2.ContainerControlProcessDialogKey = True
        Me.AdvBar2.Cursor = System.Windows.Forms.Cursors.Default
        Me.AdvBar2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AdvBar2.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem10, Me.ButtonItem11, Me.ButtonItem12, Me.ButtonItem13, Me.ButtonItem14})
        Me.AdvBar2.ItemSpacing = 4
        Me.AdvBar2.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.AdvBar2.Location = New System.Drawing.Point(591, 1)
        Me.AdvBar2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdvBar2.Name = "AdvBar2"
        Me.AdvBar2.Size = New System.Drawing.Size(137, 416)
        Me.AdvBar2.TabIndex = 1
        Me.AdvBar2.Text = "AdvBar1"
        '
        'ButtonItem10
        '
        Me.ButtonItem10.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonItem10.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ButtonItem10.HotFontUnderline = True
        Me.ButtonItem10.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.ButtonItem10.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Glow
        Me.ButtonItem10.Image = CType(resources.GetObject("ButtonItem10.Image"), System.Drawing.Image)
        Me.ButtonItem10.Name = "ButtonItem10"
        Me.ButtonItem10.Text = "Add File(s)"
        '
        'ButtonItem11
        '
        Me.ButtonItem11.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonItem11.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ButtonItem11.HotFontUnderline = True
        Me.ButtonItem11.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.ButtonItem11.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Glow
        Me.ButtonItem11.Image = CType(resources.GetObject("ButtonItem11.Image"), System.Drawing.Image)
        Me.ButtonItem11.Name = "ButtonItem11"
        Me.ButtonItem11.Text = "Remove"
        '
        'ButtonItem12
        '
        Me.ButtonItem12.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonItem12.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ButtonItem12.HotFontUnderline = True
        Me.ButtonItem12.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.ButtonItem12.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Glow
        Me.ButtonItem12.Image = CType(resources.GetObject("ButtonItem12.Image"), System.Drawing.Image)
        Me.ButtonItem12.Name = "ButtonItem12"
        Me.ButtonItem12.Text = "Add Folder"
        '
        'ButtonItem13
        '
        Me.ButtonItem13.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonItem13.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ButtonItem13.HotFontUnderline = True
        Me.ButtonItem13.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.ButtonItem13.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Glow
        Me.ButtonItem13.Image = CType(resources.GetObject("ButtonItem13.Image"), System.Drawing.Image)
        Me.ButtonItem13.Name = "ButtonItem13"
        Me.ButtonItem13.Text = "Clear"
        '
        'ButtonItem14
        '
        Me.ButtonItem14.BeginGroup = True
        Me.ButtonItem14.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonItem14.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ButtonItem14.HotFontUnderline = True
        Me.ButtonItem14.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.ButtonItem14.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Glow
        Me.ButtonItem14.Image = CType(resources.GetObject("ButtonItem14.Image"), System.Drawing.Image)
        Me.ButtonItem14.Name = "ButtonItem14"
        Me.ButtonItem14.Text = "Settings"
        '
        'ListView2
        '
        Me.ListView2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader3})
        Me.ListView2.Dock = System.Windows.Forms.DockStyle.Left
        Me.ListView2.FullRowSelect = True
        Me.ListView2.Location = New System.Drawing.Point(1, 1)
        Me.ListView2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(590, 416)
        Me.ListView2.TabIndex = 0
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "File"
        Me.ColumnHeader1.Width = 440
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Size"
        Me.ColumnHeader3.Width = 125
        '
        'ItemContainer14
        '
        Me.ItemContainer14.AttachedControl = Me.TabControlPanel3
        Me.ItemContainer14.Image = CType(resources.GetObject("ItemContainer14.Image"), System.Drawing.Image)
        Me.ItemContainer14.Name = "ItemContainer14"
        Me.ItemContainer14.Text = "ENCRYPTED"
        '
        'TabControlPanel4
        '
        Me.TabControlPanel4.Controls.Add(Me.AdvBar3)
        Me.TabControlPanel4.Controls.Add(Me.ListView3)
        Me.TabControlPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel4.Location = New System.Drawing.Point(0, 33)
        Me.TabControlPanel4.Name = "TabControlPanel4"
        Me.TabControlPanel4.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel4.Size = New System.Drawing.Size(729, 418)
        Me.TabControlPanel4.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel4.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel4.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel4.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel4.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel4.Style.GradientAngle = 90
        Me.TabControlPanel4.TabIndex = 3
        Me.TabControlPanel4.TabItem = Me.ItemContainer15
        '
        'AdvBar3
        '
        Me.AdvBar3.BackgroundStyle.Class = "TextBoxBorder"
        Me.AdvBar3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AdvBar3.ContainerControlProcessDialogKey = True
        Me.AdvBar3.Cursor = System.Windows.Forms.Cursors.Default
        Me.AdvBar3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AdvBar3.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem15, Me.ButtonItem16, Me.ButtonItem17, Me.ButtonItem18, Me.ButtonItem19})
        Me.AdvBar3.ItemSpacing = 4
        Me.AdvBar3.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.AdvBar3.Location = New System.Drawing.Point(591, 1)
        Me.AdvBar3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdvBar3.Name = "AdvBar3"
        Me.AdvBar3.Size = New System.Drawing.Size(137, 416)
        Me.AdvBar3.TabIndex = 1
        Me.AdvBar3.Text = "AdvBar1"
        '
        'ButtonItem15
        '
        Me.ButtonItem15.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonItem15.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ButtonItem15.HotFontUnderline = True
        Me.ButtonItem15.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.ButtonItem15.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Glow
        Me.ButtonItem15.Image = CType(resources.GetObject("ButtonItem15.Image"), System.Drawing.Image)
        Me.ButtonItem15.Name = "ButtonItem15"
        Me.ButtonItem15.Text = "Add File(s)"
        '
        'ButtonItem16
        '
        Me.ButtonItem16.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonItem16.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ButtonItem16.HotFontUnderline = True
        Me.ButtonItem16.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.ButtonItem16.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Glow
        Me.ButtonItem16.Image = CType(resources.GetObject("ButtonItem16.Image"), System.Drawing.Image)
        Me.ButtonItem16.Name = "ButtonItem16"
        Me.ButtonItem16.Text = "Remove"
        '
        'ButtonItem17
        '
        Me.ButtonItem17.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonItem17.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ButtonItem17.HotFontUnderline = True
        Me.ButtonItem17.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.ButtonItem17.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Glow
        Me.ButtonItem17.Image = CType(resources.GetObject("ButtonItem17.Image"), System.Drawing.Image)
        Me.ButtonItem17.Name = "ButtonItem17"
        Me.ButtonItem17.Text = "Add Folder"
        '
        'ButtonItem18
        '
        Me.ButtonItem18.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonItem18.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ButtonItem18.HotFontUnderline = True
        Me.ButtonItem18.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.ButtonItem18.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Glow
        Me.ButtonItem18.Image = CType(resources.GetObject("ButtonItem18.Image"), System.Drawing.Image)
        Me.ButtonItem18.Name = "ButtonItem18"
        Me.ButtonItem18.Text = "Clear"
        '
        'ButtonItem19
        '
        Me.ButtonItem19.BeginGroup = True
        Me.ButtonItem19.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonItem19.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ButtonItem19.HotFontUnderline = True
        Me.ButtonItem19.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.ButtonItem19.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Glow
        Me.ButtonItem19.Image = CType(resources.GetObject("ButtonItem19.Image"), System.Drawing.Image)
        Me.ButtonItem19.Name = "ButtonItem19"
        Me.ButtonItem19.Text = "Settings"
        '
        'ListView3
        '
        Me.ListView3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListView3.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader6})
        Me.ListView3.Dock = System.Windows.Forms.DockStyle.Left
        Me.ListView3.FullRowSelect = True
        Me.ListView3.Location = New System.Drawing.Point(1, 1)
        Me.ListView3.Name = "ListView3"
        Me.ListView3.Size = New System.Drawing.Size(590, 416)
        Me.ListView3.TabIndex = 0
        Me.ListView3.UseCompatibleStateImageBehavior = False
        Me.ListView3.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "File"
        Me.ColumnHeader2.Width = 440
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Size"
        Me.ColumnHeader6.Width = 125
        '
        'ItemContainer15
        '
        Me.ItemContainer15.AttachedControl = Me.TabControlPanel4
        Me.ItemContainer15.Image = CType(resources.GetObject("ItemContainer15.Image"), System.Drawing.Image)
        Me.ItemContainer15.Name = "ItemContainer15"
        Me.ItemContainer15.Text = "Decrypt"
        '
        'TabControlPanel1
        '
        Me.TabControlPanel1.Controls.Add(Me.AdvanceBar3)
        Me.TabControlPanel1.Controls.Add(Me.ListView4)
        Me.TabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel1.Location = New System.Drawing.Point(0, 33)
        Me.TabControlPanel1.Name = "TabControlPanel1"
        Me.TabControlPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel1.Size = New System.Drawing.Size(729, 418)
        Me.TabControlPanel1.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel1.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel1.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel1.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel1.Style.GradientAngle = 90
        Me.TabControlPanel1.TabIndex = 2
        Me.TabControlPanel1.TabItem = Me.ItemContainer16
        '
        'AdvanceBar3
        '
        Me.AdvanceBar3.BackgroundStyle.Class = "TextBoxBorder"
        Me.AdvanceBar3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AdvanceBar3.ContainerControlProcessDialogKey = True
        Me.AdvanceBar3.Cursor = System.Windows.Forms.Cursors.Default
        Me.AdvanceBar3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AdvanceBar3.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem20, Me.ButtonItem21, Me.ButtonItem22, Me.ButtonItem23, Me.ButtonItem24})
        Me.AdvanceBar3.ItemSpacing = 4
        Me.AdvanceBar3.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.AdvanceBar3.Location = New System.Drawing.Point(591, 1)
        Me.AdvanceBar3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdvanceBar3.Name = "AdvanceBar3"
        Me.AdvanceBar3.Size = New System.Drawing.Size(137, 416)
        Me.AdvanceBar3.TabIndex = 1
        Me.AdvanceBar3.Text = "AdvBar1"
        '
        'ButtonItem20
        '
        Me.ButtonItem20.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonItem20.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ButtonItem20.HotFontUnderline = True
        Me.ButtonItem20.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.ButtonItem20.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Glow
        Me.ButtonItem20.Image = CType(resources.GetObject("ButtonItem20.Image"), System.Drawing.Image)
        Me.ButtonItem20.Name = "ButtonItem20"
        Me.ButtonItem20.Text = "Add File(s)"
        '
        'ButtonItem21
        '
        Me.ButtonItem21.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonItem21.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ButtonItem21.HotFontUnderline = True
        Me.ButtonItem21.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.ButtonItem21.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Glow
        Me.ButtonItem21.Image = CType(resources.GetObject("ButtonItem21.Image"), System.Drawing.Image)
        Me.ButtonItem21.Name = "ButtonItem21"
        Me.ButtonItem21.Text = "Remove"
        '
        'ButtonItem22
        '
        Me.ButtonItem22.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonItem22.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ButtonItem22.HotFontUnderline = True
        Me.ButtonItem22.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.ButtonItem22.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Glow
        Me.ButtonItem22.Image = CType(resources.GetObject("ButtonItem22.Image"), System.Drawing.Image)
        Me.ButtonItem22.Name = "ButtonItem22"
        Me.ButtonItem22.Text = "Add Folder"
        '
        'ButtonItem23
        '
        Me.ButtonItem23.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonItem23.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ButtonItem23.HotFontUnderline = True
        Me.ButtonItem23.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.ButtonItem23.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Glow
        Me.ButtonItem23.Image = CType(resources.GetObject("ButtonItem23.Image"), System.Drawing.Image)
        Me.ButtonItem23.Name = "ButtonItem23"
        Me.ButtonItem23.Text = "Clear"
        '
        'ButtonItem24
        '
        Me.ButtonItem24.BeginGroup = True
        Me.ButtonItem24.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonItem24.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ButtonItem24.HotFontUnderline = True
        Me.ButtonItem24.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.ButtonItem24.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Glow
        Me.ButtonItem24.Image = CType(resources.GetObject("ButtonItem24.Image"), System.Drawing.Image)
        Me.ButtonItem24.Name = "ButtonItem24"
        Me.ButtonItem24.Text = "Settings"
        '
        'ListView4
        '
        Me.ListView4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListView4.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader7, Me.ColumnHeader8})
        Me.ListView4.Dock = System.Windows.Forms.DockStyle.Left
        Me.ListView4.FullRowSelect = True
        Me.ListView4.Location = New System.Drawing.Point(1, 1)
        Me.ListView4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ListView4.Name = "ListView4"
        Me.ListView4.Size = New System.Drawing.Size(590, 416)
        Me.ListView4.TabIndex = 0
        Me.ListView4.UseCompatibleStateImageBehavior = False
        Me.ListView4.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "File"
        Me.ColumnHeader7.Width = 440
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Size"
        Me.ColumnHeader8.Width = 125
        '
        'ItemContainer16
        '
        Me.ItemContainer16.AttachedControl = Me.TabControlPanel1
        Me.ItemContainer16.Image = CType(resources.GetObject("ItemContainer16.Image"), System.Drawing.Image)
        Me.ItemContainer16.Name = "ItemContainer16"
        Me.ItemContainer16.Text = "DECRYPTED"
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'StyleManager1
        '
        Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2007Blue
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(729, 511)
        Me.Controls.Add(Me.AdvTabStrip1)
        Me.Controls.Add(Me.PanelEx1)
        Me.Controls.Add(Me.Bar1)
        Me.Font = New System.Drawing.Font("Sakkal Majalla", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdvTabStrip1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AdvTabStrip1.ResumeLayout(False)
        Me.TabControlPanel2.ResumeLayout(False)
        Me.AdvBar1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TabControlPanel3.ResumeLayout(False)
        Me.TabControlPanel4.ResumeLayout(False)
        Me.TabControlPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ProgressBarItem1 As DevComponents.DotNetBar.ProgressBarItem
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem4 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem5 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem6 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem7 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem8 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem9 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem10 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem11 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem12 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem13 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem14 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem15 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem16 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem17 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem18 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem19 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem20 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem21 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem22 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem23 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem24 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents AdvTabStrip1 As DevComponents.DotNetBar.TabControl
    Friend WithEvents AdvBar1 As DevComponents.DotNetBar.ItemPanel
    Friend WithEvents AdvBar2 As DevComponents.DotNetBar.ItemPanel
    Friend WithEvents AdvBar3 As DevComponents.DotNetBar.ItemPanel
    Friend WithEvents AdvanceBar3 As DevComponents.DotNetBar.ItemPanel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBoxItem1 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem2 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents ListView3 As System.Windows.Forms.ListView
    Friend WithEvents ListView4 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ItemContainer13 As DevComponents.DotNetBar.TabItem
    Friend WithEvents ItemContainer14 As DevComponents.DotNetBar.TabItem
    Friend WithEvents ItemContainer15 As DevComponents.DotNetBar.TabItem
    Friend WithEvents ItemContainer16 As DevComponents.DotNetBar.TabItem
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
End Class
