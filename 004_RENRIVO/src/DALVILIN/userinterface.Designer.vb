Namespace DALVILIN
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class userinterface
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(userinterface))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.faviconholder = New System.Windows.Forms.PictureBox()
        Me.searchenginespecifier = New DevComponents.DotNetBar.LabelX()
        Me.notifpanel = New System.Windows.Forms.Panel()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.stopnotif = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.bookmarksnotif = New System.Windows.Forms.PictureBox()
        Me.securebox = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.CircularProgress1 = New DevComponents.DotNetBar.Controls.CircularProgress()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.MyWebControl = New Awesomium.Windows.Forms.WebControl()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.targeturlandprocessingshower = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lbSelect = New System.Windows.Forms.ListBox()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.IWebViewBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.faviconholder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.notifpanel.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stopnotif, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bookmarksnotif, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.securebox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IWebViewBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.PictureBox6)
        Me.Panel1.Controls.Add(Me.faviconholder)
        Me.Panel1.Controls.Add(Me.searchenginespecifier)
        Me.Panel1.Controls.Add(Me.notifpanel)
        Me.Panel1.Controls.Add(Me.PictureBox4)
        Me.Panel1.Controls.Add(Me.PictureBox3)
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
        'PictureBox6
        '
        Me.PictureBox6.Location = New System.Drawing.Point(86, 12)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 10
        Me.PictureBox6.TabStop = False
        '
        'faviconholder
        '
        Me.faviconholder.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.faviconholder.Image = CType(resources.GetObject("faviconholder.Image"), System.Drawing.Image)
        Me.faviconholder.Location = New System.Drawing.Point(82, 8)
        Me.faviconholder.Name = "faviconholder"
        Me.faviconholder.Size = New System.Drawing.Size(25, 25)
        Me.faviconholder.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.faviconholder.TabIndex = 11
        Me.faviconholder.TabStop = False
        Me.ToolTip1.SetToolTip(Me.faviconholder, "Add New Tab")
        '
        'searchenginespecifier
        '
        Me.searchenginespecifier.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.searchenginespecifier.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.searchenginespecifier.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.searchenginespecifier.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.searchenginespecifier.Location = New System.Drawing.Point(382, 8)
        Me.searchenginespecifier.Name = "searchenginespecifier"
        Me.searchenginespecifier.Size = New System.Drawing.Size(139, 26)
        Me.searchenginespecifier.TabIndex = 9
        Me.searchenginespecifier.Text = "Search Google"
        Me.searchenginespecifier.TextAlignment = System.Drawing.StringAlignment.Far
        Me.searchenginespecifier.Visible = False
        '
        'notifpanel
        '
        Me.notifpanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.notifpanel.Controls.Add(Me.PictureBox8)
        Me.notifpanel.Controls.Add(Me.PictureBox7)
        Me.notifpanel.Controls.Add(Me.stopnotif)
        Me.notifpanel.Controls.Add(Me.PictureBox5)
        Me.notifpanel.Controls.Add(Me.bookmarksnotif)
        Me.notifpanel.Controls.Add(Me.securebox)
        Me.notifpanel.Location = New System.Drawing.Point(527, 8)
        Me.notifpanel.Name = "notifpanel"
        Me.notifpanel.Size = New System.Drawing.Size(146, 26)
        Me.notifpanel.TabIndex = 9
        '
        'PictureBox7
        '
        Me.PictureBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(53, 3)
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
        Me.stopnotif.Location = New System.Drawing.Point(125, 3)
        Me.stopnotif.Name = "stopnotif"
        Me.stopnotif.Size = New System.Drawing.Size(18, 20)
        Me.stopnotif.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.stopnotif.TabIndex = 10
        Me.stopnotif.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(77, 3)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(18, 20)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox5.TabIndex = 11
        Me.PictureBox5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox5, "Go FullScreen")
        '
        'bookmarksnotif
        '
        Me.bookmarksnotif.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bookmarksnotif.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bookmarksnotif.Image = CType(resources.GetObject("bookmarksnotif.Image"), System.Drawing.Image)
        Me.bookmarksnotif.Location = New System.Drawing.Point(101, 3)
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
        Me.securebox.Location = New System.Drawing.Point(29, 3)
        Me.securebox.Name = "securebox"
        Me.securebox.Size = New System.Drawing.Size(18, 20)
        Me.securebox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.securebox.TabIndex = 9
        Me.securebox.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(777, 7)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(35, 28)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox4.TabIndex = 10
        Me.PictureBox4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox4, "Add New Tab")
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(736, 7)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(35, 28)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox3.TabIndex = 9
        Me.PictureBox3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox3, "Settings")
        '
        'PictureBox2
        '
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(49, 12)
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
        Me.PictureBox1.Location = New System.Drawing.Point(9, 3)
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
        '
        '
        '
        Me.CircularProgress1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CircularProgress1.Enabled = False
        Me.CircularProgress1.Location = New System.Drawing.Point(696, 7)
        Me.CircularProgress1.Name = "CircularProgress1"
        Me.CircularProgress1.ProgressBarType = DevComponents.DotNetBar.eCircularProgressType.Donut
        Me.CircularProgress1.ProgressColor = System.Drawing.Color.DeepSkyBlue
        Me.CircularProgress1.Size = New System.Drawing.Size(34, 28)
        Me.CircularProgress1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.CircularProgress1.TabIndex = 7
        Me.CircularProgress1.Value = 100
        '
        'ComboBox1
        '
        Me.ComboBox1.AllowDrop = True
        Me.ComboBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(113, 7)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(577, 28)
        Me.ComboBox1.TabIndex = 7
        '
        'MyWebControl
        '
        Me.MyWebControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyWebControl.Location = New System.Drawing.Point(0, 42)
        Me.MyWebControl.Name = "MyWebControl"
        Me.MyWebControl.NavigationInfo = Awesomium.Core.NavigationInfo.Normal
        Me.MyWebControl.Size = New System.Drawing.Size(824, 597)
        Me.MyWebControl.Source = New System.Uri("http://browser.example", System.UriKind.Absolute)
        Me.MyWebControl.TabIndex = 7
        '
        'SaveFileDialog1
        '
        '
        'targeturlandprocessingshower
        '
        Me.targeturlandprocessingshower.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.targeturlandprocessingshower.AutoSize = True
        Me.targeturlandprocessingshower.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.targeturlandprocessingshower.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.targeturlandprocessingshower.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.targeturlandprocessingshower.Location = New System.Drawing.Point(1, 621)
        Me.targeturlandprocessingshower.Name = "targeturlandprocessingshower"
        Me.targeturlandprocessingshower.Size = New System.Drawing.Size(95, 18)
        Me.targeturlandprocessingshower.TabIndex = 8
        Me.targeturlandprocessingshower.Text = "THE URL:""""""SA"
        Me.targeturlandprocessingshower.UseWaitCursor = True
        Me.targeturlandprocessingshower.Visible = False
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
        Me.lbSelect.Location = New System.Drawing.Point(309, 300)
        Me.lbSelect.Name = "lbSelect"
        Me.lbSelect.Size = New System.Drawing.Size(218, 77)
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
        'PictureBox8
        '
        Me.PictureBox8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(5, 3)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(18, 20)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox8.TabIndex = 13
        Me.PictureBox8.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox8, "Go Home")
        '
        'userinterface
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lbSelect)
        Me.Controls.Add(Me.targeturlandprocessingshower)
        Me.Controls.Add(Me.MyWebControl)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.Name = "userinterface"
        Me.Size = New System.Drawing.Size(824, 639)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.faviconholder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.notifpanel.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stopnotif, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bookmarksnotif, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.securebox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IWebViewBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents CircularProgress1 As DevComponents.DotNetBar.Controls.CircularProgress
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents MyWebControl As Awesomium.Windows.Forms.WebControl
    Friend WithEvents IWebViewBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents targeturlandprocessingshower As System.Windows.Forms.Label
    Friend WithEvents notifpanel As System.Windows.Forms.Panel
    Friend WithEvents securebox As System.Windows.Forms.PictureBox
    Friend WithEvents bookmarksnotif As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents stopnotif As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents searchenginespecifier As DevComponents.DotNetBar.LabelX
    Friend WithEvents lbSelect As System.Windows.Forms.ListBox
    Friend WithEvents faviconholder As System.Windows.Forms.PictureBox
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox

End Class
End Namespace
