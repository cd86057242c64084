Namespace RENRIVO
Partial Class appsettings
    Inherits DevComponents.DotNetBar.Metro.MetroForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(appsettings))
        Me.SuperTabControl1 = New DevComponents.DotNetBar.SuperTabControl()
        Me.SuperTabControlPanel4 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.TextBoxX2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX48 = New DevComponents.DotNetBar.LabelX()
        Me.ButtonX10 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX46 = New DevComponents.DotNetBar.LabelX()
        Me.voicenotif = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX45 = New DevComponents.DotNetBar.LabelX()
        Me.ButtonX9 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX44 = New DevComponents.DotNetBar.LabelX()
        Me.ExpandablePanel4 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.ButtonX12 = New DevComponents.DotNetBar.ButtonX()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LabelX49 = New DevComponents.DotNetBar.LabelX()
        Me.ComboBoxEx3 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem2 = New DevComponents.Editors.ComboItem()
        Me.ComboItem3 = New DevComponents.Editors.ComboItem()
        Me.ComboItem4 = New DevComponents.Editors.ComboItem()
        Me.SwitchButton30 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX41 = New DevComponents.DotNetBar.LabelX()
        Me.SwitchButton29 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX40 = New DevComponents.DotNetBar.LabelX()
        Me.SwitchButton28 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX39 = New DevComponents.DotNetBar.LabelX()
        Me.SwitchButton27 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX38 = New DevComponents.DotNetBar.LabelX()
        Me.SwitchButton25 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX36 = New DevComponents.DotNetBar.LabelX()
        Me.SwitchButton24 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX35 = New DevComponents.DotNetBar.LabelX()
        Me.SwitchButton23 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX34 = New DevComponents.DotNetBar.LabelX()
        Me.SwitchButton22 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX33 = New DevComponents.DotNetBar.LabelX()
        Me.SwitchButton21 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX32 = New DevComponents.DotNetBar.LabelX()
        Me.SuperTabItem4 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel1 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.SwitchButton9 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.SwitchButton8 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.SwitchButton7 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.SwitchButton6 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.SwitchButton5 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.SwitchButton4 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.SwitchButton3 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.SwitchButton2 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.popupblockerstats = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.ButtonX4 = New DevComponents.DotNetBar.ButtonX()
        Me.ComboBoxEx2 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem1 = New DevComponents.Editors.ComboItem()
        Me.ComboItem8 = New DevComponents.Editors.ComboItem()
        Me.ComboItem9 = New DevComponents.Editors.ComboItem()
        Me.ComboItem10 = New DevComponents.Editors.ComboItem()
        Me.ComboItem11 = New DevComponents.Editors.ComboItem()
        Me.ComboItem12 = New DevComponents.Editors.ComboItem()
        Me.ComboItem13 = New DevComponents.Editors.ComboItem()
        Me.ComboItem14 = New DevComponents.Editors.ComboItem()
        Me.ComboItem15 = New DevComponents.Editors.ComboItem()
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX()
        Me.ComboBoxEx1 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem4 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.SuperTabItem1 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel2 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.ExpandablePanel2 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.ButtonX6 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX()
        Me.SwitchButton12 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.ExpandablePanel1 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LabelX42 = New DevComponents.DotNetBar.LabelX()
        Me.changeuseragent = New DevComponents.DotNetBar.ButtonX()
        Me.cua = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.ua = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX()
        Me.SwitchButton11 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.SwitchButton10 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.SuperTabItem2 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel3 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.ButtonX7 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX43 = New DevComponents.DotNetBar.LabelX()
        Me.ButtonX5 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX37 = New DevComponents.DotNetBar.LabelX()
        Me.ExpandablePanel3 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.ButtonX11 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX47 = New DevComponents.DotNetBar.LabelX()
        Me.SwitchButton20 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX26 = New DevComponents.DotNetBar.LabelX()
        Me.SwitchButton19 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX25 = New DevComponents.DotNetBar.LabelX()
        Me.SwitchButton18 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX24 = New DevComponents.DotNetBar.LabelX()
        Me.SwitchButton17 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX()
        Me.SwitchButton16 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX()
        Me.SwitchButton15 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX()
        Me.SwitchButton14 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX()
        Me.SwitchButton13 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.SuperTabItem3 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel5 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.updatestatusnotif = New DevComponents.DotNetBar.LabelX()
        Me.CircularProgress1 = New DevComponents.DotNetBar.Controls.CircularProgress()
        Me.ButtonX8 = New DevComponents.DotNetBar.ButtonX()
        Me.RichTextBox1 = New DevComponents.DotNetBar.Controls.RichTextBoxEx()
        Me.LabelX31 = New DevComponents.DotNetBar.LabelX()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.LabelX30 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX29 = New DevComponents.DotNetBar.LabelX()
        Me.myversion = New DevComponents.DotNetBar.LabelX()
        Me.LabelX28 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX27 = New DevComponents.DotNetBar.LabelX()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.SuperTabItem5 = New DevComponents.DotNetBar.SuperTabItem()
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.TouchKeyboard1 = New DevComponents.DotNetBar.Keyboard.TouchKeyboard()
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControl1.SuspendLayout()
        Me.SuperTabControlPanel4.SuspendLayout()
        Me.ExpandablePanel4.SuspendLayout()
        Me.SuperTabControlPanel1.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel2.SuspendLayout()
        Me.ExpandablePanel2.SuspendLayout()
        Me.ExpandablePanel1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel3.SuspendLayout()
        Me.ExpandablePanel3.SuspendLayout()
        Me.SuperTabControlPanel5.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SuperTabControl1
        '
        Me.SuperTabControl1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.SuperTabControl1.ControlBox.CloseBox.Name = ""
        '
        '
        '
        Me.SuperTabControl1.ControlBox.MenuBox.Name = ""
        Me.SuperTabControl1.ControlBox.Name = ""
        Me.SuperTabControl1.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabControl1.ControlBox.MenuBox, Me.SuperTabControl1.ControlBox.CloseBox})
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel2)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel4)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel1)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel3)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel5)
        Me.SuperTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControl1.ForeColor = System.Drawing.Color.Black
        Me.SuperTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControl1.Name = "SuperTabControl1"
        Me.SuperTabControl1.ReorderTabsEnabled = True
        Me.SuperTabControl1.SelectedTabFont = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabControl1.SelectedTabIndex = 0
        Me.SuperTabControl1.Size = New System.Drawing.Size(665, 524)
        Me.SuperTabControl1.TabAlignment = DevComponents.DotNetBar.eTabStripAlignment.Left
        Me.SuperTabControl1.TabFont = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabControl1.TabIndex = 0
        Me.SuperTabControl1.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabItem1, Me.SuperTabItem2, Me.SuperTabItem3, Me.SuperTabItem4, Me.SuperTabItem5})
        Me.SuperTabControl1.TabStyle = DevComponents.DotNetBar.eSuperTabStyle.Office2010BackstageBlue
        Me.SuperTabControl1.Text = "SuperTabControl1"
        '
        'SuperTabControlPanel4
        '
        Me.SuperTabControlPanel4.AutoSize = True
        Me.SuperTabControlPanel4.Controls.Add(Me.TextBoxX2)
        Me.SuperTabControlPanel4.Controls.Add(Me.LabelX48)
        Me.SuperTabControlPanel4.Controls.Add(Me.ButtonX10)
        Me.SuperTabControlPanel4.Controls.Add(Me.LabelX46)
        Me.SuperTabControlPanel4.Controls.Add(Me.voicenotif)
        Me.SuperTabControlPanel4.Controls.Add(Me.LabelX45)
        Me.SuperTabControlPanel4.Controls.Add(Me.ButtonX9)
        Me.SuperTabControlPanel4.Controls.Add(Me.LabelX44)
        Me.SuperTabControlPanel4.Controls.Add(Me.ExpandablePanel4)
        Me.SuperTabControlPanel4.Controls.Add(Me.SwitchButton30)
        Me.SuperTabControlPanel4.Controls.Add(Me.LabelX41)
        Me.SuperTabControlPanel4.Controls.Add(Me.SwitchButton29)
        Me.SuperTabControlPanel4.Controls.Add(Me.LabelX40)
        Me.SuperTabControlPanel4.Controls.Add(Me.SwitchButton28)
        Me.SuperTabControlPanel4.Controls.Add(Me.LabelX39)
        Me.SuperTabControlPanel4.Controls.Add(Me.SwitchButton27)
        Me.SuperTabControlPanel4.Controls.Add(Me.LabelX38)
        Me.SuperTabControlPanel4.Controls.Add(Me.SwitchButton25)
        Me.SuperTabControlPanel4.Controls.Add(Me.LabelX36)
        Me.SuperTabControlPanel4.Controls.Add(Me.SwitchButton24)
        Me.SuperTabControlPanel4.Controls.Add(Me.LabelX35)
        Me.SuperTabControlPanel4.Controls.Add(Me.SwitchButton23)
        Me.SuperTabControlPanel4.Controls.Add(Me.LabelX34)
        Me.SuperTabControlPanel4.Controls.Add(Me.SwitchButton22)
        Me.SuperTabControlPanel4.Controls.Add(Me.LabelX33)
        Me.SuperTabControlPanel4.Controls.Add(Me.SwitchButton21)
        Me.SuperTabControlPanel4.Controls.Add(Me.LabelX32)
        Me.SuperTabControlPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel4.Location = New System.Drawing.Point(101, 0)
        Me.SuperTabControlPanel4.Name = "SuperTabControlPanel4"
        Me.SuperTabControlPanel4.Size = New System.Drawing.Size(564, 524)
        Me.SuperTabControlPanel4.TabIndex = 0
        Me.SuperTabControlPanel4.TabItem = Me.SuperTabItem4
        '
        'TextBoxX2
        '
        Me.TextBoxX2.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX2.Border.Class = "TextBoxBorder"
        Me.TextBoxX2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX2.Location = New System.Drawing.Point(486, 362)
        Me.TextBoxX2.MaxLength = 10
        Me.TextBoxX2.Name = "TextBoxX2"
        Me.TextBoxX2.Size = New System.Drawing.Size(66, 20)
        Me.TextBoxX2.TabIndex = 49
        Me.TextBoxX2.Text = ".com"
        '
        'LabelX48
        '
        Me.LabelX48.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX48.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX48.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX48.ForeColor = System.Drawing.Color.Black
        Me.LabelX48.Location = New System.Drawing.Point(3, 362)
        Me.LabelX48.Name = "LabelX48"
        Me.LabelX48.Size = New System.Drawing.Size(463, 23)
        Me.LabelX48.TabIndex = 48
        Me.LabelX48.Text = "Default domain label for instant visit (CTRL + RETURN)"
        '
        'ButtonX10
        '
        Me.ButtonX10.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX10.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonX10.Location = New System.Drawing.Point(486, 331)
        Me.ButtonX10.Name = "ButtonX10"
        Me.ButtonX10.Size = New System.Drawing.Size(66, 23)
        Me.ButtonX10.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX10.TabIndex = 47
        Me.ButtonX10.Text = "&Clear"
        '
        'LabelX46
        '
        Me.LabelX46.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX46.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX46.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX46.ForeColor = System.Drawing.Color.Black
        Me.LabelX46.Location = New System.Drawing.Point(3, 331)
        Me.LabelX46.Name = "LabelX46"
        Me.LabelX46.Size = New System.Drawing.Size(463, 23)
        Me.LabelX46.TabIndex = 46
        Me.LabelX46.Text = "Clear entire cache"
        '
        'voicenotif
        '
        Me.voicenotif.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.voicenotif.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.voicenotif.ForeColor = System.Drawing.Color.Black
        Me.voicenotif.Location = New System.Drawing.Point(486, 274)
        Me.voicenotif.Name = "voicenotif"
        Me.voicenotif.OffText = "False"
        Me.voicenotif.OnText = "True"
        Me.voicenotif.Size = New System.Drawing.Size(66, 22)
        Me.voicenotif.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.voicenotif.TabIndex = 45
        Me.voicenotif.Value = True
        Me.voicenotif.ValueObject = "Y"
        '
        'LabelX45
        '
        Me.LabelX45.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX45.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX45.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX45.ForeColor = System.Drawing.Color.Black
        Me.LabelX45.Location = New System.Drawing.Point(3, 273)
        Me.LabelX45.Name = "LabelX45"
        Me.LabelX45.Size = New System.Drawing.Size(292, 23)
        Me.LabelX45.TabIndex = 44
        Me.LabelX45.Text = "New Voice Notifications (Microsoft Speech API)"
        '
        'ButtonX9
        '
        Me.ButtonX9.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX9.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonX9.Location = New System.Drawing.Point(486, 302)
        Me.ButtonX9.Name = "ButtonX9"
        Me.ButtonX9.Size = New System.Drawing.Size(66, 23)
        Me.ButtonX9.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX9.TabIndex = 43
        Me.ButtonX9.Text = "&Clear"
        '
        'LabelX44
        '
        Me.LabelX44.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX44.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX44.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX44.ForeColor = System.Drawing.Color.Black
        Me.LabelX44.Location = New System.Drawing.Point(3, 302)
        Me.LabelX44.Name = "LabelX44"
        Me.LabelX44.Size = New System.Drawing.Size(212, 23)
        Me.LabelX44.TabIndex = 42
        Me.LabelX44.Text = "Clear all the cookies"
        '
        'ExpandablePanel4
        '
        Me.ExpandablePanel4.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ExpandablePanel4.Controls.Add(Me.ButtonX12)
        Me.ExpandablePanel4.Controls.Add(Me.LinkLabel2)
        Me.ExpandablePanel4.Controls.Add(Me.LabelX49)
        Me.ExpandablePanel4.Controls.Add(Me.ComboBoxEx3)
        Me.ExpandablePanel4.Location = New System.Drawing.Point(3, 388)
        Me.ExpandablePanel4.Name = "ExpandablePanel4"
        Me.ExpandablePanel4.Size = New System.Drawing.Size(549, 133)
        Me.ExpandablePanel4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel4.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExpandablePanel4.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandablePanel4.Style.GradientAngle = 90
        Me.ExpandablePanel4.TabIndex = 41
        Me.ExpandablePanel4.TitleStyle.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel4.TitleStyle.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExpandablePanel4.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.RaisedInner
        Me.ExpandablePanel4.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel4.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel4.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel4.TitleText = "Proxy Settings"
        '
        'ButtonX12
        '
        Me.ButtonX12.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX12.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonX12.Location = New System.Drawing.Point(423, 90)
        Me.ButtonX12.Name = "ButtonX12"
        Me.ButtonX12.Size = New System.Drawing.Size(121, 23)
        Me.ButtonX12.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX12.TabIndex = 5
        Me.ButtonX12.Text = "Proxify"
        Me.ButtonX12.Visible = False
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.BackColor = System.Drawing.Color.White
        Me.LinkLabel2.ForeColor = System.Drawing.Color.Black
        Me.LinkLabel2.Location = New System.Drawing.Point(489, 65)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(52, 13)
        Me.LinkLabel2.TabIndex = 4
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Configure"
        Me.LinkLabel2.Visible = False
        '
        'LabelX49
        '
        Me.LabelX49.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX49.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX49.ForeColor = System.Drawing.Color.Black
        Me.LabelX49.Location = New System.Drawing.Point(3, 35)
        Me.LabelX49.Name = "LabelX49"
        Me.LabelX49.Size = New System.Drawing.Size(414, 78)
        Me.LabelX49.TabIndex = 3
        Me.LabelX49.Text = "Proxy Configuration Level" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "None for no proxy" & _
            " configuration." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Auto for automatic configuration from system settings." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Manual for your own proxy" & _
            " variables."
        '
        'ComboBoxEx3
        '
        Me.ComboBoxEx3.DisplayMember = "Text"
        Me.ComboBoxEx3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxEx3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEx3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEx3.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxEx3.FormattingEnabled = True
        Me.ComboBoxEx3.ItemHeight = 17
        Me.ComboBoxEx3.Items.AddRange(New Object() {Me.ComboItem2, Me.ComboItem3, Me.ComboItem4})
        Me.ComboBoxEx3.Location = New System.Drawing.Point(423, 35)
        Me.ComboBoxEx3.Name = "ComboBoxEx3"
        Me.ComboBoxEx3.PreventEnterBeep = True
        Me.ComboBoxEx3.Size = New System.Drawing.Size(118, 23)
        Me.ComboBoxEx3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ComboBoxEx3.TabIndex = 2
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "None"
        '
        'ComboItem3
        '
        Me.ComboItem3.Text = "Auto"
        '
        'ComboItem4
        '
        Me.ComboItem4.Text = "Manual"
        '
        'SwitchButton30
        '
        Me.SwitchButton30.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.SwitchButton30.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SwitchButton30.ForeColor = System.Drawing.Color.Black
        Me.SwitchButton30.IsReadOnly = True
        Me.SwitchButton30.Location = New System.Drawing.Point(486, 245)
        Me.SwitchButton30.Name = "SwitchButton30"
        Me.SwitchButton30.OffText = "False"
        Me.SwitchButton30.OnText = "True"
        Me.SwitchButton30.Size = New System.Drawing.Size(66, 22)
        Me.SwitchButton30.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SwitchButton30.TabIndex = 40
        Me.SwitchButton30.Value = True
        Me.SwitchButton30.ValueObject = "Y"
        '
        'LabelX41
        '
        Me.LabelX41.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX41.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX41.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX41.ForeColor = System.Drawing.Color.Black
        Me.LabelX41.Location = New System.Drawing.Point(3, 244)
        Me.LabelX41.Name = "LabelX41"
        Me.LabelX41.Size = New System.Drawing.Size(212, 23)
        Me.LabelX41.TabIndex = 39
        Me.LabelX41.Text = "DORRODEX Software Diagnosis"
        '
        'SwitchButton29
        '
        Me.SwitchButton29.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.SwitchButton29.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SwitchButton29.ForeColor = System.Drawing.Color.Black
        Me.SwitchButton29.IsReadOnly = True
        Me.SwitchButton29.Location = New System.Drawing.Point(486, 216)
        Me.SwitchButton29.Name = "SwitchButton29"
        Me.SwitchButton29.OffText = "False"
        Me.SwitchButton29.OnText = "True"
        Me.SwitchButton29.Size = New System.Drawing.Size(66, 22)
        Me.SwitchButton29.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SwitchButton29.TabIndex = 38
        Me.SwitchButton29.Value = True
        Me.SwitchButton29.ValueObject = "Y"
        '
        'LabelX40
        '
        Me.LabelX40.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX40.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX40.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX40.ForeColor = System.Drawing.Color.Black
        Me.LabelX40.Location = New System.Drawing.Point(3, 215)
        Me.LabelX40.Name = "LabelX40"
        Me.LabelX40.Size = New System.Drawing.Size(212, 23)
        Me.LabelX40.TabIndex = 37
        Me.LabelX40.Text = "Auto Session Restore"
        '
        'SwitchButton28
        '
        Me.SwitchButton28.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.SwitchButton28.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SwitchButton28.ForeColor = System.Drawing.Color.Black
        Me.SwitchButton28.Location = New System.Drawing.Point(486, 187)
        Me.SwitchButton28.Name = "SwitchButton28"
        Me.SwitchButton28.OffText = "False"
        Me.SwitchButton28.OnText = "True"
        Me.SwitchButton28.Size = New System.Drawing.Size(66, 22)
        Me.SwitchButton28.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SwitchButton28.TabIndex = 36
        Me.SwitchButton28.Value = True
        Me.SwitchButton28.ValueObject = "Y"
        '
        'LabelX39
        '
        Me.LabelX39.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX39.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX39.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX39.ForeColor = System.Drawing.Color.Black
        Me.LabelX39.Location = New System.Drawing.Point(3, 186)
        Me.LabelX39.Name = "LabelX39"
        Me.LabelX39.Size = New System.Drawing.Size(212, 23)
        Me.LabelX39.TabIndex = 35
        Me.LabelX39.Text = "Databases"
        '
        'SwitchButton27
        '
        Me.SwitchButton27.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.SwitchButton27.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SwitchButton27.ForeColor = System.Drawing.Color.Black
        Me.SwitchButton27.Location = New System.Drawing.Point(486, 158)
        Me.SwitchButton27.Name = "SwitchButton27"
        Me.SwitchButton27.OffText = "False"
        Me.SwitchButton27.OnText = "True"
        Me.SwitchButton27.Size = New System.Drawing.Size(66, 22)
        Me.SwitchButton27.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SwitchButton27.TabIndex = 34
        Me.SwitchButton27.Value = True
        Me.SwitchButton27.ValueObject = "Y"
        '
        'LabelX38
        '
        Me.LabelX38.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX38.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX38.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX38.ForeColor = System.Drawing.Color.Black
        Me.LabelX38.Location = New System.Drawing.Point(3, 157)
        Me.LabelX38.Name = "LabelX38"
        Me.LabelX38.Size = New System.Drawing.Size(212, 23)
        Me.LabelX38.TabIndex = 33
        Me.LabelX38.Text = "HTML 5 App Cache"
        '
        'SwitchButton25
        '
        Me.SwitchButton25.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.SwitchButton25.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SwitchButton25.ForeColor = System.Drawing.Color.Black
        Me.SwitchButton25.Location = New System.Drawing.Point(486, 129)
        Me.SwitchButton25.Name = "SwitchButton25"
        Me.SwitchButton25.OffText = "False"
        Me.SwitchButton25.OnText = "True"
        Me.SwitchButton25.Size = New System.Drawing.Size(66, 22)
        Me.SwitchButton25.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SwitchButton25.TabIndex = 30
        Me.SwitchButton25.Value = True
        Me.SwitchButton25.ValueObject = "Y"
        '
        'LabelX36
        '
        Me.LabelX36.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX36.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX36.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX36.ForeColor = System.Drawing.Color.Black
        Me.LabelX36.Location = New System.Drawing.Point(3, 128)
        Me.LabelX36.Name = "LabelX36"
        Me.LabelX36.Size = New System.Drawing.Size(212, 23)
        Me.LabelX36.TabIndex = 29
        Me.LabelX36.Text = "Can Java scripts access system clipboard:"
        '
        'SwitchButton24
        '
        Me.SwitchButton24.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.SwitchButton24.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SwitchButton24.ForeColor = System.Drawing.Color.Black
        Me.SwitchButton24.Location = New System.Drawing.Point(486, 100)
        Me.SwitchButton24.Name = "SwitchButton24"
        Me.SwitchButton24.OffText = "False"
        Me.SwitchButton24.OnText = "True"
        Me.SwitchButton24.Size = New System.Drawing.Size(66, 22)
        Me.SwitchButton24.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SwitchButton24.TabIndex = 28
        Me.SwitchButton24.Value = True
        Me.SwitchButton24.ValueObject = "Y"
        '
        'LabelX35
        '
        Me.LabelX35.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX35.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX35.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX35.ForeColor = System.Drawing.Color.Black
        Me.LabelX35.Location = New System.Drawing.Point(3, 99)
        Me.LabelX35.Name = "LabelX35"
        Me.LabelX35.Size = New System.Drawing.Size(212, 23)
        Me.LabelX35.TabIndex = 27
        Me.LabelX35.Text = "HTML 5 Audio and Video"
        '
        'SwitchButton23
        '
        Me.SwitchButton23.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.SwitchButton23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SwitchButton23.ForeColor = System.Drawing.Color.Black
        Me.SwitchButton23.Location = New System.Drawing.Point(486, 71)
        Me.SwitchButton23.Name = "SwitchButton23"
        Me.SwitchButton23.OffText = "False"
        Me.SwitchButton23.OnText = "True"
        Me.SwitchButton23.Size = New System.Drawing.Size(66, 22)
        Me.SwitchButton23.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SwitchButton23.TabIndex = 26
        Me.SwitchButton23.Value = True
        Me.SwitchButton23.ValueObject = "Y"
        '
        'LabelX34
        '
        Me.LabelX34.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX34.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX34.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX34.ForeColor = System.Drawing.Color.Black
        Me.LabelX34.Location = New System.Drawing.Point(3, 70)
        Me.LabelX34.Name = "LabelX34"
        Me.LabelX34.Size = New System.Drawing.Size(212, 23)
        Me.LabelX34.TabIndex = 25
        Me.LabelX34.Text = "WebGL Graphics"
        '
        'SwitchButton22
        '
        Me.SwitchButton22.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.SwitchButton22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SwitchButton22.ForeColor = System.Drawing.Color.Black
        Me.SwitchButton22.Location = New System.Drawing.Point(486, 42)
        Me.SwitchButton22.Name = "SwitchButton22"
        Me.SwitchButton22.OffText = "False"
        Me.SwitchButton22.OnText = "True"
        Me.SwitchButton22.Size = New System.Drawing.Size(66, 22)
        Me.SwitchButton22.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SwitchButton22.TabIndex = 24
        Me.SwitchButton22.Value = True
        Me.SwitchButton22.ValueObject = "Y"
        '
        'LabelX33
        '
        Me.LabelX33.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX33.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX33.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX33.ForeColor = System.Drawing.Color.Black
        Me.LabelX33.Location = New System.Drawing.Point(3, 41)
        Me.LabelX33.Name = "LabelX33"
        Me.LabelX33.Size = New System.Drawing.Size(212, 23)
        Me.LabelX33.TabIndex = 23
        Me.LabelX33.Text = "Hardware Accelaration"
        '
        'SwitchButton21
        '
        Me.SwitchButton21.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.SwitchButton21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SwitchButton21.ForeColor = System.Drawing.Color.Black
        Me.SwitchButton21.Location = New System.Drawing.Point(486, 13)
        Me.SwitchButton21.Name = "SwitchButton21"
        Me.SwitchButton21.OffText = "False"
        Me.SwitchButton21.OnText = "True"
        Me.SwitchButton21.Size = New System.Drawing.Size(66, 22)
        Me.SwitchButton21.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SwitchButton21.TabIndex = 22
        Me.SwitchButton21.Value = True
        Me.SwitchButton21.ValueObject = "Y"
        '
        'LabelX32
        '
        Me.LabelX32.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX32.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX32.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX32.ForeColor = System.Drawing.Color.Black
        Me.LabelX32.Location = New System.Drawing.Point(3, 12)
        Me.LabelX32.Name = "LabelX32"
        Me.LabelX32.Size = New System.Drawing.Size(212, 23)
        Me.LabelX32.TabIndex = 21
        Me.LabelX32.Text = "Smooth Scrolling:"
        '
        'SuperTabItem4
        '
        Me.SuperTabItem4.AttachedControl = Me.SuperTabControlPanel4
        Me.SuperTabItem4.GlobalItem = False
        Me.SuperTabItem4.Image = CType(resources.GetObject("SuperTabItem4.Image"), System.Drawing.Image)
        Me.SuperTabItem4.Name = "SuperTabItem4"
        Me.SuperTabItem4.Text = "Advanced"
        '
        'SuperTabControlPanel1
        '
        Me.SuperTabControlPanel1.AutoSize = True
        Me.SuperTabControlPanel1.Controls.Add(Me.PictureBox5)
        Me.SuperTabControlPanel1.Controls.Add(Me.SwitchButton9)
        Me.SuperTabControlPanel1.Controls.Add(Me.LabelX12)
        Me.SuperTabControlPanel1.Controls.Add(Me.SwitchButton8)
        Me.SuperTabControlPanel1.Controls.Add(Me.LabelX11)
        Me.SuperTabControlPanel1.Controls.Add(Me.SwitchButton7)
        Me.SuperTabControlPanel1.Controls.Add(Me.LabelX10)
        Me.SuperTabControlPanel1.Controls.Add(Me.SwitchButton6)
        Me.SuperTabControlPanel1.Controls.Add(Me.LabelX9)
        Me.SuperTabControlPanel1.Controls.Add(Me.SwitchButton5)
        Me.SuperTabControlPanel1.Controls.Add(Me.LabelX8)
        Me.SuperTabControlPanel1.Controls.Add(Me.SwitchButton4)
        Me.SuperTabControlPanel1.Controls.Add(Me.LabelX7)
        Me.SuperTabControlPanel1.Controls.Add(Me.SwitchButton3)
        Me.SuperTabControlPanel1.Controls.Add(Me.LabelX6)
        Me.SuperTabControlPanel1.Controls.Add(Me.SwitchButton2)
        Me.SuperTabControlPanel1.Controls.Add(Me.LabelX5)
        Me.SuperTabControlPanel1.Controls.Add(Me.popupblockerstats)
        Me.SuperTabControlPanel1.Controls.Add(Me.LabelX4)
        Me.SuperTabControlPanel1.Controls.Add(Me.LabelX3)
        Me.SuperTabControlPanel1.Controls.Add(Me.LabelX2)
        Me.SuperTabControlPanel1.Controls.Add(Me.LabelX1)
        Me.SuperTabControlPanel1.Controls.Add(Me.ButtonX4)
        Me.SuperTabControlPanel1.Controls.Add(Me.ComboBoxEx2)
        Me.SuperTabControlPanel1.Controls.Add(Me.ButtonX3)
        Me.SuperTabControlPanel1.Controls.Add(Me.ComboBoxEx1)
        Me.SuperTabControlPanel1.Controls.Add(Me.ButtonX2)
        Me.SuperTabControlPanel1.Controls.Add(Me.ButtonX1)
        Me.SuperTabControlPanel1.Controls.Add(Me.TextBoxX1)
        Me.SuperTabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel1.Location = New System.Drawing.Point(106, 0)
        Me.SuperTabControlPanel1.Name = "SuperTabControlPanel1"
        Me.SuperTabControlPanel1.Size = New System.Drawing.Size(559, 524)
        Me.SuperTabControlPanel1.TabIndex = 1
        Me.SuperTabControlPanel1.TabItem = Me.SuperTabItem1
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.White
        Me.PictureBox5.ForeColor = System.Drawing.Color.Black
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(526, 115)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 43
        Me.PictureBox5.TabStop = False
        '
        'SwitchButton9
        '
        Me.SwitchButton9.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.SwitchButton9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SwitchButton9.ForeColor = System.Drawing.Color.Black
        Me.SwitchButton9.IsReadOnly = True
        Me.SwitchButton9.Location = New System.Drawing.Point(481, 471)
        Me.SwitchButton9.Name = "SwitchButton9"
        Me.SwitchButton9.Size = New System.Drawing.Size(66, 22)
        Me.SwitchButton9.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SwitchButton9.TabIndex = 29
        Me.SwitchButton9.Value = True
        Me.SwitchButton9.ValueObject = "Y"
        '
        'LabelX12
        '
        Me.LabelX12.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX12.ForeColor = System.Drawing.Color.Black
        Me.LabelX12.Location = New System.Drawing.Point(3, 470)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(472, 23)
        Me.LabelX12.TabIndex = 28
        Me.LabelX12.Text = "Summary (Your one place for every info you need)"
        '
        'SwitchButton8
        '
        Me.SwitchButton8.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.SwitchButton8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SwitchButton8.ForeColor = System.Drawing.Color.Black
        Me.SwitchButton8.IsReadOnly = True
        Me.SwitchButton8.Location = New System.Drawing.Point(481, 443)
        Me.SwitchButton8.Name = "SwitchButton8"
        Me.SwitchButton8.Size = New System.Drawing.Size(66, 22)
        Me.SwitchButton8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SwitchButton8.TabIndex = 27
        Me.SwitchButton8.Value = True
        Me.SwitchButton8.ValueObject = "Y"
        '
        'LabelX11
        '
        Me.LabelX11.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX11.ForeColor = System.Drawing.Color.Black
        Me.LabelX11.Location = New System.Drawing.Point(3, 442)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(472, 23)
        Me.LabelX11.TabIndex = 26
        Me.LabelX11.Text = "Spell Checker (To come in Next Version)"
        '
        'SwitchButton7
        '
        Me.SwitchButton7.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.SwitchButton7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SwitchButton7.ForeColor = System.Drawing.Color.Black
        Me.SwitchButton7.IsReadOnly = True
        Me.SwitchButton7.Location = New System.Drawing.Point(481, 415)
        Me.SwitchButton7.Name = "SwitchButton7"
        Me.SwitchButton7.Size = New System.Drawing.Size(66, 22)
        Me.SwitchButton7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SwitchButton7.TabIndex = 25
        Me.SwitchButton7.Value = True
        Me.SwitchButton7.ValueObject = "Y"
        '
        'LabelX10
        '
        Me.LabelX10.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX10.ForeColor = System.Drawing.Color.Black
        Me.LabelX10.Location = New System.Drawing.Point(3, 414)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(472, 23)
        Me.LabelX10.TabIndex = 24
        Me.LabelX10.Text = "Site Translator (Google Translate)"
        '
        'SwitchButton6
        '
        Me.SwitchButton6.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.SwitchButton6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SwitchButton6.ForeColor = System.Drawing.Color.Black
        Me.SwitchButton6.IsReadOnly = True
        Me.SwitchButton6.Location = New System.Drawing.Point(481, 387)
        Me.SwitchButton6.Name = "SwitchButton6"
        Me.SwitchButton6.Size = New System.Drawing.Size(66, 22)
        Me.SwitchButton6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SwitchButton6.TabIndex = 23
        Me.SwitchButton6.Value = True
        Me.SwitchButton6.ValueObject = "Y"
        '
        'LabelX9
        '
        Me.LabelX9.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX9.ForeColor = System.Drawing.Color.Black
        Me.LabelX9.Location = New System.Drawing.Point(3, 386)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(472, 23)
        Me.LabelX9.TabIndex = 22
        Me.LabelX9.Text = "DORRODEX Dictator Service (System Voice)"
        '
        'SwitchButton5
        '
        Me.SwitchButton5.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.SwitchButton5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SwitchButton5.ForeColor = System.Drawing.Color.Black
        Me.SwitchButton5.IsReadOnly = True
        Me.SwitchButton5.Location = New System.Drawing.Point(481, 359)
        Me.SwitchButton5.Name = "SwitchButton5"
        Me.SwitchButton5.Size = New System.Drawing.Size(66, 22)
        Me.SwitchButton5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SwitchButton5.TabIndex = 21
        Me.SwitchButton5.Value = True
        Me.SwitchButton5.ValueObject = "Y"
        '
        'LabelX8
        '
        Me.LabelX8.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX8.ForeColor = System.Drawing.Color.Black
        Me.LabelX8.Location = New System.Drawing.Point(3, 358)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(472, 23)
        Me.LabelX8.TabIndex = 20
        Me.LabelX8.Text = "Advanced Text Sensor"
        '
        'SwitchButton4
        '
        Me.SwitchButton4.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.SwitchButton4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SwitchButton4.ForeColor = System.Drawing.Color.Black
        Me.SwitchButton4.IsReadOnly = True
        Me.SwitchButton4.Location = New System.Drawing.Point(481, 331)
        Me.SwitchButton4.Name = "SwitchButton4"
        Me.SwitchButton4.Size = New System.Drawing.Size(66, 22)
        Me.SwitchButton4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SwitchButton4.TabIndex = 19
        Me.SwitchButton4.Value = True
        Me.SwitchButton4.ValueObject = "Y"
        '
        'LabelX7
        '
        Me.LabelX7.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX7.ForeColor = System.Drawing.Color.Black
        Me.LabelX7.Location = New System.Drawing.Point(3, 330)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(472, 23)
        Me.LabelX7.TabIndex = 18
        Me.LabelX7.Text = "Auto Suggest (Links)"
        '
        'SwitchButton3
        '
        Me.SwitchButton3.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.SwitchButton3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SwitchButton3.ForeColor = System.Drawing.Color.Black
        Me.SwitchButton3.Location = New System.Drawing.Point(481, 303)
        Me.SwitchButton3.Name = "SwitchButton3"
        Me.SwitchButton3.Size = New System.Drawing.Size(66, 22)
        Me.SwitchButton3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SwitchButton3.TabIndex = 17
        Me.SwitchButton3.Value = True
        Me.SwitchButton3.ValueObject = "Y"
        '
        'LabelX6
        '
        Me.LabelX6.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX6.ForeColor = System.Drawing.Color.Black
        Me.LabelX6.Location = New System.Drawing.Point(3, 302)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(472, 23)
        Me.LabelX6.TabIndex = 16
        Me.LabelX6.Text = "Advertisment Blocker"
        '
        'SwitchButton2
        '
        Me.SwitchButton2.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.SwitchButton2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SwitchButton2.ForeColor = System.Drawing.Color.Black
        Me.SwitchButton2.IsReadOnly = True
        Me.SwitchButton2.Location = New System.Drawing.Point(481, 275)
        Me.SwitchButton2.Name = "SwitchButton2"
        Me.SwitchButton2.Size = New System.Drawing.Size(66, 22)
        Me.SwitchButton2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SwitchButton2.TabIndex = 15
        Me.SwitchButton2.Value = True
        Me.SwitchButton2.ValueObject = "Y"
        '
        'LabelX5
        '
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX5.ForeColor = System.Drawing.Color.Black
        Me.LabelX5.Location = New System.Drawing.Point(3, 274)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(472, 23)
        Me.LabelX5.TabIndex = 14
        Me.LabelX5.Text = "DORRODEX Software Engine Rapid 9"
        '
        'popupblockerstats
        '
        Me.popupblockerstats.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.popupblockerstats.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.popupblockerstats.ForeColor = System.Drawing.Color.Black
        Me.popupblockerstats.Location = New System.Drawing.Point(481, 247)
        Me.popupblockerstats.Name = "popupblockerstats"
        Me.popupblockerstats.Size = New System.Drawing.Size(66, 22)
        Me.popupblockerstats.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.popupblockerstats.TabIndex = 13
        Me.popupblockerstats.Value = True
        Me.popupblockerstats.ValueObject = "Y"
        '
        'LabelX4
        '
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX4.ForeColor = System.Drawing.Color.Black
        Me.LabelX4.Location = New System.Drawing.Point(3, 246)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(472, 23)
        Me.LabelX4.TabIndex = 12
        Me.LabelX4.Text = "Advanced Pop Up Blocker"
        '
        'LabelX3
        '
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX3.ForeColor = System.Drawing.Color.Black
        Me.LabelX3.Location = New System.Drawing.Point(3, 165)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(544, 23)
        Me.LabelX3.TabIndex = 11
        Me.LabelX3.Text = "Application User Interface"
        '
        'LabelX2
        '
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX2.ForeColor = System.Drawing.Color.Black
        Me.LabelX2.Location = New System.Drawing.Point(3, 84)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(544, 23)
        Me.LabelX2.TabIndex = 10
        Me.LabelX2.Text = "Homepage"
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX1.ForeColor = System.Drawing.Color.Black
        Me.LabelX1.Location = New System.Drawing.Point(3, 3)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(544, 23)
        Me.LabelX1.TabIndex = 9
        Me.LabelX1.Text = "Search Engine"
        '
        'ButtonX4
        '
        Me.ButtonX4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX4.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonX4.Location = New System.Drawing.Point(483, 58)
        Me.ButtonX4.Name = "ButtonX4"
        Me.ButtonX4.Size = New System.Drawing.Size(64, 20)
        Me.ButtonX4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX4.TabIndex = 7
        Me.ButtonX4.Text = "&Switch"
        '
        'ComboBoxEx2
        '
        Me.ComboBoxEx2.DisplayMember = "Text"
        Me.ComboBoxEx2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxEx2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEx2.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxEx2.FormattingEnabled = True
        Me.ComboBoxEx2.ItemHeight = 14
        Me.ComboBoxEx2.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem8, Me.ComboItem9, Me.ComboItem10, Me.ComboItem11, Me.ComboItem12, Me.ComboItem13, Me.ComboItem14, Me.ComboItem15})
        Me.ComboBoxEx2.Location = New System.Drawing.Point(3, 32)
        Me.ComboBoxEx2.Name = "ComboBoxEx2"
        Me.ComboBoxEx2.Size = New System.Drawing.Size(544, 20)
        Me.ComboBoxEx2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ComboBoxEx2.TabIndex = 6
        Me.ComboBoxEx2.WatermarkFont = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEx2.WatermarkText = "Select your default Search Engine"
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "Google India"
        '
        'ComboItem8
        '
        Me.ComboItem8.Text = "Google"
        '
        'ComboItem9
        '
        Me.ComboItem9.Text = "Yahoo"
        '
        'ComboItem10
        '
        Me.ComboItem10.Text = "Bing"
        '
        'ComboItem11
        '
        Me.ComboItem11.Text = "Wikipedia"
        '
        'ComboItem12
        '
        Me.ComboItem12.Text = "Duck Duck Go"
        '
        'ComboItem13
        '
        Me.ComboItem13.Text = "Facebook"
        '
        'ComboItem14
        '
        Me.ComboItem14.Text = "Twitter"
        '
        'ComboItem15
        '
        Me.ComboItem15.Text = "Baidu (Chinese)"
        '
        'ButtonX3
        '
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonX3.Location = New System.Drawing.Point(483, 220)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(64, 20)
        Me.ButtonX3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX3.TabIndex = 5
        Me.ButtonX3.Text = "&Apply UI"
        '
        'ComboBoxEx1
        '
        Me.ComboBoxEx1.DisplayMember = "Text"
        Me.ComboBoxEx1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxEx1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEx1.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxEx1.FormattingEnabled = True
        Me.ComboBoxEx1.ItemHeight = 14
        Me.ComboBoxEx1.Location = New System.Drawing.Point(3, 194)
        Me.ComboBoxEx1.Name = "ComboBoxEx1"
        Me.ComboBoxEx1.Size = New System.Drawing.Size(544, 20)
        Me.ComboBoxEx1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ComboBoxEx1.TabIndex = 4
        Me.ComboBoxEx1.WatermarkFont = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEx1.WatermarkText = "Select your User Interface Style"
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonX2.Location = New System.Drawing.Point(413, 139)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(64, 20)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX2.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem3, Me.ButtonItem4})
        Me.ButtonX2.TabIndex = 3
        Me.ButtonX2.Text = "&Options"
        '
        'ButtonItem3
        '
        Me.ButtonItem3.GlobalItem = False
        Me.ButtonItem3.Name = "ButtonItem3"
        Me.ButtonItem3.Text = "&Make Current"
        '
        'ButtonItem4
        '
        Me.ButtonItem4.GlobalItem = False
        Me.ButtonItem4.Name = "ButtonItem4"
        Me.ButtonItem4.Text = "&Choose from Bookmarks"
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonX1.Location = New System.Drawing.Point(483, 139)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(64, 20)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1.TabIndex = 2
        Me.ButtonX1.Text = "&Change"
        '
        'TextBoxX1
        '
        Me.TextBoxX1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX1.Border.Class = "TextBoxBorder"
        Me.TextBoxX1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX1.Location = New System.Drawing.Point(3, 113)
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.Size = New System.Drawing.Size(544, 22)
        Me.TextBoxX1.TabIndex = 1
        Me.TextBoxX1.WatermarkFont = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX1.WatermarkText = "Set your Homepage"
        '
        'SuperTabItem1
        '
        Me.SuperTabItem1.AttachedControl = Me.SuperTabControlPanel1
        Me.SuperTabItem1.GlobalItem = False
        Me.SuperTabItem1.Image = CType(resources.GetObject("SuperTabItem1.Image"), System.Drawing.Image)
        Me.SuperTabItem1.Name = "SuperTabItem1"
        Me.SuperTabItem1.SelectedTabFont = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabItem1.Text = "Basic"
        '
        'SuperTabControlPanel2
        '
        Me.SuperTabControlPanel2.AutoSize = True
        Me.SuperTabControlPanel2.Controls.Add(Me.ExpandablePanel2)
        Me.SuperTabControlPanel2.Controls.Add(Me.SwitchButton12)
        Me.SuperTabControlPanel2.Controls.Add(Me.LabelX17)
        Me.SuperTabControlPanel2.Controls.Add(Me.ExpandablePanel1)
        Me.SuperTabControlPanel2.Controls.Add(Me.SwitchButton10)
        Me.SuperTabControlPanel2.Controls.Add(Me.LabelX13)
        Me.SuperTabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel2.Location = New System.Drawing.Point(106, 0)
        Me.SuperTabControlPanel2.Name = "SuperTabControlPanel2"
        Me.SuperTabControlPanel2.Size = New System.Drawing.Size(559, 524)
        Me.SuperTabControlPanel2.TabIndex = 0
        Me.SuperTabControlPanel2.TabItem = Me.SuperTabItem2
        '
        'ExpandablePanel2
        '
        Me.ExpandablePanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ExpandablePanel2.Controls.Add(Me.ButtonX6)
        Me.ExpandablePanel2.Controls.Add(Me.LabelX18)
        Me.ExpandablePanel2.Location = New System.Drawing.Point(3, 70)
        Me.ExpandablePanel2.Name = "ExpandablePanel2"
        Me.ExpandablePanel2.Size = New System.Drawing.Size(544, 178)
        Me.ExpandablePanel2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel2.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExpandablePanel2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandablePanel2.Style.GradientAngle = 90
        Me.ExpandablePanel2.TabIndex = 18
        Me.ExpandablePanel2.TitleStyle.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel2.TitleStyle.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExpandablePanel2.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.RaisedInner
        Me.ExpandablePanel2.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel2.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel2.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel2.TitleText = "Data SyNc (Currently Offline)"
        '
        'ButtonX6
        '
        Me.ButtonX6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX6.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonX6.Location = New System.Drawing.Point(477, 155)
        Me.ButtonX6.Name = "ButtonX6"
        Me.ButtonX6.Size = New System.Drawing.Size(64, 20)
        Me.ButtonX6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX6.TabIndex = 3
        Me.ButtonX6.Text = "&Donate"
        '
        'LabelX18
        '
        Me.LabelX18.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX18.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX18.ForeColor = System.Drawing.Color.Black
        Me.LabelX18.Location = New System.Drawing.Point(6, 38)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(535, 108)
        Me.LabelX18.TabIndex = 17
        Me.LabelX18.Text = resources.GetString("LabelX18.Text")
        Me.LabelX18.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.LabelX18.WordWrap = True
        '
        'SwitchButton12
        '
        Me.SwitchButton12.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.SwitchButton12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SwitchButton12.ForeColor = System.Drawing.Color.Black
        Me.SwitchButton12.Location = New System.Drawing.Point(481, 42)
        Me.SwitchButton12.Name = "SwitchButton12"
        Me.SwitchButton12.OffText = "False"
        Me.SwitchButton12.OnText = "True"
        Me.SwitchButton12.Size = New System.Drawing.Size(66, 22)
        Me.SwitchButton12.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SwitchButton12.TabIndex = 17
        Me.SwitchButton12.Value = True
        Me.SwitchButton12.ValueObject = "Y"
        '
        'LabelX17
        '
        Me.LabelX17.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX17.ForeColor = System.Drawing.Color.Black
        Me.LabelX17.Location = New System.Drawing.Point(3, 41)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(212, 23)
        Me.LabelX17.TabIndex = 16
        Me.LabelX17.Text = "Track My Browsing"
        '
        'ExpandablePanel1
        '
        Me.ExpandablePanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ExpandablePanel1.Controls.Add(Me.PictureBox3)
        Me.ExpandablePanel1.Controls.Add(Me.PictureBox2)
        Me.ExpandablePanel1.Controls.Add(Me.LinkLabel1)
        Me.ExpandablePanel1.Controls.Add(Me.LabelX42)
        Me.ExpandablePanel1.Controls.Add(Me.changeuseragent)
        Me.ExpandablePanel1.Controls.Add(Me.cua)
        Me.ExpandablePanel1.Controls.Add(Me.LabelX15)
        Me.ExpandablePanel1.Controls.Add(Me.ua)
        Me.ExpandablePanel1.Controls.Add(Me.LabelX16)
        Me.ExpandablePanel1.Controls.Add(Me.SwitchButton11)
        Me.ExpandablePanel1.Controls.Add(Me.LabelX14)
        Me.ExpandablePanel1.Location = New System.Drawing.Point(3, 254)
        Me.ExpandablePanel1.Name = "ExpandablePanel1"
        Me.ExpandablePanel1.Size = New System.Drawing.Size(544, 258)
        Me.ExpandablePanel1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExpandablePanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandablePanel1.Style.GradientAngle = 90
        Me.ExpandablePanel1.TabIndex = 15
        Me.ExpandablePanel1.TitleStyle.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel1.TitleStyle.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExpandablePanel1.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.RaisedInner
        Me.ExpandablePanel1.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel1.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel1.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel1.TitleText = "User Agents"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.ForeColor = System.Drawing.Color.Black
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(518, 169)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 45
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.ForeColor = System.Drawing.Color.Black
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(518, 110)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 44
        Me.PictureBox2.TabStop = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.ForeColor = System.Drawing.Color.Black
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Green
        Me.LinkLabel1.Location = New System.Drawing.Point(429, 192)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(112, 13)
        Me.LinkLabel1.TabIndex = 24
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Get More User Agents"
        '
        'LabelX42
        '
        Me.LabelX42.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX42.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX42.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX42.ForeColor = System.Drawing.Color.Black
        Me.LabelX42.Location = New System.Drawing.Point(6, 226)
        Me.LabelX42.Name = "LabelX42"
        Me.LabelX42.Size = New System.Drawing.Size(465, 25)
        Me.LabelX42.TabIndex = 23
        Me.LabelX42.Text = "Changing User agent requires a reboot, the browser will automatically reboot."
        '
        'changeuseragent
        '
        Me.changeuseragent.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.changeuseragent.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.changeuseragent.Enabled = False
        Me.changeuseragent.Location = New System.Drawing.Point(477, 231)
        Me.changeuseragent.Name = "changeuseragent"
        Me.changeuseragent.Size = New System.Drawing.Size(64, 20)
        Me.changeuseragent.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.changeuseragent.TabIndex = 22
        Me.changeuseragent.Text = "&Change"
        '
        'cua
        '
        Me.cua.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.cua.Border.Class = "TextBoxBorder"
        Me.cua.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.cua.Enabled = False
        Me.cua.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cua.ForeColor = System.Drawing.Color.Black
        Me.cua.Location = New System.Drawing.Point(3, 108)
        Me.cua.Name = "cua"
        Me.cua.ReadOnly = True
        Me.cua.Size = New System.Drawing.Size(538, 22)
        Me.cua.TabIndex = 20
        Me.cua.WatermarkFont = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cua.WatermarkText = "User Agent"
        '
        'LabelX15
        '
        Me.LabelX15.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX15.ForeColor = System.Drawing.Color.Black
        Me.LabelX15.Location = New System.Drawing.Point(3, 77)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(159, 25)
        Me.LabelX15.TabIndex = 21
        Me.LabelX15.Text = "Your Current User Agent:"
        '
        'ua
        '
        Me.ua.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.ua.Border.Class = "TextBoxBorder"
        Me.ua.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ua.Enabled = False
        Me.ua.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ua.ForeColor = System.Drawing.Color.Black
        Me.ua.Location = New System.Drawing.Point(3, 167)
        Me.ua.Name = "ua"
        Me.ua.Size = New System.Drawing.Size(538, 22)
        Me.ua.TabIndex = 2
        Me.ua.WatermarkFont = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ua.WatermarkText = "User Agent"
        '
        'LabelX16
        '
        Me.LabelX16.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX16.ForeColor = System.Drawing.Color.Black
        Me.LabelX16.Location = New System.Drawing.Point(3, 136)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(159, 25)
        Me.LabelX16.TabIndex = 19
        Me.LabelX16.Text = "Your Custom User Agent"
        '
        'SwitchButton11
        '
        Me.SwitchButton11.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.SwitchButton11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SwitchButton11.ForeColor = System.Drawing.Color.Black
        Me.SwitchButton11.Location = New System.Drawing.Point(475, 49)
        Me.SwitchButton11.Name = "SwitchButton11"
        Me.SwitchButton11.OffText = "False"
        Me.SwitchButton11.OnText = "True"
        Me.SwitchButton11.Size = New System.Drawing.Size(66, 22)
        Me.SwitchButton11.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SwitchButton11.TabIndex = 16
        '
        'LabelX14
        '
        Me.LabelX14.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX14.ForeColor = System.Drawing.Color.Black
        Me.LabelX14.Location = New System.Drawing.Point(0, 46)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(470, 25)
        Me.LabelX14.TabIndex = 16
        Me.LabelX14.Text = "Change my User Agent"
        '
        'SwitchButton10
        '
        Me.SwitchButton10.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.SwitchButton10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SwitchButton10.ForeColor = System.Drawing.Color.Black
        Me.SwitchButton10.Location = New System.Drawing.Point(481, 13)
        Me.SwitchButton10.Name = "SwitchButton10"
        Me.SwitchButton10.OffText = "False"
        Me.SwitchButton10.OnText = "True"
        Me.SwitchButton10.Size = New System.Drawing.Size(66, 22)
        Me.SwitchButton10.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SwitchButton10.TabIndex = 14
        Me.SwitchButton10.Value = True
        Me.SwitchButton10.ValueObject = "Y"
        '
        'LabelX13
        '
        Me.LabelX13.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX13.ForeColor = System.Drawing.Color.Black
        Me.LabelX13.Location = New System.Drawing.Point(3, 12)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(212, 23)
        Me.LabelX13.TabIndex = 10
        Me.LabelX13.Text = "Remember my History"
        '
        'SuperTabItem2
        '
        Me.SuperTabItem2.AttachedControl = Me.SuperTabControlPanel2
        Me.SuperTabItem2.GlobalItem = False
        Me.SuperTabItem2.Image = CType(resources.GetObject("SuperTabItem2.Image"), System.Drawing.Image)
        Me.SuperTabItem2.Name = "SuperTabItem2"
        Me.SuperTabItem2.Text = "Privacy"
        '
        'SuperTabControlPanel3
        '
        Me.SuperTabControlPanel3.AutoSize = True
        Me.SuperTabControlPanel3.Controls.Add(Me.ButtonX7)
        Me.SuperTabControlPanel3.Controls.Add(Me.LabelX43)
        Me.SuperTabControlPanel3.Controls.Add(Me.ButtonX5)
        Me.SuperTabControlPanel3.Controls.Add(Me.LabelX37)
        Me.SuperTabControlPanel3.Controls.Add(Me.ExpandablePanel3)
        Me.SuperTabControlPanel3.Controls.Add(Me.SwitchButton16)
        Me.SuperTabControlPanel3.Controls.Add(Me.LabelX22)
        Me.SuperTabControlPanel3.Controls.Add(Me.SwitchButton15)
        Me.SuperTabControlPanel3.Controls.Add(Me.LabelX21)
        Me.SuperTabControlPanel3.Controls.Add(Me.SwitchButton14)
        Me.SuperTabControlPanel3.Controls.Add(Me.LabelX20)
        Me.SuperTabControlPanel3.Controls.Add(Me.SwitchButton13)
        Me.SuperTabControlPanel3.Controls.Add(Me.LabelX19)
        Me.SuperTabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel3.Location = New System.Drawing.Point(106, 0)
        Me.SuperTabControlPanel3.Name = "SuperTabControlPanel3"
        Me.SuperTabControlPanel3.Size = New System.Drawing.Size(559, 524)
        Me.SuperTabControlPanel3.TabIndex = 0
        Me.SuperTabControlPanel3.TabItem = Me.SuperTabItem3
        '
        'ButtonX7
        '
        Me.ButtonX7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX7.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonX7.Location = New System.Drawing.Point(481, 157)
        Me.ButtonX7.Name = "ButtonX7"
        Me.ButtonX7.Size = New System.Drawing.Size(66, 23)
        Me.ButtonX7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX7.TabIndex = 27
        Me.ButtonX7.Text = "&Manage"
        '
        'LabelX43
        '
        Me.LabelX43.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX43.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX43.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX43.ForeColor = System.Drawing.Color.Black
        Me.LabelX43.Location = New System.Drawing.Point(3, 157)
        Me.LabelX43.Name = "LabelX43"
        Me.LabelX43.Size = New System.Drawing.Size(463, 23)
        Me.LabelX43.TabIndex = 26
        Me.LabelX43.Text = "OSPFC Safe Site && Parental Control Settings"
        '
        'ButtonX5
        '
        Me.ButtonX5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX5.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonX5.Location = New System.Drawing.Point(481, 128)
        Me.ButtonX5.Name = "ButtonX5"
        Me.ButtonX5.Size = New System.Drawing.Size(66, 23)
        Me.ButtonX5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX5.TabIndex = 25
        Me.ButtonX5.Text = "&Start"
        '
        'LabelX37
        '
        Me.LabelX37.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX37.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX37.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX37.ForeColor = System.Drawing.Color.Black
        Me.LabelX37.Location = New System.Drawing.Point(3, 128)
        Me.LabelX37.Name = "LabelX37"
        Me.LabelX37.Size = New System.Drawing.Size(212, 23)
        Me.LabelX37.TabIndex = 24
        Me.LabelX37.Text = "DORRODEX Backup Manager"
        '
        'ExpandablePanel3
        '
        Me.ExpandablePanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ExpandablePanel3.Controls.Add(Me.ButtonX11)
        Me.ExpandablePanel3.Controls.Add(Me.LabelX47)
        Me.ExpandablePanel3.Controls.Add(Me.SwitchButton20)
        Me.ExpandablePanel3.Controls.Add(Me.LabelX26)
        Me.ExpandablePanel3.Controls.Add(Me.SwitchButton19)
        Me.ExpandablePanel3.Controls.Add(Me.LabelX25)
        Me.ExpandablePanel3.Controls.Add(Me.SwitchButton18)
        Me.ExpandablePanel3.Controls.Add(Me.LabelX24)
        Me.ExpandablePanel3.Controls.Add(Me.SwitchButton17)
        Me.ExpandablePanel3.Controls.Add(Me.LabelX23)
        Me.ExpandablePanel3.Location = New System.Drawing.Point(3, 186)
        Me.ExpandablePanel3.Name = "ExpandablePanel3"
        Me.ExpandablePanel3.Size = New System.Drawing.Size(544, 326)
        Me.ExpandablePanel3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel3.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExpandablePanel3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandablePanel3.Style.GradientAngle = 90
        Me.ExpandablePanel3.TabIndex = 23
        Me.ExpandablePanel3.TitleStyle.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel3.TitleStyle.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExpandablePanel3.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.RaisedInner
        Me.ExpandablePanel3.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel3.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel3.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel3.TitleText = "Personal Security"
        '
        'ButtonX11
        '
        Me.ButtonX11.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX11.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonX11.Location = New System.Drawing.Point(475, 156)
        Me.ButtonX11.Name = "ButtonX11"
        Me.ButtonX11.Size = New System.Drawing.Size(66, 23)
        Me.ButtonX11.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX11.TabIndex = 32
        Me.ButtonX11.Text = "&Manage"
        '
        'LabelX47
        '
        Me.LabelX47.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX47.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX47.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX47.ForeColor = System.Drawing.Color.Black
        Me.LabelX47.Location = New System.Drawing.Point(3, 156)
        Me.LabelX47.Name = "LabelX47"
        Me.LabelX47.Size = New System.Drawing.Size(212, 23)
        Me.LabelX47.TabIndex = 31
        Me.LabelX47.Text = "Advanced &Site Blocker"
        '
        'SwitchButton20
        '
        Me.SwitchButton20.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.SwitchButton20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SwitchButton20.ForeColor = System.Drawing.Color.Black
        Me.SwitchButton20.IsReadOnly = True
        Me.SwitchButton20.Location = New System.Drawing.Point(475, 128)
        Me.SwitchButton20.Name = "SwitchButton20"
        Me.SwitchButton20.OffText = "False"
        Me.SwitchButton20.OnText = "True"
        Me.SwitchButton20.Size = New System.Drawing.Size(66, 22)
        Me.SwitchButton20.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SwitchButton20.TabIndex = 30
        Me.SwitchButton20.Value = True
        Me.SwitchButton20.ValueObject = "Y"
        '
        'LabelX26
        '
        Me.LabelX26.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX26.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX26.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX26.ForeColor = System.Drawing.Color.Black
        Me.LabelX26.Location = New System.Drawing.Point(3, 127)
        Me.LabelX26.Name = "LabelX26"
        Me.LabelX26.Size = New System.Drawing.Size(212, 23)
        Me.LabelX26.TabIndex = 29
        Me.LabelX26.Text = "Prevent forgeries (if detected)"
        '
        'SwitchButton19
        '
        Me.SwitchButton19.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.SwitchButton19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SwitchButton19.ForeColor = System.Drawing.Color.Black
        Me.SwitchButton19.IsReadOnly = True
        Me.SwitchButton19.Location = New System.Drawing.Point(475, 99)
        Me.SwitchButton19.Name = "SwitchButton19"
        Me.SwitchButton19.OffText = "False"
        Me.SwitchButton19.OnText = "True"
        Me.SwitchButton19.Size = New System.Drawing.Size(66, 22)
        Me.SwitchButton19.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SwitchButton19.TabIndex = 28
        Me.SwitchButton19.Value = True
        Me.SwitchButton19.ValueObject = "Y"
        '
        'LabelX25
        '
        Me.LabelX25.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX25.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX25.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX25.ForeColor = System.Drawing.Color.Black
        Me.LabelX25.Location = New System.Drawing.Point(3, 98)
        Me.LabelX25.Name = "LabelX25"
        Me.LabelX25.Size = New System.Drawing.Size(212, 23)
        Me.LabelX25.TabIndex = 27
        Me.LabelX25.Text = "Tell me if the website is spam"
        '
        'SwitchButton18
        '
        Me.SwitchButton18.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.SwitchButton18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SwitchButton18.ForeColor = System.Drawing.Color.Black
        Me.SwitchButton18.IsReadOnly = True
        Me.SwitchButton18.Location = New System.Drawing.Point(475, 70)
        Me.SwitchButton18.Name = "SwitchButton18"
        Me.SwitchButton18.OffText = "False"
        Me.SwitchButton18.OnText = "True"
        Me.SwitchButton18.Size = New System.Drawing.Size(66, 22)
        Me.SwitchButton18.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SwitchButton18.TabIndex = 26
        Me.SwitchButton18.Value = True
        Me.SwitchButton18.ValueObject = "Y"
        '
        'LabelX24
        '
        Me.LabelX24.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX24.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX24.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX24.ForeColor = System.Drawing.Color.Black
        Me.LabelX24.Location = New System.Drawing.Point(3, 69)
        Me.LabelX24.Name = "LabelX24"
        Me.LabelX24.Size = New System.Drawing.Size(212, 23)
        Me.LabelX24.TabIndex = 25
        Me.LabelX24.Text = "Prevent Website Attacks"
        '
        'SwitchButton17
        '
        Me.SwitchButton17.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.SwitchButton17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SwitchButton17.ForeColor = System.Drawing.Color.Black
        Me.SwitchButton17.IsReadOnly = True
        Me.SwitchButton17.Location = New System.Drawing.Point(475, 41)
        Me.SwitchButton17.Name = "SwitchButton17"
        Me.SwitchButton17.OffText = "False"
        Me.SwitchButton17.OnText = "True"
        Me.SwitchButton17.Size = New System.Drawing.Size(66, 22)
        Me.SwitchButton17.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SwitchButton17.TabIndex = 24
        Me.SwitchButton17.Value = True
        Me.SwitchButton17.ValueObject = "Y"
        '
        'LabelX23
        '
        Me.LabelX23.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX23.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX23.ForeColor = System.Drawing.Color.Black
        Me.LabelX23.Location = New System.Drawing.Point(3, 40)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(212, 23)
        Me.LabelX23.TabIndex = 23
        Me.LabelX23.Text = "OSPFC Site Inspector"
        '
        'SwitchButton16
        '
        Me.SwitchButton16.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.SwitchButton16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SwitchButton16.ForeColor = System.Drawing.Color.Black
        Me.SwitchButton16.IsReadOnly = True
        Me.SwitchButton16.Location = New System.Drawing.Point(481, 100)
        Me.SwitchButton16.Name = "SwitchButton16"
        Me.SwitchButton16.OffText = "False"
        Me.SwitchButton16.OnText = "True"
        Me.SwitchButton16.Size = New System.Drawing.Size(66, 22)
        Me.SwitchButton16.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SwitchButton16.TabIndex = 22
        Me.SwitchButton16.Value = True
        Me.SwitchButton16.ValueObject = "Y"
        '
        'LabelX22
        '
        Me.LabelX22.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX22.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX22.ForeColor = System.Drawing.Color.Black
        Me.LabelX22.Location = New System.Drawing.Point(3, 99)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(212, 23)
        Me.LabelX22.TabIndex = 21
        Me.LabelX22.Text = "Provide best security with sites"
        '
        'SwitchButton15
        '
        Me.SwitchButton15.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.SwitchButton15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SwitchButton15.ForeColor = System.Drawing.Color.Black
        Me.SwitchButton15.IsReadOnly = True
        Me.SwitchButton15.Location = New System.Drawing.Point(481, 71)
        Me.SwitchButton15.Name = "SwitchButton15"
        Me.SwitchButton15.OffText = "False"
        Me.SwitchButton15.OnText = "True"
        Me.SwitchButton15.Size = New System.Drawing.Size(66, 22)
        Me.SwitchButton15.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SwitchButton15.TabIndex = 20
        Me.SwitchButton15.Value = True
        Me.SwitchButton15.ValueObject = "Y"
        '
        'LabelX21
        '
        Me.LabelX21.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX21.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX21.ForeColor = System.Drawing.Color.Black
        Me.LabelX21.Location = New System.Drawing.Point(3, 70)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(212, 23)
        Me.LabelX21.TabIndex = 19
        Me.LabelX21.Text = "OSPFC Safe Site Protection"
        '
        'SwitchButton14
        '
        Me.SwitchButton14.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.SwitchButton14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SwitchButton14.ForeColor = System.Drawing.Color.Black
        Me.SwitchButton14.IsReadOnly = True
        Me.SwitchButton14.Location = New System.Drawing.Point(481, 42)
        Me.SwitchButton14.Name = "SwitchButton14"
        Me.SwitchButton14.OffText = "False"
        Me.SwitchButton14.OnText = "True"
        Me.SwitchButton14.Size = New System.Drawing.Size(66, 22)
        Me.SwitchButton14.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SwitchButton14.TabIndex = 18
        Me.SwitchButton14.Value = True
        Me.SwitchButton14.ValueObject = "Y"
        '
        'LabelX20
        '
        Me.LabelX20.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX20.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX20.ForeColor = System.Drawing.Color.Black
        Me.LabelX20.Location = New System.Drawing.Point(3, 41)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(212, 23)
        Me.LabelX20.TabIndex = 17
        Me.LabelX20.Text = "OSPFC SSL Protection"
        '
        'SwitchButton13
        '
        Me.SwitchButton13.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.SwitchButton13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SwitchButton13.ForeColor = System.Drawing.Color.Black
        Me.SwitchButton13.Location = New System.Drawing.Point(481, 13)
        Me.SwitchButton13.Name = "SwitchButton13"
        Me.SwitchButton13.OffText = "False"
        Me.SwitchButton13.OnText = "True"
        Me.SwitchButton13.Size = New System.Drawing.Size(66, 22)
        Me.SwitchButton13.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SwitchButton13.TabIndex = 16
        Me.SwitchButton13.Value = True
        Me.SwitchButton13.ValueObject = "Y"
        '
        'LabelX19
        '
        Me.LabelX19.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX19.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX19.ForeColor = System.Drawing.Color.Black
        Me.LabelX19.Location = New System.Drawing.Point(3, 12)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(212, 23)
        Me.LabelX19.TabIndex = 15
        Me.LabelX19.Text = "OSPFC Safe Site Protection"
        '
        'SuperTabItem3
        '
        Me.SuperTabItem3.AttachedControl = Me.SuperTabControlPanel3
        Me.SuperTabItem3.GlobalItem = False
        Me.SuperTabItem3.Image = CType(resources.GetObject("SuperTabItem3.Image"), System.Drawing.Image)
        Me.SuperTabItem3.Name = "SuperTabItem3"
        Me.SuperTabItem3.Text = "Security"
        '
        'SuperTabControlPanel5
        '
        Me.SuperTabControlPanel5.AutoSize = True
        Me.SuperTabControlPanel5.Controls.Add(Me.updatestatusnotif)
        Me.SuperTabControlPanel5.Controls.Add(Me.CircularProgress1)
        Me.SuperTabControlPanel5.Controls.Add(Me.ButtonX8)
        Me.SuperTabControlPanel5.Controls.Add(Me.RichTextBox1)
        Me.SuperTabControlPanel5.Controls.Add(Me.LabelX31)
        Me.SuperTabControlPanel5.Controls.Add(Me.ListBox1)
        Me.SuperTabControlPanel5.Controls.Add(Me.LabelX30)
        Me.SuperTabControlPanel5.Controls.Add(Me.LabelX29)
        Me.SuperTabControlPanel5.Controls.Add(Me.myversion)
        Me.SuperTabControlPanel5.Controls.Add(Me.LabelX28)
        Me.SuperTabControlPanel5.Controls.Add(Me.LabelX27)
        Me.SuperTabControlPanel5.Controls.Add(Me.PictureBox1)
        Me.SuperTabControlPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel5.Location = New System.Drawing.Point(106, 0)
        Me.SuperTabControlPanel5.Name = "SuperTabControlPanel5"
        Me.SuperTabControlPanel5.Size = New System.Drawing.Size(559, 524)
        Me.SuperTabControlPanel5.TabIndex = 0
        Me.SuperTabControlPanel5.TabItem = Me.SuperTabItem5
        '
        'updatestatusnotif
        '
        Me.updatestatusnotif.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.updatestatusnotif.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.updatestatusnotif.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.updatestatusnotif.ForeColor = System.Drawing.Color.Black
        Me.updatestatusnotif.Location = New System.Drawing.Point(36, 443)
        Me.updatestatusnotif.Name = "updatestatusnotif"
        Me.updatestatusnotif.Size = New System.Drawing.Size(430, 23)
        Me.updatestatusnotif.TabIndex = 21
        Me.updatestatusnotif.Text = "Checking for updates..."
        Me.updatestatusnotif.Visible = False
        '
        'CircularProgress1
        '
        Me.CircularProgress1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CircularProgress1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CircularProgress1.Location = New System.Drawing.Point(3, 443)
        Me.CircularProgress1.Name = "CircularProgress1"
        Me.CircularProgress1.ProgressBarType = DevComponents.DotNetBar.eCircularProgressType.Donut
        Me.CircularProgress1.ProgressColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CircularProgress1.Size = New System.Drawing.Size(27, 23)
        Me.CircularProgress1.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeXP
        Me.CircularProgress1.TabIndex = 20
        Me.CircularProgress1.Value = 100
        Me.CircularProgress1.Visible = False
        '
        'ButtonX8
        '
        Me.ButtonX8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX8.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonX8.Location = New System.Drawing.Point(472, 443)
        Me.ButtonX8.Name = "ButtonX8"
        Me.ButtonX8.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX8.TabIndex = 19
        Me.ButtonX8.Text = "&Update"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.RichTextBox1.BackgroundStyle.Class = "RichTextBoxBorder"
        Me.RichTextBox1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RichTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.ForeColor = System.Drawing.Color.Black
        Me.RichTextBox1.Location = New System.Drawing.Point(3, 334)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(544, 103)
        Me.RichTextBox1.TabIndex = 17
        Me.RichTextBox1.Text = "Please select an item to view information upon."
        '
        'LabelX31
        '
        Me.LabelX31.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX31.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX31.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX31.ForeColor = System.Drawing.Color.Black
        Me.LabelX31.Location = New System.Drawing.Point(3, 310)
        Me.LabelX31.Name = "LabelX31"
        Me.LabelX31.Size = New System.Drawing.Size(544, 18)
        Me.LabelX31.TabIndex = 16
        Me.LabelX31.Text = "Item Details:"
        Me.LabelX31.TextLineAlignment = System.Drawing.StringAlignment.Near
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.White
        Me.ListBox1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.ForeColor = System.Drawing.Color.Black
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 17
        Me.ListBox1.Items.AddRange(New Object() {"Awesomium Web Engine", "DotNetBar", "Fast Colored TextBox", "Microsoft Windows Taskbar API", "DORRODEX Weblink Software Family", "DORRODEX Software Diagnosis Service", "DORRODEX Software Engine R9", "DORRODEX Data Encryption System", "Microsoft Spe" & _
                    "ech API"})
        Me.ListBox1.Location = New System.Drawing.Point(3, 170)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(544, 123)
        Me.ListBox1.TabIndex = 15
        '
        'LabelX30
        '
        Me.LabelX30.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX30.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX30.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX30.ForeColor = System.Drawing.Color.Black
        Me.LabelX30.Location = New System.Drawing.Point(3, 146)
        Me.LabelX30.Name = "LabelX30"
        Me.LabelX30.Size = New System.Drawing.Size(544, 18)
        Me.LabelX30.TabIndex = 14
        Me.LabelX30.Text = "Installed Components:"
        Me.LabelX30.TextLineAlignment = System.Drawing.StringAlignment.Near
        '
        'LabelX29
        '
        Me.LabelX29.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX29.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX29.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX29.ForeColor = System.Drawing.Color.Black
        Me.LabelX29.Location = New System.Drawing.Point(3, 485)
        Me.LabelX29.Name = "LabelX29"
        Me.LabelX29.Size = New System.Drawing.Size(544, 36)
        Me.LabelX29.TabIndex = 13
        Me.LabelX29.Text = "© 2013 DORRODEX Group Inc. All rights reserved." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "All the components used in this software are trademar" & _
            "ks of their respected owners."
        Me.LabelX29.TextAlignment = System.Drawing.StringAlignment.Center
        Me.LabelX29.TextLineAlignment = System.Drawing.StringAlignment.Near
        '
        'myversion
        '
        Me.myversion.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.myversion.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.myversion.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.myversion.ForeColor = System.Drawing.Color.Black
        Me.myversion.Location = New System.Drawing.Point(56, 121)
        Me.myversion.Name = "myversion"
        Me.myversion.Size = New System.Drawing.Size(491, 19)
        Me.myversion.TabIndex = 12
        Me.myversion.Text = "Version:"
        '
        'LabelX28
        '
        Me.LabelX28.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX28.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX28.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX28.ForeColor = System.Drawing.Color.Black
        Me.LabelX28.Location = New System.Drawing.Point(3, 121)
        Me.LabelX28.Name = "LabelX28"
        Me.LabelX28.Size = New System.Drawing.Size(47, 19)
        Me.LabelX28.TabIndex = 11
        Me.LabelX28.Text = "Version:"
        '
        'LabelX27
        '
        Me.LabelX27.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX27.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX27.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX27.ForeColor = System.Drawing.Color.Black
        Me.LabelX27.Location = New System.Drawing.Point(3, 96)
        Me.LabelX27.Name = "LabelX27"
        Me.LabelX27.Size = New System.Drawing.Size(544, 19)
        Me.LabelX27.TabIndex = 10
        Me.LabelX27.Text = "DORRODEX Weblink - The Indian Web Browser"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.ForeColor = System.Drawing.Color.Black
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(3, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(544, 78)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'SuperTabItem5
        '
        Me.SuperTabItem5.AttachedControl = Me.SuperTabControlPanel5
        Me.SuperTabItem5.GlobalItem = False
        Me.SuperTabItem5.Image = CType(resources.GetObject("SuperTabItem5.Image"), System.Drawing.Image)
        Me.SuperTabItem5.Name = "SuperTabItem5"
        Me.SuperTabItem5.Text = "About"
        '
        'ButtonItem1
        '
        Me.ButtonItem1.GlobalItem = False
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.Text = "&Use Current"
        '
        'ButtonItem2
        '
        Me.ButtonItem2.GlobalItem = False
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.Text = "Select from Bookmarks"
        '
        'Timer1
        '
        Me.Timer1.Interval = 6000
        '
        'TouchKeyboard1
        '
        Me.TouchKeyboard1.FloatingLocation = New System.Drawing.Point(0, 0)
        Me.TouchKeyboard1.FloatingSize = New System.Drawing.Size(740, 250)
        Me.TouchKeyboard1.Location = New System.Drawing.Point(0, 0)
        Me.TouchKeyboard1.Size = New System.Drawing.Size(740, 250)
        Me.TouchKeyboard1.Text = "DORRODEX Touch Keyboard"
        '
        'appsettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(665, 524)
        Me.Controls.Add(Me.SuperTabControl1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "appsettings"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Settings"
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControl1.ResumeLayout(False)
        Me.SuperTabControl1.PerformLayout()
        Me.SuperTabControlPanel4.ResumeLayout(False)
        Me.ExpandablePanel4.ResumeLayout(False)
        Me.ExpandablePanel4.PerformLayout()
        Me.SuperTabControlPanel1.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControlPanel2.ResumeLayout(False)
        Me.ExpandablePanel2.ResumeLayout(False)
        Me.ExpandablePanel1.ResumeLayout(False)
        Me.ExpandablePanel1.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControlPanel3.ResumeLayout(False)
        Me.ExpandablePanel3.ResumeLayout(False)
        Me.SuperTabControlPanel5.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
