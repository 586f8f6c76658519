Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim CheckBoxProperties1 As PresentationControls.CheckBoxProperties = New PresentationControls.CheckBoxProperties
        Dim ListViewGroup9 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("General information", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup10 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Network information", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup11 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Thermometric Conditions", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup12 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Switch Information", System.Windows.Forms.HorizontalAlignment.Left)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.ComputerList = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader25 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader20 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader22 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader31 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader41 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ComputerListImages = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.topPanel = New DevComponents.DotNetBar.ItemPanel
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.ccbFilters = New PresentationControls.CheckBoxComboBox
        Me.ContainerControlItem1 = New DevComponents.DotNetBar.ControlContainerItem
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem
        Me.TextBoxItem1 = New DevComponents.DotNetBar.TextBoxItem
        Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem4 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem8 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem30 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem5 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem6 = New DevComponents.DotNetBar.ButtonItem
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.FolderBrowserDialog = New System.Windows.Forms.FolderBrowserDialog
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.selectAll = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.FramingButton = New System.Windows.Forms.Button
        Me.ImportButton = New System.Windows.Forms.Button
        Me.RemoveList = New System.Windows.Forms.Button
        Me.FrameDestinationPath = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.ImportAreaPath = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ExportAreaPath = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.BalloonTip1 = New DevComponents.DotNetBar.BalloonTip
        Me.Panel3.SuspendLayout()
        Me.topPanel.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ComputerList
        '
        Me.ComputerList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader8, Me.ColumnHeader12, Me.ColumnHeader25, Me.ColumnHeader20, Me.ColumnHeader22, Me.ColumnHeader31, Me.ColumnHeader41})
        Me.ComputerList.Dock = System.Windows.Forms.DockStyle.Left
        Me.ComputerList.FullRowSelect = True
        ListViewGroup9.Header = "General information"
        ListViewGroup9.Name = "ListViewGroup2"
        ListViewGroup10.Header = "Network information"
        ListViewGroup10.Name = "ListViewGroup3"
        ListViewGroup11.Header = "Thermometric Conditions"
        ListViewGroup11.Name = "ListViewGroup4"
        ListViewGroup12.Header = "Switch Information"
        ListViewGroup12.Name = "ListViewGroup5"
        Me.ComputerList.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {ListViewGroup9, ListViewGroup10, ListViewGroup11, ListViewGroup12})
        Me.ComputerList.HideSelection = False
        Me.ComputerList.LargeImageList = Me.ComputerListImages
        Me.ComputerList.Location = New System.Drawing.Point(0, 0)
        Me.ComputerList.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComputerList.MultiSelect = False
        Me.ComputerList.Name = "ComputerList"
        Me.ComputerList.Size = New System.Drawing.Size(516, 372)
        Me.ComputerList.TabIndex = 70
        Me.ComputerList.UseCompatibleStateImageBehavior = False
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Host name"
        Me.ColumnHeader1.Width = 150
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "IP address"
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Model"
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "System Type"
        '
        'ColumnHeader25
        '
        Me.ColumnHeader25.Text = "Support"
        '
        'ColumnHeader20
        '
        Me.ColumnHeader20.Text = "Last shift (UTC)"
        '
        'ColumnHeader22
        '
        Me.ColumnHeader22.Text = "Location"
        '
        'ColumnHeader31
        '
        Me.ColumnHeader31.Text = "Last time activated"
        '
        'ColumnHeader41
        '
        Me.ColumnHeader41.Text = "Manufacturer email"
        '
        'ComputerListImages
        '
        Me.ComputerListImages.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ComputerListImages.ImageSize = New System.Drawing.Size(32, 32)
        Me.ComputerListImages.TransparentColor = System.Drawing.Color.Transparent
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.topPanel)
        Me.Panel3.Controls.Add(Me.ComputerList)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(698, 372)
        Me.Panel3.TabIndex = 73
        '
        'topPanel
        '
        Me.topPanel.BackgroundStyle.Class = ""
        Me.topPanel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.topPanel.ContainerControlProcessDialogKey = True
        Me.topPanel.Controls.Add(Me.PictureBox3)
        Me.topPanel.Controls.Add(Me.ccbFilters)
        Me.topPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.topPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.topPanel.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ContainerControlItem1, Me.ButtonItem1, Me.TextBoxItem1, Me.ButtonItem3, Me.ButtonItem4, Me.ButtonItem8, Me.ButtonItem30, Me.ButtonItem2, Me.ButtonItem5, Me.ButtonItem6})
        Me.topPanel.ItemSpacing = 7
        Me.topPanel.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.topPanel.Location = New System.Drawing.Point(516, 0)
        Me.topPanel.Name = "topPanel"
        Me.topPanel.Size = New System.Drawing.Size(182, 372)
        Me.topPanel.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.topPanel.TabIndex = 73
        Me.topPanel.Text = "ItemPanel1"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(80, 339)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 194
        Me.PictureBox3.TabStop = False
        '
        'ccbFilters
        '
        CheckBoxProperties1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ccbFilters.CheckBoxProperties = CheckBoxProperties1
        Me.ccbFilters.Cursor = System.Windows.Forms.Cursors.Default
        Me.ccbFilters.DisplayMemberSingleItem = ""
        Me.ccbFilters.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ccbFilters.FormattingEnabled = True
        Me.ccbFilters.Location = New System.Drawing.Point(9, 3)
        Me.ccbFilters.Name = "ccbFilters"
        Me.ccbFilters.Size = New System.Drawing.Size(164, 25)
        Me.ccbFilters.TabIndex = 193
        '
        'ContainerControlItem1
        '
        Me.ContainerControlItem1.AllowItemResize = False
        Me.ContainerControlItem1.Control = Me.ccbFilters
        Me.ContainerControlItem1.MenuVisibility = DevComponents.DotNetBar.eMenuVisibility.VisibleAlways
        Me.ContainerControlItem1.Name = "ContainerControlItem1"
        '
        'ButtonItem1
        '
        Me.ButtonItem1.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonItem1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ButtonItem1.HotFontUnderline = True
        Me.ButtonItem1.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.ButtonItem1.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
        Me.ButtonItem1.Image = CType(resources.GetObject("ButtonItem1.Image"), System.Drawing.Image)
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.Text = "Add computer"
        '
        'TextBoxItem1
        '
        Me.TextBoxItem1.ButtonCustom.Text = "Model"
        Me.TextBoxItem1.ButtonCustom.Visible = True
        Me.TextBoxItem1.Name = "TextBoxItem1"
        Me.TextBoxItem1.WatermarkColor = System.Drawing.SystemColors.GrayText
        '
        'ButtonItem3
        '
        Me.ButtonItem3.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonItem3.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ButtonItem3.HotFontUnderline = True
        Me.ButtonItem3.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.ButtonItem3.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
        Me.ButtonItem3.Image = CType(resources.GetObject("ButtonItem3.Image"), System.Drawing.Image)
        Me.ButtonItem3.Name = "ButtonItem3"
        Me.ButtonItem3.Text = "Add list"
        '
        'ButtonItem4
        '
        Me.ButtonItem4.AutoExpandOnClick = True
        Me.ButtonItem4.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonItem4.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ButtonItem4.HotFontUnderline = True
        Me.ButtonItem4.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.ButtonItem4.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
        Me.ButtonItem4.Image = CType(resources.GetObject("ButtonItem4.Image"), System.Drawing.Image)
        Me.ButtonItem4.Name = "ButtonItem4"
        Me.ButtonItem4.Text = "Analyze list"
        Me.ButtonItem4.Tooltip = "Available only in"
        '
        'ButtonItem8
        '
        Me.ButtonItem8.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonItem8.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ButtonItem8.HotFontUnderline = True
        Me.ButtonItem8.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.ButtonItem8.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
        Me.ButtonItem8.Image = CType(resources.GetObject("ButtonItem8.Image"), System.Drawing.Image)
        Me.ButtonItem8.Name = "ButtonItem8"
        Me.ButtonItem8.Text = "Remove"
        '
        'ButtonItem30
        '
        Me.ButtonItem30.BeginGroup = True
        Me.ButtonItem30.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonItem30.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ButtonItem30.HotFontUnderline = True
        Me.ButtonItem30.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.ButtonItem30.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
        Me.ButtonItem30.Image = CType(resources.GetObject("ButtonItem30.Image"), System.Drawing.Image)
        Me.ButtonItem30.Name = "ButtonItem30"
        Me.ButtonItem30.Text = "Framing"
        '
        'ButtonItem2
        '
        Me.ButtonItem2.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonItem2.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ButtonItem2.HotFontUnderline = True
        Me.ButtonItem2.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.ButtonItem2.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
        Me.ButtonItem2.Image = CType(resources.GetObject("ButtonItem2.Image"), System.Drawing.Image)
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.Text = "Refresh"
        '
        'ButtonItem5
        '
        Me.ButtonItem5.BeginGroup = True
        Me.ButtonItem5.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonItem5.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ButtonItem5.HotFontUnderline = True
        Me.ButtonItem5.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.ButtonItem5.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
        Me.ButtonItem5.Image = CType(resources.GetObject("ButtonItem5.Image"), System.Drawing.Image)
        Me.ButtonItem5.Name = "ButtonItem5"
        Me.ButtonItem5.Text = "Options"
        '
        'ButtonItem6
        '
        Me.ButtonItem6.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonItem6.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ButtonItem6.HotFontUnderline = True
        Me.ButtonItem6.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.ButtonItem6.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
        Me.ButtonItem6.Image = CType(resources.GetObject("ButtonItem6.Image"), System.Drawing.Image)
        Me.ButtonItem6.Name = "ButtonItem6"
        Me.ButtonItem6.Text = "Help"
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.FileName = "OpenFileDialog1"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.CheckBox2)
        Me.Panel1.Controls.Add(Me.selectAll)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 372)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(698, 36)
        Me.Panel1.TabIndex = 83
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(354, 8)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(200, 21)
        Me.CheckBox2.TabIndex = 1
        Me.CheckBox2.Text = "Set controls as complete"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'selectAll
        '
        Me.selectAll.AutoSize = True
        Me.selectAll.Location = New System.Drawing.Point(8, 8)
        Me.selectAll.Name = "selectAll"
        Me.selectAll.Size = New System.Drawing.Size(276, 21)
        Me.selectAll.TabIndex = 0
        Me.selectAll.Text = "Select all host shown in computer list"
        Me.selectAll.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.FramingButton)
        Me.GroupBox1.Controls.Add(Me.ImportButton)
        Me.GroupBox1.Controls.Add(Me.RemoveList)
        Me.GroupBox1.Controls.Add(Me.FrameDestinationPath)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.ImportAreaPath)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.ExportAreaPath)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Location = New System.Drawing.Point(0, 408)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(698, 82)
        Me.GroupBox1.TabIndex = 84
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Import/Export folders"
        '
        'FramingButton
        '
        Me.FramingButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FramingButton.Location = New System.Drawing.Point(572, 33)
        Me.FramingButton.Name = "FramingButton"
        Me.FramingButton.Size = New System.Drawing.Size(114, 33)
        Me.FramingButton.TabIndex = 74
        Me.FramingButton.Text = "Framing"
        Me.FramingButton.UseVisualStyleBackColor = True
        '
        'ImportButton
        '
        Me.ImportButton.Location = New System.Drawing.Point(496, 18)
        Me.ImportButton.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ImportButton.Name = "ImportButton"
        Me.ImportButton.Size = New System.Drawing.Size(41, 26)
        Me.ImportButton.TabIndex = 47
        Me.ImportButton.Text = "..."
        Me.ImportButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ImportButton.UseVisualStyleBackColor = True
        '
        'RemoveList
        '
        Me.RemoveList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RemoveList.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RemoveList.Location = New System.Drawing.Point(222, 48)
        Me.RemoveList.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RemoveList.Name = "RemoveList"
        Me.RemoveList.Size = New System.Drawing.Size(122, 29)
        Me.RemoveList.TabIndex = 46
        Me.RemoveList.Text = "Delete less frequent"
        Me.RemoveList.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RemoveList.UseVisualStyleBackColor = True
        '
        'FrameDestinationPath
        '
        Me.FrameDestinationPath.Location = New System.Drawing.Point(92, 50)
        Me.FrameDestinationPath.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.FrameDestinationPath.Name = "FrameDestinationPath"
        Me.FrameDestinationPath.Size = New System.Drawing.Size(104, 24)
        Me.FrameDestinationPath.TabIndex = 44
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(19, 52)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 17)
        Me.Label4.TabIndex = 43
        Me.Label4.Text = "Model"
        '
        'ImportAreaPath
        '
        Me.ImportAreaPath.BackColor = System.Drawing.SystemColors.Window
        Me.ImportAreaPath.Location = New System.Drawing.Point(259, 19)
        Me.ImportAreaPath.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ImportAreaPath.Name = "ImportAreaPath"
        Me.ImportAreaPath.ReadOnly = True
        Me.ImportAreaPath.Size = New System.Drawing.Size(231, 24)
        Me.ImportAreaPath.TabIndex = 38
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(222, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 17)
        Me.Label3.TabIndex = 37
        Me.Label3.Text = "IP address"
        '
        'ExportAreaPath
        '
        Me.ExportAreaPath.Location = New System.Drawing.Point(92, 18)
        Me.ExportAreaPath.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ExportAreaPath.Name = "ExportAreaPath"
        Me.ExportAreaPath.Size = New System.Drawing.Size(104, 24)
        Me.ExportAreaPath.TabIndex = 36
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(55, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 17)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "Host name"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(698, 490)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Font = New System.Drawing.Font("Tahoma", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel3.ResumeLayout(False)
        Me.topPanel.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ComputerList As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader20 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader22 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader25 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader31 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader41 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ComputerListImages As System.Windows.Forms.ImageList
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents topPanel As DevComponents.DotNetBar.ItemPanel
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents ccbFilters As PresentationControls.CheckBoxComboBox
    Friend WithEvents ContainerControlItem1 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem4 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem5 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem6 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem8 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem30 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents TextBoxItem1 As DevComponents.DotNetBar.TextBoxItem
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents FolderBrowserDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents selectAll As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents FramingButton As System.Windows.Forms.Button
    Friend WithEvents ImportButton As System.Windows.Forms.Button
    Friend WithEvents RemoveList As System.Windows.Forms.Button
    Friend WithEvents FrameDestinationPath As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ImportAreaPath As System.Windows.Forms.TextBox
    Friend WithEvents ExportAreaPath As System.Windows.Forms.TextBox
End Class
