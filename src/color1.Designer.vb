<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class color1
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
        Me.components = New System.ComponentModel.Container()
        Me.Button0 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.Button55 = New System.Windows.Forms.Button()
        Me.Button56 = New System.Windows.Forms.Button()
        Me.Button57 = New System.Windows.Forms.Button()
        Me.Button58 = New System.Windows.Forms.Button()
        Me.Button59 = New System.Windows.Forms.Button()
        Me.Button60 = New System.Windows.Forms.Button()
        Me.Button61 = New System.Windows.Forms.Button()
        Me.Button62 = New System.Windows.Forms.Button()
        Me.Button63 = New System.Windows.Forms.Button()
        Me.Button64 = New System.Windows.Forms.Button()
        Me.Button65 = New System.Windows.Forms.Button()
        Me.Button66 = New System.Windows.Forms.Button()
        Me.Button67 = New System.Windows.Forms.Button()
        Me.Button68 = New System.Windows.Forms.Button()
        Me.Button69 = New System.Windows.Forms.Button()
        Me.Button70 = New System.Windows.Forms.Button()
        Me.Button71 = New System.Windows.Forms.Button()
        Me.Button72 = New System.Windows.Forms.Button()
        Me.Button73 = New System.Windows.Forms.Button()
        Me.Button74 = New System.Windows.Forms.Button()
        Me.Button75 = New System.Windows.Forms.Button()
        Me.Button76 = New System.Windows.Forms.Button()
        Me.Button77 = New System.Windows.Forms.Button()
        Me.Button78 = New System.Windows.Forms.Button()
        Me.Button79 = New System.Windows.Forms.Button()
        Me.Button80 = New System.Windows.Forms.Button()
        Me.Button81 = New System.Windows.Forms.Button()
        Me.Button82 = New System.Windows.Forms.Button()
        Me.Button83 = New System.Windows.Forms.Button()
        Me.Button84 = New System.Windows.Forms.Button()
        Me.Button85 = New System.Windows.Forms.Button()
        Me.Button86 = New System.Windows.Forms.Button()
        Me.Button87 = New System.Windows.Forms.Button()
        Me.Button88 = New System.Windows.Forms.Button()
        Me.Button89 = New System.Windows.Forms.Button()
        Me.Button90 = New System.Windows.Forms.Button()
        Me.Button91 = New System.Windows.Forms.Button()
        Me.Button92 = New System.Windows.Forms.Button()
        Me.Button93 = New System.Windows.Forms.Button()
        Me.Button94 = New System.Windows.Forms.Button()
        Me.Button95 = New System.Windows.Forms.Button()
        Me.Button96 = New System.Windows.Forms.Button()
        Me.Button97 = New System.Windows.Forms.Button()
        Me.Button98 = New System.Windows.Forms.Button()
        Me.Button99 = New System.Windows.Forms.Button()
        Me.Button100 = New System.Windows.Forms.Button()
        Me.Button101 = New System.Windows.Forms.Button()
        Me.Button102 = New System.Windows.Forms.Button()
        Me.Button103 = New System.Windows.Forms.Button()
        Me.Button104 = New System.Windows.Forms.Button()
        Me.Button105 = New System.Windows.Forms.Button()
        Me.Button106 = New System.Windows.Forms.Button()
        Me.Button107 = New System.Windows.Forms.Button()
        Me.Button108 = New System.Windows.Forms.Button()
        Me.Button109 = New System.Windows.Forms.Button()
        Me.Button110 = New System.Windows.Forms.Button()
        Me.Button111 = New System.Windows.Forms.Button()
        Me.Button112 = New System.Windows.Forms.Button()
        Me.Button113 = New System.Windows.Forms.Button()
        Me.Button114 = New System.Windows.Forms.Button()
        Me.Button115 = New System.Windows.Forms.Button()
        Me.Button116 = New System.Windows.Forms.Button()
        Me.Button117 = New System.Windows.Forms.Button()
        Me.Button118 = New System.Windows.Forms.Button()
        Me.Button119 = New System.Windows.Forms.Button()
        Me.Button120 = New System.Windows.Forms.Button()
        Me.Button121 = New System.Windows.Forms.Button()
        Me.Button122 = New System.Windows.Forms.Button()
        Me.Button123 = New System.Windows.Forms.Button()
        Me.Button124 = New System.Windows.Forms.Button()
        Me.Button125 = New System.Windows.Forms.Button()
        Me.Button126 = New System.Windows.Forms.Button()
        Me.red = New System.Windows.Forms.Button()
        Me.blue = New System.Windows.Forms.Button()
        Me.yellow = New System.Windows.Forms.Button()
        Me.pink = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Button0
        '
        Me.Button0.Location = New System.Drawing.Point(8, 8)
        Me.Button0.Name = "Button0"
        Me.Button0.Size = New System.Drawing.Size(30, 24)
        Me.Button0.TabIndex = 0
        Me.Button0.Text = "0"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(40, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(30, 24)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "1"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(72, 8)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(30, 24)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "2"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(104, 8)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(30, 24)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "3"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(136, 8)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(30, 24)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "4"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(168, 8)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(30, 24)
        Me.Button5.TabIndex = 5
        Me.Button5.Text = "5"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(200, 8)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(30, 24)
        Me.Button6.TabIndex = 6
        Me.Button6.Text = "6"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(232, 8)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(30, 24)
        Me.Button7.TabIndex = 7
        Me.Button7.Text = "7"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(264, 8)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(30, 24)
        Me.Button8.TabIndex = 8
        Me.Button8.Text = "8"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(296, 8)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(30, 24)
        Me.Button9.TabIndex = 9
        Me.Button9.Text = "9"
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(328, 8)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(30, 24)
        Me.Button10.TabIndex = 10
        Me.Button10.Text = "10"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(360, 8)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(30, 24)
        Me.Button11.TabIndex = 11
        Me.Button11.Text = "11"
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(392, 8)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(30, 24)
        Me.Button12.TabIndex = 12
        Me.Button12.Text = "12"
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(424, 8)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(30, 24)
        Me.Button13.TabIndex = 13
        Me.Button13.Text = "13"
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(456, 8)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(30, 24)
        Me.Button14.TabIndex = 14
        Me.Button14.Text = "14"
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(488, 8)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(30, 24)
        Me.Button15.TabIndex = 15
        Me.Button15.Text = "15"
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(8, 34)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(30, 24)
        Me.Button16.TabIndex = 16
        Me.Button16.Text = "16"
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(40, 34)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(30, 24)
        Me.Button17.TabIndex = 17
        Me.Button17.Text = "17"
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(72, 34)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(30, 24)
        Me.Button18.TabIndex = 18
        Me.Button18.Text = "18"
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(104, 34)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(30, 24)
        Me.Button19.TabIndex = 19
        Me.Button19.Text = "19"
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(136, 34)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(30, 24)
        Me.Button20.TabIndex = 20
        Me.Button20.Text = "20"
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(168, 34)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(30, 24)
        Me.Button21.TabIndex = 21
        Me.Button21.Text = "21"
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(200, 34)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(30, 24)
        Me.Button22.TabIndex = 22
        Me.Button22.Text = "22"
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(232, 34)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(30, 24)
        Me.Button23.TabIndex = 23
        Me.Button23.Text = "23"
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(264, 34)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(30, 24)
        Me.Button24.TabIndex = 24
        Me.Button24.Text = "24"
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(296, 34)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(30, 24)
        Me.Button25.TabIndex = 25
        Me.Button25.Text = "25"
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(328, 34)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(30, 24)
        Me.Button26.TabIndex = 26
        Me.Button26.Text = "26"
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(360, 34)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(30, 24)
        Me.Button27.TabIndex = 27
        Me.Button27.Text = "27"
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(392, 34)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(30, 24)
        Me.Button28.TabIndex = 28
        Me.Button28.Text = "28"
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(424, 34)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(30, 24)
        Me.Button29.TabIndex = 29
        Me.Button29.Text = "29"
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(456, 34)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(30, 24)
        Me.Button30.TabIndex = 30
        Me.Button30.Text = "30"
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(488, 34)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(30, 24)
        Me.Button31.TabIndex = 31
        Me.Button31.Text = "31"
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(8, 60)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(30, 24)
        Me.Button32.TabIndex = 32
        Me.Button32.Text = "32"
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(40, 60)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(30, 24)
        Me.Button33.TabIndex = 33
        Me.Button33.Text = "33"
        '
        'Button34
        '
        Me.Button34.Location = New System.Drawing.Point(72, 60)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(30, 24)
        Me.Button34.TabIndex = 34
        Me.Button34.Text = "34"
        '
        'Button35
        '
        Me.Button35.Location = New System.Drawing.Point(104, 60)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(30, 24)
        Me.Button35.TabIndex = 35
        Me.Button35.Text = "35"
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(136, 60)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(30, 24)
        Me.Button36.TabIndex = 36
        Me.Button36.Text = "36"
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(168, 60)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(30, 24)
        Me.Button37.TabIndex = 37
        Me.Button37.Text = "37"
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(200, 60)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(30, 24)
        Me.Button38.TabIndex = 38
        Me.Button38.Text = "38"
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(232, 60)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(30, 24)
        Me.Button39.TabIndex = 39
        Me.Button39.Text = "39"
        '
        'Button40
        '
        Me.Button40.Location = New System.Drawing.Point(264, 60)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(30, 24)
        Me.Button40.TabIndex = 40
        Me.Button40.Text = "40"
        '
        'Button41
        '
        Me.Button41.Location = New System.Drawing.Point(296, 60)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(30, 24)
        Me.Button41.TabIndex = 41
        Me.Button41.Text = "41"
        '
        'Button42
        '
        Me.Button42.Location = New System.Drawing.Point(328, 60)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(30, 24)
        Me.Button42.TabIndex = 42
        Me.Button42.Text = "42"
        '
        'Button43
        '
        Me.Button43.Location = New System.Drawing.Point(360, 60)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(30, 24)
        Me.Button43.TabIndex = 43
        Me.Button43.Text = "43"
        '
        'Button44
        '
        Me.Button44.Location = New System.Drawing.Point(392, 60)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(30, 24)
        Me.Button44.TabIndex = 44
        Me.Button44.Text = "44"
        '
        'Button45
        '
        Me.Button45.Location = New System.Drawing.Point(424, 60)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(30, 24)
        Me.Button45.TabIndex = 45
        Me.Button45.Text = "45"
        '
        'Button46
        '
        Me.Button46.Location = New System.Drawing.Point(456, 60)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(30, 24)
        Me.Button46.TabIndex = 46
        Me.Button46.Text = "46"
        '
        'Button47
        '
        Me.Button47.Location = New System.Drawing.Point(488, 60)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(30, 24)
        Me.Button47.TabIndex = 47
        Me.Button47.Text = "47"
        '
        'Button48
        '
        Me.Button48.Location = New System.Drawing.Point(8, 86)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(30, 24)
        Me.Button48.TabIndex = 48
        Me.Button48.Text = "48"
        '
        'Button49
        '
        Me.Button49.Location = New System.Drawing.Point(40, 86)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(30, 24)
        Me.Button49.TabIndex = 49
        Me.Button49.Text = "49"
        '
        'Button50
        '
        Me.Button50.Location = New System.Drawing.Point(72, 86)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(30, 24)
        Me.Button50.TabIndex = 50
        Me.Button50.Text = "50"
        '
        'Button51
        '
        Me.Button51.Location = New System.Drawing.Point(104, 86)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(30, 24)
        Me.Button51.TabIndex = 51
        Me.Button51.Text = "51"
        '
        'Button52
        '
        Me.Button52.Location = New System.Drawing.Point(136, 86)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(30, 24)
        Me.Button52.TabIndex = 52
        Me.Button52.Text = "52"
        '
        'Button53
        '
        Me.Button53.Location = New System.Drawing.Point(168, 86)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(30, 24)
        Me.Button53.TabIndex = 53
        Me.Button53.Text = "53"
        '
        'Button54
        '
        Me.Button54.Location = New System.Drawing.Point(200, 86)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(30, 24)
        Me.Button54.TabIndex = 54
        Me.Button54.Text = "54"
        '
        'Button55
        '
        Me.Button55.Location = New System.Drawing.Point(232, 86)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(30, 24)
        Me.Button55.TabIndex = 55
        Me.Button55.Text = "55"
        '
        'Button56
        '
        Me.Button56.Location = New System.Drawing.Point(264, 86)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(30, 24)
        Me.Button56.TabIndex = 56
        Me.Button56.Text = "56"
        '
        'Button57
        '
        Me.Button57.Location = New System.Drawing.Point(296, 86)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(30, 24)
        Me.Button57.TabIndex = 57
        Me.Button57.Text = "57"
        '
        'Button58
        '
        Me.Button58.Location = New System.Drawing.Point(328, 86)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(30, 24)
        Me.Button58.TabIndex = 58
        Me.Button58.Text = "58"
        '
        'Button59
        '
        Me.Button59.Location = New System.Drawing.Point(360, 86)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(30, 24)
        Me.Button59.TabIndex = 59
        Me.Button59.Text = "59"
        '
        'Button60
        '
        Me.Button60.Location = New System.Drawing.Point(392, 86)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(30, 24)
        Me.Button60.TabIndex = 60
        Me.Button60.Text = "60"
        '
        'Button61
        '
        Me.Button61.Location = New System.Drawing.Point(424, 86)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(30, 24)
        Me.Button61.TabIndex = 61
        Me.Button61.Text = "61"
        '
        'Button62
        '
        Me.Button62.Location = New System.Drawing.Point(456, 86)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(30, 24)
        Me.Button62.TabIndex = 62
        Me.Button62.Text = "62"
        '
        'Button63
        '
        Me.Button63.Location = New System.Drawing.Point(488, 86)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(30, 24)
        Me.Button63.TabIndex = 63
        Me.Button63.Text = "63"
        '
        'Button64
        '
        Me.Button64.Location = New System.Drawing.Point(8, 112)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(30, 24)
        Me.Button64.TabIndex = 64
        Me.Button64.Text = "64"
        '
        'Button65
        '
        Me.Button65.Location = New System.Drawing.Point(40, 112)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(30, 24)
        Me.Button65.TabIndex = 65
        Me.Button65.Text = "65"
        '
        'Button66
        '
        Me.Button66.Location = New System.Drawing.Point(72, 112)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(30, 24)
        Me.Button66.TabIndex = 66
        Me.Button66.Text = "66"
        '
        'Button67
        '
        Me.Button67.Location = New System.Drawing.Point(104, 112)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(30, 24)
        Me.Button67.TabIndex = 67
        Me.Button67.Text = "67"
        '
        'Button68
        '
        Me.Button68.Location = New System.Drawing.Point(136, 112)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(30, 24)
        Me.Button68.TabIndex = 68
        Me.Button68.Text = "68"
        '
        'Button69
        '
        Me.Button69.Location = New System.Drawing.Point(168, 112)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(30, 24)
        Me.Button69.TabIndex = 69
        Me.Button69.Text = "69"
        '
        'Button70
        '
        Me.Button70.Location = New System.Drawing.Point(200, 112)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(30, 24)
        Me.Button70.TabIndex = 70
        Me.Button70.Text = "70"
        '
        'Button71
        '
        Me.Button71.Location = New System.Drawing.Point(232, 112)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(30, 24)
        Me.Button71.TabIndex = 71
        Me.Button71.Text = "71"
        '
        'Button72
        '
        Me.Button72.Location = New System.Drawing.Point(264, 112)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(30, 24)
        Me.Button72.TabIndex = 72
        Me.Button72.Text = "72"
        '
        'Button73
        '
        Me.Button73.Location = New System.Drawing.Point(296, 112)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(30, 24)
        Me.Button73.TabIndex = 73
        Me.Button73.Text = "73"
        '
        'Button74
        '
        Me.Button74.Location = New System.Drawing.Point(328, 112)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(30, 24)
        Me.Button74.TabIndex = 74
        Me.Button74.Text = "74"
        '
        'Button75
        '
        Me.Button75.Location = New System.Drawing.Point(360, 112)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(30, 24)
        Me.Button75.TabIndex = 75
        Me.Button75.Text = "75"
        '
        'Button76
        '
        Me.Button76.Location = New System.Drawing.Point(392, 112)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(30, 24)
        Me.Button76.TabIndex = 76
        Me.Button76.Text = "76"
        '
        'Button77
        '
        Me.Button77.Location = New System.Drawing.Point(424, 112)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(30, 24)
        Me.Button77.TabIndex = 77
        Me.Button77.Text = "77"
        '
        'Button78
        '
        Me.Button78.Location = New System.Drawing.Point(456, 112)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(30, 24)
        Me.Button78.TabIndex = 78
        Me.Button78.Text = "78"
        '
        'Button79
        '
        Me.Button79.Location = New System.Drawing.Point(488, 112)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(30, 24)
        Me.Button79.TabIndex = 79
        Me.Button79.Text = "79"
        '
        'Button80
        '
        Me.Button80.Location = New System.Drawing.Point(8, 138)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(30, 24)
        Me.Button80.TabIndex = 80
        Me.Button80.Text = "80"
        '
        'Button81
        '
        Me.Button81.Location = New System.Drawing.Point(40, 138)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(30, 24)
        Me.Button81.TabIndex = 81
        Me.Button81.Text = "81"
        '
        'Button82
        '
        Me.Button82.Location = New System.Drawing.Point(72, 138)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(30, 24)
        Me.Button82.TabIndex = 82
        Me.Button82.Text = "82"
        '
        'Button83
        '
        Me.Button83.Location = New System.Drawing.Point(104, 138)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(30, 24)
        Me.Button83.TabIndex = 83
        Me.Button83.Text = "83"
        '
        'Button84
        '
        Me.Button84.Location = New System.Drawing.Point(136, 138)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(30, 24)
        Me.Button84.TabIndex = 84
        Me.Button84.Text = "84"
        '
        'Button85
        '
        Me.Button85.Location = New System.Drawing.Point(168, 138)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(30, 24)
        Me.Button85.TabIndex = 85
        Me.Button85.Text = "85"
        '
        'Button86
        '
        Me.Button86.Location = New System.Drawing.Point(200, 138)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(30, 24)
        Me.Button86.TabIndex = 86
        Me.Button86.Text = "86"
        '
        'Button87
        '
        Me.Button87.Location = New System.Drawing.Point(232, 138)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(30, 24)
        Me.Button87.TabIndex = 87
        Me.Button87.Text = "87"
        '
        'Button88
        '
        Me.Button88.Location = New System.Drawing.Point(264, 138)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(30, 24)
        Me.Button88.TabIndex = 88
        Me.Button88.Text = "88"
        '
        'Button89
        '
        Me.Button89.Location = New System.Drawing.Point(296, 138)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(30, 24)
        Me.Button89.TabIndex = 89
        Me.Button89.Text = "89"
        '
        'Button90
        '
        Me.Button90.Location = New System.Drawing.Point(328, 138)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(30, 24)
        Me.Button90.TabIndex = 90
        Me.Button90.Text = "90"
        '
        'Button91
        '
        Me.Button91.Location = New System.Drawing.Point(360, 138)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(30, 24)
        Me.Button91.TabIndex = 91
        Me.Button91.Text = "91"
        '
        'Button92
        '
        Me.Button92.Location = New System.Drawing.Point(392, 138)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(30, 24)
        Me.Button92.TabIndex = 92
        Me.Button92.Text = "92"
        '
        'Button93
        '
        Me.Button93.Location = New System.Drawing.Point(424, 138)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(30, 24)
        Me.Button93.TabIndex = 93
        Me.Button93.Text = "93"
        '
        'Button94
        '
        Me.Button94.Location = New System.Drawing.Point(456, 138)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(30, 24)
        Me.Button94.TabIndex = 94
        Me.Button94.Text = "94"
        '
        'Button95
        '
        Me.Button95.Location = New System.Drawing.Point(488, 138)
        Me.Button95.Name = "Button95"
        Me.Button95.Size = New System.Drawing.Size(30, 24)
        Me.Button95.TabIndex = 95
        Me.Button95.Text = "95"
        '
        'Button96
        '
        Me.Button96.Location = New System.Drawing.Point(8, 164)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(30, 24)
        Me.Button96.TabIndex = 96
        Me.Button96.Text = "96"
        '
        'Button97
        '
        Me.Button97.Location = New System.Drawing.Point(40, 164)
        Me.Button97.Name = "Button97"
        Me.Button97.Size = New System.Drawing.Size(30, 24)
        Me.Button97.TabIndex = 97
        Me.Button97.Text = "97"
        '
        'Button98
        '
        Me.Button98.Location = New System.Drawing.Point(72, 164)
        Me.Button98.Name = "Button98"
        Me.Button98.Size = New System.Drawing.Size(30, 24)
        Me.Button98.TabIndex = 98
        Me.Button98.Text = "98"
        '
        'Button99
        '
        Me.Button99.Location = New System.Drawing.Point(104, 164)
        Me.Button99.Name = "Button99"
        Me.Button99.Size = New System.Drawing.Size(30, 24)
        Me.Button99.TabIndex = 99
        Me.Button99.Text = "99"
        '
        'Button100
        '
        Me.Button100.Location = New System.Drawing.Point(136, 164)
        Me.Button100.Name = "Button100"
        Me.Button100.Size = New System.Drawing.Size(30, 24)
        Me.Button100.TabIndex = 100
        Me.Button100.Text = "100"
        '
        'Button101
        '
        Me.Button101.Location = New System.Drawing.Point(168, 164)
        Me.Button101.Name = "Button101"
        Me.Button101.Size = New System.Drawing.Size(30, 24)
        Me.Button101.TabIndex = 101
        Me.Button101.Text = "101"
        '
        'Button102
        '
        Me.Button102.Location = New System.Drawing.Point(200, 164)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(30, 24)
        Me.Button102.TabIndex = 102
        Me.Button102.Text = "102"
        '
        'Button103
        '
        Me.Button103.Location = New System.Drawing.Point(232, 164)
        Me.Button103.Name = "Button103"
        Me.Button103.Size = New System.Drawing.Size(30, 24)
        Me.Button103.TabIndex = 103
        Me.Button103.Text = "103"
        '
        'Button104
        '
        Me.Button104.Location = New System.Drawing.Point(264, 164)
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(30, 24)
        Me.Button104.TabIndex = 104
        Me.Button104.Text = "104"
        '
        'Button105
        '
        Me.Button105.Location = New System.Drawing.Point(296, 164)
        Me.Button105.Name = "Button105"
        Me.Button105.Size = New System.Drawing.Size(30, 24)
        Me.Button105.TabIndex = 105
        Me.Button105.Text = "105"
        '
        'Button106
        '
        Me.Button106.Location = New System.Drawing.Point(328, 164)
        Me.Button106.Name = "Button106"
        Me.Button106.Size = New System.Drawing.Size(30, 24)
        Me.Button106.TabIndex = 106
        Me.Button106.Text = "106"
        '
        'Button107
        '
        Me.Button107.Location = New System.Drawing.Point(360, 164)
        Me.Button107.Name = "Button107"
        Me.Button107.Size = New System.Drawing.Size(30, 24)
        Me.Button107.TabIndex = 107
        Me.Button107.Text = "107"
        '
        'Button108
        '
        Me.Button108.Location = New System.Drawing.Point(392, 164)
        Me.Button108.Name = "Button108"
        Me.Button108.Size = New System.Drawing.Size(30, 24)
        Me.Button108.TabIndex = 108
        Me.Button108.Text = "108"
        '
        'Button109
        '
        Me.Button109.Location = New System.Drawing.Point(424, 164)
        Me.Button109.Name = "Button109"
        Me.Button109.Size = New System.Drawing.Size(30, 24)
        Me.Button109.TabIndex = 109
        Me.Button109.Text = "109"
        '
        'Button110
        '
        Me.Button110.Location = New System.Drawing.Point(456, 164)
        Me.Button110.Name = "Button110"
        Me.Button110.Size = New System.Drawing.Size(30, 24)
        Me.Button110.TabIndex = 110
        Me.Button110.Text = "110"
        '
        'Button111
        '
        Me.Button111.Location = New System.Drawing.Point(488, 164)
        Me.Button111.Name = "Button111"
        Me.Button111.Size = New System.Drawing.Size(30, 24)
        Me.Button111.TabIndex = 111
        Me.Button111.Text = "111"
        '
        'Button112
        '
        Me.Button112.Location = New System.Drawing.Point(8, 190)
        Me.Button112.Name = "Button112"
        Me.Button112.Size = New System.Drawing.Size(30, 24)
        Me.Button112.TabIndex = 112
        Me.Button112.Text = "112"
        '
        'Button113
        '
        Me.Button113.Location = New System.Drawing.Point(40, 190)
        Me.Button113.Name = "Button113"
        Me.Button113.Size = New System.Drawing.Size(30, 24)
        Me.Button113.TabIndex = 113
        Me.Button113.Text = "113"
        '
        'Button114
        '
        Me.Button114.Location = New System.Drawing.Point(72, 190)
        Me.Button114.Name = "Button114"
        Me.Button114.Size = New System.Drawing.Size(30, 24)
        Me.Button114.TabIndex = 114
        Me.Button114.Text = "114"
        '
        'Button115
        '
        Me.Button115.Location = New System.Drawing.Point(104, 190)
        Me.Button115.Name = "Button115"
        Me.Button115.Size = New System.Drawing.Size(30, 24)
        Me.Button115.TabIndex = 115
        Me.Button115.Text = "115"
        '
        'Button116
        '
        Me.Button116.Location = New System.Drawing.Point(136, 190)
        Me.Button116.Name = "Button116"
        Me.Button116.Size = New System.Drawing.Size(30, 24)
        Me.Button116.TabIndex = 116
        Me.Button116.Text = "116"
        '
        'Button117
        '
        Me.Button117.Location = New System.Drawing.Point(168, 190)
        Me.Button117.Name = "Button117"
        Me.Button117.Size = New System.Drawing.Size(30, 24)
        Me.Button117.TabIndex = 117
        Me.Button117.Text = "117"
        '
        'Button118
        '
        Me.Button118.Location = New System.Drawing.Point(200, 190)
        Me.Button118.Name = "Button118"
        Me.Button118.Size = New System.Drawing.Size(30, 24)
        Me.Button118.TabIndex = 118
        Me.Button118.Text = "118"
        '
        'Button119
        '
        Me.Button119.Location = New System.Drawing.Point(232, 190)
        Me.Button119.Name = "Button119"
        Me.Button119.Size = New System.Drawing.Size(30, 24)
        Me.Button119.TabIndex = 119
        Me.Button119.Text = "119"
        '
        'Button120
        '
        Me.Button120.Location = New System.Drawing.Point(264, 190)
        Me.Button120.Name = "Button120"
        Me.Button120.Size = New System.Drawing.Size(30, 24)
        Me.Button120.TabIndex = 120
        Me.Button120.Text = "120"
        '
        'Button121
        '
        Me.Button121.Location = New System.Drawing.Point(296, 190)
        Me.Button121.Name = "Button121"
        Me.Button121.Size = New System.Drawing.Size(30, 24)
        Me.Button121.TabIndex = 121
        Me.Button121.Text = "121"
        '
        'Button122
        '
        Me.Button122.Location = New System.Drawing.Point(328, 190)
        Me.Button122.Name = "Button122"
        Me.Button122.Size = New System.Drawing.Size(30, 24)
        Me.Button122.TabIndex = 122
        Me.Button122.Text = "122"
        '
        'Button123
        '
        Me.Button123.Location = New System.Drawing.Point(360, 190)
        Me.Button123.Name = "Button123"
        Me.Button123.Size = New System.Drawing.Size(30, 24)
        Me.Button123.TabIndex = 123
        Me.Button123.Text = "123"
        '
        'Button124
        '
        Me.Button124.Location = New System.Drawing.Point(392, 190)
        Me.Button124.Name = "Button124"
        Me.Button124.Size = New System.Drawing.Size(30, 24)
        Me.Button124.TabIndex = 124
        Me.Button124.Text = "124"
        '
        'Button125
        '
        Me.Button125.Location = New System.Drawing.Point(424, 190)
        Me.Button125.Name = "Button125"
        Me.Button125.Size = New System.Drawing.Size(30, 24)
        Me.Button125.TabIndex = 125
        Me.Button125.Text = "125"
        '
        'Button126
        '
        Me.Button126.Location = New System.Drawing.Point(456, 190)
        Me.Button126.Name = "Button126"
        Me.Button126.Size = New System.Drawing.Size(30, 24)
        Me.Button126.TabIndex = 126
        Me.Button126.Text = "126"
        '
        'red
        '
        Me.red.BackColor = System.Drawing.Color.Red
        Me.red.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.red.Location = New System.Drawing.Point(8, 218)
        Me.red.Name = "red"
        Me.red.Size = New System.Drawing.Size(510, 24)
        Me.red.TabIndex = 127
        Me.red.Text = "Random"
        '
        'blue
        '
        Me.blue.BackColor = System.Drawing.Color.Blue
        Me.blue.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.blue.Location = New System.Drawing.Point(8, 218)
        Me.blue.Name = "blue"
        Me.blue.Size = New System.Drawing.Size(510, 24)
        Me.blue.TabIndex = 128
        Me.blue.Text = "Random"
        '
        'yellow
        '
        Me.yellow.BackColor = System.Drawing.Color.Yellow
        Me.yellow.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.yellow.Location = New System.Drawing.Point(8, 218)
        Me.yellow.Name = "yellow"
        Me.yellow.Size = New System.Drawing.Size(510, 24)
        Me.yellow.TabIndex = 129
        Me.yellow.Text = "Random"
        '
        'pink
        '
        Me.pink.BackColor = System.Drawing.Color.Pink
        Me.pink.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pink.Location = New System.Drawing.Point(8, 218)
        Me.pink.Name = "pink"
        Me.pink.Size = New System.Drawing.Size(510, 24)
        Me.pink.TabIndex = 130
        Me.pink.Text = "Random"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'color1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(526, 250)
        Me.Controls.Add(Me.pink)
        Me.Controls.Add(Me.yellow)
        Me.Controls.Add(Me.blue)
        Me.Controls.Add(Me.red)
        Me.Controls.Add(Me.Button126)
        Me.Controls.Add(Me.Button125)
        Me.Controls.Add(Me.Button124)
        Me.Controls.Add(Me.Button123)
        Me.Controls.Add(Me.Button122)
        Me.Controls.Add(Me.Button121)
        Me.Controls.Add(Me.Button120)
        Me.Controls.Add(Me.Button119)
        Me.Controls.Add(Me.Button118)
        Me.Controls.Add(Me.Button117)
        Me.Controls.Add(Me.Button116)
        Me.Controls.Add(Me.Button115)
        Me.Controls.Add(Me.Button114)
        Me.Controls.Add(Me.Button113)
        Me.Controls.Add(Me.Button112)
        Me.Controls.Add(Me.Button111)
        Me.Controls.Add(Me.Button110)
        Me.Controls.Add(Me.Button109)
        Me.Controls.Add(Me.Button108)
        Me.Controls.Add(Me.Button107)
        Me.Controls.Add(Me.Button106)
        Me.Controls.Add(Me.Button105)
        Me.Controls.Add(Me.Button104)
        Me.Controls.Add(Me.Button103)
        Me.Controls.Add(Me.Button102)
        Me.Controls.Add(Me.Button101)
        Me.Controls.Add(Me.Button100)
        Me.Controls.Add(Me.Button99)
        Me.Controls.Add(Me.Button98)
        Me.Controls.Add(Me.Button97)
        Me.Controls.Add(Me.Button96)
        Me.Controls.Add(Me.Button95)
        Me.Controls.Add(Me.Button94)
        Me.Controls.Add(Me.Button93)
        Me.Controls.Add(Me.Button92)
        Me.Controls.Add(Me.Button91)
        Me.Controls.Add(Me.Button90)
        Me.Controls.Add(Me.Button89)
        Me.Controls.Add(Me.Button88)
        Me.Controls.Add(Me.Button87)
        Me.Controls.Add(Me.Button86)
        Me.Controls.Add(Me.Button85)
        Me.Controls.Add(Me.Button84)
        Me.Controls.Add(Me.Button83)
        Me.Controls.Add(Me.Button82)
        Me.Controls.Add(Me.Button81)
        Me.Controls.Add(Me.Button80)
        Me.Controls.Add(Me.Button79)
        Me.Controls.Add(Me.Button78)
        Me.Controls.Add(Me.Button77)
        Me.Controls.Add(Me.Button76)
        Me.Controls.Add(Me.Button75)
        Me.Controls.Add(Me.Button74)
        Me.Controls.Add(Me.Button73)
        Me.Controls.Add(Me.Button72)
        Me.Controls.Add(Me.Button71)
        Me.Controls.Add(Me.Button70)
        Me.Controls.Add(Me.Button69)
        Me.Controls.Add(Me.Button68)
        Me.Controls.Add(Me.Button67)
        Me.Controls.Add(Me.Button66)
        Me.Controls.Add(Me.Button65)
        Me.Controls.Add(Me.Button64)
        Me.Controls.Add(Me.Button63)
        Me.Controls.Add(Me.Button62)
        Me.Controls.Add(Me.Button61)
        Me.Controls.Add(Me.Button60)
        Me.Controls.Add(Me.Button59)
        Me.Controls.Add(Me.Button58)
        Me.Controls.Add(Me.Button57)
        Me.Controls.Add(Me.Button56)
        Me.Controls.Add(Me.Button55)
        Me.Controls.Add(Me.Button54)
        Me.Controls.Add(Me.Button53)
        Me.Controls.Add(Me.Button52)
        Me.Controls.Add(Me.Button51)
        Me.Controls.Add(Me.Button50)
        Me.Controls.Add(Me.Button49)
        Me.Controls.Add(Me.Button48)
        Me.Controls.Add(Me.Button47)
        Me.Controls.Add(Me.Button46)
        Me.Controls.Add(Me.Button45)
        Me.Controls.Add(Me.Button44)
        Me.Controls.Add(Me.Button43)
        Me.Controls.Add(Me.Button42)
        Me.Controls.Add(Me.Button41)
        Me.Controls.Add(Me.Button40)
        Me.Controls.Add(Me.Button39)
        Me.Controls.Add(Me.Button38)
        Me.Controls.Add(Me.Button37)
        Me.Controls.Add(Me.Button36)
        Me.Controls.Add(Me.Button35)
        Me.Controls.Add(Me.Button34)
        Me.Controls.Add(Me.Button33)
        Me.Controls.Add(Me.Button32)
        Me.Controls.Add(Me.Button31)
        Me.Controls.Add(Me.Button30)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.Button28)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.Button26)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button0)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "color1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Color"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button0 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents Button57 As System.Windows.Forms.Button
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents Button59 As System.Windows.Forms.Button
    Friend WithEvents Button60 As System.Windows.Forms.Button
    Friend WithEvents Button61 As System.Windows.Forms.Button
    Friend WithEvents Button62 As System.Windows.Forms.Button
    Friend WithEvents Button63 As System.Windows.Forms.Button
    Friend WithEvents Button64 As System.Windows.Forms.Button
    Friend WithEvents Button65 As System.Windows.Forms.Button
    Friend WithEvents Button66 As System.Windows.Forms.Button
    Friend WithEvents Button67 As System.Windows.Forms.Button
    Friend WithEvents Button68 As System.Windows.Forms.Button
    Friend WithEvents Button69 As System.Windows.Forms.Button
    Friend WithEvents Button70 As System.Windows.Forms.Button
    Friend WithEvents Button71 As System.Windows.Forms.Button
    Friend WithEvents Button72 As System.Windows.Forms.Button
    Friend WithEvents Button73 As System.Windows.Forms.Button
    Friend WithEvents Button74 As System.Windows.Forms.Button
    Friend WithEvents Button75 As System.Windows.Forms.Button
    Friend WithEvents Button76 As System.Windows.Forms.Button
    Friend WithEvents Button77 As System.Windows.Forms.Button
    Friend WithEvents Button78 As System.Windows.Forms.Button
    Friend WithEvents Button79 As System.Windows.Forms.Button
    Friend WithEvents Button80 As System.Windows.Forms.Button
    Friend WithEvents Button81 As System.Windows.Forms.Button
    Friend WithEvents Button82 As System.Windows.Forms.Button
    Friend WithEvents Button83 As System.Windows.Forms.Button
    Friend WithEvents Button84 As System.Windows.Forms.Button
    Friend WithEvents Button85 As System.Windows.Forms.Button
    Friend WithEvents Button86 As System.Windows.Forms.Button
    Friend WithEvents Button87 As System.Windows.Forms.Button
    Friend WithEvents Button88 As System.Windows.Forms.Button
    Friend WithEvents Button89 As System.Windows.Forms.Button
    Friend WithEvents Button90 As System.Windows.Forms.Button
    Friend WithEvents Button91 As System.Windows.Forms.Button
    Friend WithEvents Button92 As System.Windows.Forms.Button
    Friend WithEvents Button93 As System.Windows.Forms.Button
    Friend WithEvents Button94 As System.Windows.Forms.Button
    Friend WithEvents Button95 As System.Windows.Forms.Button
    Friend WithEvents Button96 As System.Windows.Forms.Button
    Friend WithEvents Button97 As System.Windows.Forms.Button
    Friend WithEvents Button98 As System.Windows.Forms.Button
    Friend WithEvents Button99 As System.Windows.Forms.Button
    Friend WithEvents Button100 As System.Windows.Forms.Button
    Friend WithEvents Button101 As System.Windows.Forms.Button
    Friend WithEvents Button102 As System.Windows.Forms.Button
    Friend WithEvents Button103 As System.Windows.Forms.Button
    Friend WithEvents Button104 As System.Windows.Forms.Button
    Friend WithEvents Button105 As System.Windows.Forms.Button
    Friend WithEvents Button106 As System.Windows.Forms.Button
    Friend WithEvents Button107 As System.Windows.Forms.Button
    Friend WithEvents Button108 As System.Windows.Forms.Button
    Friend WithEvents Button109 As System.Windows.Forms.Button
    Friend WithEvents Button110 As System.Windows.Forms.Button
    Friend WithEvents Button111 As System.Windows.Forms.Button
    Friend WithEvents Button112 As System.Windows.Forms.Button
    Friend WithEvents Button113 As System.Windows.Forms.Button
    Friend WithEvents Button114 As System.Windows.Forms.Button
    Friend WithEvents Button115 As System.Windows.Forms.Button
    Friend WithEvents Button116 As System.Windows.Forms.Button
    Friend WithEvents Button117 As System.Windows.Forms.Button
    Friend WithEvents Button118 As System.Windows.Forms.Button
    Friend WithEvents Button119 As System.Windows.Forms.Button
    Friend WithEvents Button120 As System.Windows.Forms.Button
    Friend WithEvents Button121 As System.Windows.Forms.Button
    Friend WithEvents Button122 As System.Windows.Forms.Button
    Friend WithEvents Button123 As System.Windows.Forms.Button
    Friend WithEvents Button124 As System.Windows.Forms.Button
    Friend WithEvents Button125 As System.Windows.Forms.Button
    Friend WithEvents Button126 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

End Class
