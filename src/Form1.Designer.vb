Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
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
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.MenuItem14 = New System.Windows.Forms.MenuItem()
        Me.MenuItem15 = New System.Windows.Forms.MenuItem()
        Me.MenuItem17 = New System.Windows.Forms.MenuItem()
        Me.MenuItem18 = New System.Windows.Forms.MenuItem()
        Me.MenuItem16 = New System.Windows.Forms.MenuItem()
        Me.MenuItem19 = New System.Windows.Forms.MenuItem()
        Me.MenuItem20 = New System.Windows.Forms.MenuItem()
        Me.MenuItem21 = New System.Windows.Forms.MenuItem()
        Me.MenuItem29 = New System.Windows.Forms.MenuItem()
        Me.MenuItem30 = New System.Windows.Forms.MenuItem()
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.MenuItem4 = New System.Windows.Forms.MenuItem()
        Me.MenuItem5 = New System.Windows.Forms.MenuItem()
        Me.MenuItem33 = New System.Windows.Forms.MenuItem()
        Me.MenuItem34 = New System.Windows.Forms.MenuItem()
        Me.MenuItem35 = New System.Windows.Forms.MenuItem()
        Me.MenuItem36 = New System.Windows.Forms.MenuItem()
        Me.MenuItem6 = New System.Windows.Forms.MenuItem()
        Me.MenuItem7 = New System.Windows.Forms.MenuItem()
        Me.MenuItem8 = New System.Windows.Forms.MenuItem()
        Me.MenuItem9 = New System.Windows.Forms.MenuItem()
        Me.MenuItem10 = New System.Windows.Forms.MenuItem()
        Me.MenuItem11 = New System.Windows.Forms.MenuItem()
        Me.MenuItem12 = New System.Windows.Forms.MenuItem()
        Me.MenuItem13 = New System.Windows.Forms.MenuItem()
        Me.MenuItem22 = New System.Windows.Forms.MenuItem()
        Me.MenuItem23 = New System.Windows.Forms.MenuItem()
        Me.MenuItem24 = New System.Windows.Forms.MenuItem()
        Me.MenuItem25 = New System.Windows.Forms.MenuItem()
        Me.MenuItem26 = New System.Windows.Forms.MenuItem()
        Me.MenuItem27 = New System.Windows.Forms.MenuItem()
        Me.MenuItem28 = New System.Windows.Forms.MenuItem()
        Me.MenuItem31 = New System.Windows.Forms.MenuItem()
        Me.MenuItem32 = New System.Windows.Forms.MenuItem()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button104 = New System.Windows.Forms.Button()
        Me.Button105 = New System.Windows.Forms.Button()
        Me.Button106 = New System.Windows.Forms.Button()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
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
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(16, 24)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(32, 32)
        Me.Button1.TabIndex = 0
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(48, 24)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(32, 32)
        Me.Button2.TabIndex = 1
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(80, 24)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(32, 32)
        Me.Button3.TabIndex = 2
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(112, 24)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(32, 32)
        Me.Button4.TabIndex = 3
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(144, 24)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(32, 32)
        Me.Button5.TabIndex = 4
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(176, 24)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(32, 32)
        Me.Button6.TabIndex = 5
        '
        'Button7
        '
        Me.Button7.Image = CType(resources.GetObject("Button7.Image"), System.Drawing.Image)
        Me.Button7.Location = New System.Drawing.Point(16, 54)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(192, 8)
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "Button7"
        '
        'Button8
        '
        Me.Button8.Image = CType(resources.GetObject("Button8.Image"), System.Drawing.Image)
        Me.Button8.Location = New System.Drawing.Point(16, 16)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(192, 8)
        Me.Button8.TabIndex = 7
        Me.Button8.Text = "Button8"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(16, 62)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(32, 32)
        Me.Button9.TabIndex = 8
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(48, 62)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(32, 32)
        Me.Button10.TabIndex = 9
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(80, 62)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(32, 32)
        Me.Button11.TabIndex = 10
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(112, 62)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(32, 32)
        Me.Button12.TabIndex = 11
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(144, 62)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(32, 32)
        Me.Button13.TabIndex = 12
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(176, 62)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(32, 32)
        Me.Button14.TabIndex = 13
        '
        'Button15
        '
        Me.Button15.Image = CType(resources.GetObject("Button15.Image"), System.Drawing.Image)
        Me.Button15.Location = New System.Drawing.Point(16, 94)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(192, 8)
        Me.Button15.TabIndex = 14
        Me.Button15.Text = "Button15"
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(16, 102)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(32, 32)
        Me.Button16.TabIndex = 15
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(48, 102)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(32, 32)
        Me.Button17.TabIndex = 16
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(80, 102)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(32, 32)
        Me.Button18.TabIndex = 17
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(112, 102)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(32, 32)
        Me.Button19.TabIndex = 18
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(144, 102)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(32, 32)
        Me.Button20.TabIndex = 19
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(176, 102)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(32, 32)
        Me.Button21.TabIndex = 20
        '
        'Button22
        '
        Me.Button22.Image = CType(resources.GetObject("Button22.Image"), System.Drawing.Image)
        Me.Button22.Location = New System.Drawing.Point(16, 134)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(192, 8)
        Me.Button22.TabIndex = 21
        Me.Button22.Text = "Button22"
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(16, 142)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(32, 32)
        Me.Button23.TabIndex = 22
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(48, 142)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(32, 32)
        Me.Button24.TabIndex = 23
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(80, 142)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(32, 32)
        Me.Button25.TabIndex = 24
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(112, 142)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(32, 32)
        Me.Button26.TabIndex = 25
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(144, 142)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(32, 32)
        Me.Button27.TabIndex = 26
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(176, 142)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(32, 32)
        Me.Button28.TabIndex = 27
        '
        'Button29
        '
        Me.Button29.Image = CType(resources.GetObject("Button29.Image"), System.Drawing.Image)
        Me.Button29.Location = New System.Drawing.Point(16, 174)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(192, 8)
        Me.Button29.TabIndex = 28
        Me.Button29.Text = "Button29"
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(16, 182)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(32, 32)
        Me.Button30.TabIndex = 29
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(48, 182)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(32, 32)
        Me.Button31.TabIndex = 30
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(80, 182)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(32, 32)
        Me.Button32.TabIndex = 31
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(112, 182)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(32, 32)
        Me.Button33.TabIndex = 32
        '
        'Button34
        '
        Me.Button34.Location = New System.Drawing.Point(144, 182)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(32, 32)
        Me.Button34.TabIndex = 33
        '
        'Button35
        '
        Me.Button35.Location = New System.Drawing.Point(176, 182)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(32, 32)
        Me.Button35.TabIndex = 34
        '
        'Button36
        '
        Me.Button36.Image = CType(resources.GetObject("Button36.Image"), System.Drawing.Image)
        Me.Button36.Location = New System.Drawing.Point(16, 214)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(192, 8)
        Me.Button36.TabIndex = 35
        Me.Button36.Text = "Button36"
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(16, 222)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(32, 32)
        Me.Button37.TabIndex = 36
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(48, 222)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(32, 32)
        Me.Button38.TabIndex = 37
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(80, 222)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(32, 32)
        Me.Button39.TabIndex = 38
        '
        'Button40
        '
        Me.Button40.Location = New System.Drawing.Point(112, 222)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(32, 32)
        Me.Button40.TabIndex = 39
        '
        'Button41
        '
        Me.Button41.Location = New System.Drawing.Point(144, 222)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(32, 32)
        Me.Button41.TabIndex = 40
        '
        'Button42
        '
        Me.Button42.Location = New System.Drawing.Point(176, 222)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(32, 32)
        Me.Button42.TabIndex = 41
        '
        'Button43
        '
        Me.Button43.Location = New System.Drawing.Point(176, 464)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(32, 32)
        Me.Button43.TabIndex = 83
        '
        'Button44
        '
        Me.Button44.Location = New System.Drawing.Point(144, 464)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(32, 32)
        Me.Button44.TabIndex = 82
        '
        'Button45
        '
        Me.Button45.Location = New System.Drawing.Point(112, 464)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(32, 32)
        Me.Button45.TabIndex = 81
        '
        'Button46
        '
        Me.Button46.Location = New System.Drawing.Point(80, 464)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(32, 32)
        Me.Button46.TabIndex = 80
        '
        'Button48
        '
        Me.Button48.Location = New System.Drawing.Point(16, 464)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(32, 32)
        Me.Button48.TabIndex = 78
        '
        'Button49
        '
        Me.Button49.Image = CType(resources.GetObject("Button49.Image"), System.Drawing.Image)
        Me.Button49.Location = New System.Drawing.Point(16, 456)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(192, 8)
        Me.Button49.TabIndex = 77
        Me.Button49.Text = "Button49"
        '
        'Button50
        '
        Me.Button50.Location = New System.Drawing.Point(176, 424)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(32, 32)
        Me.Button50.TabIndex = 76
        '
        'Button51
        '
        Me.Button51.Location = New System.Drawing.Point(144, 424)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(32, 32)
        Me.Button51.TabIndex = 75
        '
        'Button52
        '
        Me.Button52.Location = New System.Drawing.Point(112, 424)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(32, 32)
        Me.Button52.TabIndex = 74
        '
        'Button53
        '
        Me.Button53.Location = New System.Drawing.Point(80, 424)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(32, 32)
        Me.Button53.TabIndex = 73
        '
        'Button54
        '
        Me.Button54.Location = New System.Drawing.Point(48, 424)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(32, 32)
        Me.Button54.TabIndex = 72
        '
        'Button55
        '
        Me.Button55.Location = New System.Drawing.Point(16, 424)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(32, 32)
        Me.Button55.TabIndex = 71
        '
        'Button56
        '
        Me.Button56.Image = CType(resources.GetObject("Button56.Image"), System.Drawing.Image)
        Me.Button56.Location = New System.Drawing.Point(16, 416)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(192, 8)
        Me.Button56.TabIndex = 70
        Me.Button56.Text = "Button56"
        '
        'Button57
        '
        Me.Button57.Location = New System.Drawing.Point(176, 384)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(32, 32)
        Me.Button57.TabIndex = 69
        '
        'Button58
        '
        Me.Button58.Location = New System.Drawing.Point(144, 384)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(32, 32)
        Me.Button58.TabIndex = 68
        '
        'Button59
        '
        Me.Button59.Location = New System.Drawing.Point(112, 384)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(32, 32)
        Me.Button59.TabIndex = 67
        '
        'Button60
        '
        Me.Button60.Location = New System.Drawing.Point(80, 384)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(32, 32)
        Me.Button60.TabIndex = 66
        '
        'Button61
        '
        Me.Button61.Location = New System.Drawing.Point(48, 384)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(32, 32)
        Me.Button61.TabIndex = 65
        '
        'Button62
        '
        Me.Button62.Location = New System.Drawing.Point(16, 384)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(32, 32)
        Me.Button62.TabIndex = 64
        '
        'Button63
        '
        Me.Button63.Image = CType(resources.GetObject("Button63.Image"), System.Drawing.Image)
        Me.Button63.Location = New System.Drawing.Point(16, 376)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(192, 8)
        Me.Button63.TabIndex = 63
        Me.Button63.Text = "Button63"
        '
        'Button64
        '
        Me.Button64.Location = New System.Drawing.Point(176, 344)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(32, 32)
        Me.Button64.TabIndex = 62
        '
        'Button65
        '
        Me.Button65.Location = New System.Drawing.Point(144, 344)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(32, 32)
        Me.Button65.TabIndex = 61
        '
        'Button66
        '
        Me.Button66.Location = New System.Drawing.Point(112, 344)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(32, 32)
        Me.Button66.TabIndex = 60
        '
        'Button67
        '
        Me.Button67.Location = New System.Drawing.Point(80, 344)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(32, 32)
        Me.Button67.TabIndex = 59
        '
        'Button68
        '
        Me.Button68.Location = New System.Drawing.Point(48, 344)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(32, 32)
        Me.Button68.TabIndex = 58
        '
        'Button69
        '
        Me.Button69.Location = New System.Drawing.Point(16, 344)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(32, 32)
        Me.Button69.TabIndex = 57
        '
        'Button70
        '
        Me.Button70.Image = CType(resources.GetObject("Button70.Image"), System.Drawing.Image)
        Me.Button70.Location = New System.Drawing.Point(16, 336)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(192, 8)
        Me.Button70.TabIndex = 56
        Me.Button70.Text = "Button70"
        '
        'Button71
        '
        Me.Button71.Location = New System.Drawing.Point(176, 304)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(32, 32)
        Me.Button71.TabIndex = 55
        '
        'Button72
        '
        Me.Button72.Location = New System.Drawing.Point(144, 304)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(32, 32)
        Me.Button72.TabIndex = 54
        '
        'Button73
        '
        Me.Button73.Location = New System.Drawing.Point(112, 304)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(32, 32)
        Me.Button73.TabIndex = 53
        '
        'Button74
        '
        Me.Button74.Location = New System.Drawing.Point(80, 304)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(32, 32)
        Me.Button74.TabIndex = 52
        '
        'Button75
        '
        Me.Button75.Location = New System.Drawing.Point(48, 304)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(32, 32)
        Me.Button75.TabIndex = 51
        '
        'Button76
        '
        Me.Button76.Location = New System.Drawing.Point(16, 304)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(32, 32)
        Me.Button76.TabIndex = 50
        '
        'Button77
        '
        Me.Button77.Image = CType(resources.GetObject("Button77.Image"), System.Drawing.Image)
        Me.Button77.Location = New System.Drawing.Point(16, 256)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(192, 8)
        Me.Button77.TabIndex = 49
        Me.Button77.Text = "Button77"
        '
        'Button78
        '
        Me.Button78.Image = CType(resources.GetObject("Button78.Image"), System.Drawing.Image)
        Me.Button78.Location = New System.Drawing.Point(16, 296)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(192, 8)
        Me.Button78.TabIndex = 48
        Me.Button78.Text = "Button78"
        '
        'Button79
        '
        Me.Button79.Location = New System.Drawing.Point(176, 264)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(32, 32)
        Me.Button79.TabIndex = 47
        '
        'Button80
        '
        Me.Button80.Location = New System.Drawing.Point(144, 264)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(32, 32)
        Me.Button80.TabIndex = 46
        '
        'Button81
        '
        Me.Button81.Location = New System.Drawing.Point(112, 264)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(32, 32)
        Me.Button81.TabIndex = 45
        '
        'Button82
        '
        Me.Button82.Location = New System.Drawing.Point(80, 264)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(32, 32)
        Me.Button82.TabIndex = 44
        '
        'Button83
        '
        Me.Button83.Location = New System.Drawing.Point(48, 264)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(32, 32)
        Me.Button83.TabIndex = 43
        '
        'Button84
        '
        Me.Button84.Location = New System.Drawing.Point(16, 264)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(32, 32)
        Me.Button84.TabIndex = 42
        '
        'Button85
        '
        Me.Button85.BackColor = System.Drawing.Color.Black
        Me.Button85.Location = New System.Drawing.Point(16, 0)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(32, 16)
        Me.Button85.TabIndex = 84
        '
        'Button86
        '
        Me.Button86.BackColor = System.Drawing.Color.Black
        Me.Button86.Location = New System.Drawing.Point(48, 0)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(32, 16)
        Me.Button86.TabIndex = 85
        '
        'Button87
        '
        Me.Button87.BackColor = System.Drawing.Color.Black
        Me.Button87.Location = New System.Drawing.Point(80, 0)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(32, 16)
        Me.Button87.TabIndex = 86
        '
        'Button88
        '
        Me.Button88.BackColor = System.Drawing.Color.Black
        Me.Button88.Location = New System.Drawing.Point(112, 0)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(32, 16)
        Me.Button88.TabIndex = 87
        '
        'Button89
        '
        Me.Button89.BackColor = System.Drawing.Color.Black
        Me.Button89.Location = New System.Drawing.Point(144, 0)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(32, 16)
        Me.Button89.TabIndex = 88
        '
        'Button90
        '
        Me.Button90.BackColor = System.Drawing.Color.Black
        Me.Button90.Location = New System.Drawing.Point(176, 0)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(32, 16)
        Me.Button90.TabIndex = 89
        '
        'Button91
        '
        Me.Button91.Image = CType(resources.GetObject("Button91.Image"), System.Drawing.Image)
        Me.Button91.Location = New System.Drawing.Point(16, 496)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(192, 8)
        Me.Button91.TabIndex = 90
        Me.Button91.Text = "Button91"
        '
        'Button92
        '
        Me.Button92.BackColor = System.Drawing.Color.DimGray
        Me.Button92.Font = New System.Drawing.Font("Comic Sans MS", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button92.ForeColor = System.Drawing.Color.White
        Me.Button92.Location = New System.Drawing.Point(248, 16)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(56, 32)
        Me.Button92.TabIndex = 91
        Me.Button92.Text = "E"
        '
        'Button93
        '
        Me.Button93.BackColor = System.Drawing.Color.DimGray
        Me.Button93.Font = New System.Drawing.Font("Comic Sans MS", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button93.ForeColor = System.Drawing.Color.White
        Me.Button93.Location = New System.Drawing.Point(248, 56)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(56, 32)
        Me.Button93.TabIndex = 92
        Me.Button93.Text = "F"
        '
        'Button94
        '
        Me.Button94.BackColor = System.Drawing.Color.DimGray
        Me.Button94.Font = New System.Drawing.Font("Comic Sans MS", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button94.ForeColor = System.Drawing.Color.White
        Me.Button94.Location = New System.Drawing.Point(248, 96)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(56, 32)
        Me.Button94.TabIndex = 93
        Me.Button94.Text = "F#"
        '
        'Button95
        '
        Me.Button95.BackColor = System.Drawing.Color.DimGray
        Me.Button95.Font = New System.Drawing.Font("Comic Sans MS", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button95.ForeColor = System.Drawing.Color.White
        Me.Button95.Location = New System.Drawing.Point(248, 136)
        Me.Button95.Name = "Button95"
        Me.Button95.Size = New System.Drawing.Size(56, 32)
        Me.Button95.TabIndex = 94
        Me.Button95.Text = "G"
        '
        'Button96
        '
        Me.Button96.BackColor = System.Drawing.Color.DimGray
        Me.Button96.Font = New System.Drawing.Font("Comic Sans MS", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button96.ForeColor = System.Drawing.Color.White
        Me.Button96.Location = New System.Drawing.Point(248, 176)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(56, 32)
        Me.Button96.TabIndex = 95
        Me.Button96.Text = "G#"
        '
        'Button97
        '
        Me.Button97.BackColor = System.Drawing.Color.DimGray
        Me.Button97.Font = New System.Drawing.Font("Comic Sans MS", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button97.ForeColor = System.Drawing.Color.White
        Me.Button97.Location = New System.Drawing.Point(248, 216)
        Me.Button97.Name = "Button97"
        Me.Button97.Size = New System.Drawing.Size(56, 32)
        Me.Button97.TabIndex = 96
        Me.Button97.Text = "A"
        '
        'Button98
        '
        Me.Button98.BackColor = System.Drawing.Color.DimGray
        Me.Button98.Font = New System.Drawing.Font("Comic Sans MS", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button98.ForeColor = System.Drawing.Color.White
        Me.Button98.Location = New System.Drawing.Point(248, 256)
        Me.Button98.Name = "Button98"
        Me.Button98.Size = New System.Drawing.Size(56, 32)
        Me.Button98.TabIndex = 97
        Me.Button98.Text = "A#"
        '
        'Button99
        '
        Me.Button99.BackColor = System.Drawing.Color.DimGray
        Me.Button99.Font = New System.Drawing.Font("Comic Sans MS", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button99.ForeColor = System.Drawing.Color.White
        Me.Button99.Location = New System.Drawing.Point(248, 296)
        Me.Button99.Name = "Button99"
        Me.Button99.Size = New System.Drawing.Size(56, 32)
        Me.Button99.TabIndex = 98
        Me.Button99.Text = "B"
        '
        'Button100
        '
        Me.Button100.BackColor = System.Drawing.Color.DimGray
        Me.Button100.Font = New System.Drawing.Font("Comic Sans MS", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button100.ForeColor = System.Drawing.Color.White
        Me.Button100.Location = New System.Drawing.Point(248, 336)
        Me.Button100.Name = "Button100"
        Me.Button100.Size = New System.Drawing.Size(56, 32)
        Me.Button100.TabIndex = 99
        Me.Button100.Text = "C"
        '
        'Button101
        '
        Me.Button101.BackColor = System.Drawing.Color.DimGray
        Me.Button101.Font = New System.Drawing.Font("Comic Sans MS", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button101.ForeColor = System.Drawing.Color.White
        Me.Button101.Location = New System.Drawing.Point(248, 376)
        Me.Button101.Name = "Button101"
        Me.Button101.Size = New System.Drawing.Size(56, 32)
        Me.Button101.TabIndex = 100
        Me.Button101.Text = "C#"
        '
        'Button102
        '
        Me.Button102.BackColor = System.Drawing.Color.DimGray
        Me.Button102.Font = New System.Drawing.Font("Comic Sans MS", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button102.ForeColor = System.Drawing.Color.White
        Me.Button102.Location = New System.Drawing.Point(248, 416)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(56, 32)
        Me.Button102.TabIndex = 101
        Me.Button102.Text = "D"
        '
        'Button103
        '
        Me.Button103.BackColor = System.Drawing.Color.DimGray
        Me.Button103.Font = New System.Drawing.Font("Comic Sans MS", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button103.ForeColor = System.Drawing.Color.White
        Me.Button103.Location = New System.Drawing.Point(248, 456)
        Me.Button103.Name = "Button103"
        Me.Button103.Size = New System.Drawing.Size(56, 32)
        Me.Button103.TabIndex = 102
        Me.Button103.Text = "D#"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem3, Me.MenuItem6, Me.MenuItem8, Me.MenuItem22, Me.MenuItem31})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2, Me.MenuItem14, Me.MenuItem15, Me.MenuItem16, Me.MenuItem19, Me.MenuItem29, Me.MenuItem30})
        Me.MenuItem1.Text = "System"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 0
        Me.MenuItem2.Text = "Exit"
        '
        'MenuItem14
        '
        Me.MenuItem14.Index = 1
        Me.MenuItem14.Text = "-"
        '
        'MenuItem15
        '
        Me.MenuItem15.Index = 2
        Me.MenuItem15.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem17, Me.MenuItem18})
        Me.MenuItem15.Text = "Select Display"
        '
        'MenuItem17
        '
        Me.MenuItem17.Index = 0
        Me.MenuItem17.Text = "Sharps (#)"
        '
        'MenuItem18
        '
        Me.MenuItem18.Index = 1
        Me.MenuItem18.Text = "Flats (b)"
        '
        'MenuItem16
        '
        Me.MenuItem16.Index = 3
        Me.MenuItem16.Text = "-"
        '
        'MenuItem19
        '
        Me.MenuItem19.Index = 4
        Me.MenuItem19.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem20, Me.MenuItem21})
        Me.MenuItem19.Text = "Register GMM"
        '
        'MenuItem20
        '
        Me.MenuItem20.Index = 0
        Me.MenuItem20.Text = "Visit DRAVITIX to register GMM 2.0"
        '
        'MenuItem21
        '
        Me.MenuItem21.Index = 1
        Me.MenuItem21.Text = "Enter Registration Code"
        Me.MenuItem21.Visible = False
        '
        'MenuItem29
        '
        Me.MenuItem29.Index = 5
        Me.MenuItem29.Text = "-"
        '
        'MenuItem30
        '
        Me.MenuItem30.Index = 6
        Me.MenuItem30.Text = "About GMM 3.0"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 1
        Me.MenuItem3.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem4, Me.MenuItem5, Me.MenuItem33, Me.MenuItem34})
        Me.MenuItem3.Text = "Load Scales"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 0
        Me.MenuItem4.Text = "Load Scale File"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 1
        Me.MenuItem5.Text = "Save Scale File"
        '
        'MenuItem33
        '
        Me.MenuItem33.Index = 2
        Me.MenuItem33.Text = "-"
        '
        'MenuItem34
        '
        Me.MenuItem34.Index = 3
        Me.MenuItem34.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem35, Me.MenuItem36})
        Me.MenuItem34.Text = "12 Scale Save "
        '
        'MenuItem35
        '
        Me.MenuItem35.Index = 0
        Me.MenuItem35.Text = "12 Scale Saves - First Scale in C"
        '
        'MenuItem36
        '
        Me.MenuItem36.Index = 1
        Me.MenuItem36.Text = "Cancel 12 Scale Save"
        Me.MenuItem36.Visible = False
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 2
        Me.MenuItem6.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem7})
        Me.MenuItem6.Text = "Print"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 0
        Me.MenuItem7.Text = "Create Text File For Printing"
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 3
        Me.MenuItem8.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem9, Me.MenuItem10, Me.MenuItem11, Me.MenuItem12, Me.MenuItem13})
        Me.MenuItem8.Text = "Transpose"
        '
        'MenuItem9
        '
        Me.MenuItem9.Index = 0
        Me.MenuItem9.Text = "Transpose Up 1/2 Step"
        '
        'MenuItem10
        '
        Me.MenuItem10.Index = 1
        Me.MenuItem10.Text = "Transpose Down 1/2 Step"
        '
        'MenuItem11
        '
        Me.MenuItem11.Index = 2
        Me.MenuItem11.Text = "-"
        '
        'MenuItem12
        '
        Me.MenuItem12.Index = 3
        Me.MenuItem12.Text = "Transpose Up 1 Step"
        '
        'MenuItem13
        '
        Me.MenuItem13.Index = 4
        Me.MenuItem13.Text = "Transpose Down 1 Step"
        '
        'MenuItem22
        '
        Me.MenuItem22.Index = 4
        Me.MenuItem22.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem23, Me.MenuItem24, Me.MenuItem25})
        Me.MenuItem22.Text = "Play Tones"
        '
        'MenuItem23
        '
        Me.MenuItem23.Index = 0
        Me.MenuItem23.Text = "Play Tones"
        '
        'MenuItem24
        '
        Me.MenuItem24.Index = 1
        Me.MenuItem24.Text = "-"
        '
        'MenuItem25
        '
        Me.MenuItem25.Index = 2
        Me.MenuItem25.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem26, Me.MenuItem27, Me.MenuItem28})
        Me.MenuItem25.Text = "Change Tone Type"
        '
        'MenuItem26
        '
        Me.MenuItem26.Index = 0
        Me.MenuItem26.Text = "Standard Guitar"
        '
        'MenuItem27
        '
        Me.MenuItem27.Index = 1
        Me.MenuItem27.Text = "12-String Guitar"
        '
        'MenuItem28
        '
        Me.MenuItem28.Index = 2
        Me.MenuItem28.Text = "Piano"
        '
        'MenuItem31
        '
        Me.MenuItem31.Index = 5
        Me.MenuItem31.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem32})
        Me.MenuItem31.Text = "Help"
        '
        'MenuItem32
        '
        Me.MenuItem32.Index = 0
        Me.MenuItem32.Text = "Open GMM 3.0 Users Manual"
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button47.Location = New System.Drawing.Point(48, 464)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(32, 32)
        Me.Button47.TabIndex = 79
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(0, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(16, 32)
        Me.Label1.TabIndex = 103
        Me.Label1.Text = "1"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(0, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(16, 32)
        Me.Label2.TabIndex = 104
        Me.Label2.Text = "2"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(0, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(16, 32)
        Me.Label3.TabIndex = 105
        Me.Label3.Text = "3"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(0, 144)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(16, 32)
        Me.Label4.TabIndex = 106
        Me.Label4.Text = "4"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(0, 184)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(16, 32)
        Me.Label5.TabIndex = 107
        Me.Label5.Text = "5"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(0, 224)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(16, 32)
        Me.Label6.TabIndex = 108
        Me.Label6.Text = "6"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(0, 264)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(16, 32)
        Me.Label7.TabIndex = 109
        Me.Label7.Text = "7"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(0, 304)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 32)
        Me.Label8.TabIndex = 110
        Me.Label8.Text = "8"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(0, 344)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(16, 32)
        Me.Label9.TabIndex = 111
        Me.Label9.Text = "9"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Red
        Me.Label10.Location = New System.Drawing.Point(0, 392)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(16, 32)
        Me.Label10.TabIndex = 112
        Me.Label10.Text = "10"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(0, 432)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(16, 32)
        Me.Label11.TabIndex = 114
        Me.Label11.Text = "11"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(0, 472)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(16, 32)
        Me.Label12.TabIndex = 115
        Me.Label12.Text = "12"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1
        '
        'Button104
        '
        Me.Button104.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button104.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button104.Location = New System.Drawing.Point(16, 520)
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(96, 32)
        Me.Button104.TabIndex = 116
        Me.Button104.Text = "Transpose up 1/2 step"
        '
        'Button105
        '
        Me.Button105.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button105.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button105.Location = New System.Drawing.Point(112, 520)
        Me.Button105.Name = "Button105"
        Me.Button105.Size = New System.Drawing.Size(96, 32)
        Me.Button105.TabIndex = 117
        Me.Button105.Text = "Transpose down 1/2 step"
        '
        'Button106
        '
        Me.Button106.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button106.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button106.Location = New System.Drawing.Point(232, 520)
        Me.Button106.Name = "Button106"
        Me.Button106.Size = New System.Drawing.Size(88, 32)
        Me.Button106.TabIndex = 118
        Me.Button106.Text = "RESET"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(8, 560)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.TabIndex = 119
        Me.DateTimePicker1.Visible = False
        '
        'Button107
        '
        Me.Button107.BackColor = System.Drawing.Color.White
        Me.Button107.Location = New System.Drawing.Point(360, 480)
        Me.Button107.Name = "Button107"
        Me.Button107.Size = New System.Drawing.Size(24, 72)
        Me.Button107.TabIndex = 120
        '
        'Button108
        '
        Me.Button108.BackColor = System.Drawing.Color.White
        Me.Button108.Location = New System.Drawing.Point(384, 480)
        Me.Button108.Name = "Button108"
        Me.Button108.Size = New System.Drawing.Size(24, 72)
        Me.Button108.TabIndex = 121
        '
        'Button109
        '
        Me.Button109.BackColor = System.Drawing.Color.White
        Me.Button109.Location = New System.Drawing.Point(408, 480)
        Me.Button109.Name = "Button109"
        Me.Button109.Size = New System.Drawing.Size(24, 72)
        Me.Button109.TabIndex = 122
        '
        'Button110
        '
        Me.Button110.BackColor = System.Drawing.Color.White
        Me.Button110.Location = New System.Drawing.Point(432, 480)
        Me.Button110.Name = "Button110"
        Me.Button110.Size = New System.Drawing.Size(24, 72)
        Me.Button110.TabIndex = 123
        '
        'Button111
        '
        Me.Button111.BackColor = System.Drawing.Color.White
        Me.Button111.Location = New System.Drawing.Point(456, 480)
        Me.Button111.Name = "Button111"
        Me.Button111.Size = New System.Drawing.Size(24, 72)
        Me.Button111.TabIndex = 124
        '
        'Button112
        '
        Me.Button112.BackColor = System.Drawing.Color.White
        Me.Button112.Location = New System.Drawing.Point(480, 480)
        Me.Button112.Name = "Button112"
        Me.Button112.Size = New System.Drawing.Size(24, 72)
        Me.Button112.TabIndex = 125
        '
        'Button113
        '
        Me.Button113.BackColor = System.Drawing.Color.White
        Me.Button113.Location = New System.Drawing.Point(504, 480)
        Me.Button113.Name = "Button113"
        Me.Button113.Size = New System.Drawing.Size(24, 72)
        Me.Button113.TabIndex = 126
        '
        'Button114
        '
        Me.Button114.BackColor = System.Drawing.Color.White
        Me.Button114.Location = New System.Drawing.Point(528, 480)
        Me.Button114.Name = "Button114"
        Me.Button114.Size = New System.Drawing.Size(24, 72)
        Me.Button114.TabIndex = 127
        '
        'Button115
        '
        Me.Button115.Location = New System.Drawing.Point(376, 480)
        Me.Button115.Name = "Button115"
        Me.Button115.Size = New System.Drawing.Size(16, 40)
        Me.Button115.TabIndex = 128
        '
        'Button116
        '
        Me.Button116.Location = New System.Drawing.Point(400, 480)
        Me.Button116.Name = "Button116"
        Me.Button116.Size = New System.Drawing.Size(16, 40)
        Me.Button116.TabIndex = 129
        '
        'Button117
        '
        Me.Button117.Location = New System.Drawing.Point(448, 480)
        Me.Button117.Name = "Button117"
        Me.Button117.Size = New System.Drawing.Size(16, 40)
        Me.Button117.TabIndex = 130
        '
        'Button118
        '
        Me.Button118.Location = New System.Drawing.Point(472, 480)
        Me.Button118.Name = "Button118"
        Me.Button118.Size = New System.Drawing.Size(16, 40)
        Me.Button118.TabIndex = 131
        '
        'Button119
        '
        Me.Button119.Location = New System.Drawing.Point(496, 480)
        Me.Button119.Name = "Button119"
        Me.Button119.Size = New System.Drawing.Size(16, 40)
        Me.Button119.TabIndex = 132
        '
        'Button120
        '
        Me.Button120.BackColor = System.Drawing.Color.Red
        Me.Button120.Location = New System.Drawing.Point(328, -48)
        Me.Button120.Name = "Button120"
        Me.Button120.Size = New System.Drawing.Size(80, 64)
        Me.Button120.TabIndex = 133
        Me.Button120.Text = "setup encrypt file one"
        Me.Button120.Visible = False
        '
        'Button121
        '
        Me.Button121.BackColor = System.Drawing.Color.Red
        Me.Button121.Location = New System.Drawing.Point(400, -48)
        Me.Button121.Name = "Button121"
        Me.Button121.Size = New System.Drawing.Size(80, 64)
        Me.Button121.TabIndex = 134
        Me.Button121.Text = "setup encrypt file two"
        Me.Button121.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(344, 112)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(208, 30)
        Me.TextBox1.TabIndex = 135
        Me.TextBox1.Text = ""
        Me.TextBox1.Visible = False
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Red
        Me.Label13.Location = New System.Drawing.Point(344, 72)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(208, 32)
        Me.Label13.TabIndex = 136
        Me.Label13.Text = "Purchase Registration to continue"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label13.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(344, 200)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(208, 88)
        Me.PictureBox1.TabIndex = 137
        Me.PictureBox1.TabStop = False
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Red
        Me.Label14.Location = New System.Drawing.Point(344, 296)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(208, 24)
        Me.Label14.TabIndex = 138
        Me.Label14.Text = "Guitar Mode Maker 3.0"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Red
        Me.Label15.Location = New System.Drawing.Point(344, 320)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(208, 16)
        Me.Label15.TabIndex = 139
        Me.Label15.Text = "Fretline Studio"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Red
        Me.Label16.Location = New System.Drawing.Point(344, 184)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(208, 16)
        Me.Label16.TabIndex = 140
        Me.Label16.Text = "Click the Guitar to Play The Scale!"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Red
        Me.Label17.Location = New System.Drawing.Point(328, 376)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(240, 16)
        Me.Label17.TabIndex = 141
        Me.Label17.Text = "Current Scale File"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label17.Visible = False
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Red
        Me.Label18.Location = New System.Drawing.Point(328, 392)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(240, 48)
        Me.Label18.TabIndex = 142
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label18.Visible = False
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label19.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Red
        Me.Label19.Location = New System.Drawing.Point(344, 144)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(208, 32)
        Me.Label19.TabIndex = 143
        Me.Label19.Text = "Enter Scale Name and click here to save all 12 scales"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label19.Visible = False
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(576, 569)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TextBox1)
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
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Button106)
        Me.Controls.Add(Me.Button105)
        Me.Controls.Add(Me.Button104)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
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
        Me.Controls.Add(Me.Button43)
        Me.Controls.Add(Me.Button44)
        Me.Controls.Add(Me.Button45)
        Me.Controls.Add(Me.Button46)
        Me.Controls.Add(Me.Button47)
        Me.Controls.Add(Me.Button48)
        Me.Controls.Add(Me.Button49)
        Me.Controls.Add(Me.Button50)
        Me.Controls.Add(Me.Button51)
        Me.Controls.Add(Me.Button52)
        Me.Controls.Add(Me.Button53)
        Me.Controls.Add(Me.Button54)
        Me.Controls.Add(Me.Button55)
        Me.Controls.Add(Me.Button56)
        Me.Controls.Add(Me.Button57)
        Me.Controls.Add(Me.Button58)
        Me.Controls.Add(Me.Button59)
        Me.Controls.Add(Me.Button60)
        Me.Controls.Add(Me.Button61)
        Me.Controls.Add(Me.Button62)
        Me.Controls.Add(Me.Button63)
        Me.Controls.Add(Me.Button64)
        Me.Controls.Add(Me.Button65)
        Me.Controls.Add(Me.Button66)
        Me.Controls.Add(Me.Button67)
        Me.Controls.Add(Me.Button68)
        Me.Controls.Add(Me.Button69)
        Me.Controls.Add(Me.Button70)
        Me.Controls.Add(Me.Button71)
        Me.Controls.Add(Me.Button72)
        Me.Controls.Add(Me.Button73)
        Me.Controls.Add(Me.Button74)
        Me.Controls.Add(Me.Button75)
        Me.Controls.Add(Me.Button76)
        Me.Controls.Add(Me.Button77)
        Me.Controls.Add(Me.Button78)
        Me.Controls.Add(Me.Button79)
        Me.Controls.Add(Me.Button80)
        Me.Controls.Add(Me.Button81)
        Me.Controls.Add(Me.Button82)
        Me.Controls.Add(Me.Button83)
        Me.Controls.Add(Me.Button84)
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
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Name = "Form1"
        Me.Text = "Guitar Mode Maker 3"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
