<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Dim ExitButton As System.Windows.Forms.Button
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.TargetPanel = New System.Windows.Forms.Panel
        Me.SearchOnlineButton = New System.Windows.Forms.Button
        Me.ViewDetailsButton = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.HelpAbout = New System.Windows.Forms.Button
        ExitButton = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ExitButton
        '
        ExitButton.Font = New System.Drawing.Font("Bauhaus 93", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ExitButton.ForeColor = System.Drawing.Color.Black
        ExitButton.Location = New System.Drawing.Point(352, 21)
        ExitButton.Name = "ExitButton"
        ExitButton.Size = New System.Drawing.Size(60, 65)
        ExitButton.TabIndex = 2
        ExitButton.Text = "Exit"
        ExitButton.UseVisualStyleBackColor = True
        AddHandler ExitButton.Click, AddressOf Me.ExitButton_Click
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.BalloonTipText = Nothing
        Me.NotifyIcon1.BalloonTipTitle = Nothing
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "Work with My DVD Album"
        Me.NotifyIcon1.Visible = True
        '
        'TargetPanel
        '
        Me.TargetPanel.BackColor = System.Drawing.Color.Transparent
        Me.TargetPanel.Location = New System.Drawing.Point(0, 103)
        Me.TargetPanel.Name = "TargetPanel"
        Me.TargetPanel.Size = New System.Drawing.Size(920, 494)
        Me.TargetPanel.TabIndex = 2
        '
        'SearchOnlineButton
        '
        Me.SearchOnlineButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchOnlineButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SearchOnlineButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SearchOnlineButton.FlatAppearance.BorderSize = 0
        Me.SearchOnlineButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.SearchOnlineButton.Font = New System.Drawing.Font("Bauhaus 93", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchOnlineButton.ForeColor = System.Drawing.Color.Black
        Me.SearchOnlineButton.Location = New System.Drawing.Point(147, 21)
        Me.SearchOnlineButton.Name = "SearchOnlineButton"
        Me.SearchOnlineButton.Size = New System.Drawing.Size(125, 65)
        Me.SearchOnlineButton.TabIndex = 1
        Me.SearchOnlineButton.Text = "Search Online"
        Me.SearchOnlineButton.UseVisualStyleBackColor = False
        '
        'ViewDetailsButton
        '
        Me.ViewDetailsButton.BackColor = System.Drawing.Color.Transparent
        Me.ViewDetailsButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ViewDetailsButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ViewDetailsButton.FlatAppearance.BorderSize = 0
        Me.ViewDetailsButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ViewDetailsButton.Font = New System.Drawing.Font("Bauhaus 93", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewDetailsButton.ForeColor = System.Drawing.Color.Black
        Me.ViewDetailsButton.Location = New System.Drawing.Point(6, 21)
        Me.ViewDetailsButton.Name = "ViewDetailsButton"
        Me.ViewDetailsButton.Size = New System.Drawing.Size(125, 65)
        Me.ViewDetailsButton.TabIndex = 0
        Me.ViewDetailsButton.Text = "View My DVDs"
        Me.ViewDetailsButton.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Bauhaus 93", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(9, 6)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(468, 73)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "My DVD Album"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.Location = New System.Drawing.Point(17, 79)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(347, 25)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Amazon-enabled DVD Movie Collection"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.HelpAbout)
        Me.GroupBox1.Controls.Add(ExitButton)
        Me.GroupBox1.Controls.Add(Me.SearchOnlineButton)
        Me.GroupBox1.Controls.Add(Me.ViewDetailsButton)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox1.Location = New System.Drawing.Point(480, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(420, 92)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Control Panel"
        '
        'HelpAbout
        '
        Me.HelpAbout.Font = New System.Drawing.Font("Bauhaus 93", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpAbout.ForeColor = System.Drawing.Color.Black
        Me.HelpAbout.Location = New System.Drawing.Point(280, 21)
        Me.HelpAbout.Name = "HelpAbout"
        Me.HelpAbout.Size = New System.Drawing.Size(60, 65)
        Me.HelpAbout.TabIndex = 3
        Me.HelpAbout.Text = "Help- About"
        Me.HelpAbout.UseVisualStyleBackColor = True
        '
        'MainForm
        '
        Me.BackColor = System.Drawing.Color.LightGray
        Me.BackgroundImage = Global.My_DVD_Album.My.Resources.Resources.FILMNEGS
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(914, 618)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TargetPanel)
        Me.Controls.Add(Me.GroupBox1)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "My DVD Album - Amazon-enabled DVD Movie Collection"
        Me.TransparencyKey = System.Drawing.Color.Fuchsia
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents TargetPanel As System.Windows.Forms.Panel
    Friend WithEvents SearchOnlineButton As System.Windows.Forms.Button
    Friend WithEvents ViewDetailsButton As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents HelpAbout As System.Windows.Forms.Button

End Class
