Namespace DALVILIN
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class appinterface
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(appinterface))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.appicon = New System.Windows.Forms.PictureBox()
        Me.notifpanel = New System.Windows.Forms.Panel()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.stopnotif = New System.Windows.Forms.PictureBox()
        Me.bookmarksnotif = New System.Windows.Forms.PictureBox()
        Me.securebox = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.CircularProgress1 = New DevComponents.DotNetBar.Controls.CircularProgress()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.IWebViewBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MyWebControl = New Awesomium.Windows.Forms.WebControl()
        Me.lbSelect = New System.Windows.Forms.ListBox()
        Me.targeturlandprocessingshower = New System.Windows.Forms.Label()
        Me.ExpandableSplitter1 = New DevComponents.DotNetBar.ExpandableSplitter()
        Me.Panel1.SuspendLayout()
        CType(Me.appicon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.notifpanel.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stopnotif, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bookmarksnotif, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.securebox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IWebViewBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.appicon)
        Me.Panel1.Controls.Add(Me.notifpanel)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.CircularProgress1)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(824, 42)
        Me.Panel1.TabIndex = 1
        '
        'appicon
        '
        Me.appicon.Cursor = System.Windows.Forms.Cursors.Hand
        Me.appicon.Location = New System.Drawing.Point(10, 7)
        Me.appicon.Name = "appicon"
        Me.appicon.Size = New System.Drawing.Size(28, 28)
        Me.appicon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.appicon.TabIndex = 12
        Me.appicon.TabStop = False
        '
        'notifpanel
        '
        Me.notifpanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.notifpanel.Controls.Add(Me.PictureBox7)
        Me.notifpanel.Controls.Add(Me.stopnotif)
        Me.notifpanel.Controls.Add(Me.bookmarksnotif)
        Me.notifpanel.Controls.Add(Me.securebox)
        Me.notifpanel.Location = New System.Drawing.Point(654, 8)
        Me.notifpanel.Name = "notifpanel"
        Me.notifpanel.Size = New System.Drawing.Size(100, 26)
        Me.notifpanel.TabIndex = 9
        '
        'PictureBox7
        '
        Me.PictureBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(31, 3)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(18, 20)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox7.TabIndex = 12
        Me.PictureBox7.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox7, "Connected Apps")
        '
        'stopnotif
        '
        Me.stopnotif.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.stopnotif.Cursor = System.Windows.Forms.Cursors.Hand
        Me.stopnotif.Image = CType(resources.GetObject("stopnotif.Image"), System.Drawing.Image)
        Me.stopnotif.Location = New System.Drawing.Point(79, 3)
        Me.stopnotif.Name = "stopnotif"
        Me.stopnotif.Size = New System.Drawing.Size(18, 20)
        Me.stopnotif.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.stopnotif.TabIndex = 10
        Me.stopnotif.TabStop = False
        '
        'bookmarksnotif
        '
        Me.bookmarksnotif.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bookmarksnotif.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bookmarksnotif.Image = CType(resources.GetObject("bookmarksnotif.Image"), System.Drawing.Image)
        Me.bookmarksnotif.Location = New System.Drawing.Point(55, 3)
        Me.bookmarksnotif.Name = "bookmarksnotif"
        Me.bookmarksnotif.Size = New System.Drawing.Size(18, 20)
        Me.bookmarksnotif.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.bookmarksnotif.TabIndex = 10
        Me.bookmarksnotif.TabStop = False
        Me.ToolTip1.SetToolTip(Me.bookmarksnotif, "Bookmark this webpage now!")
        '
        'securebox
        '
        Me.securebox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.securebox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.securebox.Image = CType(resources.GetObject("securebox.Image"), System.Drawing.Image)
        Me.securebox.Location = New System.Drawing.Point(7, 2)
        Me.securebox.Name = "securebox"
        Me.securebox.Size = New System.Drawing.Size(18, 20)
        Me.securebox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.securebox.TabIndex = 9
        Me.securebox.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(85, 11)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(27, 19)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 8
        Me.PictureBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox2, "Go Forward")
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(44, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(35, 35)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 7
        Me.PictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1, "Go Back")
        '
        'CircularProgress1
        '
        Me.CircularProgress1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CircularProgress1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CircularProgress1.Enabled = False
        Me.CircularProgress1.Location = New System.Drawing.Point(778, 7)
        Me.CircularProgress1.Name = "CircularProgress1"
        Me.CircularProgress1.ProgressBarType = DevComponents.DotNetBar.eCircularProgressType.Donut
        Me.CircularProgress1.ProgressColor = System.Drawing.Color.DeepSkyBlue
        Me.CircularProgress1.Size = New System.Drawing.Size(43, 28)
        Me.CircularProgress1.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeXP
        Me.CircularProgress1.TabIndex = 7
        Me.CircularProgress1.Value = 100
        '
        'ComboBox1
        '
        Me.ComboBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(118, 7)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(654, 28)
        Me.ComboBox1.TabIndex = 7
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'IWebViewBindingSource
        '
        Me.IWebViewBindingSource.DataSource = GetType(Awesomium.Core.IWebView)
        '
        'MyWebControl
        '
        Me.MyWebControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyWebControl.Location = New System.Drawing.Point(0, 42)
        Me.MyWebControl.Name = "MyWebControl"
        Me.MyWebControl.Size = New System.Drawing.Size(824, 597)
        Me.MyWebControl.Source = New System.Uri("http://weblink.example", System.UriKind.Absolute)
        Me.MyWebControl.TabIndex = 16
        '
        'lbSelect
        '
        Me.lbSelect.AllowDrop = True
        Me.lbSelect.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbSelect.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lbSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSelect.ForeColor = System.Drawing.Color.DimGray
        Me.lbSelect.ItemHeight = 15
        Me.lbSelect.Location = New System.Drawing.Point(305, 296)
        Me.lbSelect.Name = "lbSelect"
        Me.lbSelect.Size = New System.Drawing.Size(218, 77)
        Me.lbSelect.TabIndex = 18
        Me.lbSelect.Visible = False
        '
        'targeturlandprocessingshower
        '
        Me.targeturlandprocessingshower.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.targeturlandprocessingshower.AutoSize = True
        Me.targeturlandprocessingshower.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.targeturlandprocessingshower.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.targeturlandprocessingshower.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.targeturlandprocessingshower.Location = New System.Drawing.Point(0, 621)
        Me.targeturlandprocessingshower.Name = "targeturlandprocessingshower"
        Me.targeturlandprocessingshower.Size = New System.Drawing.Size(95, 18)
        Me.targeturlandprocessingshower.TabIndex = 17
        Me.targeturlandprocessingshower.Text = "THE URL:""""""SA"
        Me.targeturlandprocessingshower.UseWaitCursor = True
        Me.targeturlandprocessingshower.Visible = False
        '
        'ExpandableSplitter1
        '
        Me.ExpandableSplitter1.AnimationTime = 55
        Me.ExpandableSplitter1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ExpandableSplitter1.BackColor2 = System.Drawing.Color.Empty
        Me.ExpandableSplitter1.BackColor2SchemePart = CType(62, DevComponents.DotNetBar.eColorSchemePart)
        Me.ExpandableSplitter1.BackColorSchemePart = CType(62, DevComponents.DotNetBar.eColorSchemePart)
        Me.ExpandableSplitter1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ExpandableSplitter1.ExpandableControl = Me.Panel1
        Me.ExpandableSplitter1.ExpandFillColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.ExpandableSplitter1.ExpandFillColorSchemePart = CType(34, DevComponents.DotNetBar.eColorSchemePart)
        Me.ExpandableSplitter1.ExpandLineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ExpandableSplitter1.ExpandLineColorSchemePart = CType(36, DevComponents.DotNetBar.eColorSchemePart)
        Me.ExpandableSplitter1.GripDarkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ExpandableSplitter1.GripDarkColorSchemePart = CType(36, DevComponents.DotNetBar.eColorSchemePart)
        Me.ExpandableSplitter1.GripLightColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.ExpandableSplitter1.GripLightColorSchemePart = CType(41, DevComponents.DotNetBar.eColorSchemePart)
        Me.ExpandableSplitter1.HotBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.ExpandableSplitter1.HotBackColor2 = System.Drawing.Color.Empty
        Me.ExpandableSplitter1.HotBackColor2SchemePart = CType(62, DevComponents.DotNetBar.eColorSchemePart)
        Me.ExpandableSplitter1.HotBackColorSchemePart = CType(18, DevComponents.DotNetBar.eColorSchemePart)
        Me.ExpandableSplitter1.HotExpandFillColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.ExpandableSplitter1.HotExpandFillColorSchemePart = CType(34, DevComponents.DotNetBar.eColorSchemePart)
        Me.ExpandableSplitter1.HotExpandLineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ExpandableSplitter1.HotExpandLineColorSchemePart = CType(36, DevComponents.DotNetBar.eColorSchemePart)
        Me.ExpandableSplitter1.HotGripDarkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ExpandableSplitter1.HotGripDarkColorSchemePart = CType(36, DevComponents.DotNetBar.eColorSchemePart)
        Me.ExpandableSplitter1.HotGripLightColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.ExpandableSplitter1.HotGripLightColorSchemePart = CType(41, DevComponents.DotNetBar.eColorSchemePart)
        Me.ExpandableSplitter1.Location = New System.Drawing.Point(0, 42)
        Me.ExpandableSplitter1.Name = "ExpandableSplitter1"
        Me.ExpandableSplitter1.Size = New System.Drawing.Size(824, 6)
        Me.ExpandableSplitter1.Style = CType(1, DevComponents.DotNetBar.eSplitterStyle)
        Me.ExpandableSplitter1.TabIndex = 19
        Me.ExpandableSplitter1.TabStop = False
        '
        'appinterface
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ExpandableSplitter1)
        Me.Controls.Add(Me.lbSelect)
        Me.Controls.Add(Me.targeturlandprocessingshower)
        Me.Controls.Add(Me.MyWebControl)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.Name = "appinterface"
        Me.Size = New System.Drawing.Size(824, 639)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.appicon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.notifpanel.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stopnotif, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bookmarksnotif, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.securebox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IWebViewBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents CircularProgress1 As DevComponents.DotNetBar.Controls.CircularProgress
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents IWebViewBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents notifpanel As System.Windows.Forms.Panel
    Friend WithEvents securebox As System.Windows.Forms.PictureBox
    Friend WithEvents bookmarksnotif As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents stopnotif As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents MyWebControl As Awesomium.Windows.Forms.WebControl
    Friend WithEvents lbSelect As System.Windows.Forms.ListBox
    Friend WithEvents targeturlandprocessingshower As System.Windows.Forms.Label
    Friend WithEvents appicon As System.Windows.Forms.PictureBox
    Friend WithEvents ExpandableSplitter1 As DevComponents.DotNetBar.ExpandableSplitter

End Class
End Namespace
