<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class audio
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(audio))
        Me.nme = New System.Windows.Forms.TextBox()
        Me.sound = New System.Windows.Forms.TextBox()
        Me.onoff = New System.Windows.Forms.TextBox()
        Me.xcord = New System.Windows.Forms.TextBox()
        Me.ycord = New System.Windows.Forms.TextBox()
        Me.zcord = New System.Windows.Forms.TextBox()
        Me.radius = New System.Windows.Forms.TextBox()
        Me.result = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.lblmsg = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.bdel = New System.Windows.Forms.Button()
        Me.Retr = New System.Windows.Forms.Button()
        Me.bedit = New System.Windows.Forms.Button()
        Me.lst = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        '
        'nme
        '
        Me.nme.Location = New System.Drawing.Point(16, 128)
        Me.nme.Name = "nme"
        Me.nme.Size = New System.Drawing.Size(56, 20)
        Me.nme.TabIndex = 0
        Me.nme.Text = "Name"
        '
        'sound
        '
        Me.sound.Location = New System.Drawing.Point(76, 128)
        Me.sound.Name = "sound"
        Me.sound.Size = New System.Drawing.Size(56, 20)
        Me.sound.TabIndex = 1
        Me.sound.Text = "Sound ID"
        '
        'onoff
        '
        Me.onoff.Location = New System.Drawing.Point(136, 128)
        Me.onoff.Name = "onoff"
        Me.onoff.Size = New System.Drawing.Size(56, 20)
        Me.onoff.TabIndex = 2
        Me.onoff.Text = "Switch"
        '
        'xcord
        '
        Me.xcord.Location = New System.Drawing.Point(196, 128)
        Me.xcord.Name = "xcord"
        Me.xcord.Size = New System.Drawing.Size(56, 20)
        Me.xcord.TabIndex = 3
        Me.xcord.Text = "X cord"
        '
        'ycord
        '
        Me.ycord.Location = New System.Drawing.Point(256, 128)
        Me.ycord.Name = "ycord"
        Me.ycord.Size = New System.Drawing.Size(56, 20)
        Me.ycord.TabIndex = 4
        Me.ycord.Text = "Y cord"
        '
        'zcord
        '
        Me.zcord.Location = New System.Drawing.Point(316, 128)
        Me.zcord.Name = "zcord"
        Me.zcord.Size = New System.Drawing.Size(56, 20)
        Me.zcord.TabIndex = 5
        Me.zcord.Text = "Z cord"
        '
        'radius
        '
        Me.radius.Location = New System.Drawing.Point(376, 128)
        Me.radius.Name = "radius"
        Me.radius.Size = New System.Drawing.Size(56, 20)
        Me.radius.TabIndex = 6
        Me.radius.Text = "Radius"
        '
        'result
        '
        Me.result.Location = New System.Drawing.Point(16, 211)
        Me.result.Name = "result"
        Me.result.ReadOnly = True
        Me.result.Size = New System.Drawing.Size(472, 20)
        Me.result.TabIndex = 7
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Location = New System.Drawing.Point(256, 240)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "&Make"
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Location = New System.Drawing.Point(413, 240)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "E&xit"
        '
        'lblmsg
        '
        Me.lblmsg.BackColor = System.Drawing.Color.Transparent
        Me.lblmsg.Location = New System.Drawing.Point(96, 240)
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
        Me.Button7.TabIndex = 9
        Me.Button7.Text = "Add Line"
        '
        'bdel
        '
        Me.bdel.Enabled = False
        Me.bdel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bdel.Location = New System.Drawing.Point(667, 213)
        Me.bdel.Name = "bdel"
        Me.bdel.Size = New System.Drawing.Size(72, 24)
        Me.bdel.TabIndex = 14
        Me.bdel.Text = "Delete"
        '
        'Retr
        '
        Me.Retr.Enabled = False
        Me.Retr.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Retr.Location = New System.Drawing.Point(511, 213)
        Me.Retr.Name = "Retr"
        Me.Retr.Size = New System.Drawing.Size(72, 24)
        Me.Retr.TabIndex = 12
        Me.Retr.Text = "Retrieve"
        '
        'bedit
        '
        Me.bedit.Enabled = False
        Me.bedit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bedit.Location = New System.Drawing.Point(589, 213)
        Me.bedit.Name = "bedit"
        Me.bedit.Size = New System.Drawing.Size(72, 24)
        Me.bedit.TabIndex = 13
        Me.bedit.Text = "Edit"
        '
        'lst
        '
        Me.lst.FormattingEnabled = True
        Me.lst.HorizontalScrollbar = True
        Me.lst.Location = New System.Drawing.Point(511, 8)
        Me.lst.Name = "lst"
        Me.lst.Size = New System.Drawing.Size(293, 199)
        Me.lst.TabIndex = 11
        '
        'audio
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
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.result)
        Me.Controls.Add(Me.radius)
        Me.Controls.Add(Me.zcord)
        Me.Controls.Add(Me.ycord)
        Me.Controls.Add(Me.xcord)
        Me.Controls.Add(Me.onoff)
        Me.Controls.Add(Me.sound)
        Me.Controls.Add(Me.nme)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "audio"
        Me.Text = "IPL Audio Placer"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents nme As System.Windows.Forms.TextBox
    Friend WithEvents sound As System.Windows.Forms.TextBox
    Friend WithEvents onoff As System.Windows.Forms.TextBox
    Friend WithEvents xcord As System.Windows.Forms.TextBox
    Friend WithEvents ycord As System.Windows.Forms.TextBox
    Friend WithEvents zcord As System.Windows.Forms.TextBox
    Friend WithEvents radius As System.Windows.Forms.TextBox
    Friend WithEvents result As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents lblmsg As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents bdel As System.Windows.Forms.Button
    Friend WithEvents Retr As System.Windows.Forms.Button
    Friend WithEvents bedit As System.Windows.Forms.Button
    Friend WithEvents lst As System.Windows.Forms.ListBox

End Class
