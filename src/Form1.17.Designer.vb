Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart17()
        '
        'Label211
        '
        Me.Label211.Size = New System.Drawing.Size(66, 13)
        Me.Label211.TabIndex = 41
        Me.Label211.Text = "Retail Top"
        '
        'TextBox180
        '
        Me.TextBox180.Location = New System.Drawing.Point(7, 149)
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.Size = New System.Drawing.Size(100, 20)
        Me.TextBox180.TabIndex = 5
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label212.Location = New System.Drawing.Point(111, 126)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(46, 13)
        Me.Label212.TabIndex = 10
        Me.Label212.Text = "Beanie"
        '
        'TextBox181
        '
        Me.TextBox181.Location = New System.Drawing.Point(7, 123)
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.Size = New System.Drawing.Size(100, 20)
        Me.TextBox181.TabIndex = 4
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label213.Location = New System.Drawing.Point(111, 100)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(27, 13)
        Me.Label213.TabIndex = 8
        Me.Label213.Text = "Hat"
        '
        'TextBox182
        '
        Me.TextBox182.Location = New System.Drawing.Point(7, 97)
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.Size = New System.Drawing.Size(100, 20)
        Me.TextBox182.TabIndex = 3
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label214.Location = New System.Drawing.Point(111, 74)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(45, 13)
        Me.Label214.TabIndex = 6
        Me.Label214.Text = "T-Shirt"
        '
        'TextBox183
        '
        Me.TextBox183.Location = New System.Drawing.Point(7, 71)
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.Size = New System.Drawing.Size(100, 20)
        Me.TextBox183.TabIndex = 2
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label215.Location = New System.Drawing.Point(111, 48)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(86, 13)
        Me.Label215.TabIndex = 4
        Me.Label215.Text = "Banana Slicer"
        '
        'TextBox184
        '
        Me.TextBox184.Location = New System.Drawing.Point(7, 45)
        Me.TextBox184.Name = "TextBox184"
        Me.TextBox184.Size = New System.Drawing.Size(100, 20)
        Me.TextBox184.TabIndex = 1
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label216.Location = New System.Drawing.Point(111, 22)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(0, 13)
        Me.Label216.TabIndex = 1
        '
        'GroupBox65
        '
        Me.GroupBox65.BackColor = System.Drawing.Color.Gray
        Me.GroupBox65.Controls.Add(Me.GroupBox66)
        Me.GroupBox65.Controls.Add(Me.Label217)
        Me.GroupBox65.Controls.Add(Me.Label218)
        Me.GroupBox65.Controls.Add(Me.TextBox185)
        Me.GroupBox65.Controls.Add(Me.Label219)
        Me.GroupBox65.Controls.Add(Me.Label220)
        Me.GroupBox65.Controls.Add(Me.TextBox186)
        Me.GroupBox65.Controls.Add(Me.Label221)
        Me.GroupBox65.Controls.Add(Me.TextBox187)
        Me.GroupBox65.Controls.Add(Me.Label222)
        Me.GroupBox65.Controls.Add(Me.TextBox188)
        Me.GroupBox65.Controls.Add(Me.Label223)
        Me.GroupBox65.Controls.Add(Me.TextBox189)
        Me.GroupBox65.Controls.Add(Me.Label224)
        Me.GroupBox65.Controls.Add(Me.TextBox190)
        Me.GroupBox65.Controls.Add(Me.Label225)
        Me.GroupBox65.Controls.Add(Me.TextBox191)
        Me.GroupBox65.Controls.Add(Me.Label227)
        Me.GroupBox65.Controls.Add(Me.TextBox192)
        Me.GroupBox65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox65.ForeColor = System.Drawing.Color.White
        Me.GroupBox65.Location = New System.Drawing.Point(6, 95)
        Me.GroupBox65.Name = "GroupBox65"
        Me.GroupBox65.Size = New System.Drawing.Size(255, 542)
        Me.GroupBox65.TabIndex = 0
        Me.GroupBox65.TabStop = False
        Me.GroupBox65.Text = "Food"
        '
        'GroupBox66
        '
        Me.GroupBox66.BackColor = System.Drawing.Color.Black
        Me.GroupBox66.Controls.Add(Me.RadioButton75)
        Me.GroupBox66.Controls.Add(Me.RadioButton76)
        Me.GroupBox66.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox66.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox66.Location = New System.Drawing.Point(3, 495)
        Me.GroupBox66.Name = "GroupBox66"
        Me.GroupBox66.Size = New System.Drawing.Size(249, 44)
        Me.GroupBox66.TabIndex = 99
        Me.GroupBox66.TabStop = False
        Me.GroupBox66.Text = "Can this group ever be taxed?"
        '
        'RadioButton75
        '
        Me.RadioButton75.AutoSize = True
        Me.RadioButton75.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton75.Name = "RadioButton75"
        Me.RadioButton75.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton75.TabIndex = 1
        Me.RadioButton75.TabStop = True
        Me.RadioButton75.Text = "N"
        Me.RadioButton75.UseVisualStyleBackColor = True
        '
        'RadioButton76
        '
        Me.RadioButton76.AutoSize = True
        Me.RadioButton76.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton76.Name = "RadioButton76"
        Me.RadioButton76.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton76.TabIndex = 0
        Me.RadioButton76.TabStop = True
        Me.RadioButton76.Text = "Y"
        Me.RadioButton76.UseVisualStyleBackColor = True
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label217.Location = New System.Drawing.Point(111, 204)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(46, 13)
        Me.Label217.TabIndex = 47
        Me.Label217.Text = "Cookie"
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label218.Location = New System.Drawing.Point(111, 204)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(0, 13)
        Me.Label218.TabIndex = 46
        '
        'TextBox185
        '
        Me.TextBox185.Location = New System.Drawing.Point(7, 201)
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.Size = New System.Drawing.Size(100, 20)
        Me.TextBox185.TabIndex = 7
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label219.Location = New System.Drawing.Point(111, 178)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(41, 13)
        Me.Label219.TabIndex = 44
        Me.Label219.Text = "Mix In"
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label220.Location = New System.Drawing.Point(111, 178)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(0, 13)
        Me.Label220.TabIndex = 43
        '
        'TextBox186
        '
        Me.TextBox186.Location = New System.Drawing.Point(7, 175)
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.Size = New System.Drawing.Size(100, 20)
        Me.TextBox186.TabIndex = 6
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label221.Location = New System.Drawing.Point(111, 152)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(111, 13)
        Me.Label221.TabIndex = 41
        Me.Label221.Text = "Parfait - Your Way"
        '
        'TextBox187
        '
        Me.TextBox187.Location = New System.Drawing.Point(7, 149)
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.Size = New System.Drawing.Size(100, 20)
        Me.TextBox187.TabIndex = 5
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label222.Location = New System.Drawing.Point(111, 126)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(101, 13)
        Me.Label222.TabIndex = 10
        Me.Label222.Text = "Parfait - My Way"
        '
        'TextBox188
        '
        Me.TextBox188.Location = New System.Drawing.Point(7, 123)
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.Size = New System.Drawing.Size(100, 20)
        Me.TextBox188.TabIndex = 4
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label223.Location = New System.Drawing.Point(111, 100)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(139, 13)
        Me.Label223.TabIndex = 8
        Me.Label223.Text = "Cold Cereal - Your Way"
        '
        'TextBox189
        '
        Me.TextBox189.Location = New System.Drawing.Point(7, 97)
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.Size = New System.Drawing.Size(100, 20)
        Me.TextBox189.TabIndex = 3
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label224.Location = New System.Drawing.Point(111, 74)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(129, 13)
        Me.Label224.TabIndex = 6
        Me.Label224.Text = "Cold Cereal - My Way"
        '
        'TextBox190
        '
        Me.TextBox190.Location = New System.Drawing.Point(7, 71)
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.Size = New System.Drawing.Size(100, 20)
        Me.TextBox190.TabIndex = 2
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label225.Location = New System.Drawing.Point(111, 48)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(134, 13)
        Me.Label225.TabIndex = 4
        Me.Label225.Text = "Hot Cereal - Your Way"
        '
        'TextBox191
        '
        Me.TextBox191.Location = New System.Drawing.Point(7, 45)
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.Size = New System.Drawing.Size(100, 20)
        Me.TextBox191.TabIndex = 1
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label227.Location = New System.Drawing.Point(111, 22)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(124, 13)
        Me.Label227.TabIndex = 1
        Me.Label227.Text = "Hot Cereal - My Way"
        '
        'TextBox192
        '
        Me.TextBox192.Location = New System.Drawing.Point(7, 19)
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.Size = New System.Drawing.Size(100, 20)
        Me.TextBox192.TabIndex = 0
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.GroupBox67)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(822, 643)
        Me.TabPage8.TabIndex = 8
        Me.TabPage8.Text = "SoupMan"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'GroupBox67
        '
        Me.GroupBox67.BackColor = System.Drawing.Color.Gray
        Me.GroupBox67.Controls.Add(Me.GroupBox68)
        Me.GroupBox67.Controls.Add(Me.Label228)
        Me.GroupBox67.Controls.Add(Me.TextBox193)
        Me.GroupBox67.Controls.Add(Me.TextBox194)
        Me.GroupBox67.Controls.Add(Me.TextBox195)
        Me.GroupBox67.Controls.Add(Me.TextBox196)
        Me.GroupBox67.Controls.Add(Me.TextBox197)
        Me.GroupBox67.Controls.Add(Me.Label230)
        Me.GroupBox67.Controls.Add(Me.TextBox198)
        Me.GroupBox67.Controls.Add(Me.TextBox199)
        Me.GroupBox67.Controls.Add(Me.TextBox200)
        Me.GroupBox67.Controls.Add(Me.TextBox201)
        Me.GroupBox67.Controls.Add(Me.TextBox202)
        Me.GroupBox67.Controls.Add(Me.TextBox203)
        Me.GroupBox67.Controls.Add(Me.Label232)
        Me.GroupBox67.Controls.Add(Me.TextBox204)
        Me.GroupBox67.Controls.Add(Me.TextBox205)
        Me.GroupBox67.Controls.Add(Me.TextBox206)
        Me.GroupBox67.Controls.Add(Me.TextBox207)
        Me.GroupBox67.Controls.Add(Me.TextBox208)
        Me.GroupBox67.Controls.Add(Me.TextBox209)
        Me.GroupBox67.Controls.Add(Me.Label233)
        Me.GroupBox67.Controls.Add(Me.TextBox210)
        Me.GroupBox67.Controls.Add(Me.GroupBox69)
        Me.GroupBox67.Controls.Add(Me.GroupBox70)
        Me.GroupBox67.Controls.Add(Me.GroupBox71)
        Me.GroupBox67.Controls.Add(Me.GroupBox72)
        Me.GroupBox67.Controls.Add(Me.Label234)
        Me.GroupBox67.Controls.Add(Me.TextBox211)
        Me.GroupBox67.Controls.Add(Me.Label235)
        Me.GroupBox67.Controls.Add(Me.TextBox212)
        Me.GroupBox67.Controls.Add(Me.Label236)
        Me.GroupBox67.Controls.Add(Me.TextBox213)
        Me.GroupBox67.Controls.Add(Me.Label238)
        Me.GroupBox67.Controls.Add(Me.TextBox214)
        Me.GroupBox67.Controls.Add(Me.Label239)
        Me.GroupBox67.Controls.Add(Me.Label240)
        Me.GroupBox67.Controls.Add(Me.TextBox215)
        Me.GroupBox67.Controls.Add(Me.Label241)
        Me.GroupBox67.Controls.Add(Me.TextBox216)
        Me.GroupBox67.Controls.Add(Me.Label242)
        Me.GroupBox67.Controls.Add(Me.TextBox217)
        Me.GroupBox67.Controls.Add(Me.Label243)
        Me.GroupBox67.Controls.Add(Me.Label244)
        Me.GroupBox67.Controls.Add(Me.TextBox218)
        Me.GroupBox67.Controls.Add(Me.Label245)
        Me.GroupBox67.Controls.Add(Me.TextBox219)
        Me.GroupBox67.Controls.Add(Me.Label246)
        Me.GroupBox67.Controls.Add(Me.TextBox220)
        Me.GroupBox67.Controls.Add(Me.Label247)
        Me.GroupBox67.Controls.Add(Me.TextBox221)
        Me.GroupBox67.Controls.Add(Me.Label248)
        Me.GroupBox67.Controls.Add(Me.Label249)
        Me.GroupBox67.Controls.Add(Me.TextBox222)
        Me.GroupBox67.Controls.Add(Me.Label250)
        Me.GroupBox67.Controls.Add(Me.TextBox223)
        Me.GroupBox67.Controls.Add(Me.Label251)
        Me.GroupBox67.Controls.Add(Me.TextBox224)
        Me.GroupBox67.Controls.Add(Me.Label252)
        Me.GroupBox67.Controls.Add(Me.TextBox225)
        Me.GroupBox67.Controls.Add(Me.Label253)
        Me.GroupBox67.Controls.Add(Me.TextBox226)
        Me.GroupBox67.Controls.Add(Me.Label254)
        Me.GroupBox67.Controls.Add(Me.TextBox227)
        Me.GroupBox67.Controls.Add(Me.Label255)
        Me.GroupBox67.Controls.Add(Me.TextBox228)
        Me.GroupBox67.Controls.Add(Me.Label256)
        Me.GroupBox67.Controls.Add(Me.TextBox229)
        Me.GroupBox67.Controls.Add(Me.Label257)
        Me.GroupBox67.Controls.Add(Me.TextBox230)
        Me.GroupBox67.Controls.Add(Me.Label258)
        Me.GroupBox67.Controls.Add(Me.TextBox231)
        Me.GroupBox67.Controls.Add(Me.Label259)
        Me.GroupBox67.Controls.Add(Me.TextBox232)
        Me.GroupBox67.Controls.Add(Me.Label260)
        Me.GroupBox67.Controls.Add(Me.TextBox233)
        Me.GroupBox67.Controls.Add(Me.Label261)
        Me.GroupBox67.Controls.Add(Me.TextBox234)
        Me.GroupBox67.Controls.Add(Me.Label262)
        Me.GroupBox67.Controls.Add(Me.TextBox235)
        Me.GroupBox67.Controls.Add(Me.Label263)
        Me.GroupBox67.Controls.Add(Me.Label264)
        Me.GroupBox67.Controls.Add(Me.TextBox236)
        Me.GroupBox67.Controls.Add(Me.Label265)
        Me.GroupBox67.Controls.Add(Me.TextBox237)
        Me.GroupBox67.Controls.Add(Me.TextBox238)
        Me.GroupBox67.Controls.Add(Me.TextBox239)
        Me.GroupBox67.Controls.Add(Me.TextBox240)
        Me.GroupBox67.Controls.Add(Me.TextBox241)
        Me.GroupBox67.Controls.Add(Me.TextBox242)
        Me.GroupBox67.Controls.Add(Me.TextBox243)
        Me.GroupBox67.Controls.Add(Me.TextBox244)
        Me.GroupBox67.Controls.Add(Me.Label266)
        Me.GroupBox67.Controls.Add(Me.TextBox245)
        Me.GroupBox67.Controls.Add(Me.Label267)
        Me.GroupBox67.Controls.Add(Me.TextBox246)
        Me.GroupBox67.Controls.Add(Me.Label268)
        Me.GroupBox67.Controls.Add(Me.TextBox247)
        Me.GroupBox67.Controls.Add(Me.Label269)
        Me.GroupBox67.Controls.Add(Me.TextBox248)
        Me.GroupBox67.Controls.Add(Me.Label270)
        Me.GroupBox67.Controls.Add(Me.TextBox249)
        Me.GroupBox67.Controls.Add(Me.Label271)
        Me.GroupBox67.Controls.Add(Me.TextBox250)
        Me.GroupBox67.Controls.Add(Me.Label272)
        Me.GroupBox67.Controls.Add(Me.TextBox251)
        Me.GroupBox67.Controls.Add(Me.Label273)
        Me.GroupBox67.Controls.Add(Me.TextBox252)
        Me.GroupBox67.Controls.Add(Me.Label274)
        Me.GroupBox67.Controls.Add(Me.Label275)
        Me.GroupBox67.Controls.Add(Me.TextBox253)
        Me.GroupBox67.Controls.Add(Me.Label276)
        Me.GroupBox67.Controls.Add(Me.TextBox254)
        Me.GroupBox67.Controls.Add(Me.Label277)
        Me.GroupBox67.Controls.Add(Me.TextBox255)
        Me.GroupBox67.Controls.Add(Me.Label278)
        Me.GroupBox67.Controls.Add(Me.TextBox256)
        Me.GroupBox67.Controls.Add(Me.Label279)
        Me.GroupBox67.Controls.Add(Me.TextBox257)
        Me.GroupBox67.Controls.Add(Me.Label280)
        Me.GroupBox67.Controls.Add(Me.TextBox258)
        Me.GroupBox67.Controls.Add(Me.Label281)
        Me.GroupBox67.Controls.Add(Me.Label282)
        Me.GroupBox67.Controls.Add(Me.TextBox259)
        Me.GroupBox67.Controls.Add(Me.Label283)
        Me.GroupBox67.Controls.Add(Me.Label284)
        Me.GroupBox67.Controls.Add(Me.TextBox260)
        Me.GroupBox67.Controls.Add(Me.Label285)
        Me.GroupBox67.Controls.Add(Me.TextBox261)
        Me.GroupBox67.Controls.Add(Me.Label286)
        Me.GroupBox67.Controls.Add(Me.TextBox262)
        Me.GroupBox67.Controls.Add(Me.Label287)
        Me.GroupBox67.Controls.Add(Me.TextBox263)
        Me.GroupBox67.Controls.Add(Me.Label288)
        Me.GroupBox67.Controls.Add(Me.TextBox264)
        Me.GroupBox67.Controls.Add(Me.Label289)
        Me.GroupBox67.Controls.Add(Me.TextBox265)
        Me.GroupBox67.Controls.Add(Me.Label290)
        Me.GroupBox67.Controls.Add(Me.Label291)
        Me.GroupBox67.Controls.Add(Me.TextBox266)
        Me.GroupBox67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox67.ForeColor = System.Drawing.Color.White
        Me.GroupBox67.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox67.Name = "GroupBox67"
        Me.GroupBox67.Size = New System.Drawing.Size(810, 631)
        Me.GroupBox67.TabIndex = 0
        Me.GroupBox67.TabStop = False
        Me.GroupBox67.Text = "Food"
        '
        'GroupBox68
        '
        Me.GroupBox68.BackColor = System.Drawing.Color.Black
        Me.GroupBox68.Controls.Add(Me.RadioButton77)
        Me.GroupBox68.Controls.Add(Me.RadioButton78)
        Me.GroupBox68.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox68.Location = New System.Drawing.Point(6, 581)
        Me.GroupBox68.Name = "GroupBox68"
        Me.GroupBox68.Size = New System.Drawing.Size(241, 44)
        Me.GroupBox68.TabIndex = 99
        Me.GroupBox68.TabStop = False
        Me.GroupBox68.Text = "Can this group ever be taxed?"
        '
        'RadioButton77
        '
        Me.RadioButton77.AutoSize = True
        Me.RadioButton77.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton77.Name = "RadioButton77"
        Me.RadioButton77.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton77.TabIndex = 1
        Me.RadioButton77.TabStop = True
        Me.RadioButton77.Text = "N"
        Me.RadioButton77.UseVisualStyleBackColor = True
        '
        'RadioButton78
        '
        Me.RadioButton78.AutoSize = True
        Me.RadioButton78.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton78.Name = "RadioButton78"
        Me.RadioButton78.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton78.TabIndex = 0
        Me.RadioButton78.TabStop = True
        Me.RadioButton78.Text = "Y"
        Me.RadioButton78.UseVisualStyleBackColor = True
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.ForeColor = System.Drawing.Color.Yellow
        Me.Label228.Location = New System.Drawing.Point(418, 16)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(45, 13)
        Me.Label228.TabIndex = 234
        Me.Label228.Text = "Salads"
        '
        'TextBox193
        '
        Me.TextBox193.BackColor = System.Drawing.Color.MintCream
        Me.TextBox193.Location = New System.Drawing.Point(320, 162)
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.Size = New System.Drawing.Size(77, 20)
        Me.TextBox193.TabIndex = 23
        '
        'TextBox194
        '
        Me.TextBox194.BackColor = System.Drawing.Color.MintCream
        Me.TextBox194.Location = New System.Drawing.Point(320, 136)
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New System.Drawing.Size(77, 20)
        Me.TextBox194.TabIndex = 22
        '
        'TextBox195
        '
        Me.TextBox195.BackColor = System.Drawing.Color.MintCream
        Me.TextBox195.Location = New System.Drawing.Point(320, 110)
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New System.Drawing.Size(77, 20)
        Me.TextBox195.TabIndex = 21
        '
        'TextBox196
        '
        Me.TextBox196.BackColor = System.Drawing.Color.MintCream
        Me.TextBox196.Location = New System.Drawing.Point(320, 84)
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.Size = New System.Drawing.Size(77, 20)
        Me.TextBox196.TabIndex = 20
        '
        'TextBox197
        '
        Me.TextBox197.BackColor = System.Drawing.Color.MintCream
        Me.TextBox197.Location = New System.Drawing.Point(320, 58)
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.Size = New System.Drawing.Size(77, 20)
        Me.TextBox197.TabIndex = 19
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.ForeColor = System.Drawing.Color.Yellow
        Me.Label230.Location = New System.Drawing.Point(335, 16)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(43, 13)
        Me.Label230.TabIndex = 233
        Me.Label230.Text = "Gallon"
        '
        'TextBox198
        '
        Me.TextBox198.BackColor = System.Drawing.Color.MintCream
        Me.TextBox198.Location = New System.Drawing.Point(320, 32)
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.Size = New System.Drawing.Size(77, 20)
        Me.TextBox198.TabIndex = 18
        '
        'TextBox199
        '
        Me.TextBox199.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox199.Location = New System.Drawing.Point(237, 162)
        Me.TextBox199.Name = "TextBox199"
        Me.TextBox199.Size = New System.Drawing.Size(77, 20)
        Me.TextBox199.TabIndex = 17
        '
        'TextBox200
        '
        Me.TextBox200.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox200.Location = New System.Drawing.Point(237, 136)
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.Size = New System.Drawing.Size(77, 20)
        Me.TextBox200.TabIndex = 16
        '
        'TextBox201
        '
        Me.TextBox201.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox201.Location = New System.Drawing.Point(237, 110)
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.Size = New System.Drawing.Size(77, 20)
        Me.TextBox201.TabIndex = 15
        '
        'TextBox202
        '
        Me.TextBox202.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox202.Location = New System.Drawing.Point(237, 84)
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.Size = New System.Drawing.Size(77, 20)
        Me.TextBox202.TabIndex = 14
        '
        'TextBox203
        '
        Me.TextBox203.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox203.Location = New System.Drawing.Point(237, 58)
        Me.TextBox203.Name = "TextBox203"
        Me.TextBox203.Size = New System.Drawing.Size(77, 20)
        Me.TextBox203.TabIndex = 13
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.ForeColor = System.Drawing.Color.Yellow
        Me.Label232.Location = New System.Drawing.Point(259, 16)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(38, 13)
        Me.Label232.TabIndex = 226
        Me.Label232.Text = "Quart"
        '
        'TextBox204
        '
        Me.TextBox204.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox204.Location = New System.Drawing.Point(237, 32)
        Me.TextBox204.Name = "TextBox204"
        Me.TextBox204.Size = New System.Drawing.Size(77, 20)
        Me.TextBox204.TabIndex = 12
        '
        'TextBox205
        '
        Me.TextBox205.BackColor = System.Drawing.Color.Lavender
        Me.TextBox205.Location = New System.Drawing.Point(154, 162)
        Me.TextBox205.Name = "TextBox205"
        Me.TextBox205.Size = New System.Drawing.Size(77, 20)
        Me.TextBox205.TabIndex = 11
        '
        'TextBox206
        '
        Me.TextBox206.BackColor = System.Drawing.Color.Lavender
        Me.TextBox206.Location = New System.Drawing.Point(154, 136)
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.Size = New System.Drawing.Size(77, 20)
        Me.TextBox206.TabIndex = 10
        '
        'TextBox207
        '
        Me.TextBox207.BackColor = System.Drawing.Color.Lavender
        Me.TextBox207.Location = New System.Drawing.Point(154, 110)
        Me.TextBox207.Name = "TextBox207"
        Me.TextBox207.Size = New System.Drawing.Size(77, 20)
        Me.TextBox207.TabIndex = 9
        '
        'TextBox208
        '
        Me.TextBox208.BackColor = System.Drawing.Color.Lavender
        Me.TextBox208.Location = New System.Drawing.Point(154, 84)
        Me.TextBox208.Name = "TextBox208"
        Me.TextBox208.Size = New System.Drawing.Size(77, 20)
        Me.TextBox208.TabIndex = 8
        '
        'TextBox209
        '
        Me.TextBox209.BackColor = System.Drawing.Color.Lavender
        Me.TextBox209.Location = New System.Drawing.Point(154, 58)
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.Size = New System.Drawing.Size(77, 20)
        Me.TextBox209.TabIndex = 7
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.ForeColor = System.Drawing.Color.Yellow
        Me.Label233.Location = New System.Drawing.Point(180, 16)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(34, 13)
        Me.Label233.TabIndex = 219
        Me.Label233.Text = "Bowl"
        '
        'TextBox210
        '
        Me.TextBox210.BackColor = System.Drawing.Color.Lavender
        Me.TextBox210.Location = New System.Drawing.Point(154, 32)
        Me.TextBox210.Name = "TextBox210"
        Me.TextBox210.Size = New System.Drawing.Size(77, 20)
        Me.TextBox210.TabIndex = 6
        '
        'GroupBox69
        '
        Me.GroupBox69.BackColor = System.Drawing.Color.Black
        Me.GroupBox69.Controls.Add(Me.RadioButton79)
        Me.GroupBox69.Controls.Add(Me.RadioButton80)
        Me.GroupBox69.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox69.Location = New System.Drawing.Point(720, 587)
        Me.GroupBox69.Name = "GroupBox69"
        Me.GroupBox69.Size = New System.Drawing.Size(84, 38)
        Me.GroupBox69.TabIndex = 204
        Me.GroupBox69.TabStop = False
        Me.GroupBox69.Text = "Taxed?"
        '
        'RadioButton79
        '
        Me.RadioButton79.AutoSize = True
        Me.RadioButton79.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton79.Name = "RadioButton79"
        Me.RadioButton79.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton79.TabIndex = 1
        Me.RadioButton79.TabStop = True
        Me.RadioButton79.Text = "N"
        Me.RadioButton79.UseVisualStyleBackColor = True
        '
        'RadioButton80
        '
        Me.RadioButton80.AutoSize = True
        Me.RadioButton80.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton80.Name = "RadioButton80"
        Me.RadioButton80.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton80.TabIndex = 0
        Me.RadioButton80.TabStop = True
        Me.RadioButton80.Text = "Y"
        Me.RadioButton80.UseVisualStyleBackColor = True
        '
        'GroupBox70
        '
        Me.GroupBox70.BackColor = System.Drawing.Color.Black
        Me.GroupBox70.Controls.Add(Me.RadioButton81)
        Me.GroupBox70.Controls.Add(Me.RadioButton82)
        Me.GroupBox70.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox70.Location = New System.Drawing.Point(720, 543)
        Me.GroupBox70.Name = "GroupBox70"
        Me.GroupBox70.Size = New System.Drawing.Size(84, 38)
        Me.GroupBox70.TabIndex = 203
        Me.GroupBox70.TabStop = False
        Me.GroupBox70.Text = "Taxed?"
        '
        'RadioButton81
        '
        Me.RadioButton81.AutoSize = True
        Me.RadioButton81.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton81.Name = "RadioButton81"
        Me.RadioButton81.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton81.TabIndex = 1
        Me.RadioButton81.TabStop = True
        Me.RadioButton81.Text = "N"
        Me.RadioButton81.UseVisualStyleBackColor = True
        '
        'RadioButton82
        '
        Me.RadioButton82.AutoSize = True
        Me.RadioButton82.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton82.Name = "RadioButton82"
        Me.RadioButton82.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton82.TabIndex = 0
        Me.RadioButton82.TabStop = True
        Me.RadioButton82.Text = "Y"
        Me.RadioButton82.UseVisualStyleBackColor = True
        '
        'GroupBox71
        '
        Me.GroupBox71.BackColor = System.Drawing.Color.Black
        Me.GroupBox71.Controls.Add(Me.RadioButton83)
        Me.GroupBox71.Controls.Add(Me.RadioButton84)
        Me.GroupBox71.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox71.Location = New System.Drawing.Point(470, 586)
        Me.GroupBox71.Name = "GroupBox71"
        Me.GroupBox71.Size = New System.Drawing.Size(84, 38)
        Me.GroupBox71.TabIndex = 202
        Me.GroupBox71.TabStop = False
        Me.GroupBox71.Text = "Taxed?"
        '
        'RadioButton83
        '
        Me.RadioButton83.AutoSize = True
        Me.RadioButton83.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton83.Name = "RadioButton83"
        Me.RadioButton83.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton83.TabIndex = 1
        Me.RadioButton83.TabStop = True
        Me.RadioButton83.Text = "N"
        Me.RadioButton83.UseVisualStyleBackColor = True
        '
        'RadioButton84
        '
        Me.RadioButton84.AutoSize = True
        Me.RadioButton84.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton84.Name = "RadioButton84"
        Me.RadioButton84.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton84.TabIndex = 0
        Me.RadioButton84.TabStop = True
        Me.RadioButton84.Text = "Y"
        Me.RadioButton84.UseVisualStyleBackColor = True
        '
        'GroupBox72
        '
        Me.GroupBox72.BackColor = System.Drawing.Color.Black
        Me.GroupBox72.Controls.Add(Me.RadioButton85)
        Me.GroupBox72.Controls.Add(Me.RadioButton86)
        Me.GroupBox72.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox72.Location = New System.Drawing.Point(470, 542)
        Me.GroupBox72.Name = "GroupBox72"
        Me.GroupBox72.Size = New System.Drawing.Size(84, 38)
        Me.GroupBox72.TabIndex = 201
        Me.GroupBox72.TabStop = False
        Me.GroupBox72.Text = "Taxed?"
        '
        'RadioButton85
        '
        Me.RadioButton85.AutoSize = True
        Me.RadioButton85.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton85.Name = "RadioButton85"
        Me.RadioButton85.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton85.TabIndex = 1
        Me.RadioButton85.TabStop = True
        Me.RadioButton85.Text = "N"
        Me.RadioButton85.UseVisualStyleBackColor = True
        '
        'RadioButton86
        '
        Me.RadioButton86.AutoSize = True
        Me.RadioButton86.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton86.Name = "RadioButton86"
        Me.RadioButton86.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton86.TabIndex = 0
        Me.RadioButton86.TabStop = True
        Me.RadioButton86.Text = "Y"
        Me.RadioButton86.UseVisualStyleBackColor = True
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label234.Location = New System.Drawing.Point(566, 600)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(36, 13)
        Me.Label234.TabIndex = 207
        Me.Label234.Text = "Soda"
        '
        'TextBox211
        '
        Me.TextBox211.Location = New System.Drawing.Point(637, 596)
        Me.TextBox211.Name = "TextBox211"
        Me.TextBox211.Size = New System.Drawing.Size(77, 20)
        Me.TextBox211.TabIndex = 107
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label235.Location = New System.Drawing.Point(566, 556)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(65, 13)
        Me.Label235.TabIndex = 205
        Me.Label235.Text = "Lemonade"
        '
        'TextBox212
        '
        Me.TextBox212.Location = New System.Drawing.Point(637, 552)
        Me.TextBox212.Name = "TextBox212"
        Me.TextBox212.Size = New System.Drawing.Size(77, 20)
        Me.TextBox212.TabIndex = 105
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label236.Location = New System.Drawing.Point(323, 599)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(53, 13)
        Me.Label236.TabIndex = 203
        Me.Label236.Text = "Hot Tea"
        '
        'TextBox213
        '
        Me.TextBox213.Location = New System.Drawing.Point(387, 595)
        Me.TextBox213.Name = "TextBox213"
        Me.TextBox213.Size = New System.Drawing.Size(77, 20)
        Me.TextBox213.TabIndex = 103
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label238.Location = New System.Drawing.Point(323, 555)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(58, 13)
        Me.Label238.TabIndex = 201
        Me.Label238.Text = "Cold Tea"
        '
        'TextBox214
        '
        Me.TextBox214.Location = New System.Drawing.Point(387, 551)
        Me.TextBox214.Name = "TextBox214"
        Me.TextBox214.Size = New System.Drawing.Size(77, 20)
        Me.TextBox214.TabIndex = 101
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label239.ForeColor = System.Drawing.Color.Yellow
        Me.Label239.Location = New System.Drawing.Point(388, 534)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(67, 13)
        Me.Label239.TabIndex = 199
        Me.Label239.Text = "Beverages"
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label240.Location = New System.Drawing.Point(10, 522)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(32, 13)
        Me.Label240.TabIndex = 198
        Me.Label240.Text = "Fruit"
        '
        'TextBox215
        '
        Me.TextBox215.Location = New System.Drawing.Point(70, 519)
        Me.TextBox215.Name = "TextBox215"
        Me.TextBox215.Size = New System.Drawing.Size(77, 20)
        Me.TextBox215.TabIndex = 33
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label241.Location = New System.Drawing.Point(10, 496)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(55, 13)
        Me.Label241.TabIndex = 196
        Me.Label241.Text = "Loaf Brd"
        '
        'TextBox216
        '
        Me.TextBox216.Location = New System.Drawing.Point(70, 493)
        Me.TextBox216.Name = "TextBox216"
        Me.TextBox216.Size = New System.Drawing.Size(77, 20)
        Me.TextBox216.TabIndex = 32
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label242.Location = New System.Drawing.Point(10, 470)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(54, 13)
        Me.Label242.TabIndex = 194
        Me.Label242.Text = "3 Choco"
        '
        'TextBox217
        '
        Me.TextBox217.Location = New System.Drawing.Point(70, 467)
        Me.TextBox217.Name = "TextBox217"
        Me.TextBox217.Size = New System.Drawing.Size(77, 20)
        Me.TextBox217.TabIndex = 31
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label243.ForeColor = System.Drawing.Color.Yellow
        Me.Label243.Location = New System.Drawing.Point(10, 445)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(38, 13)
        Me.Label243.TabIndex = 192
        Me.Label243.Text = "Other"
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label244.Location = New System.Drawing.Point(260, 367)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(49, 13)
        Me.Label244.TabIndex = 191
        Me.Label244.Text = "Special"
        '
        'TextBox218
        '
        Me.TextBox218.Location = New System.Drawing.Point(320, 364)
        Me.TextBox218.Name = "TextBox218"
        Me.TextBox218.Size = New System.Drawing.Size(77, 20)
        Me.TextBox218.TabIndex = 37
        '
        'Label245
        '
        Me.Label245.AutoSize = True
        Me.Label245.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label245.Location = New System.Drawing.Point(260, 341)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(54, 13)
        Me.Label245.TabIndex = 189
        Me.Label245.Text = "Seafood"
        '
        'TextBox219
        '
        Me.TextBox219.Location = New System.Drawing.Point(320, 338)
        Me.TextBox219.Name = "TextBox219"
        Me.TextBox219.Size = New System.Drawing.Size(77, 20)
        Me.TextBox219.TabIndex = 36
        '
        'Label246
        '
        Me.Label246.AutoSize = True
        Me.Label246.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label246.Location = New System.Drawing.Point(260, 315)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(35, 13)
        Me.Label246.TabIndex = 187
        Me.Label246.Text = "Meat"
        '
        'TextBox220
        '
        Me.TextBox220.Location = New System.Drawing.Point(320, 312)
        Me.TextBox220.Name = "TextBox220"
        Me.TextBox220.Size = New System.Drawing.Size(77, 20)
        Me.TextBox220.TabIndex = 35
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label247.Location = New System.Drawing.Point(260, 289)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(36, 13)
        Me.Label247.TabIndex = 185
        Me.Label247.Text = "Vege"
        '
        'TextBox221
        '
        Me.TextBox221.Location = New System.Drawing.Point(320, 286)
        Me.TextBox221.Name = "TextBox221"
        Me.TextBox221.Size = New System.Drawing.Size(77, 20)
        Me.TextBox221.TabIndex = 34
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label248.ForeColor = System.Drawing.Color.Yellow
        Me.Label248.Location = New System.Drawing.Point(260, 270)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(70, 13)
        Me.Label248.TabIndex = 183
        Me.Label248.Text = "Rice Bowls"
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label249.Location = New System.Drawing.Point(595, 445)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(35, 13)
        Me.Label249.TabIndex = 181
        Me.Label249.Text = "Daily"
        '
        'TextBox222
        '
        Me.TextBox222.Location = New System.Drawing.Point(512, 442)
        Me.TextBox222.Name = "TextBox222"
        Me.TextBox222.Size = New System.Drawing.Size(77, 20)
        Me.TextBox222.TabIndex = 61
        '
        'Label250
        '
        Me.Label250.AutoSize = True
        Me.Label250.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label250.Location = New System.Drawing.Point(595, 419)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(31, 13)
        Me.Label250.TabIndex = 179
        Me.Label250.Text = "LTO"
        '
        'TextBox223
        '
        Me.TextBox223.Location = New System.Drawing.Point(512, 416)
        Me.TextBox223.Name = "TextBox223"
        Me.TextBox223.Size = New System.Drawing.Size(77, 20)
        Me.TextBox223.TabIndex = 60
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label251.Location = New System.Drawing.Point(595, 393)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(65, 13)
        Me.Label251.TabIndex = 177
    End Sub

End Class
