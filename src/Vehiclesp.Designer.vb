<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Vehiclesp
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Vehiclesp))
        Me.id = New System.Windows.Forms.ComboBox()
        Me.xcord = New System.Windows.Forms.TextBox()
        Me.ycord = New System.Windows.Forms.TextBox()
        Me.zcord = New System.Windows.Forms.TextBox()
        Me.roat = New System.Windows.Forms.ComboBox()
        Me.roatxt = New System.Windows.Forms.TextBox()
        Me.prim = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.secon = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.alarm = New System.Windows.Forms.TextBox()
        Me.door = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.result = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.lblmsg = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.bdel = New System.Windows.Forms.Button()
        Me.Retr = New System.Windows.Forms.Button()
        Me.bedit = New System.Windows.Forms.Button()
        Me.lst = New System.Windows.Forms.ListBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'id
        '
        Me.id.Items.AddRange(New Object() {"Admiral", "Alpha", "Ambulance", "Andromada", "AT-400", "Baggage", "Bandito", "Banshee", "Barracks", "Beagle", "Benson", "Berkley's RC Van", "BF-400", "BF Injection", "Bike", "Blade", "Blista Compact", "Bloodring Banger", "BMX", "Bobcat", "Boxville", "Boxburg", "Bravura", "Broadway", "Buccaneer", "Buffalo", "Bullet", "Burrito", "Bus", "Cabbie", "Caddy", "Cadrona", "Camper", "Cargobob", "Cement Truck", "Cheetah", "Clover", "Club", "Coach", "Coastguard", "Combine", "Comet", "Cropdust", "DFT-30", "Dinghy", "Dodo", "Dozer", "Dumper", "Dune", "Elegant", "Elegy", "Emperor", "Enforcer", "Esperanto", "Euros", "Faggio", "Farm Trailer", "FBI Rancher", "FBI Truck", "FCR-900", "Feltzer", "Firetruck", "Firetruck LA", "Flash", "Flatbed", "Forklift", "Fortune", "Freeway", "Glendale", "Glendale Shit", "Greenwood", "Hermes", "Hotdog", "Hotknife", "Hotring Racer A", "Hotring Racer B", "Hotring", "HPV1000", "Huntley", "Hunter", "Hustler", "Hydra", "Infernus", "Intruder", "Jester", "Jetmax", "Journey", "Kart", "Landstalker", "Launch", "Leviathan", "Linerunner", "Majestic", "Manana", "Marquis", "Maverick", "Merit", "Mesa", "Monster", "Monster A", "Monster B", "Moonbeam", "Mountain Bike", "Mower", "Mr Whoopee", "Mule", "Nebula", "Nevada", "News Chopper", "Newsvan", "NRG-500", "Oceanic", "Packer", "Patriot", "PCJ-600", "Perennial", "Phoenix", "Picador", "Pizzaboy", "Police LS", "Police SF", "Police LV", "Police Maverick", "Police Ranger", "Pony", "Predator", "Premier", "Previon", "Primo", "Quad", "Raindance", "Rancher", "Rancher Lure", "RC Cam", "Reefer", "Regina", "Remington", "Rhino", "Roadtrain", "Romero", "Rumpo", "Rustler", "S.W.A.T.", "Sabre", "Sadler", "Sadler Shit", "Sanchez", "Sandking", "Savanna", "Seasparrow", "Securicar", "Sentinel", "Shamal", "Skimmer", "Slamvan", "Baggage Trailer A", "Baggage Trailer B", "Solair", "Sparrow", "Speeder", "Squalo", "Stafford", "Tug Stairs", "Stallion", "Stratum", "Stretch", "Stunt", "Sultan", "Sunrise", "Super GT", "Sweeper", "Tahoma", "Tampa", "Tanker", "Taxi", "Tornado", "Tow Truck", "Tractor", "Trashmaster", "Article Trailer 2", "Article Trailer", "Petrol Trailer", "Article Trailer 3", "Tropic", "Tug", "Turismo", "Uranus", "Utility Trailer", "Utility", "Vincent", "Virgo", "Voodoo", "Vortex", "Walton", "Washington", "Wayfarer", "Willard", "Windsor", "Yankee", "Yosemite", "ZR-350"})
        Me.id.Location = New System.Drawing.Point(16, 104)
        Me.id.Name = "id"
        Me.id.Size = New System.Drawing.Size(120, 21)
        Me.id.TabIndex = 0
        Me.id.Text = "Select Vehicle"
        '
        'xcord
        '
        Me.xcord.Location = New System.Drawing.Point(144, 104)
        Me.xcord.Name = "xcord"
        Me.xcord.Size = New System.Drawing.Size(72, 20)
        Me.xcord.TabIndex = 1
        Me.xcord.Text = "X Cord."
        '
        'ycord
        '
        Me.ycord.Location = New System.Drawing.Point(224, 104)
        Me.ycord.Name = "ycord"
        Me.ycord.Size = New System.Drawing.Size(72, 20)
        Me.ycord.TabIndex = 2
        Me.ycord.Text = "Y Cord."
        '
        'zcord
        '
        Me.zcord.Location = New System.Drawing.Point(304, 104)
        Me.zcord.Name = "zcord"
        Me.zcord.Size = New System.Drawing.Size(72, 20)
        Me.zcord.TabIndex = 3
        Me.zcord.Text = "Z Cord."
        '
        'roat
        '
        Me.roat.Items.AddRange(New Object() {"0", "90", "180", "270", "Other"})
        Me.roat.Location = New System.Drawing.Point(16, 136)
        Me.roat.Name = "roat"
        Me.roat.Size = New System.Drawing.Size(72, 21)
        Me.roat.TabIndex = 4
        Me.roat.Text = "Rotation"
        '
        'roatxt
        '
        Me.roatxt.Visible = False
        Me.roatxt.Location = New System.Drawing.Point(96, 136)
        Me.roatxt.Name = "roatxt"
        Me.roatxt.Size = New System.Drawing.Size(48, 20)
        Me.roatxt.TabIndex = 5
        '
        'prim
        '
        Me.prim.Location = New System.Drawing.Point(152, 136)
        Me.prim.Name = "prim"
        Me.prim.Size = New System.Drawing.Size(48, 20)
        Me.prim.TabIndex = 6
        Me.prim.Text = "Primary"
        '
        'Button3
        '
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.Location = New System.Drawing.Point(200, 136)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(28, 20)
        Me.Button3.TabIndex = 7
        Me.Button3.Text = "..."
        '
        'secon
        '
        Me.secon.Location = New System.Drawing.Point(232, 136)
        Me.secon.Name = "secon"
        Me.secon.Size = New System.Drawing.Size(48, 20)
        Me.secon.TabIndex = 8
        Me.secon.Text = "Secondary"
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.Location = New System.Drawing.Point(280, 136)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(28, 20)
        Me.Button4.TabIndex = 9
        Me.Button4.Text = "..."
        '
        'alarm
        '
        Me.alarm.Location = New System.Drawing.Point(312, 136)
        Me.alarm.Name = "alarm"
        Me.alarm.Size = New System.Drawing.Size(56, 20)
        Me.alarm.TabIndex = 10
        Me.alarm.Text = "Alarm"
        '
        'door
        '
        Me.door.Location = New System.Drawing.Point(368, 136)
        Me.door.Name = "door"
        Me.door.Size = New System.Drawing.Size(56, 20)
        Me.door.TabIndex = 11
        Me.door.Text = "Door Lock"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Location = New System.Drawing.Point(432, 104)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox1.TabIndex = 20
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Location = New System.Drawing.Point(432, 104)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox2.TabIndex = 21
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Location = New System.Drawing.Point(432, 104)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox3.TabIndex = 22
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Location = New System.Drawing.Point(432, 104)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox4.TabIndex = 23
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Visible = False
        '
        'result
        '
        Me.result.ReadOnly = True
        Me.result.Location = New System.Drawing.Point(16, 211)
        Me.result.Name = "result"
        Me.result.Size = New System.Drawing.Size(472, 20)
        Me.result.TabIndex = 12
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Location = New System.Drawing.Point(248, 240)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 24)
        Me.Button1.TabIndex = 13
        Me.Button1.Text = "Make"
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Location = New System.Drawing.Point(413, 240)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 15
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
        Me.Button7.TabIndex = 14
        Me.Button7.Text = "Add Line"
        '
        'bdel
        '
        Me.bdel.Enabled = False
        Me.bdel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bdel.Location = New System.Drawing.Point(668, 213)
        Me.bdel.Name = "bdel"
        Me.bdel.Size = New System.Drawing.Size(72, 24)
        Me.bdel.TabIndex = 19
        Me.bdel.Text = "Delete"
        '
        'Retr
        '
        Me.Retr.Enabled = False
        Me.Retr.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Retr.Location = New System.Drawing.Point(512, 213)
        Me.Retr.Name = "Retr"
        Me.Retr.Size = New System.Drawing.Size(72, 24)
        Me.Retr.TabIndex = 17
        Me.Retr.Text = "Retrieve"
        '
        'bedit
        '
        Me.bedit.Enabled = False
        Me.bedit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bedit.Location = New System.Drawing.Point(590, 213)
        Me.bedit.Name = "bedit"
        Me.bedit.Size = New System.Drawing.Size(72, 24)
        Me.bedit.TabIndex = 18
        Me.bedit.Text = "Edit"
        '
        'lst
        '
        Me.lst.FormattingEnabled = True
        Me.lst.HorizontalScrollbar = True
        Me.lst.Location = New System.Drawing.Point(511, 8)
        Me.lst.Name = "lst"
        Me.lst.Size = New System.Drawing.Size(293, 199)
        Me.lst.TabIndex = 16
        '
        'Vehiclesp
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(806, 272)
        Me.Controls.Add(Me.lst)
        Me.Controls.Add(Me.bedit)
        Me.Controls.Add(Me.Retr)
        Me.Controls.Add(Me.bdel)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.lblmsg)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.result)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.door)
        Me.Controls.Add(Me.alarm)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.secon)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.prim)
        Me.Controls.Add(Me.roatxt)
        Me.Controls.Add(Me.roat)
        Me.Controls.Add(Me.zcord)
        Me.Controls.Add(Me.ycord)
        Me.Controls.Add(Me.xcord)
        Me.Controls.Add(Me.id)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Vehiclesp"
        Me.Text = "IPL Vehicles Placer"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents id As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents lblmsg As System.Windows.Forms.Label
    Friend WithEvents Retr As System.Windows.Forms.Button
    Friend WithEvents bedit As System.Windows.Forms.Button

End Class
