Namespace RENRIVO
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class saveasapp
    Inherits DevComponents.DotNetBar.Metro.MetroForm

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(saveasapp))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.appname = New System.Windows.Forms.TextBox()
        Me.appderivation = New System.Windows.Forms.TextBox()
        Me.savepath = New System.Windows.Forms.TextBox()
        Me.execpath = New System.Windows.Forms.TextBox()
        Me.framing = New System.Windows.Forms.TextBox()
        Me.se = New System.Windows.Forms.TextBox()
        Me.url = New System.Windows.Forms.TextBox()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.iconpath = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ProgressBar1 = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.Button3 = New DevComponents.DotNetBar.ButtonX()
        Me.Button1 = New DevComponents.DotNetBar.ButtonX()
        Me.save = New DevComponents.DotNetBar.ButtonX()
        Me.Button2 = New DevComponents.DotNetBar.ButtonX()
        Me.CheckBox1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.ForeColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(628, 90)
        Me.Panel1.TabIndex = 1
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.ForeColor = System.Drawing.Color.Black
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(604, 65)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX1.ForeColor = System.Drawing.Color.Black
        Me.LabelX1.Location = New System.Drawing.Point(12, 96)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(604, 46)
        Me.LabelX1.TabIndex = 2
        Me.LabelX1.Text = "Welcome to Weblink Application Creation Wizard!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Personalize the Applicati" & _
    "on Settings && User Interface to save..."
        Me.LabelX1.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.LabelX1.WordWrap = True
        '
        'LabelX2
        '
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX2.ForeColor = System.Drawing.Color.Black
        Me.LabelX2.Location = New System.Drawing.Point(12, 148)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(128, 22)
        Me.LabelX2.TabIndex = 3
        Me.LabelX2.Text = "Application Name:"
        Me.LabelX2.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.LabelX2.WordWrap = True
        '
        'LabelX3
        '
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX3.ForeColor = System.Drawing.Color.Black
        Me.LabelX3.Location = New System.Drawing.Point(12, 176)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(128, 22)
        Me.LabelX3.TabIndex = 4
        Me.LabelX3.Text = "Derivated from:"
        Me.LabelX3.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.LabelX3.WordWrap = True
        '
        'LabelX4
        '
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX4.ForeColor = System.Drawing.Color.Black
        Me.LabelX4.Location = New System.Drawing.Point(12, 204)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(128, 22)
        Me.LabelX4.TabIndex = 5
        Me.LabelX4.Text = "Save Path:"
        Me.LabelX4.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.LabelX4.WordWrap = True
        '
        'LabelX5
        '
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX5.ForeColor = System.Drawing.Color.Black
        Me.LabelX5.Location = New System.Drawing.Point(12, 232)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(128, 22)
        Me.LabelX5.TabIndex = 6
        Me.LabelX5.Text = "Executable Path:"
        Me.LabelX5.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.LabelX5.WordWrap = True
        '
        'LabelX6
        '
        Me.LabelX6.BackColor = System.Drawing.Color.Transparent
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX6.ForeColor = System.Drawing.Color.Black
        Me.LabelX6.Location = New System.Drawing.Point(12, 260)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(128, 22)
        Me.LabelX6.TabIndex = 7
        Me.LabelX6.Text = "Application Framing:"
        Me.LabelX6.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.LabelX6.WordWrap = True
        '
        'LabelX7
        '
        Me.LabelX7.BackColor = System.Drawing.Color.Transparent
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX7.ForeColor = System.Drawing.Color.Black
        Me.LabelX7.Location = New System.Drawing.Point(12, 288)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(162, 22)
        Me.LabelX7.TabIndex = 8
        Me.LabelX7.Text = "Software Engine Rendered:"
        Me.LabelX7.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.LabelX7.WordWrap = True
        '
        'LabelX8
        '
        Me.LabelX8.BackColor = System.Drawing.Color.Transparent
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX8.ForeColor = System.Drawing.Color.Black
        Me.LabelX8.Location = New System.Drawing.Point(12, 316)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(128, 22)
        Me.LabelX8.TabIndex = 9
        Me.LabelX8.Text = "Application URL:"
        Me.LabelX8.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.LabelX8.WordWrap = True
        '
        'appname
        '
        Me.appname.BackColor = System.Drawing.Color.White
        Me.appname.Enabled = False
        Me.appname.ForeColor = System.Drawing.Color.Black
        Me.appname.Location = New System.Drawing.Point(180, 152)
        Me.appname.Name = "appname"
        Me.appname.Size = New System.Drawing.Size(436, 20)
        Me.appname.TabIndex = 10
        '
        'appderivation
        '
        Me.appderivation.BackColor = System.Drawing.Color.White
        Me.appderivation.Enabled = False
        Me.appderivation.ForeColor = System.Drawing.Color.Black
        Me.appderivation.Location = New System.Drawing.Point(180, 178)
        Me.appderivation.Name = "appderivation"
        Me.appderivation.Size = New System.Drawing.Size(436, 20)
        Me.appderivation.TabIndex = 11
        Me.appderivation.Text = "DORRODEX Weblink RC 1"
        '
        'savepath
        '
        Me.savepath.BackColor = System.Drawing.Color.White
        Me.savepath.Enabled = False
        Me.savepath.ForeColor = System.Drawing.Color.Black
        Me.savepath.Location = New System.Drawing.Point(180, 205)
        Me.savepath.Name = "savepath"
        Me.savepath.Size = New System.Drawing.Size(404, 20)
        Me.savepath.TabIndex = 12
        '
        'execpath
        '
        Me.execpath.BackColor = System.Drawing.Color.White
        Me.execpath.Enabled = False
        Me.execpath.ForeColor = System.Drawing.Color.Black
        Me.execpath.Location = New System.Drawing.Point(180, 232)
        Me.execpath.Name = "execpath"
        Me.execpath.Size = New System.Drawing.Size(436, 20)
        Me.execpath.TabIndex = 13
        '
        'framing
        '
        Me.framing.BackColor = System.Drawing.Color.White
        Me.framing.Enabled = False
        Me.framing.ForeColor = System.Drawing.Color.Black
        Me.framing.Location = New System.Drawing.Point(180, 259)
        Me.framing.Name = "framing"
        Me.framing.Size = New System.Drawing.Size(436, 20)
        Me.framing.TabIndex = 14
        Me.framing.Text = "Single Framed without Tabs"
        '
        'se
        '
        Me.se.BackColor = System.Drawing.Color.White
        Me.se.Enabled = False
        Me.se.ForeColor = System.Drawing.Color.Black
        Me.se.Location = New System.Drawing.Point(180, 286)
        Me.se.Name = "se"
        Me.se.Size = New System.Drawing.Size(436, 20)
        Me.se.TabIndex = 15
        Me.se.Text = "DORRODEX Software Engine Rapid 8 (Version 1.0 EN)"
        '
        'url
        '
        Me.url.BackColor = System.Drawing.Color.White
        Me.url.Enabled = False
        Me.url.ForeColor = System.Drawing.Color.Black
        Me.url.Location = New System.Drawing.Point(180, 312)
        Me.url.Name = "url"
        Me.url.Size = New System.Drawing.Size(436, 20)
        Me.url.TabIndex = 16
        '
        'LabelX9
        '
        Me.LabelX9.BackColor = System.Drawing.Color.Transparent
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX9.ForeColor = System.Drawing.Color.Black
        Me.LabelX9.Location = New System.Drawing.Point(12, 344)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(128, 22)
        Me.LabelX9.TabIndex = 17
        Me.LabelX9.Text = "Application Icon:"
        Me.LabelX9.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.LabelX9.WordWrap = True
        '
        'iconpath
        '
        Me.iconpath.BackColor = System.Drawing.Color.White
        Me.iconpath.Enabled = False
        Me.iconpath.ForeColor = System.Drawing.Color.Black
        Me.iconpath.Location = New System.Drawing.Point(180, 342)
        Me.iconpath.Name = "iconpath"
        Me.iconpath.Size = New System.Drawing.Size(404, 20)
        Me.iconpath.TabIndex = 19
        Me.iconpath.Text = "Default"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'ProgressBar1
        '
        Me.ProgressBar1.BackColor = System.Drawing.Color.White
        Me.ProgressBar1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProgressBar1.ForeColor = System.Drawing.Color.Black
        Me.ProgressBar1.Location = New System.Drawing.Point(12, 376)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(604, 23)
        Me.ProgressBar1.TabIndex = 26
        Me.ProgressBar1.Text = "ProgressBarX1"
        '
        'Button3
        '
        Me.Button3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button3.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.Button3.Location = New System.Drawing.Point(590, 205)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(26, 20)
        Me.Button3.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.Button3.TabIndex = 28
        Me.Button3.Text = "..."
        '
        'Button1
        '
        Me.Button1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.Button1.Location = New System.Drawing.Point(590, 342)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(26, 20)
        Me.Button1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.Button1.TabIndex = 29
        Me.Button1.Text = "..."
        '
        'save
        '
        Me.save.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.save.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.save.Location = New System.Drawing.Point(460, 419)
        Me.save.Name = "save"
        Me.save.Size = New System.Drawing.Size(75, 23)
        Me.save.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.save.TabIndex = 30
        Me.save.Text = "&Save"
        '
        'Button2
        '
        Me.Button2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.Button2.Location = New System.Drawing.Point(541, 419)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.Button2.TabIndex = 31
        Me.Button2.Text = "&Cancel"
        '
        'CheckBox1
        '
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBox1.ForeColor = System.Drawing.Color.Black
        Me.CheckBox1.Location = New System.Drawing.Point(12, 419)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(442, 23)
        Me.CheckBox1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.CheckBox1.TabIndex = 32
        Me.CheckBox1.Text = "Pin to Taskbar (Only check if using Windows 7 or Later)"
        '
        'saveasapp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(628, 454)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.save)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.iconpath)
        Me.Controls.Add(Me.LabelX9)
        Me.Controls.Add(Me.url)
        Me.Controls.Add(Me.se)
        Me.Controls.Add(Me.framing)
        Me.Controls.Add(Me.execpath)
        Me.Controls.Add(Me.savepath)
        Me.Controls.Add(Me.appderivation)
        Me.Controls.Add(Me.appname)
        Me.Controls.Add(Me.LabelX8)
        Me.Controls.Add(Me.LabelX7)
        Me.Controls.Add(Me.LabelX6)
        Me.Controls.Add(Me.LabelX5)
        Me.Controls.Add(Me.LabelX4)
        Me.Controls.Add(Me.LabelX3)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "saveasapp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Save as Application Wizard"
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents appname As System.Windows.Forms.TextBox
    Friend WithEvents appderivation As System.Windows.Forms.TextBox
    Friend WithEvents savepath As System.Windows.Forms.TextBox
    Friend WithEvents execpath As System.Windows.Forms.TextBox
    Friend WithEvents framing As System.Windows.Forms.TextBox
    Friend WithEvents se As System.Windows.Forms.TextBox
    Friend WithEvents url As System.Windows.Forms.TextBox
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents iconpath As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ProgressBar1 As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents Button3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Button1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents save As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Button2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents CheckBox1 As DevComponents.DotNetBar.Controls.CheckBoxX
End Class
End Namespace
