Namespace DALVILIN
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class settings
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(settings))
        Me.Settingsui1 = New DALVILIN.settingsui()
        Me.SuspendLayout()
        '
        'Settingsui1
        '
        Me.Settingsui1.BackColor = System.Drawing.Color.White
        Me.Settingsui1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Settingsui1.Location = New System.Drawing.Point(0, 0)
        Me.Settingsui1.Name = "Settingsui1"
        Me.Settingsui1.Size = New System.Drawing.Size(1011, 653)
        Me.Settingsui1.TabIndex = 0
        '
        'settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1011, 653)
        Me.Controls.Add(Me.Settingsui1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1027, 620)
        Me.Name = "settings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Settings"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Settingsui1 As DALVILIN.settingsui
End Class
End Namespace
