Namespace RENRIVO
Partial Class userinterface
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(userinterface))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.turbo = New DevComponents.DotNetBar.ButtonX()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.stopnotif = New System.Windows.Forms.PictureBox()
        Me.searchenginespecifier = New DevComponents.DotNetBar.LabelX()
        Me.Picturebox4 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonItem12 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem13 = New DevComponents.DotNetBar.ButtonItem()
        Me.LabelItem4 = New DevComponents.DotNetBar.LabelItem()
        Me.ButtonItem14 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem4 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem5 = New DevComponents.DotNetBar.ButtonItem()
        Me.SliderItem1 = New DevComponents.DotNetBar.SliderItem()
        Me.LabelItem1 = New DevComponents.DotNetBar.LabelItem()
        Me.ButtonItem7 = New DevComponents.DotNetBar.ButtonItem()
        Me.LabelItem3 = New DevComponents.DotNetBar.LabelItem()
        Me.ButtonItem10 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem9 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem11 = New DevComponents.DotNetBar.ButtonItem()
        Me.LabelItem2 = New DevComponents.DotNetBar.LabelItem()
        Me.ButtonItem6 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem8 = New DevComponents.DotNetBar.ButtonItem()
        Me.Picturebox1 = New DevComponents.DotNetBar.ButtonX()
        Me.Picturebox2 = New DevComponents.DotNetBar.ButtonX()
        Me.ComboBox1 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.faviconholder = New System.Windows.Forms.PictureBox()
        Me.CircularProgress1 = New DevComponents.DotNetBar.Controls.CircularProgress()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lbSelect = New System.Windows.Forms.ListBox()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.IWebViewBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.MyWebControl = New Awesomium.Windows.Forms.WebControl(Me.components)
        Me.WebSessionProvider1 = New Awesomium.Windows.Forms.WebSessionProvider(Me.components)
        Me.targeturlandprocessingshower = New DevComponents.DotNetBar.LabelX()
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem()
        Me.TouchKeyboard1 = New DevComponents.DotNetBar.Keyboard.TouchKeyboard()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stopnotif, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.faviconholder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IWebViewBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.Controls.Add(Me.turbo)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Controls.Add(Me.stopnotif)
        Me.Panel1.Controls.Add(Me.searchenginespecifier)
        Me.Panel1.Controls.Add(Me.Picturebox4)
        Me.Panel1.Controls.Add(Me.Picturebox1)
        Me.Panel1.Controls.Add(Me.Picturebox2)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.PictureBox6)
        Me.Panel1.Controls.Add(Me.faviconholder)
        Me.Panel1.Controls.Add(Me.CircularProgress1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(824, 39)
        Me.Panel1.TabIndex = 1
        '
        'turbo
        '
        Me.turbo.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.turbo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.turbo.BackColor = System.Drawing.Color.LawnGreen
        Me.turbo.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.turbo.Image = CType(resources.GetObject("turbo.Image"), System.Drawing.Image)
        Me.turbo.Location = New System.Drawing.Point(737, 3)
        Me.turbo.Name = "turbo"
        Me.turbo.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(1)
        Me.turbo.Size = New System.Drawing.Size(32, 32)
        Me.turbo.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.turbo.TabIndex = 48
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.ForeColor = System.Drawing.Color.Black
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(623, 6)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(26, 26)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 47
        Me.PictureBox3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox3, "Touch Enabled Keyboard")
        '
        'stopnotif
        '
        Me.stopnotif.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.stopnotif.BackColor = System.Drawing.Color.White
        Me.stopnotif.Cursor = System.Windows.Forms.Cursors.Hand
        Me.stopnotif.Location = New System.Drawing.Point(650, 5)
        Me.stopnotif.Name = "stopnotif"
        Me.stopnotif.Size = New System.Drawing.Size(24, 28)
        Me.stopnotif.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.stopnotif.TabIndex = 12
        Me.stopnotif.TabStop = False
        '
        'searchenginespecifier
        '
        Me.searchenginespecifier.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.searchenginespecifier.BackColor = System.Drawing.Color.White
        Me.searchenginespecifier.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.searchenginespecifier.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.searchenginespecifier.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.searchenginespecifier.Location = New System.Drawing.Point(535, 7)
        Me.searchenginespecifier.Name = "searchenginespecifier"
        Me.searchenginespecifier.Size = New System.Drawing.Size(83, 24)
        Me.searchenginespecifier.TabIndex = 9
        Me.searchenginespecifier.Text = "Search"
        Me.searchenginespecifier.TextAlignment = System.Drawing.StringAlignment.Far
        Me.searchenginespecifier.Visible = False
        '
        'Picturebox4
        '
        Me.Picturebox4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Picturebox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Picturebox4.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.Picturebox4.FocusCuesEnabled = False
        Me.Picturebox4.HoverImage = CType(resources.GetObject("Picturebox4.HoverImage"), System.Drawing.Image)
        Me.Picturebox4.Image = CType(resources.GetObject("Picturebox4.Image"), System.Drawing.Image)
        Me.Picturebox4.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right
        Me.Picturebox4.Location = New System.Drawing.Point(775, 3)
        Me.Picturebox4.Name = "Picturebox4"
        Me.Picturebox4.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(1)
        Me.Picturebox4.Size = New System.Drawing.Size(46, 32)
        Me.Picturebox4.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.Picturebox4.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem12, Me.ButtonItem13, Me.LabelItem4, Me.ButtonItem14, Me.ButtonItem2, Me.ButtonItem3, Me.ButtonItem4, Me.ButtonItem5, Me.LabelItem1, Me.ButtonItem7, Me.LabelItem3, Me.ButtonItem10, Me.ButtonItem9, Me.ButtonItem11, Me.LabelItem2, Me.ButtonItem6, Me.ButtonItem8})
        Me.Picturebox4.TabIndex = 17
        Me.Picturebox4.Tooltip = "New Tab"
        '
        'ButtonItem12
        '
        Me.ButtonItem12.GlobalItem = False
        Me.ButtonItem12.Image = CType(resources.GetObject("ButtonItem12.Image"), System.Drawing.Image)
        Me.ButtonItem12.Name = "ButtonItem12"
        Me.ButtonItem12.Text = "&New Tab"
        '
        'ButtonItem13
        '
        Me.ButtonItem13.GlobalItem = False
        Me.ButtonItem13.Image = CType(resources.GetObject("ButtonItem13.Image"), System.Drawing.Image)
        Me.ButtonItem13.Name = "ButtonItem13"
        Me.ButtonItem13.Text = "New &Download"
        '
        'LabelItem4
        '
        Me.LabelItem4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelItem4.GlobalItem = False
        Me.LabelItem4.Name = "LabelItem4"
        Me.LabelItem4.Text = "----------------------"
        Me.LabelItem4.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ButtonItem14
        '
        Me.ButtonItem14.GlobalItem = False
        Me.ButtonItem14.Image = CType(resources.GetObject("ButtonItem14.Image"), System.Drawing.Image)
        Me.ButtonItem14.Name = "ButtonItem14"
        Me.ButtonItem14.Text = "&Find on this page"
        '
        'ButtonItem2
        '
        Me.ButtonItem2.GlobalItem = False
        Me.ButtonItem2.Image = CType(resources.GetObject("ButtonItem2.Image"), System.Drawing.Image)
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.Text = "Page &Info"
        '
        'ButtonItem3
        '
        Me.ButtonItem3.GlobalItem = False
        Me.ButtonItem3.Image = CType(resources.GetObject("ButtonItem3.Image"), System.Drawing.Image)
        Me.ButtonItem3.Name = "ButtonItem3"
        Me.ButtonItem3.Text = "Go &Fullscreen"
        '
        'ButtonItem4
        '
        Me.ButtonItem4.GlobalItem = False
        Me.ButtonItem4.Image = CType(resources.GetObject("ButtonItem4.Image"), System.Drawing.Image)
        Me.ButtonItem4.Name = "ButtonItem4"
        Me.ButtonItem4.Text = "&Bookmark It"
        '
        'ButtonItem5
        '
        Me.ButtonItem5.GlobalItem = False
        Me.ButtonItem5.Image = CType(resources.GetObject("ButtonItem5.Image"), System.Drawing.Image)
        Me.ButtonItem5.Name = "ButtonItem5"
        Me.ButtonItem5.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SliderItem1})
        Me.ButtonItem5.Text = "Page Zoom"
        '
        'SliderItem1
        '
        Me.SliderItem1.AutoCollapseOnClick = False
        Me.SliderItem1.Maximum = 200
        Me.SliderItem1.Minimum = 1
        Me.SliderItem1.Name = "SliderItem1"
        Me.SliderItem1.Text = "100%"
        Me.SliderItem1.Value = 100
        '
        'LabelItem1
        '
        Me.LabelItem1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelItem1.GlobalItem = False
        Me.LabelItem1.Name = "LabelItem1"
        Me.LabelItem1.Text = "----------------------"
        Me.LabelItem1.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ButtonItem7
        '
        Me.ButtonItem7.GlobalItem = False
        Me.ButtonItem7.Image = CType(resources.GetObject("ButtonItem7.Image"), System.Drawing.Image)
        Me.ButtonItem7.Name = "ButtonItem7"
        Me.ButtonItem7.Text = "&Settings"
        '
        'LabelItem3
        '
        Me.LabelItem3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelItem3.GlobalItem = False
        Me.LabelItem3.Name = "LabelItem3"
        Me.LabelItem3.Text = "----------------------"
        Me.LabelItem3.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ButtonItem10
        '
        Me.ButtonItem10.GlobalItem = False
        Me.ButtonItem10.Image = CType(resources.GetObject("ButtonItem10.Image"), System.Drawing.Image)
        Me.ButtonItem10.Name = "ButtonItem10"
        Me.ButtonItem10.Text = "Bookmarks"
        '
        'ButtonItem9
        '
        Me.ButtonItem9.GlobalItem = False
        Me.ButtonItem9.Image = CType(resources.GetObject("ButtonItem9.Image"), System.Drawing.Image)
        Me.ButtonItem9.Name = "ButtonItem9"
        Me.ButtonItem9.Text = "History"
        '
        'ButtonItem11
        '
        Me.ButtonItem11.GlobalItem = False
        Me.ButtonItem11.Image = CType(resources.GetObject("ButtonItem11.Image"), System.Drawing.Image)
        Me.ButtonItem11.Name = "ButtonItem11"
        Me.ButtonItem11.Text = "Downloads"
        '
        'LabelItem2
        '
        Me.LabelItem2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelItem2.GlobalItem = False
        Me.LabelItem2.Name = "LabelItem2"
        Me.LabelItem2.Text = "----------------------"
        Me.LabelItem2.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ButtonItem6
        '
        Me.ButtonItem6.GlobalItem = False
        Me.ButtonItem6.Image = CType(resources.GetObject("ButtonItem6.Image"), System.Drawing.Image)
        Me.ButtonItem6.Name = "ButtonItem6"
        Me.ButtonItem6.Text = "&About"
        '
        'ButtonItem8
        '
        Me.ButtonItem8.GlobalItem = False
        Me.ButtonItem8.Image = CType(resources.GetObject("ButtonItem8.Image"), System.Drawing.Image)
        Me.ButtonItem8.Name = "ButtonItem8"
        Me.ButtonItem8.Text = "E&xit"
        '
        'Picturebox1
        '
        Me.Picturebox1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Picturebox1.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.Picturebox1.FocusCuesEnabled = False
        Me.Picturebox1.Image = CType(resources.GetObject("Picturebox1.Image"), System.Drawing.Image)
        Me.Picturebox1.Location = New System.Drawing.Point(3, 3)
        Me.Picturebox1.Name = "Picturebox1"
        Me.Picturebox1.Shape = New DevComponents.DotNetBar.EllipticalShapeDescriptor()
        Me.Picturebox1.Size = New System.Drawing.Size(32, 32)
        Me.Picturebox1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.Picturebox1.TabIndex = 16
        Me.Picturebox1.Tooltip = "Back"
        '
        'Picturebox2
        '
        Me.Picturebox2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Picturebox2.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.Picturebox2.FocusCuesEnabled = False
        Me.Picturebox2.Image = CType(resources.GetObject("Picturebox2.Image"), System.Drawing.Image)
        Me.Picturebox2.Location = New System.Drawing.Point(43, 3)
        Me.Picturebox2.Name = "Picturebox2"
        Me.Picturebox2.Shape = New DevComponents.DotNetBar.EllipticalShapeDescriptor()
        Me.Picturebox2.Size = New System.Drawing.Size(32, 32)
        Me.Picturebox2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.Picturebox2.TabIndex = 15
        Me.Picturebox2.Tooltip = "Forward"
        '
        'ComboBox1
        '
        Me.ComboBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox1.DropDownHeight = 280
        Me.ComboBox1.FocusCuesEnabled = False
        Me.ComboBox1.Font = New System.Drawing.Font("Segoe UI", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.ForeColor = System.Drawing.Color.DimGray
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.IntegralHeight = False
        Me.ComboBox1.ItemHeight = 24
        Me.ComboBox1.Location = New System.Drawing.Point(112, 4)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.PreventEnterBeep = True
        Me.ComboBox1.Size = New System.Drawing.Size(581, 30)
        Me.ComboBox1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ComboBox1.TabIndex = 14
        Me.ComboBox1.WatermarkFont = New System.Drawing.Font("Segoe UI", 12.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.WatermarkText = "Welcome to the browser!"
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.Location = New System.Drawing.Point(85, 11)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 10
        Me.PictureBox6.TabStop = False
        '
        'faviconholder
        '
        Me.faviconholder.BackColor = System.Drawing.Color.Transparent
        Me.faviconholder.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.faviconholder.Location = New System.Drawing.Point(81, 7)
        Me.faviconholder.Name = "faviconholder"
        Me.faviconholder.Size = New System.Drawing.Size(25, 25)
        Me.faviconholder.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.faviconholder.TabIndex = 11
        Me.faviconholder.TabStop = False
        Me.ToolTip1.SetToolTip(Me.faviconholder, "Add New Tab")
        '
        'CircularProgress1
        '
        Me.CircularProgress1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CircularProgress1.BackColor = System.Drawing.Color.Transparent
        Me.CircularProgress1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CircularProgress1.Enabled = False
        Me.CircularProgress1.Location = New System.Drawing.Point(699, 3)
        Me.CircularProgress1.Name = "CircularProgress1"
        Me.CircularProgress1.ProgressBarType = DevComponents.DotNetBar.eCircularProgressType.Donut
        Me.CircularProgress1.ProgressColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CircularProgress1.Size = New System.Drawing.Size(32, 32)
        Me.CircularProgress1.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeXP
        Me.CircularProgress1.TabIndex = 7
        Me.CircularProgress1.Value = 100
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'lbSelect
        '
        Me.lbSelect.AllowDrop = True
        Me.lbSelect.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbSelect.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lbSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSelect.ForeColor = System.Drawing.Color.DimGray
        Me.lbSelect.ItemHeight = 15
        Me.lbSelect.Location = New System.Drawing.Point(534, 218)
        Me.lbSelect.MaximumSize = New System.Drawing.Size(534, 197)
        Me.lbSelect.MinimumSize = New System.Drawing.Size(65, 47)
        Me.lbSelect.Name = "lbSelect"
        Me.lbSelect.Size = New System.Drawing.Size(156, 197)
        Me.lbSelect.TabIndex = 9
        Me.lbSelect.Visible = False
        '
        'IWebViewBindingSource
        '
        Me.IWebViewBindingSource.DataSource = GetType(Awesomium.Core.IWebView)
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 1500
        '
        'MyWebControl
        '
        Me.MyWebControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyWebControl.Location = New System.Drawing.Point(0, 39)
        Me.MyWebControl.Size = New System.Drawing.Size(824, 600)
        Me.MyWebControl.TabIndex = 0
        '
        'WebSessionProvider1
        '
        Me.WebSessionProvider1.Views.Add(Me.MyWebControl)
        '
        'targeturlandprocessingshower
        '
        Me.targeturlandprocessingshower.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.targeturlandprocessingshower.AutoSize = True
        Me.targeturlandprocessingshower.BackColor = System.Drawing.Color.White
        Me.targeturlandprocessingshower.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.targeturlandprocessingshower.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Dash
        Me.targeturlandprocessingshower.BackgroundStyle.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.targeturlandprocessingshower.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.DashDot
        Me.targeturlandprocessingshower.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Dash
        Me.targeturlandprocessingshower.BackgroundStyle.BorderRightWidth = 1
        Me.targeturlandprocessingshower.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Dash
        Me.targeturlandprocessingshower.BackgroundStyle.BorderTopWidth = 1
        Me.targeturlandprocessingshower.BackgroundStyle.CornerDiameter = 2
        Me.targeturlandprocessingshower.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.targeturlandprocessingshower.BackgroundStyle.CornerTypeBottomLeft = DevComponents.DotNetBar.eCornerType.Square
        Me.targeturlandprocessingshower.BackgroundStyle.CornerTypeBottomRight = DevComponents.DotNetBar.eCornerType.Square
        Me.targeturlandprocessingshower.BackgroundStyle.CornerTypeTopLeft = DevComponents.DotNetBar.eCornerType.Rounded
        Me.targeturlandprocessingshower.BackgroundStyle.CornerTypeTopRight = DevComponents.DotNetBar.eCornerType.Rounded
        Me.targeturlandprocessingshower.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.targeturlandprocessingshower.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.targeturlandprocessingshower.Location = New System.Drawing.Point(0, 619)
        Me.targeturlandprocessingshower.Name = "targeturlandprocessingshower"
        Me.targeturlandprocessingshower.Size = New System.Drawing.Size(257, 20)
        Me.targeturlandprocessingshower.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.targeturlandprocessingshower.TabIndex = 11
        Me.targeturlandprocessingshower.Text = "This is a hover plugin which shows the links "
        '
        'ButtonItem1
        '
        Me.ButtonItem1.GlobalItem = False
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.Text = "ButtonItem1"
        '
        'TouchKeyboard1
        '
        Me.TouchKeyboard1.FloatingLocation = New System.Drawing.Point(0, 0)
        Me.TouchKeyboard1.FloatingSize = New System.Drawing.Size(740, 250)
        Me.TouchKeyboard1.Location = New System.Drawing.Point(0, 0)
        Me.TouchKeyboard1.Size = New System.Drawing.Size(740, 250)
        Me.TouchKeyboard1.Text = ""
        '
        'userinterface
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.targeturlandprocessingshower)
        Me.Controls.Add(Me.lbSelect)
        Me.Controls.Add(Me.MyWebControl)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.Name = "userinterface"
        Me.Size = New System.Drawing.Size(824, 639)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stopnotif, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.faviconholder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IWebViewBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
