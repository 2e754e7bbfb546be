<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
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
        Me.Button127 = New System.Windows.Forms.Button()
        Me.Button128 = New System.Windows.Forms.Button()
        Me.Button129 = New System.Windows.Forms.Button()
        Me.Button130 = New System.Windows.Forms.Button()
        Me.Button131 = New System.Windows.Forms.Button()
        Me.Button132 = New System.Windows.Forms.Button()
        Me.Button133 = New System.Windows.Forms.Button()
        Me.Button134 = New System.Windows.Forms.Button()
        Me.Button135 = New System.Windows.Forms.Button()
        Me.Button136 = New System.Windows.Forms.Button()
        Me.Button137 = New System.Windows.Forms.Button()
        Me.Button138 = New System.Windows.Forms.Button()
        Me.Button139 = New System.Windows.Forms.Button()
        Me.Button140 = New System.Windows.Forms.Button()
        Me.Button141 = New System.Windows.Forms.Button()
        Me.Button142 = New System.Windows.Forms.Button()
        Me.Button143 = New System.Windows.Forms.Button()
        Me.Button144 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button145 = New System.Windows.Forms.Button()
        Me.Button146 = New System.Windows.Forms.Button()
        Me.Button147 = New System.Windows.Forms.Button()
        Me.Button148 = New System.Windows.Forms.Button()
        Me.Button149 = New System.Windows.Forms.Button()
        Me.Button150 = New System.Windows.Forms.Button()
        Me.Button151 = New System.Windows.Forms.Button()
        Me.Button152 = New System.Windows.Forms.Button()
        Me.Button153 = New System.Windows.Forms.Button()
        Me.Button154 = New System.Windows.Forms.Button()
        Me.Button155 = New System.Windows.Forms.Button()
        Me.Button156 = New System.Windows.Forms.Button()
        Me.Button157 = New System.Windows.Forms.Button()
        Me.Button158 = New System.Windows.Forms.Button()
        Me.Button159 = New System.Windows.Forms.Button()
        Me.Button160 = New System.Windows.Forms.Button()
        Me.Button161 = New System.Windows.Forms.Button()
        Me.Button163 = New System.Windows.Forms.Button()
        Me.Button164 = New System.Windows.Forms.Button()
        Me.Button165 = New System.Windows.Forms.Button()
        Me.Button166 = New System.Windows.Forms.Button()
        Me.Button167 = New System.Windows.Forms.Button()
        Me.Button168 = New System.Windows.Forms.Button()
        Me.Button169 = New System.Windows.Forms.Button()
        Me.Button170 = New System.Windows.Forms.Button()
        Me.Button171 = New System.Windows.Forms.Button()
        Me.Button172 = New System.Windows.Forms.Button()
        Me.Button173 = New System.Windows.Forms.Button()
        Me.Button174 = New System.Windows.Forms.Button()
        Me.Button162 = New System.Windows.Forms.Button()
        Me.Button175 = New System.Windows.Forms.Button()
        Me.Button176 = New System.Windows.Forms.Button()
        Me.Button177 = New System.Windows.Forms.Button()
        Me.Button178 = New System.Windows.Forms.Button()
        Me.Button179 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button180 = New System.Windows.Forms.Button()
        Me.Button181 = New System.Windows.Forms.Button()
        Me.Button182 = New System.Windows.Forms.Button()
        Me.Button183 = New System.Windows.Forms.Button()
        Me.Button184 = New System.Windows.Forms.Button()
        Me.Button186 = New System.Windows.Forms.Button()
        Me.Button187 = New System.Windows.Forms.Button()
        Me.Button188 = New System.Windows.Forms.Button()
        Me.Button189 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Yellow
        Me.Button1.Location = New System.Drawing.Point(538, 62)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(43, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "5"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Yellow
        Me.Button2.Location = New System.Drawing.Point(392, 239)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(43, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "14"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Yellow
        Me.Button3.Location = New System.Drawing.Point(539, 266)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(43, 23)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "40"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Yellow
        Me.Button4.Location = New System.Drawing.Point(586, 292)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(43, 23)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "54"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Yellow
        Me.Button5.Location = New System.Drawing.Point(636, 292)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(43, 23)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "63"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Yellow
        Me.Button6.Location = New System.Drawing.Point(685, 292)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(43, 23)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "72"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Red
        Me.Button7.Location = New System.Drawing.Point(734, 292)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(43, 23)
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "81"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Yellow
        Me.Button8.Location = New System.Drawing.Point(783, 292)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(43, 23)
        Me.Button8.TabIndex = 7
        Me.Button8.Text = "90"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Yellow
        Me.Button9.Location = New System.Drawing.Point(832, 292)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(43, 23)
        Me.Button9.TabIndex = 8
        Me.Button9.Text = "99"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Yellow
        Me.Button10.Location = New System.Drawing.Point(881, 292)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(43, 23)
        Me.Button10.TabIndex = 9
        Me.Button10.Text = "108"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Yellow
        Me.Button11.Location = New System.Drawing.Point(587, 266)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(43, 23)
        Me.Button11.TabIndex = 10
        Me.Button11.Text = "48"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Yellow
        Me.Button12.Location = New System.Drawing.Point(636, 266)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(43, 23)
        Me.Button12.TabIndex = 11
        Me.Button12.Text = "56"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Red
        Me.Button13.Location = New System.Drawing.Point(685, 266)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(43, 23)
        Me.Button13.TabIndex = 12
        Me.Button13.Text = "64"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Yellow
        Me.Button14.Location = New System.Drawing.Point(734, 266)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(43, 23)
        Me.Button14.TabIndex = 13
        Me.Button14.Text = "72"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Yellow
        Me.Button15.Location = New System.Drawing.Point(783, 266)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(43, 23)
        Me.Button15.TabIndex = 14
        Me.Button15.Text = "80"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Yellow
        Me.Button16.Location = New System.Drawing.Point(832, 266)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(43, 23)
        Me.Button16.TabIndex = 15
        Me.Button16.Text = "88"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.Yellow
        Me.Button17.Location = New System.Drawing.Point(881, 263)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(43, 23)
        Me.Button17.TabIndex = 16
        Me.Button17.Text = "96"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.Yellow
        Me.Button18.Location = New System.Drawing.Point(881, 234)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(43, 23)
        Me.Button18.TabIndex = 17
        Me.Button18.Text = "84"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.Yellow
        Me.Button19.Location = New System.Drawing.Point(832, 237)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(43, 23)
        Me.Button19.TabIndex = 18
        Me.Button19.Text = "77"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.Yellow
        Me.Button20.Location = New System.Drawing.Point(783, 237)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(43, 23)
        Me.Button20.TabIndex = 19
        Me.Button20.Text = "70"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.Yellow
        Me.Button21.Location = New System.Drawing.Point(734, 237)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(43, 23)
        Me.Button21.TabIndex = 20
        Me.Button21.Text = "63"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.Yellow
        Me.Button22.Location = New System.Drawing.Point(881, 205)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(43, 23)
        Me.Button22.TabIndex = 21
        Me.Button22.Text = "72"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.Yellow
        Me.Button23.Location = New System.Drawing.Point(832, 208)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(43, 23)
        Me.Button23.TabIndex = 22
        Me.Button23.Text = "66"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.Yellow
        Me.Button24.Location = New System.Drawing.Point(783, 208)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(43, 23)
        Me.Button24.TabIndex = 23
        Me.Button24.Text = "60"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.Yellow
        Me.Button25.Location = New System.Drawing.Point(734, 208)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(43, 23)
        Me.Button25.TabIndex = 24
        Me.Button25.Text = "54"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.Yellow
        Me.Button26.Location = New System.Drawing.Point(881, 176)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(43, 23)
        Me.Button26.TabIndex = 25
        Me.Button26.Text = "60"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.Yellow
        Me.Button27.Location = New System.Drawing.Point(881, 149)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(43, 23)
        Me.Button27.TabIndex = 26
        Me.Button27.Text = "48"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.Yellow
        Me.Button28.Location = New System.Drawing.Point(832, 176)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(43, 23)
        Me.Button28.TabIndex = 27
        Me.Button28.Text = "55"
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.Yellow
        Me.Button29.Location = New System.Drawing.Point(783, 179)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(43, 23)
        Me.Button29.TabIndex = 28
        Me.Button29.Text = "50"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.Yellow
        Me.Button30.Location = New System.Drawing.Point(734, 179)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(43, 23)
        Me.Button30.TabIndex = 29
        Me.Button30.Text = "45"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.Yellow
        Me.Button31.Location = New System.Drawing.Point(832, 150)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(43, 23)
        Me.Button31.TabIndex = 30
        Me.Button31.Text = "44"
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.Yellow
        Me.Button32.Location = New System.Drawing.Point(783, 150)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(43, 23)
        Me.Button32.TabIndex = 31
        Me.Button32.Text = "40"
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.Yellow
        Me.Button33.Location = New System.Drawing.Point(734, 150)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(43, 23)
        Me.Button33.TabIndex = 32
        Me.Button33.Text = "36"
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.Yellow
        Me.Button34.Location = New System.Drawing.Point(685, 237)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(43, 23)
        Me.Button34.TabIndex = 33
        Me.Button34.Text = "56"
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.Yellow
        Me.Button35.Location = New System.Drawing.Point(685, 208)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(43, 23)
        Me.Button35.TabIndex = 34
        Me.Button35.Text = "48"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.Yellow
        Me.Button36.Location = New System.Drawing.Point(685, 179)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(43, 23)
        Me.Button36.TabIndex = 35
        Me.Button36.Text = "40"
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.Yellow
        Me.Button37.Location = New System.Drawing.Point(685, 150)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(43, 23)
        Me.Button37.TabIndex = 36
        Me.Button37.Text = "32"
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.Red
        Me.Button38.Location = New System.Drawing.Point(636, 237)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(43, 23)
        Me.Button38.TabIndex = 37
        Me.Button38.Text = "49"
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.Yellow
        Me.Button39.Location = New System.Drawing.Point(636, 208)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(43, 23)
        Me.Button39.TabIndex = 38
        Me.Button39.Text = "42"
        Me.Button39.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.Yellow
        Me.Button40.Location = New System.Drawing.Point(636, 179)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(43, 23)
        Me.Button40.TabIndex = 39
        Me.Button40.Text = "35"
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.Yellow
        Me.Button41.Location = New System.Drawing.Point(636, 150)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(43, 23)
        Me.Button41.TabIndex = 40
        Me.Button41.Text = "28"
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.Yellow
        Me.Button42.Location = New System.Drawing.Point(587, 237)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(43, 23)
        Me.Button42.TabIndex = 41
        Me.Button42.Text = "42"
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.Red
        Me.Button43.Location = New System.Drawing.Point(587, 208)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(43, 23)
        Me.Button43.TabIndex = 42
        Me.Button43.Text = "36"
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.Yellow
        Me.Button44.Location = New System.Drawing.Point(586, 179)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(43, 23)
        Me.Button44.TabIndex = 43
        Me.Button44.Text = "30"
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.Yellow
        Me.Button45.Location = New System.Drawing.Point(586, 150)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(43, 23)
        Me.Button45.TabIndex = 44
        Me.Button45.Text = "24"
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.Yellow
        Me.Button46.Location = New System.Drawing.Point(881, 120)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(43, 23)
        Me.Button46.TabIndex = 45
        Me.Button46.Text = "36"
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.Yellow
        Me.Button47.Location = New System.Drawing.Point(832, 121)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(43, 23)
        Me.Button47.TabIndex = 46
        Me.Button47.Text = "33"
        Me.Button47.UseVisualStyleBackColor = False
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.Yellow
        Me.Button48.Location = New System.Drawing.Point(783, 121)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(43, 23)
        Me.Button48.TabIndex = 47
        Me.Button48.Text = "30"
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.Color.Yellow
        Me.Button49.Location = New System.Drawing.Point(734, 121)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(43, 23)
        Me.Button49.TabIndex = 48
        Me.Button49.Text = "27"
        Me.Button49.UseVisualStyleBackColor = False
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.Yellow
        Me.Button50.Location = New System.Drawing.Point(685, 120)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(43, 23)
        Me.Button50.TabIndex = 49
        Me.Button50.Text = "24"
        Me.Button50.UseVisualStyleBackColor = False
        '
        'Button51
        '
        Me.Button51.BackColor = System.Drawing.Color.Yellow
        Me.Button51.Location = New System.Drawing.Point(636, 120)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(43, 23)
        Me.Button51.TabIndex = 50
        Me.Button51.Text = "21"
        Me.Button51.UseVisualStyleBackColor = False
        '
        'Button52
        '
        Me.Button52.BackColor = System.Drawing.Color.Yellow
        Me.Button52.Location = New System.Drawing.Point(587, 120)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(43, 23)
        Me.Button52.TabIndex = 51
        Me.Button52.Text = "18"
        Me.Button52.UseVisualStyleBackColor = False
        '
        'Button53
        '
        Me.Button53.BackColor = System.Drawing.Color.Yellow
        Me.Button53.Location = New System.Drawing.Point(881, 91)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(43, 23)
        Me.Button53.TabIndex = 52
        Me.Button53.Text = "24"
        Me.Button53.UseVisualStyleBackColor = False
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.Color.Yellow
        Me.Button54.Location = New System.Drawing.Point(832, 91)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(43, 23)
        Me.Button54.TabIndex = 53
        Me.Button54.Text = "22"
        Me.Button54.UseVisualStyleBackColor = False
        '
        'Button55
        '
        Me.Button55.BackColor = System.Drawing.Color.Yellow
        Me.Button55.Location = New System.Drawing.Point(783, 91)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(43, 23)
        Me.Button55.TabIndex = 54
        Me.Button55.Text = "20"
        Me.Button55.UseVisualStyleBackColor = False
        '
        'Button56
        '
        Me.Button56.BackColor = System.Drawing.Color.Yellow
        Me.Button56.Location = New System.Drawing.Point(734, 91)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(43, 23)
        Me.Button56.TabIndex = 55
        Me.Button56.Text = "18"
        Me.Button56.UseVisualStyleBackColor = False
        '
        'Button57
        '
        Me.Button57.BackColor = System.Drawing.Color.Yellow
        Me.Button57.Location = New System.Drawing.Point(685, 91)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(43, 23)
        Me.Button57.TabIndex = 56
        Me.Button57.Text = "16"
        Me.Button57.UseVisualStyleBackColor = False
        '
        'Button58
        '
        Me.Button58.BackColor = System.Drawing.Color.Yellow
        Me.Button58.Location = New System.Drawing.Point(636, 91)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(43, 23)
        Me.Button58.TabIndex = 57
        Me.Button58.Text = "14"
        Me.Button58.UseVisualStyleBackColor = False
        '
        'Button59
        '
        Me.Button59.BackColor = System.Drawing.Color.Yellow
        Me.Button59.Location = New System.Drawing.Point(587, 91)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(43, 23)
        Me.Button59.TabIndex = 58
        Me.Button59.Text = "12"
        Me.Button59.UseVisualStyleBackColor = False
        '
        'Button60
        '
        Me.Button60.BackColor = System.Drawing.Color.Yellow
        Me.Button60.Location = New System.Drawing.Point(881, 62)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(43, 23)
        Me.Button60.TabIndex = 59
        Me.Button60.Text = "12"
        Me.Button60.UseVisualStyleBackColor = False
        '
        'Button61
        '
        Me.Button61.BackColor = System.Drawing.Color.Yellow
        Me.Button61.Location = New System.Drawing.Point(832, 62)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(43, 23)
        Me.Button61.TabIndex = 60
        Me.Button61.Text = "11"
        Me.Button61.UseVisualStyleBackColor = False
        '
        'Button62
        '
        Me.Button62.BackColor = System.Drawing.Color.Yellow
        Me.Button62.Location = New System.Drawing.Point(783, 62)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(43, 23)
        Me.Button62.TabIndex = 61
        Me.Button62.Text = "10"
        Me.Button62.UseVisualStyleBackColor = False
        '
        'Button63
        '
        Me.Button63.BackColor = System.Drawing.Color.Yellow
        Me.Button63.Location = New System.Drawing.Point(734, 62)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(43, 23)
        Me.Button63.TabIndex = 62
        Me.Button63.Text = "9"
        Me.Button63.UseVisualStyleBackColor = False
        '
        'Button64
        '
        Me.Button64.BackColor = System.Drawing.Color.Yellow
        Me.Button64.Location = New System.Drawing.Point(685, 62)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(43, 23)
        Me.Button64.TabIndex = 63
        Me.Button64.Text = "8"
        Me.Button64.UseVisualStyleBackColor = False
        '
        'Button65
        '
        Me.Button65.BackColor = System.Drawing.Color.Yellow
        Me.Button65.Location = New System.Drawing.Point(636, 62)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(43, 23)
        Me.Button65.TabIndex = 64
        Me.Button65.Text = "7"
        Me.Button65.UseVisualStyleBackColor = False
        '
        'Button66
        '
        Me.Button66.BackColor = System.Drawing.Color.Yellow
        Me.Button66.Location = New System.Drawing.Point(587, 62)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(43, 23)
        Me.Button66.TabIndex = 65
        Me.Button66.Text = "6"
        Me.Button66.UseVisualStyleBackColor = False
        '
        'Button67
        '
        Me.Button67.BackColor = System.Drawing.Color.Yellow
        Me.Button67.Location = New System.Drawing.Point(539, 237)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(43, 23)
        Me.Button67.TabIndex = 66
        Me.Button67.Text = "35"
        Me.Button67.UseVisualStyleBackColor = False
        '
        'Button68
        '
        Me.Button68.BackColor = System.Drawing.Color.Yellow
        Me.Button68.Location = New System.Drawing.Point(538, 208)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(43, 23)
        Me.Button68.TabIndex = 67
        Me.Button68.Text = "30"
        Me.Button68.UseVisualStyleBackColor = False
        '
        'Button69
        '
        Me.Button69.BackColor = System.Drawing.Color.Red
        Me.Button69.Location = New System.Drawing.Point(538, 179)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(43, 23)
        Me.Button69.TabIndex = 68
        Me.Button69.Text = "25"
        Me.Button69.UseVisualStyleBackColor = False
        '
        'Button70
        '
        Me.Button70.BackColor = System.Drawing.Color.Yellow
        Me.Button70.Location = New System.Drawing.Point(538, 150)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(43, 23)
        Me.Button70.TabIndex = 69
        Me.Button70.Text = "20"
        Me.Button70.UseVisualStyleBackColor = False
        '
        'Button71
        '
        Me.Button71.BackColor = System.Drawing.Color.Yellow
        Me.Button71.Location = New System.Drawing.Point(538, 120)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(43, 23)
        Me.Button71.TabIndex = 70
        Me.Button71.Text = "15"
        Me.Button71.UseVisualStyleBackColor = False
        '
        'Button72
        '
        Me.Button72.BackColor = System.Drawing.Color.Yellow
        Me.Button72.Location = New System.Drawing.Point(538, 91)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(43, 23)
        Me.Button72.TabIndex = 71
        Me.Button72.Text = "10"
        Me.Button72.UseVisualStyleBackColor = False
        '
        'Button73
        '
        Me.Button73.BackColor = System.Drawing.Color.Yellow
        Me.Button73.Location = New System.Drawing.Point(539, 319)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(43, 23)
        Me.Button73.TabIndex = 72
        Me.Button73.Text = "50"
        Me.Button73.UseVisualStyleBackColor = False
        '
        'Button74
        '
        Me.Button74.BackColor = System.Drawing.Color.Yellow
        Me.Button74.Location = New System.Drawing.Point(586, 348)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(43, 23)
        Me.Button74.TabIndex = 73
        Me.Button74.Text = "66"
        Me.Button74.UseVisualStyleBackColor = False
        '
        'Button75
        '
        Me.Button75.BackColor = System.Drawing.Color.Yellow
        Me.Button75.Location = New System.Drawing.Point(636, 348)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(43, 23)
        Me.Button75.TabIndex = 74
        Me.Button75.Text = "77"
        Me.Button75.UseVisualStyleBackColor = False
        '
        'Button76
        '
        Me.Button76.BackColor = System.Drawing.Color.Yellow
        Me.Button76.Location = New System.Drawing.Point(685, 348)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(43, 23)
        Me.Button76.TabIndex = 75
        Me.Button76.Text = "88"
        Me.Button76.UseVisualStyleBackColor = False
        '
        'Button77
        '
        Me.Button77.BackColor = System.Drawing.Color.Yellow
        Me.Button77.Location = New System.Drawing.Point(734, 348)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(43, 23)
        Me.Button77.TabIndex = 76
        Me.Button77.Text = "99"
        Me.Button77.UseVisualStyleBackColor = False
        '
        'Button78
        '
        Me.Button78.BackColor = System.Drawing.Color.Yellow
        Me.Button78.Location = New System.Drawing.Point(783, 348)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(43, 23)
        Me.Button78.TabIndex = 77
        Me.Button78.Text = "110"
        Me.Button78.UseVisualStyleBackColor = False
        '
        'Button79
        '
        Me.Button79.BackColor = System.Drawing.Color.Red
        Me.Button79.Location = New System.Drawing.Point(832, 348)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(43, 23)
        Me.Button79.TabIndex = 78
        Me.Button79.Text = "121"
        Me.Button79.UseVisualStyleBackColor = False
        '
        'Button80
        '
        Me.Button80.BackColor = System.Drawing.Color.Yellow
        Me.Button80.Location = New System.Drawing.Point(881, 348)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(43, 23)
        Me.Button80.TabIndex = 79
        Me.Button80.Text = "132"
        Me.Button80.UseVisualStyleBackColor = False
        '
        'Button81
        '
        Me.Button81.BackColor = System.Drawing.Color.Yellow
        Me.Button81.Location = New System.Drawing.Point(586, 319)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(43, 23)
        Me.Button81.TabIndex = 80
        Me.Button81.Text = "60"
        Me.Button81.UseVisualStyleBackColor = False
        '
        'Button82
        '
        Me.Button82.BackColor = System.Drawing.Color.Yellow
        Me.Button82.Location = New System.Drawing.Point(636, 319)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(43, 23)
        Me.Button82.TabIndex = 81
        Me.Button82.Text = "70"
        Me.Button82.UseVisualStyleBackColor = False
        '
        'Button83
        '
        Me.Button83.BackColor = System.Drawing.Color.Yellow
        Me.Button83.Location = New System.Drawing.Point(685, 319)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(43, 23)
        Me.Button83.TabIndex = 82
        Me.Button83.Text = "80"
        Me.Button83.UseVisualStyleBackColor = False
        '
        'Button84
        '
        Me.Button84.BackColor = System.Drawing.Color.Yellow
        Me.Button84.Location = New System.Drawing.Point(734, 319)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(43, 23)
        Me.Button84.TabIndex = 83
        Me.Button84.Text = "90"
        Me.Button84.UseVisualStyleBackColor = False
        '
        'Button85
        '
        Me.Button85.BackColor = System.Drawing.Color.Red
        Me.Button85.Location = New System.Drawing.Point(783, 319)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(43, 23)
        Me.Button85.TabIndex = 84
        Me.Button85.Text = "100"
        Me.Button85.UseVisualStyleBackColor = False
        '
        'Button86
        '
        Me.Button86.BackColor = System.Drawing.Color.Yellow
        Me.Button86.Location = New System.Drawing.Point(832, 319)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(43, 23)
        Me.Button86.TabIndex = 85
        Me.Button86.Text = "110"
        Me.Button86.UseVisualStyleBackColor = False
        '
        'Button87
        '
        Me.Button87.BackColor = System.Drawing.Color.Yellow
        Me.Button87.Location = New System.Drawing.Point(881, 319)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(43, 23)
        Me.Button87.TabIndex = 86
        Me.Button87.Text = "120"
        Me.Button87.UseVisualStyleBackColor = False
        '
        'Button88
        '
        Me.Button88.BackColor = System.Drawing.Color.Yellow
        Me.Button88.Location = New System.Drawing.Point(734, 377)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(43, 23)
        Me.Button88.TabIndex = 87
        Me.Button88.Text = "108"
        Me.Button88.UseVisualStyleBackColor = False
        '
        'Button89
        '
        Me.Button89.BackColor = System.Drawing.Color.Yellow
        Me.Button89.Location = New System.Drawing.Point(685, 377)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(43, 23)
        Me.Button89.TabIndex = 88
        Me.Button89.Text = "96"
        Me.Button89.UseVisualStyleBackColor = False
        '
        'Button90
        '
        Me.Button90.BackColor = System.Drawing.Color.Yellow
        Me.Button90.Location = New System.Drawing.Point(637, 377)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(43, 23)
        Me.Button90.TabIndex = 89
        Me.Button90.Text = "84"
        Me.Button90.UseVisualStyleBackColor = False
        '
        'Button91
        '
        Me.Button91.BackColor = System.Drawing.Color.Yellow
        Me.Button91.Location = New System.Drawing.Point(588, 377)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(43, 23)
        Me.Button91.TabIndex = 90
        Me.Button91.Text = "72"
        Me.Button91.UseVisualStyleBackColor = False
        '
        'Button92
        '
        Me.Button92.BackColor = System.Drawing.Color.Yellow
        Me.Button92.Location = New System.Drawing.Point(539, 377)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(43, 23)
        Me.Button92.TabIndex = 91
        Me.Button92.Text = "60"
        Me.Button92.UseVisualStyleBackColor = False
        '
        'Button93
        '
        Me.Button93.BackColor = System.Drawing.Color.Yellow
        Me.Button93.Location = New System.Drawing.Point(539, 348)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(43, 23)
        Me.Button93.TabIndex = 92
        Me.Button93.Text = "55"
        Me.Button93.UseVisualStyleBackColor = False
        '
        'Button94
        '
        Me.Button94.BackColor = System.Drawing.Color.Red
        Me.Button94.Location = New System.Drawing.Point(881, 377)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(43, 23)
        Me.Button94.TabIndex = 93
        Me.Button94.Text = "144"
        Me.Button94.UseVisualStyleBackColor = False
        '
        'Button95
        '
        Me.Button95.BackColor = System.Drawing.Color.Yellow
        Me.Button95.Location = New System.Drawing.Point(832, 377)
        Me.Button95.Name = "Button95"
        Me.Button95.Size = New System.Drawing.Size(43, 23)
        Me.Button95.TabIndex = 94
        Me.Button95.Text = "132"
        Me.Button95.UseVisualStyleBackColor = False
        '
        'Button96
        '
        Me.Button96.BackColor = System.Drawing.Color.Yellow
        Me.Button96.Location = New System.Drawing.Point(783, 377)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(43, 23)
        Me.Button96.TabIndex = 95
        Me.Button96.Text = "120"
        Me.Button96.UseVisualStyleBackColor = False
        '
        'Button97
        '
        Me.Button97.BackColor = System.Drawing.Color.Yellow
        Me.Button97.Location = New System.Drawing.Point(489, 239)
        Me.Button97.Name = "Button97"
        Me.Button97.Size = New System.Drawing.Size(43, 23)
        Me.Button97.TabIndex = 96
        Me.Button97.Text = "28"
        Me.Button97.UseVisualStyleBackColor = False
        '
        'Button98
        '
        Me.Button98.BackColor = System.Drawing.Color.Yellow
        Me.Button98.Location = New System.Drawing.Point(490, 266)
        Me.Button98.Name = "Button98"
        Me.Button98.Size = New System.Drawing.Size(43, 23)
        Me.Button98.TabIndex = 97
        Me.Button98.Text = "32"
        Me.Button98.UseVisualStyleBackColor = False
        '
        'Button99
        '
        Me.Button99.BackColor = System.Drawing.Color.Yellow
        Me.Button99.Location = New System.Drawing.Point(489, 210)
        Me.Button99.Name = "Button99"
        Me.Button99.Size = New System.Drawing.Size(43, 23)
        Me.Button99.TabIndex = 98
        Me.Button99.Text = "24"
        Me.Button99.UseVisualStyleBackColor = False
        '
        'Button100
        '
        Me.Button100.BackColor = System.Drawing.Color.Yellow
        Me.Button100.Location = New System.Drawing.Point(490, 179)
        Me.Button100.Name = "Button100"
        Me.Button100.Size = New System.Drawing.Size(43, 23)
        Me.Button100.TabIndex = 99
        Me.Button100.Text = "20"
        Me.Button100.UseVisualStyleBackColor = False
        '
        'Button101
        '
        Me.Button101.BackColor = System.Drawing.Color.Red
        Me.Button101.Location = New System.Drawing.Point(490, 150)
        Me.Button101.Name = "Button101"
        Me.Button101.Size = New System.Drawing.Size(43, 23)
        Me.Button101.TabIndex = 100
        Me.Button101.Text = "16"
        Me.Button101.UseVisualStyleBackColor = False
        '
        'Button102
        '
        Me.Button102.BackColor = System.Drawing.Color.Yellow
        Me.Button102.Location = New System.Drawing.Point(490, 121)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(43, 23)
        Me.Button102.TabIndex = 101
        Me.Button102.Text = "12"
        Me.Button102.UseVisualStyleBackColor = False
        '
        'Button103
        '
        Me.Button103.BackColor = System.Drawing.Color.Yellow
        Me.Button103.Location = New System.Drawing.Point(489, 91)
        Me.Button103.Name = "Button103"
        Me.Button103.Size = New System.Drawing.Size(43, 23)
        Me.Button103.TabIndex = 102
        Me.Button103.Text = "8"
        Me.Button103.UseVisualStyleBackColor = False
        '
        'Button104
        '
        Me.Button104.BackColor = System.Drawing.Color.Yellow
        Me.Button104.Location = New System.Drawing.Point(489, 62)
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(43, 23)
        Me.Button104.TabIndex = 103
        Me.Button104.Text = "4"
        Me.Button104.UseVisualStyleBackColor = False
        '
        'Button105
        '
        Me.Button105.BackColor = System.Drawing.Color.Yellow
        Me.Button105.Location = New System.Drawing.Point(490, 292)
        Me.Button105.Name = "Button105"
        Me.Button105.Size = New System.Drawing.Size(43, 23)
        Me.Button105.TabIndex = 104
        Me.Button105.Text = "36"
        Me.Button105.UseVisualStyleBackColor = False
        '
        'Button106
        '
        Me.Button106.BackColor = System.Drawing.Color.Yellow
        Me.Button106.Location = New System.Drawing.Point(490, 319)
        Me.Button106.Name = "Button106"
        Me.Button106.Size = New System.Drawing.Size(43, 23)
        Me.Button106.TabIndex = 105
        Me.Button106.Text = "40"
        Me.Button106.UseVisualStyleBackColor = False
        '
        'Button107
        '
        Me.Button107.BackColor = System.Drawing.Color.Yellow
        Me.Button107.Location = New System.Drawing.Point(490, 377)
        Me.Button107.Name = "Button107"
        Me.Button107.Size = New System.Drawing.Size(43, 23)
        Me.Button107.TabIndex = 106
        Me.Button107.Text = "48"
        Me.Button107.UseVisualStyleBackColor = False
        '
        'Button108
        '
        Me.Button108.BackColor = System.Drawing.Color.Yellow
        Me.Button108.Location = New System.Drawing.Point(490, 348)
        Me.Button108.Name = "Button108"
        Me.Button108.Size = New System.Drawing.Size(43, 23)
        Me.Button108.TabIndex = 107
        Me.Button108.Text = "44"
        Me.Button108.UseVisualStyleBackColor = False
        '
        'Button109
        '
        Me.Button109.BackColor = System.Drawing.Color.Yellow
        Me.Button109.Location = New System.Drawing.Point(441, 149)
        Me.Button109.Name = "Button109"
        Me.Button109.Size = New System.Drawing.Size(43, 23)
        Me.Button109.TabIndex = 108
        Me.Button109.Text = "12"
        Me.Button109.UseVisualStyleBackColor = False
        '
        'Button110
        '
        Me.Button110.BackColor = System.Drawing.Color.Red
        Me.Button110.Location = New System.Drawing.Point(440, 121)
        Me.Button110.Name = "Button110"
        Me.Button110.Size = New System.Drawing.Size(43, 23)
        Me.Button110.TabIndex = 109
        Me.Button110.Text = "9"
        Me.Button110.UseVisualStyleBackColor = False
        '
        'Button111
        '
        Me.Button111.BackColor = System.Drawing.Color.Yellow
        Me.Button111.Location = New System.Drawing.Point(440, 91)
        Me.Button111.Name = "Button111"
        Me.Button111.Size = New System.Drawing.Size(43, 23)
        Me.Button111.TabIndex = 110
        Me.Button111.Text = "6"
        Me.Button111.UseVisualStyleBackColor = False
        '
        'Button112
        '
        Me.Button112.BackColor = System.Drawing.Color.Yellow
        Me.Button112.Location = New System.Drawing.Point(440, 62)
        Me.Button112.Name = "Button112"
        Me.Button112.Size = New System.Drawing.Size(43, 23)
        Me.Button112.TabIndex = 111
        Me.Button112.Text = "3"
        Me.Button112.UseVisualStyleBackColor = False
        '
        'Button113
        '
        Me.Button113.BackColor = System.Drawing.Color.Yellow
        Me.Button113.Location = New System.Drawing.Point(441, 179)
        Me.Button113.Name = "Button113"
        Me.Button113.Size = New System.Drawing.Size(43, 23)
        Me.Button113.TabIndex = 112
        Me.Button113.Text = "15"
        Me.Button113.UseVisualStyleBackColor = False
        '
        'Button114
        '
        Me.Button114.BackColor = System.Drawing.Color.Yellow
        Me.Button114.Location = New System.Drawing.Point(441, 210)
        Me.Button114.Name = "Button114"
        Me.Button114.Size = New System.Drawing.Size(43, 23)
        Me.Button114.TabIndex = 113
        Me.Button114.Text = "18"
        Me.Button114.UseVisualStyleBackColor = False
        '
        'Button115
        '
        Me.Button115.BackColor = System.Drawing.Color.Yellow
        Me.Button115.Location = New System.Drawing.Point(441, 239)
        Me.Button115.Name = "Button115"
        Me.Button115.Size = New System.Drawing.Size(43, 23)
        Me.Button115.TabIndex = 114
        Me.Button115.Text = "21"
        Me.Button115.UseVisualStyleBackColor = False
        '
        'Button116
        '
        Me.Button116.BackColor = System.Drawing.Color.Yellow
        Me.Button116.Location = New System.Drawing.Point(441, 266)
        Me.Button116.Name = "Button116"
        Me.Button116.Size = New System.Drawing.Size(43, 23)
        Me.Button116.TabIndex = 115
        Me.Button116.Text = "24"
        Me.Button116.UseVisualStyleBackColor = False
        '
        'Button117
        '
        Me.Button117.BackColor = System.Drawing.Color.Yellow
        Me.Button117.Location = New System.Drawing.Point(441, 350)
        Me.Button117.Name = "Button117"
        Me.Button117.Size = New System.Drawing.Size(43, 23)
        Me.Button117.TabIndex = 116
        Me.Button117.Text = "33"
        Me.Button117.UseVisualStyleBackColor = False
        '
        'Button118
        '
        Me.Button118.BackColor = System.Drawing.Color.Yellow
        Me.Button118.Location = New System.Drawing.Point(441, 319)
        Me.Button118.Name = "Button118"
        Me.Button118.Size = New System.Drawing.Size(43, 23)
        Me.Button118.TabIndex = 117
        Me.Button118.Text = "30"
        Me.Button118.UseVisualStyleBackColor = False
        '
        'Button119
        '
        Me.Button119.BackColor = System.Drawing.Color.Yellow
        Me.Button119.Location = New System.Drawing.Point(441, 292)
        Me.Button119.Name = "Button119"
        Me.Button119.Size = New System.Drawing.Size(43, 23)
        Me.Button119.TabIndex = 118
        Me.Button119.Text = "27"
        Me.Button119.UseVisualStyleBackColor = False
        '
        'Button120
        '
        Me.Button120.BackColor = System.Drawing.Color.Yellow
        Me.Button120.Location = New System.Drawing.Point(441, 377)
        Me.Button120.Name = "Button120"
        Me.Button120.Size = New System.Drawing.Size(43, 23)
        Me.Button120.TabIndex = 119
        Me.Button120.Text = "36"
        Me.Button120.UseVisualStyleBackColor = False
        '
        'Button121
        '
        Me.Button121.BackColor = System.Drawing.Color.Yellow
        Me.Button121.Location = New System.Drawing.Point(392, 348)
        Me.Button121.Name = "Button121"
        Me.Button121.Size = New System.Drawing.Size(43, 23)
        Me.Button121.TabIndex = 120
        Me.Button121.Text = "22"
        Me.Button121.UseVisualStyleBackColor = False
        '
        'Button122
        '
        Me.Button122.BackColor = System.Drawing.Color.Yellow
        Me.Button122.Location = New System.Drawing.Point(392, 319)
        Me.Button122.Name = "Button122"
        Me.Button122.Size = New System.Drawing.Size(43, 23)
        Me.Button122.TabIndex = 121
        Me.Button122.Text = "20"
        Me.Button122.UseVisualStyleBackColor = False
        '
        'Button123
        '
        Me.Button123.BackColor = System.Drawing.Color.Yellow
        Me.Button123.Location = New System.Drawing.Point(537, 292)
        Me.Button123.Name = "Button123"
        Me.Button123.Size = New System.Drawing.Size(43, 23)
        Me.Button123.TabIndex = 122
        Me.Button123.Text = "45"
        Me.Button123.UseVisualStyleBackColor = False
        '
        'Button124
        '
        Me.Button124.BackColor = System.Drawing.Color.Yellow
        Me.Button124.Location = New System.Drawing.Point(392, 292)
        Me.Button124.Name = "Button124"
        Me.Button124.Size = New System.Drawing.Size(43, 23)
        Me.Button124.TabIndex = 123
        Me.Button124.Text = "18"
        Me.Button124.UseVisualStyleBackColor = False
        '
        'Button125
        '
        Me.Button125.BackColor = System.Drawing.Color.Yellow
        Me.Button125.Location = New System.Drawing.Point(392, 266)
        Me.Button125.Name = "Button125"
        Me.Button125.Size = New System.Drawing.Size(43, 23)
        Me.Button125.TabIndex = 124
        Me.Button125.Text = "16"
        Me.Button125.UseVisualStyleBackColor = False
        '
        'Button126
        '
        Me.Button126.BackColor = System.Drawing.Color.Yellow
        Me.Button126.Location = New System.Drawing.Point(392, 377)
        Me.Button126.Name = "Button126"
        Me.Button126.Size = New System.Drawing.Size(43, 23)
        Me.Button126.TabIndex = 125
        Me.Button126.Text = "24"
        Me.Button126.UseVisualStyleBackColor = False
        '
        'Button127
        '
        Me.Button127.BackColor = System.Drawing.Color.Yellow
        Me.Button127.Location = New System.Drawing.Point(392, 210)
        Me.Button127.Name = "Button127"
        Me.Button127.Size = New System.Drawing.Size(43, 23)
        Me.Button127.TabIndex = 126
        Me.Button127.Text = "12"
        Me.Button127.UseVisualStyleBackColor = False
        '
        'Button128
        '
        Me.Button128.BackColor = System.Drawing.Color.Yellow
        Me.Button128.Location = New System.Drawing.Point(392, 179)
        Me.Button128.Name = "Button128"
        Me.Button128.Size = New System.Drawing.Size(43, 23)
        Me.Button128.TabIndex = 127
        Me.Button128.Text = "10"
        Me.Button128.UseVisualStyleBackColor = False
        '
        'Button129
        '
        Me.Button129.BackColor = System.Drawing.Color.Yellow
        Me.Button129.Location = New System.Drawing.Point(392, 150)
        Me.Button129.Name = "Button129"
        Me.Button129.Size = New System.Drawing.Size(43, 23)
        Me.Button129.TabIndex = 128
        Me.Button129.Text = "8"
        Me.Button129.UseVisualStyleBackColor = False
        '
        'Button130
        '
        Me.Button130.BackColor = System.Drawing.Color.Yellow
        Me.Button130.Location = New System.Drawing.Point(391, 121)
        Me.Button130.Name = "Button130"
        Me.Button130.Size = New System.Drawing.Size(43, 23)
        Me.Button130.TabIndex = 129
        Me.Button130.Text = "6"
        Me.Button130.UseVisualStyleBackColor = False
        '
        'Button131
        '
        Me.Button131.BackColor = System.Drawing.Color.Red
        Me.Button131.Location = New System.Drawing.Point(391, 91)
        Me.Button131.Name = "Button131"
        Me.Button131.Size = New System.Drawing.Size(43, 23)
        Me.Button131.TabIndex = 130
        Me.Button131.Text = "4"
        Me.Button131.UseVisualStyleBackColor = False
        '
        'Button132
        '
        Me.Button132.BackColor = System.Drawing.Color.Yellow
        Me.Button132.Location = New System.Drawing.Point(391, 62)
        Me.Button132.Name = "Button132"
        Me.Button132.Size = New System.Drawing.Size(43, 23)
        Me.Button132.TabIndex = 131
        Me.Button132.Text = "2"
        Me.Button132.UseVisualStyleBackColor = False
        '
        'Button133
        '
        Me.Button133.BackColor = System.Drawing.Color.Red
        Me.Button133.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button133.Location = New System.Drawing.Point(343, 62)
        Me.Button133.Name = "Button133"
        Me.Button133.Size = New System.Drawing.Size(43, 23)
        Me.Button133.TabIndex = 132
        Me.Button133.Text = "1"
        Me.Button133.UseVisualStyleBackColor = False
        '
        'Button134
        '
        Me.Button134.BackColor = System.Drawing.Color.Yellow
        Me.Button134.Location = New System.Drawing.Point(342, 91)
        Me.Button134.Name = "Button134"
        Me.Button134.Size = New System.Drawing.Size(43, 23)
        Me.Button134.TabIndex = 133
        Me.Button134.Text = "2"
        Me.Button134.UseVisualStyleBackColor = False
        '
        'Button135
        '
        Me.Button135.BackColor = System.Drawing.Color.Yellow
        Me.Button135.Location = New System.Drawing.Point(342, 121)
        Me.Button135.Name = "Button135"
        Me.Button135.Size = New System.Drawing.Size(43, 23)
        Me.Button135.TabIndex = 134
        Me.Button135.Text = "3"
        Me.Button135.UseVisualStyleBackColor = False
        '
        'Button136
        '
        Me.Button136.BackColor = System.Drawing.Color.Yellow
        Me.Button136.Location = New System.Drawing.Point(343, 150)
        Me.Button136.Name = "Button136"
        Me.Button136.Size = New System.Drawing.Size(43, 23)
        Me.Button136.TabIndex = 135
        Me.Button136.Text = "4"
        Me.Button136.UseVisualStyleBackColor = False
        '
        'Button137
        '
        Me.Button137.BackColor = System.Drawing.Color.Yellow
        Me.Button137.Location = New System.Drawing.Point(343, 179)
        Me.Button137.Name = "Button137"
        Me.Button137.Size = New System.Drawing.Size(43, 23)
        Me.Button137.TabIndex = 136
        Me.Button137.Text = "5"
        Me.Button137.UseVisualStyleBackColor = False
        '
        'Button138
        '
        Me.Button138.BackColor = System.Drawing.Color.Yellow
        Me.Button138.Location = New System.Drawing.Point(343, 210)
        Me.Button138.Name = "Button138"
        Me.Button138.Size = New System.Drawing.Size(43, 23)
        Me.Button138.TabIndex = 137
        Me.Button138.Text = "6"
        Me.Button138.UseVisualStyleBackColor = False
        '
        'Button139
        '
        Me.Button139.BackColor = System.Drawing.Color.Yellow
        Me.Button139.Location = New System.Drawing.Point(343, 237)
        Me.Button139.Name = "Button139"
        Me.Button139.Size = New System.Drawing.Size(43, 23)
        Me.Button139.TabIndex = 138
        Me.Button139.Text = "7"
        Me.Button139.UseVisualStyleBackColor = False
        '
        'Button140
        '
        Me.Button140.BackColor = System.Drawing.Color.Yellow
        Me.Button140.Location = New System.Drawing.Point(343, 266)
        Me.Button140.Name = "Button140"
        Me.Button140.Size = New System.Drawing.Size(43, 23)
        Me.Button140.TabIndex = 139
        Me.Button140.Text = "8"
        Me.Button140.UseVisualStyleBackColor = False
        '
        'Button141
        '
        Me.Button141.BackColor = System.Drawing.Color.Yellow
        Me.Button141.Location = New System.Drawing.Point(343, 292)
        Me.Button141.Name = "Button141"
        Me.Button141.Size = New System.Drawing.Size(43, 23)
        Me.Button141.TabIndex = 140
        Me.Button141.Text = "9"
        Me.Button141.UseVisualStyleBackColor = False
        '
        'Button142
        '
        Me.Button142.BackColor = System.Drawing.Color.Yellow
        Me.Button142.Location = New System.Drawing.Point(342, 319)
        Me.Button142.Name = "Button142"
        Me.Button142.Size = New System.Drawing.Size(43, 23)
        Me.Button142.TabIndex = 141
        Me.Button142.Text = "10"
        Me.Button142.UseVisualStyleBackColor = False
        '
        'Button143
        '
        Me.Button143.BackColor = System.Drawing.Color.Yellow
        Me.Button143.Location = New System.Drawing.Point(342, 348)
        Me.Button143.Name = "Button143"
        Me.Button143.Size = New System.Drawing.Size(43, 23)
        Me.Button143.TabIndex = 142
        Me.Button143.Text = "11"
        Me.Button143.UseVisualStyleBackColor = False
        '
        'Button144
        '
        Me.Button144.BackColor = System.Drawing.Color.Yellow
        Me.Button144.Location = New System.Drawing.Point(343, 377)
        Me.Button144.Name = "Button144"
        Me.Button144.Size = New System.Drawing.Size(43, 23)
        Me.Button144.TabIndex = 143
        Me.Button144.Text = "12"
        Me.Button144.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Lavender
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(460, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(250, 13)
        Me.Label2.TabIndex = 144
        Me.Label2.Text = "Use this chart to practice your times tables"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Lavender
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(300, 418)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(359, 13)
        Me.Label3.TabIndex = 145
        Me.Label3.Text = "Look at the ducks in the picture below how many can you see"
        '
        'Button145
        '
        Me.Button145.BackgroundImage = CType(resources.GetObject("Button145.BackgroundImage"), System.Drawing.Image)
        Me.Button145.Location = New System.Drawing.Point(294, 434)
        Me.Button145.Name = "Button145"
        Me.Button145.Size = New System.Drawing.Size(306, 74)
        Me.Button145.TabIndex = 146
        Me.Button145.UseVisualStyleBackColor = True
        '
        'Button146
        '
        Me.Button146.Location = New System.Drawing.Point(614, 438)
        Me.Button146.Name = "Button146"
        Me.Button146.Size = New System.Drawing.Size(39, 20)
        Me.Button146.TabIndex = 147
        Me.Button146.Text = "="
        Me.Button146.UseVisualStyleBackColor = True
        '
        'Button147
        '
        Me.Button147.Location = New System.Drawing.Point(659, 435)
        Me.Button147.Name = "Button147"
        Me.Button147.Size = New System.Drawing.Size(75, 23)
        Me.Button147.TabIndex = 148
        Me.Button147.Text = "3"
        Me.Button147.UseVisualStyleBackColor = True
        '
        'Button148
        '
        Me.Button148.Location = New System.Drawing.Point(740, 435)
        Me.Button148.Name = "Button148"
        Me.Button148.Size = New System.Drawing.Size(75, 23)
        Me.Button148.TabIndex = 149
        Me.Button148.Text = "4"
        Me.Button148.UseVisualStyleBackColor = True
        '
        'Button149
        '
        Me.Button149.Location = New System.Drawing.Point(822, 434)
        Me.Button149.Name = "Button149"
        Me.Button149.Size = New System.Drawing.Size(75, 23)
        Me.Button149.TabIndex = 150
        Me.Button149.Text = "5"
        Me.Button149.UseVisualStyleBackColor = True
        '
        'Button150
        '
        Me.Button150.BackColor = System.Drawing.Color.Red
        Me.Button150.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button150.Location = New System.Drawing.Point(294, 62)
        Me.Button150.Name = "Button150"
        Me.Button150.Size = New System.Drawing.Size(43, 23)
        Me.Button150.TabIndex = 151
        Me.Button150.Text = "1"
        Me.Button150.UseVisualStyleBackColor = False
        '
        'Button151
        '
        Me.Button151.BackColor = System.Drawing.Color.Red
        Me.Button151.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button151.Location = New System.Drawing.Point(831, 33)
        Me.Button151.Name = "Button151"
        Me.Button151.Size = New System.Drawing.Size(43, 23)
        Me.Button151.TabIndex = 152
        Me.Button151.Text = "11"
        Me.Button151.UseVisualStyleBackColor = False
        '
        'Button152
        '
        Me.Button152.BackColor = System.Drawing.Color.Red
        Me.Button152.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button152.Location = New System.Drawing.Point(783, 33)
        Me.Button152.Name = "Button152"
        Me.Button152.Size = New System.Drawing.Size(43, 23)
        Me.Button152.TabIndex = 153
        Me.Button152.Text = "10"
        Me.Button152.UseVisualStyleBackColor = False
        '
        'Button153
        '
        Me.Button153.BackColor = System.Drawing.Color.Red
        Me.Button153.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button153.Location = New System.Drawing.Point(734, 33)
        Me.Button153.Name = "Button153"
        Me.Button153.Size = New System.Drawing.Size(43, 23)
        Me.Button153.TabIndex = 154
        Me.Button153.Text = "9"
        Me.Button153.UseVisualStyleBackColor = False
        '
        'Button154
        '
        Me.Button154.BackColor = System.Drawing.Color.Red
        Me.Button154.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button154.Location = New System.Drawing.Point(685, 33)
        Me.Button154.Name = "Button154"
        Me.Button154.Size = New System.Drawing.Size(43, 23)
        Me.Button154.TabIndex = 155
        Me.Button154.Text = "8"
        Me.Button154.UseVisualStyleBackColor = False
        '
        'Button155
        '
        Me.Button155.BackColor = System.Drawing.Color.Red
        Me.Button155.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button155.Location = New System.Drawing.Point(637, 33)
        Me.Button155.Name = "Button155"
        Me.Button155.Size = New System.Drawing.Size(43, 23)
        Me.Button155.TabIndex = 156
        Me.Button155.Text = "7"
        Me.Button155.UseVisualStyleBackColor = False
        '
        'Button156
        '
        Me.Button156.BackColor = System.Drawing.Color.Red
        Me.Button156.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button156.Location = New System.Drawing.Point(586, 33)
        Me.Button156.Name = "Button156"
        Me.Button156.Size = New System.Drawing.Size(43, 23)
        Me.Button156.TabIndex = 157
        Me.Button156.Text = "6"
        Me.Button156.UseVisualStyleBackColor = False
        '
        'Button157
        '
        Me.Button157.BackColor = System.Drawing.Color.Red
        Me.Button157.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button157.Location = New System.Drawing.Point(539, 33)
        Me.Button157.Name = "Button157"
        Me.Button157.Size = New System.Drawing.Size(43, 23)
        Me.Button157.TabIndex = 158
        Me.Button157.Text = "5"
        Me.Button157.UseVisualStyleBackColor = False
        '
        'Button158
        '
        Me.Button158.BackColor = System.Drawing.Color.Red
        Me.Button158.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button158.Location = New System.Drawing.Point(489, 33)
        Me.Button158.Name = "Button158"
        Me.Button158.Size = New System.Drawing.Size(43, 23)
        Me.Button158.TabIndex = 159
        Me.Button158.Text = "4"
        Me.Button158.UseVisualStyleBackColor = False
        '
        'Button159
        '
        Me.Button159.BackColor = System.Drawing.Color.Red
        Me.Button159.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button159.Location = New System.Drawing.Point(441, 33)
        Me.Button159.Name = "Button159"
        Me.Button159.Size = New System.Drawing.Size(43, 23)
        Me.Button159.TabIndex = 160
        Me.Button159.Text = "3"
        Me.Button159.UseVisualStyleBackColor = False
        '
        'Button160
        '
        Me.Button160.BackColor = System.Drawing.Color.Red
        Me.Button160.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button160.Location = New System.Drawing.Point(392, 33)
        Me.Button160.Name = "Button160"
        Me.Button160.Size = New System.Drawing.Size(43, 23)
        Me.Button160.TabIndex = 161
        Me.Button160.Text = "2"
        Me.Button160.UseVisualStyleBackColor = False
        '
        'Button161
        '
        Me.Button161.BackColor = System.Drawing.Color.Red
        Me.Button161.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button161.Location = New System.Drawing.Point(343, 33)
        Me.Button161.Name = "Button161"
        Me.Button161.Size = New System.Drawing.Size(43, 23)
        Me.Button161.TabIndex = 162
        Me.Button161.Text = "1"
        Me.Button161.UseVisualStyleBackColor = False
        '
        'Button163
        '
        Me.Button163.BackColor = System.Drawing.Color.Red
        Me.Button163.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button163.Location = New System.Drawing.Point(294, 377)
        Me.Button163.Name = "Button163"
        Me.Button163.Size = New System.Drawing.Size(43, 23)
        Me.Button163.TabIndex = 164
        Me.Button163.Text = "12"
        Me.Button163.UseVisualStyleBackColor = False
        '
        'Button164
        '
        Me.Button164.BackColor = System.Drawing.Color.Red
        Me.Button164.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button164.Location = New System.Drawing.Point(293, 348)
        Me.Button164.Name = "Button164"
        Me.Button164.Size = New System.Drawing.Size(43, 23)
        Me.Button164.TabIndex = 165
        Me.Button164.Text = "11"
        Me.Button164.UseVisualStyleBackColor = False
        '
        'Button165
        '
        Me.Button165.BackColor = System.Drawing.Color.Red
        Me.Button165.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button165.Location = New System.Drawing.Point(294, 319)
        Me.Button165.Name = "Button165"
        Me.Button165.Size = New System.Drawing.Size(43, 23)
        Me.Button165.TabIndex = 166
        Me.Button165.Text = "10"
        Me.Button165.UseVisualStyleBackColor = False
        '
        'Button166
        '
        Me.Button166.BackColor = System.Drawing.Color.Red
        Me.Button166.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button166.Location = New System.Drawing.Point(294, 292)
        Me.Button166.Name = "Button166"
        Me.Button166.Size = New System.Drawing.Size(43, 23)
        Me.Button166.TabIndex = 167
        Me.Button166.Text = "9"
        Me.Button166.UseVisualStyleBackColor = False
        '
        'Button167
        '
        Me.Button167.BackColor = System.Drawing.Color.Red
        Me.Button167.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button167.Location = New System.Drawing.Point(294, 266)
        Me.Button167.Name = "Button167"
        Me.Button167.Size = New System.Drawing.Size(43, 23)
        Me.Button167.TabIndex = 168
        Me.Button167.Text = "8"
        Me.Button167.UseVisualStyleBackColor = False
        '
        'Button168
        '
        Me.Button168.BackColor = System.Drawing.Color.Red
        Me.Button168.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button168.Location = New System.Drawing.Point(294, 237)
        Me.Button168.Name = "Button168"
        Me.Button168.Size = New System.Drawing.Size(43, 23)
        Me.Button168.TabIndex = 169
        Me.Button168.Text = "7"
        Me.Button168.UseVisualStyleBackColor = False
        '
        'Button169
        '
        Me.Button169.BackColor = System.Drawing.Color.Red
        Me.Button169.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button169.Location = New System.Drawing.Point(294, 210)
        Me.Button169.Name = "Button169"
        Me.Button169.Size = New System.Drawing.Size(43, 23)
        Me.Button169.TabIndex = 170
        Me.Button169.Tag = ""
        Me.Button169.Text = "6"
        Me.Button169.UseVisualStyleBackColor = False
        '
        'Button170
        '
        Me.Button170.BackColor = System.Drawing.Color.Red
        Me.Button170.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button170.Location = New System.Drawing.Point(294, 179)
        Me.Button170.Name = "Button170"
        Me.Button170.Size = New System.Drawing.Size(43, 23)
        Me.Button170.TabIndex = 171
        Me.Button170.Text = "5"
        Me.Button170.UseVisualStyleBackColor = False
        '
        'Button171
        '
        Me.Button171.BackColor = System.Drawing.Color.Red
        Me.Button171.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button171.Location = New System.Drawing.Point(294, 150)
        Me.Button171.Name = "Button171"
        Me.Button171.Size = New System.Drawing.Size(43, 23)
        Me.Button171.TabIndex = 172
        Me.Button171.Text = "4"
        Me.Button171.UseVisualStyleBackColor = False
        '
        'Button172
        '
        Me.Button172.BackColor = System.Drawing.Color.Red
        Me.Button172.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button172.Location = New System.Drawing.Point(294, 121)
        Me.Button172.Name = "Button172"
        Me.Button172.Size = New System.Drawing.Size(43, 23)
        Me.Button172.TabIndex = 173
        Me.Button172.Text = "3"
        Me.Button172.UseVisualStyleBackColor = False
        '
        'Button173
        '
        Me.Button173.BackColor = System.Drawing.Color.Red
        Me.Button173.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button173.Location = New System.Drawing.Point(294, 91)
        Me.Button173.Name = "Button173"
        Me.Button173.Size = New System.Drawing.Size(43, 23)
        Me.Button173.TabIndex = 174
        Me.Button173.Text = "2"
        Me.Button173.UseVisualStyleBackColor = False
        '
        'Button174
        '
        Me.Button174.BackColor = System.Drawing.Color.Red
        Me.Button174.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button174.Location = New System.Drawing.Point(880, 33)
        Me.Button174.Name = "Button174"
        Me.Button174.Size = New System.Drawing.Size(43, 23)
        Me.Button174.TabIndex = 175
        Me.Button174.Text = "12"
        Me.Button174.UseVisualStyleBackColor = False
        '
        'Button162
        '
        Me.Button162.BackColor = System.Drawing.Color.Red
        Me.Button162.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button162.Location = New System.Drawing.Point(294, 554)
        Me.Button162.Name = "Button162"
        Me.Button162.Size = New System.Drawing.Size(43, 23)
        Me.Button162.TabIndex = 176
        Me.Button162.Text = "Brick"
        Me.Button162.UseVisualStyleBackColor = False
        '
        'Button175
        '
        Me.Button175.BackColor = System.Drawing.Color.Red
        Me.Button175.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button175.Location = New System.Drawing.Point(343, 554)
        Me.Button175.Name = "Button175"
        Me.Button175.Size = New System.Drawing.Size(43, 23)
        Me.Button175.TabIndex = 177
        Me.Button175.Text = "Brick"
        Me.Button175.UseVisualStyleBackColor = False
        '
        'Button176
        '
        Me.Button176.BackColor = System.Drawing.Color.Red
        Me.Button176.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button176.Location = New System.Drawing.Point(392, 554)
        Me.Button176.Name = "Button176"
        Me.Button176.Size = New System.Drawing.Size(43, 23)
        Me.Button176.TabIndex = 178
        Me.Button176.Text = "Brick"
        Me.Button176.UseVisualStyleBackColor = False
        '
        'Button177
        '
        Me.Button177.BackColor = System.Drawing.Color.Red
        Me.Button177.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button177.Location = New System.Drawing.Point(441, 554)
        Me.Button177.Name = "Button177"
        Me.Button177.Size = New System.Drawing.Size(43, 23)
        Me.Button177.TabIndex = 179
        Me.Button177.Text = "Brick"
        Me.Button177.UseVisualStyleBackColor = False
        '
        'Button178
        '
        Me.Button178.BackColor = System.Drawing.Color.Red
        Me.Button178.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button178.Location = New System.Drawing.Point(490, 554)
        Me.Button178.Name = "Button178"
        Me.Button178.Size = New System.Drawing.Size(43, 23)
        Me.Button178.TabIndex = 180
        Me.Button178.Text = "Brick"
        Me.Button178.UseVisualStyleBackColor = False
        '
        'Button179
        '
        Me.Button179.BackColor = System.Drawing.Color.Red
        Me.Button179.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button179.Location = New System.Drawing.Point(539, 554)
        Me.Button179.Name = "Button179"
        Me.Button179.Size = New System.Drawing.Size(43, 23)
        Me.Button179.TabIndex = 181
        Me.Button179.Text = "Brick"
        Me.Button179.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Lavender
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(300, 528)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(235, 13)
        Me.Label4.TabIndex = 182
        Me.Label4.Text = "How many red bricks can you see below"
        '
        'Button180
        '
        Me.Button180.Location = New System.Drawing.Point(614, 554)
        Me.Button180.Name = "Button180"
        Me.Button180.Size = New System.Drawing.Size(39, 23)
        Me.Button180.TabIndex = 183
        Me.Button180.Text = "="
        Me.Button180.UseVisualStyleBackColor = True
        '
        'Button181
        '
        Me.Button181.Location = New System.Drawing.Point(659, 554)
        Me.Button181.Name = "Button181"
        Me.Button181.Size = New System.Drawing.Size(75, 23)
        Me.Button181.TabIndex = 184
        Me.Button181.Text = "8"
        Me.Button181.UseVisualStyleBackColor = True
        '
        'Button182
        '
        Me.Button182.Location = New System.Drawing.Point(740, 554)
        Me.Button182.Name = "Button182"
        Me.Button182.Size = New System.Drawing.Size(75, 23)
        Me.Button182.TabIndex = 185
        Me.Button182.Text = "6"
        Me.Button182.UseVisualStyleBackColor = True
        '
        'Button183
        '
        Me.Button183.Location = New System.Drawing.Point(822, 554)
        Me.Button183.Name = "Button183"
        Me.Button183.Size = New System.Drawing.Size(75, 23)
        Me.Button183.TabIndex = 186
        Me.Button183.Text = "7"
        Me.Button183.UseVisualStyleBackColor = True
        '
        'Button184
        '
        Me.Button184.Location = New System.Drawing.Point(974, 33)
        Me.Button184.Name = "Button184"
        Me.Button184.Size = New System.Drawing.Size(133, 23)
        Me.Button184.TabIndex = 187
        Me.Button184.Text = "Can you count to 10"
        Me.Button184.UseVisualStyleBackColor = True
        '
        'Button186
        '
        Me.Button186.Location = New System.Drawing.Point(974, 91)
        Me.Button186.Name = "Button186"
        Me.Button186.Size = New System.Drawing.Size(133, 23)
        Me.Button186.TabIndex = 189
        Me.Button186.Text = "3 times table quiz"
        Me.Button186.UseVisualStyleBackColor = True
        '
        'Button187
        '
        Me.Button187.Location = New System.Drawing.Point(974, 121)
        Me.Button187.Name = "Button187"
        Me.Button187.Size = New System.Drawing.Size(133, 23)
        Me.Button187.TabIndex = 190
        Me.Button187.Text = "4 times table quiz"
        Me.Button187.UseVisualStyleBackColor = True
        '
        'Button188
        '
        Me.Button188.Location = New System.Drawing.Point(974, 150)
        Me.Button188.Name = "Button188"
        Me.Button188.Size = New System.Drawing.Size(75, 23)
        Me.Button188.TabIndex = 191
        Me.Button188.Text = "Button188"
        Me.Button188.UseVisualStyleBackColor = True
        '
        'Button189
        '
        Me.Button189.Location = New System.Drawing.Point(974, 179)
        Me.Button189.Name = "Button189"
        Me.Button189.Size = New System.Drawing.Size(75, 23)
        Me.Button189.TabIndex = 192
        Me.Button189.Text = "Button189"
        Me.Button189.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(981, 67)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(127, 13)
        Me.Label5.TabIndex = 193
        Me.Label5.Text = "Practice your times tables"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Blue
        Me.ClientSize = New System.Drawing.Size(1190, 616)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Button189)
        Me.Controls.Add(Me.Button188)
        Me.Controls.Add(Me.Button187)
        Me.Controls.Add(Me.Button186)
        Me.Controls.Add(Me.Button184)
        Me.Controls.Add(Me.Button183)
        Me.Controls.Add(Me.Button182)
        Me.Controls.Add(Me.Button181)
        Me.Controls.Add(Me.Button180)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button179)
        Me.Controls.Add(Me.Button178)
        Me.Controls.Add(Me.Button177)
        Me.Controls.Add(Me.Button176)
        Me.Controls.Add(Me.Button175)
        Me.Controls.Add(Me.Button162)
        Me.Controls.Add(Me.Button174)
        Me.Controls.Add(Me.Button173)
        Me.Controls.Add(Me.Button172)
        Me.Controls.Add(Me.Button171)
        Me.Controls.Add(Me.Button170)
        Me.Controls.Add(Me.Button169)
        Me.Controls.Add(Me.Button168)
        Me.Controls.Add(Me.Button167)
        Me.Controls.Add(Me.Button166)
        Me.Controls.Add(Me.Button165)
        Me.Controls.Add(Me.Button164)
        Me.Controls.Add(Me.Button163)
        Me.Controls.Add(Me.Button161)
        Me.Controls.Add(Me.Button160)
        Me.Controls.Add(Me.Button159)
        Me.Controls.Add(Me.Button158)
        Me.Controls.Add(Me.Button157)
        Me.Controls.Add(Me.Button156)
        Me.Controls.Add(Me.Button155)
        Me.Controls.Add(Me.Button154)
        Me.Controls.Add(Me.Button153)
        Me.Controls.Add(Me.Button152)
        Me.Controls.Add(Me.Button151)
        Me.Controls.Add(Me.Button150)
        Me.Controls.Add(Me.Button149)
        Me.Controls.Add(Me.Button148)
        Me.Controls.Add(Me.Button147)
        Me.Controls.Add(Me.Button146)
        Me.Controls.Add(Me.Button145)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button144)
        Me.Controls.Add(Me.Button143)
        Me.Controls.Add(Me.Button142)
        Me.Controls.Add(Me.Button141)
        Me.Controls.Add(Me.Button140)
        Me.Controls.Add(Me.Button139)
        Me.Controls.Add(Me.Button138)
        Me.Controls.Add(Me.Button137)
        Me.Controls.Add(Me.Button136)
        Me.Controls.Add(Me.Button135)
        Me.Controls.Add(Me.Button134)
        Me.Controls.Add(Me.Button133)
        Me.Controls.Add(Me.Button132)
        Me.Controls.Add(Me.Button131)
        Me.Controls.Add(Me.Button130)
        Me.Controls.Add(Me.Button129)
        Me.Controls.Add(Me.Button128)
        Me.Controls.Add(Me.Button127)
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
        Me.Name = "Form1"
        Me.Text = "Learn your 2 times tables"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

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
    Friend WithEvents Button127 As System.Windows.Forms.Button
    Friend WithEvents Button128 As System.Windows.Forms.Button
    Friend WithEvents Button129 As System.Windows.Forms.Button
    Friend WithEvents Button130 As System.Windows.Forms.Button
    Friend WithEvents Button131 As System.Windows.Forms.Button
    Friend WithEvents Button132 As System.Windows.Forms.Button
    Friend WithEvents Button133 As System.Windows.Forms.Button
    Friend WithEvents Button134 As System.Windows.Forms.Button
    Friend WithEvents Button135 As System.Windows.Forms.Button
    Friend WithEvents Button136 As System.Windows.Forms.Button
    Friend WithEvents Button137 As System.Windows.Forms.Button
    Friend WithEvents Button138 As System.Windows.Forms.Button
    Friend WithEvents Button139 As System.Windows.Forms.Button
    Friend WithEvents Button140 As System.Windows.Forms.Button
    Friend WithEvents Button141 As System.Windows.Forms.Button
    Friend WithEvents Button142 As System.Windows.Forms.Button
    Friend WithEvents Button143 As System.Windows.Forms.Button
    Friend WithEvents Button144 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button145 As System.Windows.Forms.Button
    Friend WithEvents Button146 As System.Windows.Forms.Button
    Friend WithEvents Button147 As System.Windows.Forms.Button
    Friend WithEvents Button148 As System.Windows.Forms.Button
    Friend WithEvents Button149 As System.Windows.Forms.Button
    Friend WithEvents Button150 As System.Windows.Forms.Button
    Friend WithEvents Button151 As System.Windows.Forms.Button
    Friend WithEvents Button152 As System.Windows.Forms.Button
    Friend WithEvents Button153 As System.Windows.Forms.Button
    Friend WithEvents Button154 As System.Windows.Forms.Button
    Friend WithEvents Button155 As System.Windows.Forms.Button
    Friend WithEvents Button156 As System.Windows.Forms.Button
    Friend WithEvents Button157 As System.Windows.Forms.Button
    Friend WithEvents Button158 As System.Windows.Forms.Button
    Friend WithEvents Button159 As System.Windows.Forms.Button
    Friend WithEvents Button160 As System.Windows.Forms.Button
    Friend WithEvents Button161 As System.Windows.Forms.Button
    Friend WithEvents Button163 As System.Windows.Forms.Button
    Friend WithEvents Button164 As System.Windows.Forms.Button
    Friend WithEvents Button165 As System.Windows.Forms.Button
    Friend WithEvents Button166 As System.Windows.Forms.Button
    Friend WithEvents Button167 As System.Windows.Forms.Button
    Friend WithEvents Button168 As System.Windows.Forms.Button
    Friend WithEvents Button169 As System.Windows.Forms.Button
    Friend WithEvents Button170 As System.Windows.Forms.Button
    Friend WithEvents Button171 As System.Windows.Forms.Button
    Friend WithEvents Button172 As System.Windows.Forms.Button
    Friend WithEvents Button173 As System.Windows.Forms.Button
    Friend WithEvents Button174 As System.Windows.Forms.Button
    Friend WithEvents Button162 As System.Windows.Forms.Button
    Friend WithEvents Button175 As System.Windows.Forms.Button
    Friend WithEvents Button176 As System.Windows.Forms.Button
    Friend WithEvents Button177 As System.Windows.Forms.Button
    Friend WithEvents Button178 As System.Windows.Forms.Button
    Friend WithEvents Button179 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button180 As System.Windows.Forms.Button
    Friend WithEvents Button181 As System.Windows.Forms.Button
    Friend WithEvents Button182 As System.Windows.Forms.Button
    Friend WithEvents Button183 As System.Windows.Forms.Button
    Friend WithEvents Button184 As System.Windows.Forms.Button
    Friend WithEvents Button186 As System.Windows.Forms.Button
    Friend WithEvents Button187 As System.Windows.Forms.Button
    Friend WithEvents Button188 As System.Windows.Forms.Button
    Friend WithEvents Button189 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
