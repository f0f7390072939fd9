Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(822, 643)
        Me.TabPage4.TabIndex = 4
        Me.TabPage4.Text = "To Go"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox41
        '
        Me.GroupBox41.BackColor = System.Drawing.Color.Gray
        Me.GroupBox41.Controls.Add(Me.GroupBox42)
        Me.GroupBox41.Controls.Add(Me.TextBox112)
        Me.GroupBox41.Controls.Add(Me.TextBox113)
        Me.GroupBox41.Controls.Add(Me.Label121)
        Me.GroupBox41.Controls.Add(Me.Label122)
        Me.GroupBox41.Controls.Add(Me.TextBox114)
        Me.GroupBox41.Controls.Add(Me.Label123)
        Me.GroupBox41.ForeColor = System.Drawing.Color.White
        Me.GroupBox41.Location = New System.Drawing.Point(281, 493)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(247, 145)
        Me.GroupBox41.TabIndex = 2
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "BravoVex at Home"
        '
        'GroupBox42
        '
        Me.GroupBox42.BackColor = System.Drawing.Color.Black
        Me.GroupBox42.Controls.Add(Me.RadioButton51)
        Me.GroupBox42.Controls.Add(Me.RadioButton52)
        Me.GroupBox42.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox42.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox42.Location = New System.Drawing.Point(3, 98)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Size = New System.Drawing.Size(241, 44)
        Me.GroupBox42.TabIndex = 99
        Me.GroupBox42.TabStop = False
        Me.GroupBox42.Text = "Can this group ever be taxed?"
        '
        'RadioButton51
        '
        Me.RadioButton51.AutoSize = True
        Me.RadioButton51.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton51.Name = "RadioButton51"
        Me.RadioButton51.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton51.TabIndex = 1
        Me.RadioButton51.TabStop = True
        Me.RadioButton51.Text = "N"
        Me.RadioButton51.UseVisualStyleBackColor = True
        '
        'RadioButton52
        '
        Me.RadioButton52.AutoSize = True
        Me.RadioButton52.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton52.Name = "RadioButton52"
        Me.RadioButton52.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton52.TabIndex = 0
        Me.RadioButton52.TabStop = True
        Me.RadioButton52.Text = "Y"
        Me.RadioButton52.UseVisualStyleBackColor = True
        '
        'TextBox112
        '
        Me.TextBox112.Location = New System.Drawing.Point(4, 71)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(100, 20)
        Me.TextBox112.TabIndex = 2
        '
        'TextBox113
        '
        Me.TextBox113.Location = New System.Drawing.Point(4, 19)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New System.Drawing.Size(100, 20)
        Me.TextBox113.TabIndex = 0
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(110, 74)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(62, 13)
        Me.Label121.TabIndex = 45
        Me.Label121.Text = "32 Ounce"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(110, 22)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(55, 13)
        Me.Label122.TabIndex = 20
        Me.Label122.Text = "4 Ounce"
        '
        'TextBox114
        '
        Me.TextBox114.Location = New System.Drawing.Point(4, 45)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New System.Drawing.Size(100, 20)
        Me.TextBox114.TabIndex = 1
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(110, 48)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(55, 13)
        Me.Label123.TabIndex = 22
        Me.Label123.Text = "8 Ounce"
        '
        'GroupBox43
        '
        Me.GroupBox43.BackColor = System.Drawing.Color.Gray
        Me.GroupBox43.Controls.Add(Me.GroupBox44)
        Me.GroupBox43.Controls.Add(Me.Label124)
        Me.GroupBox43.Controls.Add(Me.Label125)
        Me.GroupBox43.Controls.Add(Me.TextBox115)
        Me.GroupBox43.Controls.Add(Me.Label126)
        Me.GroupBox43.Controls.Add(Me.TextBox116)
        Me.GroupBox43.Controls.Add(Me.Label127)
        Me.GroupBox43.Controls.Add(Me.TextBox117)
        Me.GroupBox43.Controls.Add(Me.Label128)
        Me.GroupBox43.Controls.Add(Me.TextBox118)
        Me.GroupBox43.Controls.Add(Me.Label129)
        Me.GroupBox43.Controls.Add(Me.Label130)
        Me.GroupBox43.Controls.Add(Me.TextBox119)
        Me.GroupBox43.Controls.Add(Me.Label131)
        Me.GroupBox43.Controls.Add(Me.TextBox120)
        Me.GroupBox43.Controls.Add(Me.Label132)
        Me.GroupBox43.Controls.Add(Me.TextBox121)
        Me.GroupBox43.Controls.Add(Me.Label133)
        Me.GroupBox43.Controls.Add(Me.Label134)
        Me.GroupBox43.Controls.Add(Me.Label135)
        Me.GroupBox43.Controls.Add(Me.TextBox122)
        Me.GroupBox43.Controls.Add(Me.Label136)
        Me.GroupBox43.Controls.Add(Me.TextBox123)
        Me.GroupBox43.Controls.Add(Me.Label137)
        Me.GroupBox43.Controls.Add(Me.TextBox124)
        Me.GroupBox43.Controls.Add(Me.Label138)
        Me.GroupBox43.Controls.Add(Me.TextBox125)
        Me.GroupBox43.Controls.Add(Me.Label139)
        Me.GroupBox43.Controls.Add(Me.TextBox126)
        Me.GroupBox43.Controls.Add(Me.Label140)
        Me.GroupBox43.Controls.Add(Me.TextBox127)
        Me.GroupBox43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox43.ForeColor = System.Drawing.Color.White
        Me.GroupBox43.Location = New System.Drawing.Point(6, 107)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Size = New System.Drawing.Size(247, 531)
        Me.GroupBox43.TabIndex = 0
        Me.GroupBox43.TabStop = False
        Me.GroupBox43.Text = "ToGo - Ice Cream"
        '
        'GroupBox44
        '
        Me.GroupBox44.BackColor = System.Drawing.Color.Black
        Me.GroupBox44.Controls.Add(Me.RadioButton53)
        Me.GroupBox44.Controls.Add(Me.RadioButton54)
        Me.GroupBox44.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox44.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox44.Location = New System.Drawing.Point(3, 484)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Size = New System.Drawing.Size(241, 44)
        Me.GroupBox44.TabIndex = 99
        Me.GroupBox44.TabStop = False
        Me.GroupBox44.Text = "Can this group ever be taxed?"
        '
        'RadioButton53
        '
        Me.RadioButton53.AutoSize = True
        Me.RadioButton53.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton53.Name = "RadioButton53"
        Me.RadioButton53.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton53.TabIndex = 1
        Me.RadioButton53.TabStop = True
        Me.RadioButton53.Text = "N"
        Me.RadioButton53.UseVisualStyleBackColor = True
        '
        'RadioButton54
        '
        Me.RadioButton54.AutoSize = True
        Me.RadioButton54.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton54.Name = "RadioButton54"
        Me.RadioButton54.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton54.TabIndex = 0
        Me.RadioButton54.TabStop = True
        Me.RadioButton54.Text = "Y"
        Me.RadioButton54.UseVisualStyleBackColor = True
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.ForeColor = System.Drawing.Color.Yellow
        Me.Label124.Location = New System.Drawing.Point(6, 338)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(59, 13)
        Me.Label124.TabIndex = 41
        Me.Label124.Text = "Cool Cart"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(112, 438)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(84, 13)
        Me.Label125.TabIndex = 40
        Me.Label125.Text = "Gotta Have It"
        '
        'TextBox115
        '
        Me.TextBox115.Location = New System.Drawing.Point(6, 435)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New System.Drawing.Size(100, 20)
        Me.TextBox115.TabIndex = 12
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(112, 412)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(47, 13)
        Me.Label126.TabIndex = 38
        Me.Label126.Text = "Love It"
        '
        'TextBox116
        '
        Me.TextBox116.Location = New System.Drawing.Point(6, 409)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New System.Drawing.Size(100, 20)
        Me.TextBox116.TabIndex = 11
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(112, 386)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(43, 13)
        Me.Label127.TabIndex = 36
        Me.Label127.Text = "Like It"
        '
        'TextBox117
        '
        Me.TextBox117.Location = New System.Drawing.Point(6, 383)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New System.Drawing.Size(100, 20)
        Me.TextBox117.TabIndex = 10
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.Location = New System.Drawing.Point(112, 360)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(31, 13)
        Me.Label128.TabIndex = 34
        Me.Label128.Text = "Kids"
        '
        'TextBox118
        '
        Me.TextBox118.Location = New System.Drawing.Point(6, 357)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New System.Drawing.Size(100, 20)
        Me.TextBox118.TabIndex = 9
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.ForeColor = System.Drawing.Color.Yellow
        Me.Label129.Location = New System.Drawing.Point(6, 240)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(219, 13)
        Me.Label129.TabIndex = 32
        Me.Label129.Text = "Signature Creations - Drive Thru Only"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(112, 311)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(72, 13)
        Me.Label130.TabIndex = 28
        Me.Label130.Text = "Everybodys"
        '
        'TextBox119
        '
        Me.TextBox119.Location = New System.Drawing.Point(6, 308)
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New System.Drawing.Size(100, 20)
        Me.TextBox119.TabIndex = 8
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(112, 285)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(33, 13)
        Me.Label131.TabIndex = 26
        Me.Label131.Text = "Ours"
        '
        'TextBox120
        '
        Me.TextBox120.Location = New System.Drawing.Point(6, 282)
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New System.Drawing.Size(100, 20)
        Me.TextBox120.TabIndex = 7
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(112, 259)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(34, 13)
        Me.Label132.TabIndex = 27
        Me.Label132.Text = "Mine"
        '
        'TextBox121
        '
        Me.TextBox121.Location = New System.Drawing.Point(6, 256)
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New System.Drawing.Size(100, 20)
        Me.TextBox121.TabIndex = 6
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.ForeColor = System.Drawing.Color.Yellow
        Me.Label133.Location = New System.Drawing.Point(6, 136)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(195, 13)
        Me.Label133.TabIndex = 25
        Me.Label133.Text = "Create Your Own - Same as Plain"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.ForeColor = System.Drawing.Color.Yellow
        Me.Label134.Location = New System.Drawing.Point(6, 25)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(35, 13)
        Me.Label134.TabIndex = 24
        Me.Label134.Text = "Plain"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(112, 207)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(72, 13)
        Me.Label135.TabIndex = 15
        Me.Label135.Text = "Everybodys"
        '
        'TextBox122
        '
        Me.TextBox122.Location = New System.Drawing.Point(6, 204)
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New System.Drawing.Size(100, 20)
        Me.TextBox122.TabIndex = 5
        Me.TextBox122.TabStop = False
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(112, 181)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(33, 13)
        Me.Label136.TabIndex = 13
        Me.Label136.Text = "Ours"
        '
        'TextBox123
        '
        Me.TextBox123.Location = New System.Drawing.Point(6, 178)
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New System.Drawing.Size(100, 20)
        Me.TextBox123.TabIndex = 4
        Me.TextBox123.TabStop = False
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.Location = New System.Drawing.Point(112, 155)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(34, 13)
        Me.Label137.TabIndex = 14
        Me.Label137.Text = "Mine"
        '
        'TextBox124
        '
        Me.TextBox124.Location = New System.Drawing.Point(6, 152)
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New System.Drawing.Size(100, 20)
        Me.TextBox124.TabIndex = 3
        Me.TextBox124.TabStop = False
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(112, 100)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(72, 13)
        Me.Label138.TabIndex = 9
        Me.Label138.Text = "Everybodys"
        '
        'TextBox125
        '
        Me.TextBox125.Location = New System.Drawing.Point(6, 97)
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New System.Drawing.Size(100, 20)
        Me.TextBox125.TabIndex = 2
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(112, 74)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(33, 13)
        Me.Label139.TabIndex = 7
        Me.Label139.Text = "Ours"
        '
        'TextBox126
        '
        Me.TextBox126.Location = New System.Drawing.Point(6, 71)
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New System.Drawing.Size(100, 20)
        Me.TextBox126.TabIndex = 1
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(112, 48)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(34, 13)
        Me.Label140.TabIndex = 8
        Me.Label140.Text = "Mine"
        '
        'TextBox127
        '
        Me.TextBox127.Location = New System.Drawing.Point(6, 45)
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New System.Drawing.Size(100, 20)
        Me.TextBox127.TabIndex = 0
        '
        'PictureBox6
        '
        Me.PictureBox6.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(804, 96)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 27
        Me.PictureBox6.TabStop = False
        '
        'GroupBox45
        '
        Me.GroupBox45.BackColor = System.Drawing.Color.Gray
        Me.GroupBox45.Controls.Add(Me.GroupBox46)
        Me.GroupBox45.Controls.Add(Me.Label141)
        Me.GroupBox45.Controls.Add(Me.Label142)
        Me.GroupBox45.Controls.Add(Me.Label143)
        Me.GroupBox45.Controls.Add(Me.Label144)
        Me.GroupBox45.Controls.Add(Me.TextBox128)
        Me.GroupBox45.Controls.Add(Me.Label145)
        Me.GroupBox45.Controls.Add(Me.TextBox129)
        Me.GroupBox45.Controls.Add(Me.Label146)
        Me.GroupBox45.Controls.Add(Me.TextBox130)
        Me.GroupBox45.Controls.Add(Me.Label147)
        Me.GroupBox45.Controls.Add(Me.TextBox131)
        Me.GroupBox45.Controls.Add(Me.Label149)
        Me.GroupBox45.Controls.Add(Me.TextBox132)
        Me.GroupBox45.Controls.Add(Me.Label150)
        Me.GroupBox45.Controls.Add(Me.TextBox133)
        Me.GroupBox45.Controls.Add(Me.Label151)
        Me.GroupBox45.Controls.Add(Me.TextBox134)
        Me.GroupBox45.Controls.Add(Me.Label152)
        Me.GroupBox45.Controls.Add(Me.TextBox135)
        Me.GroupBox45.Controls.Add(Me.Label153)
        Me.GroupBox45.Controls.Add(Me.TextBox136)
        Me.GroupBox45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox45.ForeColor = System.Drawing.Color.White
        Me.GroupBox45.Location = New System.Drawing.Point(557, 107)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.Size = New System.Drawing.Size(247, 378)
        Me.GroupBox45.TabIndex = 3
        Me.GroupBox45.TabStop = False
        Me.GroupBox45.Text = "Catering - Cakes"
        '
        'GroupBox46
        '
        Me.GroupBox46.BackColor = System.Drawing.Color.Black
        Me.GroupBox46.Controls.Add(Me.RadioButton55)
        Me.GroupBox46.Controls.Add(Me.RadioButton56)
        Me.GroupBox46.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox46.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox46.Location = New System.Drawing.Point(3, 331)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Size = New System.Drawing.Size(241, 44)
        Me.GroupBox46.TabIndex = 99
        Me.GroupBox46.TabStop = False
        Me.GroupBox46.Text = "Can this group ever be taxed?"
        '
        'RadioButton55
        '
        Me.RadioButton55.AutoSize = True
        Me.RadioButton55.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton55.Name = "RadioButton55"
        Me.RadioButton55.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton55.TabIndex = 1
        Me.RadioButton55.TabStop = True
        Me.RadioButton55.Text = "N"
        Me.RadioButton55.UseVisualStyleBackColor = True
        '
        'RadioButton56
        '
        Me.RadioButton56.AutoSize = True
        Me.RadioButton56.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton56.Name = "RadioButton56"
        Me.RadioButton56.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton56.TabIndex = 0
        Me.RadioButton56.TabStop = True
        Me.RadioButton56.Text = "Y"
        Me.RadioButton56.UseVisualStyleBackColor = True
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.ForeColor = System.Drawing.Color.Gray
        Me.Label141.Location = New System.Drawing.Point(6, 292)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(47, 13)
        Me.Label141.TabIndex = 25
        Me.Label141.Text = "Add on"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.ForeColor = System.Drawing.Color.Yellow
        Me.Label142.Location = New System.Drawing.Point(6, 172)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(48, 13)
        Me.Label142.TabIndex = 24
        Me.Label142.Text = "Custom"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.ForeColor = System.Drawing.Color.Yellow
        Me.Label143.Location = New System.Drawing.Point(6, 25)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(61, 13)
        Me.Label143.TabIndex = 23
        Me.Label143.Text = "Signature"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(111, 269)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(101, 13)
        Me.Label144.TabIndex = 18
        Me.Label144.Text = "Large Rectangle"
        '
        'TextBox128
        '
        Me.TextBox128.Location = New System.Drawing.Point(6, 266)
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New System.Drawing.Size(100, 20)
        Me.TextBox128.TabIndex = 8
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(110, 243)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(99, 13)
        Me.Label145.TabIndex = 16
        Me.Label145.Text = "Small Rectangle"
        '
        'TextBox129
        '
        Me.TextBox129.Location = New System.Drawing.Point(6, 240)
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New System.Drawing.Size(100, 20)
        Me.TextBox129.TabIndex = 7
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(110, 217)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(80, 13)
        Me.Label146.TabIndex = 14
        Me.Label146.Text = "Large Round"
        '
        'TextBox130
        '
        Me.TextBox130.Location = New System.Drawing.Point(6, 214)
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New System.Drawing.Size(100, 20)
        Me.TextBox130.TabIndex = 6
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.Location = New System.Drawing.Point(110, 191)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(78, 13)
        Me.Label147.TabIndex = 12
        Me.Label147.Text = "Small Round"
        '
        'TextBox131
        '
        Me.TextBox131.Location = New System.Drawing.Point(6, 188)
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New System.Drawing.Size(100, 20)
        Me.TextBox131.TabIndex = 5
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.Location = New System.Drawing.Point(111, 152)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(101, 13)
        Me.Label149.TabIndex = 10
        Me.Label149.Text = "Large Rectangle"
        '
        'TextBox132
        '
        Me.TextBox132.Location = New System.Drawing.Point(6, 149)
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New System.Drawing.Size(100, 20)
        Me.TextBox132.TabIndex = 4
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.Location = New System.Drawing.Point(111, 126)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(99, 13)
        Me.Label150.TabIndex = 8
        Me.Label150.Text = "Small Rectangle"
        '
        'TextBox133
        '
        Me.TextBox133.Location = New System.Drawing.Point(6, 123)
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New System.Drawing.Size(100, 20)
        Me.TextBox133.TabIndex = 3
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(110, 100)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(80, 13)
        Me.Label151.TabIndex = 6
        Me.Label151.Text = "Large Round"
        '
        'TextBox134
        '
        Me.TextBox134.Location = New System.Drawing.Point(6, 97)
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New System.Drawing.Size(100, 20)
        Me.TextBox134.TabIndex = 2
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(110, 74)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(78, 13)
        Me.Label152.TabIndex = 4
        Me.Label152.Text = "Small Round"
        '
        'TextBox135
        '
        Me.TextBox135.Location = New System.Drawing.Point(6, 71)
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New System.Drawing.Size(100, 20)
        Me.TextBox135.TabIndex = 1
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.ForeColor = System.Drawing.Color.Gray
        Me.Label153.Location = New System.Drawing.Point(111, 48)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(40, 13)
        Me.Label153.TabIndex = 1
        Me.Label153.Text = "Petite"
        '
        'TextBox136
        '
        Me.TextBox136.BackColor = System.Drawing.Color.Gray
        Me.TextBox136.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox136.ForeColor = System.Drawing.Color.Gray
        Me.TextBox136.Location = New System.Drawing.Point(6, 45)
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New System.Drawing.Size(100, 13)
        Me.TextBox136.TabIndex = 0
        Me.TextBox136.TabStop = False
        Me.TextBox136.Text = "Not Available"
        '
        'GroupBox47
        '
        Me.GroupBox47.BackColor = System.Drawing.Color.Gray
        Me.GroupBox47.Controls.Add(Me.Label155)
        Me.GroupBox47.Controls.Add(Me.TextBox137)
        Me.GroupBox47.Controls.Add(Me.GroupBox48)
        Me.GroupBox47.Controls.Add(Me.Label156)
        Me.GroupBox47.Controls.Add(Me.Label158)
        Me.GroupBox47.Controls.Add(Me.TextBox138)
        Me.GroupBox47.Controls.Add(Me.Label159)
        Me.GroupBox47.Controls.Add(Me.TextBox139)
        Me.GroupBox47.Controls.Add(Me.Label160)
        Me.GroupBox47.Controls.Add(Me.TextBox140)
        Me.GroupBox47.Controls.Add(Me.Label161)
        Me.GroupBox47.Controls.Add(Me.TextBox141)
        Me.GroupBox47.Controls.Add(Me.Label162)
        Me.GroupBox47.Controls.Add(Me.TextBox142)
        Me.GroupBox47.Controls.Add(Me.Label163)
        Me.GroupBox47.Controls.Add(Me.TextBox143)
        Me.GroupBox47.Controls.Add(Me.Label164)
        Me.GroupBox47.Controls.Add(Me.TextBox144)
        Me.GroupBox47.Controls.Add(Me.Label165)
        Me.GroupBox47.Controls.Add(Me.TextBox145)
        Me.GroupBox47.Controls.Add(Me.Label166)
        Me.GroupBox47.Controls.Add(Me.TextBox146)
        Me.GroupBox47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox47.ForeColor = System.Drawing.Color.White
        Me.GroupBox47.Location = New System.Drawing.Point(281, 107)
        Me.GroupBox47.Name = "GroupBox47"
        Me.GroupBox47.Size = New System.Drawing.Size(247, 378)
        Me.GroupBox47.TabIndex = 1
        Me.GroupBox47.TabStop = False
        Me.GroupBox47.Text = "Catering - Ice Cream"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(111, 302)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(63, 13)
        Me.Label155.TabIndex = 219
        Me.Label155.Text = "Cupcakes"
        '
        'TextBox137
        '
        Me.TextBox137.Location = New System.Drawing.Point(6, 299)
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New System.Drawing.Size(100, 20)
        Me.TextBox137.TabIndex = 9
        '
        'GroupBox48
        '
        Me.GroupBox48.BackColor = System.Drawing.Color.Black
        Me.GroupBox48.Controls.Add(Me.RadioButton57)
        Me.GroupBox48.Controls.Add(Me.RadioButton58)
        Me.GroupBox48.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox48.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox48.Location = New System.Drawing.Point(3, 331)
        Me.GroupBox48.Name = "GroupBox48"
        Me.GroupBox48.Size = New System.Drawing.Size(241, 44)
        Me.GroupBox48.TabIndex = 99
        Me.GroupBox48.TabStop = False
        Me.GroupBox48.Text = "Can this group ever be taxed?"
        '
        'RadioButton57
        '
        Me.RadioButton57.AutoSize = True
        Me.RadioButton57.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton57.Name = "RadioButton57"
        Me.RadioButton57.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton57.TabIndex = 1
        Me.RadioButton57.TabStop = True
        Me.RadioButton57.Text = "N"
        Me.RadioButton57.UseVisualStyleBackColor = True
        '
        'RadioButton58
        '
        Me.RadioButton58.AutoSize = True
        Me.RadioButton58.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton58.Name = "RadioButton58"
        Me.RadioButton58.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton58.TabIndex = 0
        Me.RadioButton58.TabStop = True
        Me.RadioButton58.Text = "Y"
        Me.RadioButton58.UseVisualStyleBackColor = True
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.ForeColor = System.Drawing.Color.Yellow
        Me.Label156.Location = New System.Drawing.Point(6, 25)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(64, 13)
        Me.Label156.TabIndex = 42
        Me.Label156.Text = "Ice Cream"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(111, 275)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(47, 13)
        Me.Label158.TabIndex = 18
        Me.Label158.Text = "Mix Ins"
        '
        'TextBox138
        '
        Me.TextBox138.Location = New System.Drawing.Point(6, 272)
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New System.Drawing.Size(100, 20)
        Me.TextBox138.TabIndex = 8
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(112, 241)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(65, 13)
        Me.Label159.TabIndex = 16
        Me.Label159.Text = "Large Pan"
        '
        'TextBox139
        '
        Me.TextBox139.Location = New System.Drawing.Point(6, 238)
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.Size = New System.Drawing.Size(100, 20)
        Me.TextBox139.TabIndex = 7
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.Location = New System.Drawing.Point(112, 215)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(63, 13)
        Me.Label160.TabIndex = 14
        Me.Label160.Text = "Small Pan"
        '
        'TextBox140
        '
        Me.TextBox140.Location = New System.Drawing.Point(6, 212)
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New System.Drawing.Size(100, 20)
        Me.TextBox140.TabIndex = 6
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.ForeColor = System.Drawing.Color.Gray
        Me.Label161.Location = New System.Drawing.Point(111, 183)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(72, 13)
        Me.Label161.TabIndex = 12
        Me.Label161.Text = "Everybodys"
        '
        'TextBox141
        '
        Me.TextBox141.BackColor = System.Drawing.Color.Gray
        Me.TextBox141.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox141.ForeColor = System.Drawing.Color.Gray
        Me.TextBox141.Location = New System.Drawing.Point(6, 180)
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.Size = New System.Drawing.Size(100, 13)
        Me.TextBox141.TabIndex = 5
        Me.TextBox141.TabStop = False
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.ForeColor = System.Drawing.Color.Gray
        Me.Label162.Location = New System.Drawing.Point(112, 157)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(33, 13)
        Me.Label162.TabIndex = 10
        Me.Label162.Text = "Ours"
        '
        'TextBox142
        '
        Me.TextBox142.BackColor = System.Drawing.Color.Gray
        Me.TextBox142.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox142.ForeColor = System.Drawing.Color.Gray
        Me.TextBox142.Location = New System.Drawing.Point(6, 154)
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.Size = New System.Drawing.Size(100, 13)
        Me.TextBox142.TabIndex = 4
        Me.TextBox142.TabStop = False
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.ForeColor = System.Drawing.Color.Gray
        Me.Label163.Location = New System.Drawing.Point(112, 131)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(34, 13)
        Me.Label163.TabIndex = 8
        Me.Label163.Text = "Mine"
        '
        'TextBox143
        '
        Me.TextBox143.BackColor = System.Drawing.Color.Gray
        Me.TextBox143.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox143.ForeColor = System.Drawing.Color.Gray
        Me.TextBox143.Location = New System.Drawing.Point(6, 128)
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.Size = New System.Drawing.Size(100, 13)
        Me.TextBox143.TabIndex = 3
        Me.TextBox143.TabStop = False
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.Location = New System.Drawing.Point(111, 100)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(84, 13)
        Me.Label164.TabIndex = 6
        Me.Label164.Text = "Gotta Have It"
        '
        'TextBox144
        '
        Me.TextBox144.Location = New System.Drawing.Point(6, 97)
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New System.Drawing.Size(100, 20)
        Me.TextBox144.TabIndex = 2
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.Location = New System.Drawing.Point(111, 74)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(47, 13)
        Me.Label165.TabIndex = 4
        Me.Label165.Text = "Love It"
        '
        'TextBox145
        '
        Me.TextBox145.Location = New System.Drawing.Point(6, 71)
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New System.Drawing.Size(100, 20)
        Me.TextBox145.TabIndex = 1
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.Location = New System.Drawing.Point(112, 48)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(43, 13)
        Me.Label166.TabIndex = 1
        Me.Label166.Text = "Like It"
        '
        'TextBox146
        '
        Me.TextBox146.Location = New System.Drawing.Point(6, 45)
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New System.Drawing.Size(100, 20)
        Me.TextBox146.TabIndex = 0
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupBox49)
        Me.TabPage5.Controls.Add(Me.GroupBox51)
        Me.TabPage5.Controls.Add(Me.PictureBox7)
        Me.TabPage5.Controls.Add(Me.GroupBox53)
        Me.TabPage5.Controls.Add(Me.GroupBox55)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(822, 643)
        Me.TabPage5.TabIndex = 5
        Me.TabPage5.Text = "Other GARVANEX"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox49
        '
        Me.GroupBox49.BackColor = System.Drawing.Color.Gray
        Me.GroupBox49.Controls.Add(Me.Label168)
        Me.GroupBox49.Controls.Add(Me.TextBox147)
        Me.GroupBox49.Controls.Add(Me.Label170)
        Me.GroupBox49.Controls.Add(Me.TextBox148)
        Me.GroupBox49.Controls.Add(Me.Label172)
        Me.GroupBox49.Controls.Add(Me.TextBox149)
        Me.GroupBox49.Controls.Add(Me.Label173)
        Me.GroupBox49.Controls.Add(Me.TextBox150)
        Me.GroupBox49.Controls.Add(Me.Label174)
        Me.GroupBox49.Controls.Add(Me.TextBox151)
        Me.GroupBox49.Controls.Add(Me.Label176)
        Me.GroupBox49.Controls.Add(Me.TextBox152)
        Me.GroupBox49.Controls.Add(Me.Label177)
        Me.GroupBox49.Controls.Add(Me.TextBox153)
        Me.GroupBox49.Controls.Add(Me.Label178)
        Me.GroupBox49.Controls.Add(Me.TextBox154)
        Me.GroupBox49.Controls.Add(Me.Label179)
        Me.GroupBox49.Controls.Add(Me.TextBox155)
        Me.GroupBox49.Controls.Add(Me.GroupBox50)
        Me.GroupBox49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox49.ForeColor = System.Drawing.Color.White
        Me.GroupBox49.Location = New System.Drawing.Point(557, 107)
        Me.GroupBox49.Name = "GroupBox49"
        Me.GroupBox49.Size = New System.Drawing.Size(247, 457)
        Me.GroupBox49.TabIndex = 3
        Me.GroupBox49.TabStop = False
        Me.GroupBox49.Text = "Jelly Belly"
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.Location = New System.Drawing.Point(112, 152)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(50, 13)
        Me.Label168.TabIndex = 233
        Me.Label168.Text = "Gift Set"
        '
        'TextBox147
        '
        Me.TextBox147.Location = New System.Drawing.Point(6, 149)
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New System.Drawing.Size(100, 20)
        Me.TextBox147.TabIndex = 8
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.Location = New System.Drawing.Point(112, 126)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(48, 13)
        Me.Label170.TabIndex = 231
        Me.Label170.Text = "IC Dish"
        '
        'TextBox148
        '
        Me.TextBox148.Location = New System.Drawing.Point(6, 123)
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New System.Drawing.Size(100, 20)
        Me.TextBox148.TabIndex = 7
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.Location = New System.Drawing.Point(112, 100)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(75, 13)
        Me.Label172.TabIndex = 229
        Me.Label172.Text = "8.75 oz Bag"
        '
        'TextBox149
        '
        Me.TextBox149.Location = New System.Drawing.Point(6, 97)
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New System.Drawing.Size(100, 20)
        Me.TextBox149.TabIndex = 6
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.Location = New System.Drawing.Point(112, 74)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(52, 13)
        Me.Label173.TabIndex = 227
        Me.Label173.Text = "Gift Box"
        '
        'TextBox150
        '
        Me.TextBox150.Location = New System.Drawing.Point(6, 71)
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New System.Drawing.Size(100, 20)
        Me.TextBox150.TabIndex = 5
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.Location = New System.Drawing.Point(112, 48)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(87, 13)
        Me.Label174.TabIndex = 225
        Me.Label174.Text = "1.5oz IC Cone"
    End Sub

End Class
