Partial Class weapon
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents zcord As System.Windows.Forms.TextBox
    Friend WithEvents ycord As System.Windows.Forms.TextBox
    Friend WithEvents xcord As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents result As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents id As System.Windows.Forms.ComboBox
    Friend WithEvents lblmsg As System.Windows.Forms.Label
    Friend WithEvents bdel As System.Windows.Forms.Button
    Friend WithEvents Retr As System.Windows.Forms.Button
    Friend WithEvents bedit As System.Windows.Forms.Button
    Friend WithEvents lst As System.Windows.Forms.ListBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(weapon))
        Me.id = New System.Windows.Forms.ComboBox()
        Me.zcord = New System.Windows.Forms.TextBox()
        Me.ycord = New System.Windows.Forms.TextBox()
        Me.xcord = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.result = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.lblmsg = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.bdel = New System.Windows.Forms.Button()
        Me.Retr = New System.Windows.Forms.Button()
        Me.bedit = New System.Windows.Forms.Button()
        Me.lst = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        '
        'id
        '
        Me.id.Items.AddRange(New Object() {"AK47  ", "Automatic Shotgun  ", "Bat  ", "Camera  ", "Cane  ", "Cellphone  ", "Chainsaw  ", "Country Rifle  ", "Deagle  ", "Detonator  ", "Fire Extinguisher  ", "Flamethrower  ", "Flowers  ", "Grenades  ", "Heat seeking rocket launcher  ", "Infrared  ", "Jetpack  ", "Katana  ", "M4  ", "Micro SMG  ", "Minigun  ", "Molotov  ", "MP5  ", "Necklace Box  ", "Nightvision  ", "Parachute  ", "Pistol  ", "Poolcue  ", "Purple Dildo  ", "Ringbox  ", "Rocket Launcher  ", "Satchels  ", "Shotgun  ", "Shovel  ", "Silenced  ", "Sniper Rifle  ", "SPAS  ", "Spray can  ", "Teargas  ", "Tec 9  ", "Vibrator  ", "White Dildo  ", "White Vibrator  "})
        Me.id.Location = New System.Drawing.Point(32, 128)
        Me.id.Name = "id"
        Me.id.Size = New System.Drawing.Size(104, 21)
        Me.id.Sorted = True
        Me.id.TabIndex = 0
        Me.id.Text = "Select Weapon"
        '
        'zcord
        '
        Me.zcord.Location = New System.Drawing.Point(320, 128)
        Me.zcord.Name = "zcord"
        Me.zcord.Size = New System.Drawing.Size(80, 20)
        Me.zcord.TabIndex = 3
        Me.zcord.Text = "Z Cord."
        '
        'ycord
        '
        Me.ycord.Location = New System.Drawing.Point(232, 128)
        Me.ycord.Name = "ycord"
        Me.ycord.Size = New System.Drawing.Size(80, 20)
        Me.ycord.TabIndex = 2
        Me.ycord.Text = "Y Cord."
        '
        'xcord
        '
        Me.xcord.Location = New System.Drawing.Point(144, 128)
        Me.xcord.Name = "xcord"
        Me.xcord.Size = New System.Drawing.Size(80, 20)
        Me.xcord.TabIndex = 1
        Me.xcord.Text = "X Cord."
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Location = New System.Drawing.Point(248, 240)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 24)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Make"
        '
        'result
        '
        Me.result.Location = New System.Drawing.Point(16, 211)
        Me.result.Name = "result"
        Me.result.ReadOnly = True
        Me.result.Size = New System.Drawing.Size(472, 20)
        Me.result.TabIndex = 4
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Location = New System.Drawing.Point(413, 240)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "E&xit"
        '
        'lblmsg
        '
        Me.lblmsg.BackColor = System.Drawing.Color.Transparent
        Me.lblmsg.Location = New System.Drawing.Point(88, 240)
        Me.lblmsg.Name = "lblmsg"
        Me.lblmsg.Size = New System.Drawing.Size(136, 24)
        Me.lblmsg.TabIndex = 45
        Me.lblmsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button7
        '
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button7.Location = New System.Drawing.Point(336, 240)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(72, 24)
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "Add Line"
        '
        'bdel
        '
        Me.bdel.Enabled = False
        Me.bdel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bdel.Location = New System.Drawing.Point(668, 213)
        Me.bdel.Name = "bdel"
        Me.bdel.Size = New System.Drawing.Size(72, 24)
        Me.bdel.TabIndex = 11
        Me.bdel.Text = "Delete"
        '
        'Retr
        '
        Me.Retr.Enabled = False
        Me.Retr.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Retr.Location = New System.Drawing.Point(512, 213)
        Me.Retr.Name = "Retr"
        Me.Retr.Size = New System.Drawing.Size(72, 24)
        Me.Retr.TabIndex = 9
        Me.Retr.Text = "Retrieve"
        '
        'bedit
        '
        Me.bedit.Enabled = False
        Me.bedit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bedit.Location = New System.Drawing.Point(590, 213)
        Me.bedit.Name = "bedit"
        Me.bedit.Size = New System.Drawing.Size(72, 24)
        Me.bedit.TabIndex = 10
        Me.bedit.Text = "Edit"
        '
        'lst
        '
        Me.lst.FormattingEnabled = True
        Me.lst.HorizontalScrollbar = True
        Me.lst.Location = New System.Drawing.Point(511, 8)
        Me.lst.Name = "lst"
        Me.lst.Size = New System.Drawing.Size(293, 199)
        Me.lst.TabIndex = 8
        '
        'weapon
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(806, 272)
        Me.Controls.Add(Me.bdel)
        Me.Controls.Add(Me.Retr)
        Me.Controls.Add(Me.bedit)
        Me.Controls.Add(Me.lst)
        Me.Controls.Add(Me.lblmsg)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.result)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.zcord)
        Me.Controls.Add(Me.ycord)
        Me.Controls.Add(Me.xcord)
        Me.Controls.Add(Me.id)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "weapon"
        Me.Text = "IPL Weapons Placer"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
