Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        Me.GroupBox79.Controls.Add(Me.Label309)
        Me.GroupBox79.Controls.Add(Me.TextBox281)
        Me.GroupBox79.Controls.Add(Me.Label310)
        Me.GroupBox79.Controls.Add(Me.Label311)
        Me.GroupBox79.Controls.Add(Me.TextBox282)
        Me.GroupBox79.Controls.Add(Me.Label312)
        Me.GroupBox79.Controls.Add(Me.TextBox283)
        Me.GroupBox79.Controls.Add(Me.Label313)
        Me.GroupBox79.Controls.Add(Me.TextBox284)
        Me.GroupBox79.Controls.Add(Me.Label314)
        Me.GroupBox79.Controls.Add(Me.TextBox285)
        Me.GroupBox79.Controls.Add(Me.Label315)
        Me.GroupBox79.Controls.Add(Me.TextBox286)
        Me.GroupBox79.Controls.Add(Me.Label316)
        Me.GroupBox79.Controls.Add(Me.TextBox287)
        Me.GroupBox79.Controls.Add(Me.Label317)
        Me.GroupBox79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox79.ForeColor = System.Drawing.Color.White
        Me.GroupBox79.Location = New System.Drawing.Point(560, 115)
        Me.GroupBox79.Name = "GroupBox79"
        Me.GroupBox79.Size = New System.Drawing.Size(256, 522)
        Me.GroupBox79.TabIndex = 3
        Me.GroupBox79.TabStop = False
        Me.GroupBox79.Text = "OTHER"
        '
        'Label305
        '
        Me.Label305.AutoSize = True
        Me.Label305.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label305.Location = New System.Drawing.Point(111, 230)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(57, 13)
        Me.Label305.TabIndex = 216
        Me.Label305.Text = "Combo It"
        '
        'TextBox279
        '
        Me.TextBox279.Location = New System.Drawing.Point(7, 227)
        Me.TextBox279.Name = "TextBox279"
        Me.TextBox279.Size = New System.Drawing.Size(100, 20)
        Me.TextBox279.TabIndex = 8
        '
        'GroupBox80
        '
        Me.GroupBox80.BackColor = System.Drawing.Color.Black
        Me.GroupBox80.Controls.Add(Me.RadioButton93)
        Me.GroupBox80.Controls.Add(Me.RadioButton94)
        Me.GroupBox80.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox80.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox80.Location = New System.Drawing.Point(3, 475)
        Me.GroupBox80.Name = "GroupBox80"
        Me.GroupBox80.Size = New System.Drawing.Size(250, 44)
        Me.GroupBox80.TabIndex = 99
        Me.GroupBox80.TabStop = False
        Me.GroupBox80.Text = "Can this group ever be taxed?"
        '
        'RadioButton93
        '
        Me.RadioButton93.AutoSize = True
        Me.RadioButton93.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton93.Name = "RadioButton93"
        Me.RadioButton93.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton93.TabIndex = 1
        Me.RadioButton93.TabStop = True
        Me.RadioButton93.Text = "N"
        Me.RadioButton93.UseVisualStyleBackColor = True
        '
        'RadioButton94
        '
        Me.RadioButton94.AutoSize = True
        Me.RadioButton94.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton94.Name = "RadioButton94"
        Me.RadioButton94.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton94.TabIndex = 0
        Me.RadioButton94.TabStop = True
        Me.RadioButton94.Text = "Y"
        Me.RadioButton94.UseVisualStyleBackColor = True
        '
        'Label306
        '
        Me.Label306.AutoSize = True
        Me.Label306.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label306.Location = New System.Drawing.Point(111, 204)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(62, 13)
        Me.Label306.TabIndex = 57
        Me.Label306.Text = "Kids Meal"
        '
        'Label307
        '
        Me.Label307.AutoSize = True
        Me.Label307.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label307.Location = New System.Drawing.Point(111, 204)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(0, 13)
        Me.Label307.TabIndex = 56
        '
        'TextBox280
        '
        Me.TextBox280.Location = New System.Drawing.Point(7, 201)
        Me.TextBox280.Name = "TextBox280"
        Me.TextBox280.Size = New System.Drawing.Size(100, 20)
        Me.TextBox280.TabIndex = 7
        '
        'Label308
        '
        Me.Label308.AutoSize = True
        Me.Label308.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label308.Location = New System.Drawing.Point(111, 22)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(38, 13)
        Me.Label308.TabIndex = 54
        Me.Label308.Text = "Chips"
        '
        'Label309
        '
        Me.Label309.AutoSize = True
        Me.Label309.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label309.Location = New System.Drawing.Point(113, 22)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(0, 13)
        Me.Label309.TabIndex = 53
        '
        'TextBox281
        '
        Me.TextBox281.Location = New System.Drawing.Point(7, 19)
        Me.TextBox281.Name = "TextBox281"
        Me.TextBox281.Size = New System.Drawing.Size(100, 20)
        Me.TextBox281.TabIndex = 0
        '
        'Label310
        '
        Me.Label310.AutoSize = True
        Me.Label310.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label310.Location = New System.Drawing.Point(111, 178)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(52, 13)
        Me.Label310.TabIndex = 44
        Me.Label310.Text = "Brownie"
        '
        'Label311
        '
        Me.Label311.AutoSize = True
        Me.Label311.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label311.Location = New System.Drawing.Point(111, 178)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(0, 13)
        Me.Label311.TabIndex = 43
        '
        'TextBox282
        '
        Me.TextBox282.Location = New System.Drawing.Point(7, 175)
        Me.TextBox282.Name = "TextBox282"
        Me.TextBox282.Size = New System.Drawing.Size(100, 20)
        Me.TextBox282.TabIndex = 6
        '
        'Label312
        '
        Me.Label312.AutoSize = True
        Me.Label312.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label312.Location = New System.Drawing.Point(111, 152)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(46, 13)
        Me.Label312.TabIndex = 41
        Me.Label312.Text = "Cookie"
        '
        'TextBox283
        '
        Me.TextBox283.Location = New System.Drawing.Point(7, 149)
        Me.TextBox283.Name = "TextBox283"
        Me.TextBox283.Size = New System.Drawing.Size(100, 20)
        Me.TextBox283.TabIndex = 5
        '
        'Label313
        '
        Me.Label313.AutoSize = True
        Me.Label313.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label313.Location = New System.Drawing.Point(111, 126)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(92, 13)
        Me.Label313.TabIndex = 10
        Me.Label313.Text = "Mac/Pot Salad"
        '
        'TextBox284
        '
        Me.TextBox284.Location = New System.Drawing.Point(7, 123)
        Me.TextBox284.Name = "TextBox284"
        Me.TextBox284.Size = New System.Drawing.Size(100, 20)
        Me.TextBox284.TabIndex = 4
        '
        'Label314
        '
        Me.Label314.AutoSize = True
        Me.Label314.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label314.Location = New System.Drawing.Point(111, 100)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(68, 13)
        Me.Label314.TabIndex = 8
        Me.Label314.Text = "Side Salad"
        '
        'TextBox285
        '
        Me.TextBox285.Location = New System.Drawing.Point(7, 97)
        Me.TextBox285.Name = "TextBox285"
        Me.TextBox285.Size = New System.Drawing.Size(100, 20)
        Me.TextBox285.TabIndex = 3
        '
        'Label315
        '
        Me.Label315.AutoSize = True
        Me.Label315.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label315.Location = New System.Drawing.Point(111, 74)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(61, 13)
        Me.Label315.TabIndex = 6
        Me.Label315.Text = "X-Cheese"
        '
        'TextBox286
        '
        Me.TextBox286.Location = New System.Drawing.Point(7, 71)
        Me.TextBox286.Name = "TextBox286"
        Me.TextBox286.Size = New System.Drawing.Size(100, 20)
        Me.TextBox286.TabIndex = 2
        '
        'Label316
        '
        Me.Label316.AutoSize = True
        Me.Label316.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label316.Location = New System.Drawing.Point(111, 48)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(47, 13)
        Me.Label316.TabIndex = 4
        Me.Label316.Text = "X-Meat"
        '
        'TextBox287
        '
        Me.TextBox287.Location = New System.Drawing.Point(7, 45)
        Me.TextBox287.Name = "TextBox287"
        Me.TextBox287.Size = New System.Drawing.Size(100, 20)
        Me.TextBox287.TabIndex = 1
        '
        'Label317
        '
        Me.Label317.AutoSize = True
        Me.Label317.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label317.Location = New System.Drawing.Point(111, 22)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(0, 13)
        Me.Label317.TabIndex = 1
        '
        'GroupBox81
        '
        Me.GroupBox81.BackColor = System.Drawing.Color.Gray
        Me.GroupBox81.Controls.Add(Me.GroupBox82)
        Me.GroupBox81.Controls.Add(Me.TextBox288)
        Me.GroupBox81.Controls.Add(Me.TextBox289)
        Me.GroupBox81.Controls.Add(Me.TextBox290)
        Me.GroupBox81.Controls.Add(Me.TextBox291)
        Me.GroupBox81.Controls.Add(Me.Label318)
        Me.GroupBox81.Controls.Add(Me.TextBox292)
        Me.GroupBox81.Controls.Add(Me.Label319)
        Me.GroupBox81.Controls.Add(Me.Label320)
        Me.GroupBox81.Controls.Add(Me.Label321)
        Me.GroupBox81.Controls.Add(Me.Label322)
        Me.GroupBox81.Controls.Add(Me.Label323)
        Me.GroupBox81.Controls.Add(Me.TextBox293)
        Me.GroupBox81.Controls.Add(Me.TextBox294)
        Me.GroupBox81.Controls.Add(Me.TextBox295)
        Me.GroupBox81.Controls.Add(Me.TextBox296)
        Me.GroupBox81.Controls.Add(Me.TextBox297)
        Me.GroupBox81.Controls.Add(Me.TextBox298)
        Me.GroupBox81.Controls.Add(Me.TextBox299)
        Me.GroupBox81.Controls.Add(Me.TextBox300)
        Me.GroupBox81.Controls.Add(Me.TextBox301)
        Me.GroupBox81.Controls.Add(Me.TextBox302)
        Me.GroupBox81.Controls.Add(Me.TextBox303)
        Me.GroupBox81.Controls.Add(Me.TextBox304)
        Me.GroupBox81.Controls.Add(Me.TextBox305)
        Me.GroupBox81.Controls.Add(Me.TextBox306)
        Me.GroupBox81.Controls.Add(Me.TextBox307)
        Me.GroupBox81.Controls.Add(Me.TextBox308)
        Me.GroupBox81.Controls.Add(Me.Label324)
        Me.GroupBox81.Controls.Add(Me.TextBox309)
        Me.GroupBox81.Controls.Add(Me.Label325)
        Me.GroupBox81.Controls.Add(Me.TextBox310)
        Me.GroupBox81.Controls.Add(Me.Label326)
        Me.GroupBox81.Controls.Add(Me.TextBox311)
        Me.GroupBox81.Controls.Add(Me.Label327)
        Me.GroupBox81.Controls.Add(Me.TextBox312)
        Me.GroupBox81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox81.ForeColor = System.Drawing.Color.White
        Me.GroupBox81.Location = New System.Drawing.Point(6, 115)
        Me.GroupBox81.Name = "GroupBox81"
        Me.GroupBox81.Size = New System.Drawing.Size(548, 228)
        Me.GroupBox81.TabIndex = 0
        Me.GroupBox81.TabStop = False
        Me.GroupBox81.Text = "SUBS"
        '
        'GroupBox82
        '
        Me.GroupBox82.BackColor = System.Drawing.Color.Black
        Me.GroupBox82.Controls.Add(Me.RadioButton95)
        Me.GroupBox82.Controls.Add(Me.RadioButton96)
        Me.GroupBox82.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox82.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox82.Location = New System.Drawing.Point(3, 181)
        Me.GroupBox82.Name = "GroupBox82"
        Me.GroupBox82.Size = New System.Drawing.Size(542, 44)
        Me.GroupBox82.TabIndex = 99
        Me.GroupBox82.TabStop = False
        Me.GroupBox82.Text = "Can this group ever be taxed?"
        '
        'RadioButton95
        '
        Me.RadioButton95.AutoSize = True
        Me.RadioButton95.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton95.Name = "RadioButton95"
        Me.RadioButton95.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton95.TabIndex = 1
        Me.RadioButton95.Text = "N"
        Me.RadioButton95.UseVisualStyleBackColor = True
        '
        'RadioButton96
        '
        Me.RadioButton96.AutoSize = True
        Me.RadioButton96.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton96.Name = "RadioButton96"
        Me.RadioButton96.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton96.TabIndex = 0
        Me.RadioButton96.Text = "Y"
        Me.RadioButton96.UseVisualStyleBackColor = True
        '
        'TextBox288
        '
        Me.TextBox288.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox288.Location = New System.Drawing.Point(433, 58)
        Me.TextBox288.Name = "TextBox288"
        Me.TextBox288.Size = New System.Drawing.Size(77, 20)
        Me.TextBox288.TabIndex = 21
        '
        'TextBox289
        '
        Me.TextBox289.BackColor = System.Drawing.Color.MintCream
        Me.TextBox289.Location = New System.Drawing.Point(350, 58)
        Me.TextBox289.Name = "TextBox289"
        Me.TextBox289.Size = New System.Drawing.Size(77, 20)
        Me.TextBox289.TabIndex = 16
        '
        'TextBox290
        '
        Me.TextBox290.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox290.Location = New System.Drawing.Point(267, 58)
        Me.TextBox290.Name = "TextBox290"
        Me.TextBox290.Size = New System.Drawing.Size(77, 20)
        Me.TextBox290.TabIndex = 11
        '
        'TextBox291
        '
        Me.TextBox291.BackColor = System.Drawing.Color.Lavender
        Me.TextBox291.Location = New System.Drawing.Point(184, 58)
        Me.TextBox291.Name = "TextBox291"
        Me.TextBox291.Size = New System.Drawing.Size(77, 20)
        Me.TextBox291.TabIndex = 6
        '
        'Label318
        '
        Me.Label318.AutoSize = True
        Me.Label318.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label318.Location = New System.Drawing.Point(6, 61)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(60, 13)
        Me.Label318.TabIndex = 87
        Me.Label318.Text = "Fav Subs"
        '
        'TextBox292
        '
        Me.TextBox292.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextBox292.Location = New System.Drawing.Point(101, 58)
        Me.TextBox292.Name = "TextBox292"
        Me.TextBox292.Size = New System.Drawing.Size(77, 20)
        Me.TextBox292.TabIndex = 1
        '
        'Label319
        '
        Me.Label319.AutoSize = True
        Me.Label319.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label319.ForeColor = System.Drawing.Color.Yellow
        Me.Label319.Location = New System.Drawing.Point(430, 16)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(37, 13)
        Me.Label319.TabIndex = 85
        Me.Label319.Text = "Wrap"
        '
        'Label320
        '
        Me.Label320.AutoSize = True
        Me.Label320.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label320.ForeColor = System.Drawing.Color.Yellow
        Me.Label320.Location = New System.Drawing.Point(347, 16)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(74, 13)
        Me.Label320.TabIndex = 84
        Me.Label320.Text = "12"" Ciabata"
        '
        'Label321
        '
        Me.Label321.AutoSize = True
        Me.Label321.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label321.ForeColor = System.Drawing.Color.Yellow
        Me.Label321.Location = New System.Drawing.Point(264, 16)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(64, 13)
        Me.Label321.TabIndex = 83
        Me.Label321.Text = "12"" Bread"
        '
        'Label322
        '
        Me.Label322.AutoSize = True
        Me.Label322.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label322.ForeColor = System.Drawing.Color.Yellow
        Me.Label322.Location = New System.Drawing.Point(181, 16)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(67, 13)
        Me.Label322.TabIndex = 82
        Me.Label322.Text = "6"" Ciabata"
        '
        'Label323
        '
        Me.Label323.AutoSize = True
        Me.Label323.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label323.ForeColor = System.Drawing.Color.Yellow
        Me.Label323.Location = New System.Drawing.Point(98, 16)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(57, 13)
        Me.Label323.TabIndex = 81
        Me.Label323.Text = "6"" Bread"
        '
        'TextBox293
        '
        Me.TextBox293.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox293.Location = New System.Drawing.Point(433, 136)
        Me.TextBox293.Name = "TextBox293"
        Me.TextBox293.Size = New System.Drawing.Size(77, 20)
        Me.TextBox293.TabIndex = 24
        '
        'TextBox294
        '
        Me.TextBox294.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox294.Location = New System.Drawing.Point(433, 110)
        Me.TextBox294.Name = "TextBox294"
        Me.TextBox294.Size = New System.Drawing.Size(77, 20)
        Me.TextBox294.TabIndex = 23
        '
        'TextBox295
        '
        Me.TextBox295.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox295.Location = New System.Drawing.Point(433, 84)
        Me.TextBox295.Name = "TextBox295"
        Me.TextBox295.Size = New System.Drawing.Size(77, 20)
        Me.TextBox295.TabIndex = 22
        '
        'TextBox296
        '
        Me.TextBox296.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox296.Location = New System.Drawing.Point(433, 32)
        Me.TextBox296.Name = "TextBox296"
        Me.TextBox296.Size = New System.Drawing.Size(77, 20)
        Me.TextBox296.TabIndex = 20
        '
        'TextBox297
        '
        Me.TextBox297.BackColor = System.Drawing.Color.MintCream
        Me.TextBox297.Location = New System.Drawing.Point(350, 136)
        Me.TextBox297.Name = "TextBox297"
        Me.TextBox297.Size = New System.Drawing.Size(77, 20)
        Me.TextBox297.TabIndex = 19
        '
        'TextBox298
        '
        Me.TextBox298.BackColor = System.Drawing.Color.MintCream
        Me.TextBox298.Location = New System.Drawing.Point(350, 110)
        Me.TextBox298.Name = "TextBox298"
        Me.TextBox298.Size = New System.Drawing.Size(77, 20)
        Me.TextBox298.TabIndex = 18
        '
        'TextBox299
        '
        Me.TextBox299.BackColor = System.Drawing.Color.MintCream
        Me.TextBox299.Location = New System.Drawing.Point(350, 84)
        Me.TextBox299.Name = "TextBox299"
        Me.TextBox299.Size = New System.Drawing.Size(77, 20)
        Me.TextBox299.TabIndex = 17
        '
        'TextBox300
        '
        Me.TextBox300.BackColor = System.Drawing.Color.MintCream
        Me.TextBox300.Location = New System.Drawing.Point(350, 32)
        Me.TextBox300.Name = "TextBox300"
        Me.TextBox300.Size = New System.Drawing.Size(77, 20)
        Me.TextBox300.TabIndex = 15
        '
        'TextBox301
        '
        Me.TextBox301.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox301.Location = New System.Drawing.Point(267, 136)
        Me.TextBox301.Name = "TextBox301"
        Me.TextBox301.Size = New System.Drawing.Size(77, 20)
        Me.TextBox301.TabIndex = 14
        '
        'TextBox302
        '
        Me.TextBox302.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox302.Location = New System.Drawing.Point(267, 110)
        Me.TextBox302.Name = "TextBox302"
        Me.TextBox302.Size = New System.Drawing.Size(77, 20)
        Me.TextBox302.TabIndex = 13
        '
        'TextBox303
        '
        Me.TextBox303.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox303.Location = New System.Drawing.Point(267, 84)
        Me.TextBox303.Name = "TextBox303"
        Me.TextBox303.Size = New System.Drawing.Size(77, 20)
        Me.TextBox303.TabIndex = 12
        '
        'TextBox304
        '
        Me.TextBox304.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox304.Location = New System.Drawing.Point(267, 32)
        Me.TextBox304.Name = "TextBox304"
        Me.TextBox304.Size = New System.Drawing.Size(77, 20)
        Me.TextBox304.TabIndex = 10
        '
        'TextBox305
        '
        Me.TextBox305.BackColor = System.Drawing.Color.Lavender
        Me.TextBox305.Location = New System.Drawing.Point(184, 136)
        Me.TextBox305.Name = "TextBox305"
        Me.TextBox305.Size = New System.Drawing.Size(77, 20)
        Me.TextBox305.TabIndex = 9
        '
        'TextBox306
        '
        Me.TextBox306.BackColor = System.Drawing.Color.Lavender
        Me.TextBox306.Location = New System.Drawing.Point(184, 110)
        Me.TextBox306.Name = "TextBox306"
        Me.TextBox306.Size = New System.Drawing.Size(77, 20)
        Me.TextBox306.TabIndex = 8
        '
        'TextBox307
        '
        Me.TextBox307.BackColor = System.Drawing.Color.Lavender
        Me.TextBox307.Location = New System.Drawing.Point(184, 84)
        Me.TextBox307.Name = "TextBox307"
        Me.TextBox307.Size = New System.Drawing.Size(77, 20)
        Me.TextBox307.TabIndex = 7
        '
        'TextBox308
        '
        Me.TextBox308.BackColor = System.Drawing.Color.Lavender
        Me.TextBox308.Location = New System.Drawing.Point(184, 32)
        Me.TextBox308.Name = "TextBox308"
        Me.TextBox308.Size = New System.Drawing.Size(77, 20)
        Me.TextBox308.TabIndex = 5
        '
        'Label324
        '
        Me.Label324.AutoSize = True
        Me.Label324.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label324.Location = New System.Drawing.Point(6, 139)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(42, 13)
        Me.Label324.TabIndex = 8
        Me.Label324.Text = "Panini"
        '
        'TextBox309
        '
        Me.TextBox309.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextBox309.Location = New System.Drawing.Point(101, 136)
        Me.TextBox309.Name = "TextBox309"
        Me.TextBox309.Size = New System.Drawing.Size(77, 20)
        Me.TextBox309.TabIndex = 4
        '
        'Label325
        '
        Me.Label325.AutoSize = True
        Me.Label325.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label325.Location = New System.Drawing.Point(6, 113)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(59, 13)
        Me.Label325.TabIndex = 6
        Me.Label325.Text = "Hot Subs"
        '
        'TextBox310
        '
        Me.TextBox310.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextBox310.Location = New System.Drawing.Point(101, 110)
        Me.TextBox310.Name = "TextBox310"
        Me.TextBox310.Size = New System.Drawing.Size(77, 20)
        Me.TextBox310.TabIndex = 3
        '
        'Label326
        '
        Me.Label326.AutoSize = True
        Me.Label326.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label326.Location = New System.Drawing.Point(6, 87)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(77, 13)
        Me.Label326.TabIndex = 4
        Me.Label326.Text = "Super Stack"
        '
        'TextBox311
        '
        Me.TextBox311.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextBox311.Location = New System.Drawing.Point(101, 84)
        Me.TextBox311.Name = "TextBox311"
        Me.TextBox311.Size = New System.Drawing.Size(77, 20)
        Me.TextBox311.TabIndex = 2
        '
        'Label327
        '
        Me.Label327.AutoSize = True
        Me.Label327.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label327.Location = New System.Drawing.Point(6, 35)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(61, 13)
        Me.Label327.TabIndex = 1
        Me.Label327.Text = "Deli Subs"
        '
        'TextBox312
        '
        Me.TextBox312.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextBox312.Location = New System.Drawing.Point(101, 32)
        Me.TextBox312.Name = "TextBox312"
        Me.TextBox312.Size = New System.Drawing.Size(77, 20)
        Me.TextBox312.TabIndex = 0
        '
        'GroupBox83
        '
        Me.GroupBox83.BackColor = System.Drawing.Color.White
        Me.GroupBox83.Controls.Add(Me.PictureBox10)
        Me.GroupBox83.Enabled = False
        Me.GroupBox83.Location = New System.Drawing.Point(6, 5)
        Me.GroupBox83.Name = "GroupBox83"
        Me.GroupBox83.Size = New System.Drawing.Size(801, 86)
        Me.GroupBox83.TabIndex = 57
        Me.GroupBox83.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Location = New System.Drawing.Point(304, 8)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(186, 76)
        Me.PictureBox10.TabIndex = 56
        Me.PictureBox10.TabStop = False
        '
        'GroupBox84
        '
        Me.GroupBox84.BackColor = System.Drawing.Color.Gray
        Me.GroupBox84.Controls.Add(Me.GroupBox85)
        Me.GroupBox84.Controls.Add(Me.Label328)
        Me.GroupBox84.Controls.Add(Me.Label329)
        Me.GroupBox84.Controls.Add(Me.TextBox313)
        Me.GroupBox84.Controls.Add(Me.Label330)
        Me.GroupBox84.Controls.Add(Me.TextBox314)
        Me.GroupBox84.Controls.Add(Me.Label331)
        Me.GroupBox84.Controls.Add(Me.TextBox315)
        Me.GroupBox84.Controls.Add(Me.Label332)
        Me.GroupBox84.Controls.Add(Me.TextBox316)
        Me.GroupBox84.Controls.Add(Me.Label333)
        Me.GroupBox84.Controls.Add(Me.TextBox317)
        Me.GroupBox84.Controls.Add(Me.Label334)
        Me.GroupBox84.Controls.Add(Me.TextBox318)
        Me.GroupBox84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox84.ForeColor = System.Drawing.Color.White
        Me.GroupBox84.Location = New System.Drawing.Point(280, 95)
        Me.GroupBox84.Name = "GroupBox84"
        Me.GroupBox84.Size = New System.Drawing.Size(255, 542)
        Me.GroupBox84.TabIndex = 1
        Me.GroupBox84.TabStop = False
        Me.GroupBox84.Text = "Drinks"
        '
        'GroupBox85
        '
        Me.GroupBox85.BackColor = System.Drawing.Color.Black
        Me.GroupBox85.Controls.Add(Me.RadioButton97)
        Me.GroupBox85.Controls.Add(Me.RadioButton98)
        Me.GroupBox85.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox85.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox85.Location = New System.Drawing.Point(3, 495)
        Me.GroupBox85.Name = "GroupBox85"
        Me.GroupBox85.Size = New System.Drawing.Size(249, 44)
        Me.GroupBox85.TabIndex = 99
        Me.GroupBox85.TabStop = False
        Me.GroupBox85.Text = "Can this group ever be taxed?"
        '
        'RadioButton97
        '
        Me.RadioButton97.AutoSize = True
        Me.RadioButton97.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton97.Name = "RadioButton97"
        Me.RadioButton97.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton97.TabIndex = 1
        Me.RadioButton97.TabStop = True
        Me.RadioButton97.Text = "N"
        Me.RadioButton97.UseVisualStyleBackColor = True
        '
        'RadioButton98
        '
        Me.RadioButton98.AutoSize = True
        Me.RadioButton98.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton98.Name = "RadioButton98"
        Me.RadioButton98.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton98.TabIndex = 0
        Me.RadioButton98.TabStop = True
        Me.RadioButton98.Text = "Y"
        Me.RadioButton98.UseVisualStyleBackColor = True
        '
        'Label328
        '
        Me.Label328.AutoSize = True
        Me.Label328.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label328.Location = New System.Drawing.Point(111, 152)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(37, 13)
        Me.Label328.TabIndex = 49
        Me.Label328.Text = "Juice"
        '
        'Label329
        '
        Me.Label329.AutoSize = True
        Me.Label329.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label329.Location = New System.Drawing.Point(112, 152)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(0, 13)
        Me.Label329.TabIndex = 48
        '
        'TextBox313
        '
        Me.TextBox313.Location = New System.Drawing.Point(7, 149)
        Me.TextBox313.Name = "TextBox313"
        Me.TextBox313.Size = New System.Drawing.Size(100, 20)
        Me.TextBox313.TabIndex = 5
        '
        'Label330
        '
        Me.Label330.AutoSize = True
        Me.Label330.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label330.Location = New System.Drawing.Point(111, 126)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(55, 13)
        Me.Label330.TabIndex = 10
        Me.Label330.Text = "Soy Milk"
        '
        'TextBox314
        '
        Me.TextBox314.Location = New System.Drawing.Point(7, 123)
        Me.TextBox314.Name = "TextBox314"
        Me.TextBox314.Size = New System.Drawing.Size(100, 20)
        Me.TextBox314.TabIndex = 4
        '
        'Label331
        '
        Me.Label331.AutoSize = True
        Me.Label331.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label331.Location = New System.Drawing.Point(111, 100)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(30, 13)
        Me.Label331.TabIndex = 8
        Me.Label331.Text = "Milk"
        '
        'TextBox315
        '
        Me.TextBox315.Location = New System.Drawing.Point(7, 97)
        Me.TextBox315.Name = "TextBox315"
        Me.TextBox315.Size = New System.Drawing.Size(100, 20)
        Me.TextBox315.TabIndex = 3
        '
        'Label332
        '
        Me.Label332.AutoSize = True
        Me.Label332.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label332.Location = New System.Drawing.Point(111, 74)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(90, 13)
        Me.Label332.TabIndex = 6
        Me.Label332.Text = "Special Coffee"
        '
        'TextBox316
        '
        Me.TextBox316.Location = New System.Drawing.Point(7, 71)
        Me.TextBox316.Name = "TextBox316"
        Me.TextBox316.Size = New System.Drawing.Size(100, 20)
        Me.TextBox316.TabIndex = 2
        '
        'Label333
        '
        Me.Label333.AutoSize = True
        Me.Label333.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label333.Location = New System.Drawing.Point(111, 48)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(102, 13)
        Me.Label333.TabIndex = 4
        Me.Label333.Text = "Double Espresso"
        '
        'TextBox317
        '
        Me.TextBox317.Location = New System.Drawing.Point(7, 45)
        Me.TextBox317.Name = "TextBox317"
        Me.TextBox317.Size = New System.Drawing.Size(100, 20)
        Me.TextBox317.TabIndex = 1
        '
        'Label334
        '
        Me.Label334.AutoSize = True
        Me.Label334.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label334.Location = New System.Drawing.Point(111, 22)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(58, 13)
        Me.Label334.TabIndex = 1
        Me.Label334.Text = "Espresso"
        '
        'TextBox318
        '
        Me.TextBox318.Location = New System.Drawing.Point(7, 19)
        Me.TextBox318.Name = "TextBox318"
        Me.TextBox318.Size = New System.Drawing.Size(100, 20)
        Me.TextBox318.TabIndex = 0
        '
        'GroupBox86
        '
        Me.GroupBox86.BackColor = System.Drawing.Color.Gray
        Me.GroupBox86.Controls.Add(Me.GroupBox87)
        Me.GroupBox86.Controls.Add(Me.Label335)
        Me.GroupBox86.Controls.Add(Me.Label336)
        Me.GroupBox86.Controls.Add(Me.TextBox319)
        Me.GroupBox86.Controls.Add(Me.Label337)
        Me.GroupBox86.Controls.Add(Me.Label338)
        Me.GroupBox86.Controls.Add(Me.TextBox320)
        Me.GroupBox86.Controls.Add(Me.Label339)
        Me.GroupBox86.Controls.Add(Me.Label340)
        Me.GroupBox86.Controls.Add(Me.TextBox321)
        Me.GroupBox86.Controls.Add(Me.Label341)
        Me.GroupBox86.Controls.Add(Me.TextBox322)
        Me.GroupBox86.Controls.Add(Me.Label342)
        Me.GroupBox86.Controls.Add(Me.TextBox323)
        Me.GroupBox86.Controls.Add(Me.Label343)
        Me.GroupBox86.Controls.Add(Me.TextBox324)
        Me.GroupBox86.Controls.Add(Me.Label344)
        Me.GroupBox86.Controls.Add(Me.TextBox325)
        Me.GroupBox86.Controls.Add(Me.Label345)
        Me.GroupBox86.Controls.Add(Me.TextBox326)
        Me.GroupBox86.Controls.Add(Me.Label346)
        Me.GroupBox86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox86.ForeColor = System.Drawing.Color.White
        Me.GroupBox86.Location = New System.Drawing.Point(553, 95)
        Me.GroupBox86.Name = "GroupBox86"
        Me.GroupBox86.Size = New System.Drawing.Size(255, 542)
        Me.GroupBox86.TabIndex = 2
        Me.GroupBox86.TabStop = False
        Me.GroupBox86.Text = "Retail"
        '
        'GroupBox87
        '
        Me.GroupBox87.BackColor = System.Drawing.Color.Black
        Me.GroupBox87.Controls.Add(Me.RadioButton99)
        Me.GroupBox87.Controls.Add(Me.RadioButton100)
        Me.GroupBox87.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox87.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox87.Location = New System.Drawing.Point(3, 495)
        Me.GroupBox87.Name = "GroupBox87"
        Me.GroupBox87.Size = New System.Drawing.Size(249, 44)
        Me.GroupBox87.TabIndex = 99
        Me.GroupBox87.TabStop = False
        Me.GroupBox87.Text = "Can this group ever be taxed?"
        '
        'RadioButton99
        '
        Me.RadioButton99.AutoSize = True
        Me.RadioButton99.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton99.Name = "RadioButton99"
        Me.RadioButton99.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton99.TabIndex = 1
        Me.RadioButton99.TabStop = True
        Me.RadioButton99.Text = "N"
        Me.RadioButton99.UseVisualStyleBackColor = True
        '
        'RadioButton100
        '
        Me.RadioButton100.AutoSize = True
        Me.RadioButton100.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton100.Name = "RadioButton100"
        Me.RadioButton100.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton100.TabIndex = 0
        Me.RadioButton100.TabStop = True
        Me.RadioButton100.Text = "Y"
        Me.RadioButton100.UseVisualStyleBackColor = True
        '
        'Label335
        '
        Me.Label335.AutoSize = True
        Me.Label335.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label335.Location = New System.Drawing.Point(111, 204)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(77, 13)
        Me.Label335.TabIndex = 57
        Me.Label335.Text = "My Way Box"
        '
        'Label336
        '
        Me.Label336.AutoSize = True
        Me.Label336.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label336.Location = New System.Drawing.Point(111, 204)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(0, 13)
        Me.Label336.TabIndex = 56
        '
        'TextBox319
        '
        Me.TextBox319.Location = New System.Drawing.Point(7, 201)
        Me.TextBox319.Name = "TextBox319"
        Me.TextBox319.Size = New System.Drawing.Size(100, 20)
        Me.TextBox319.TabIndex = 7
        '
        'Label337
        '
        Me.Label337.AutoSize = True
        Me.Label337.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label337.Location = New System.Drawing.Point(111, 22)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(81, 13)
        Me.Label337.TabIndex = 54
        Me.Label337.Text = "Sloop Straws"
        '
        'Label338
        '
        Me.Label338.AutoSize = True
        Me.Label338.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label338.Location = New System.Drawing.Point(113, 22)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(0, 13)
        Me.Label338.TabIndex = 53
        '
        'TextBox320
        '
        Me.TextBox320.Location = New System.Drawing.Point(7, 19)
        Me.TextBox320.Name = "TextBox320"
        Me.TextBox320.Size = New System.Drawing.Size(100, 20)
        Me.TextBox320.TabIndex = 0
        '
        'Label339
        '
        Me.Label339.AutoSize = True
        Me.Label339.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label339.Location = New System.Drawing.Point(111, 178)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(99, 13)
        Me.Label339.TabIndex = 44
        Me.Label339.Text = "Specialty Goods"
        '
        'Label340
        '
        Me.Label340.AutoSize = True
        Me.Label340.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label340.Location = New System.Drawing.Point(111, 178)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(0, 13)
        Me.Label340.TabIndex = 43
        '
        'TextBox321
        '
        Me.TextBox321.Location = New System.Drawing.Point(7, 175)
        Me.TextBox321.Name = "TextBox321"
        Me.TextBox321.Size = New System.Drawing.Size(100, 20)
        Me.TextBox321.TabIndex = 6
        '
        'Label341
        '
        Me.Label341.AutoSize = True
        Me.Label341.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label341.Location = New System.Drawing.Point(111, 152)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(66, 13)
        Me.Label341.TabIndex = 41
        Me.Label341.Text = "Retail Top"
        '
        'TextBox322
        '
        Me.TextBox322.Location = New System.Drawing.Point(7, 149)
        Me.TextBox322.Name = "TextBox322"
        Me.TextBox322.Size = New System.Drawing.Size(100, 20)
        Me.TextBox322.TabIndex = 5
        '
        'Label342
        '
        Me.Label342.AutoSize = True
        Me.Label342.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label342.Location = New System.Drawing.Point(111, 126)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(46, 13)
        Me.Label342.TabIndex = 10
        Me.Label342.Text = "Beanie"
        '
        'TextBox323
        '
        Me.TextBox323.Location = New System.Drawing.Point(7, 123)
        Me.TextBox323.Name = "TextBox323"
        Me.TextBox323.Size = New System.Drawing.Size(100, 20)
        Me.TextBox323.TabIndex = 4
        '
        'Label343
        '
        Me.Label343.AutoSize = True
        Me.Label343.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label343.Location = New System.Drawing.Point(111, 100)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(27, 13)
        Me.Label343.TabIndex = 8
        Me.Label343.Text = "Hat"
        '
        'TextBox324
        '
        Me.TextBox324.Location = New System.Drawing.Point(7, 97)
        Me.TextBox324.Name = "TextBox324"
        Me.TextBox324.Size = New System.Drawing.Size(100, 20)
        Me.TextBox324.TabIndex = 3
        '
        'Label344
        '
        Me.Label344.AutoSize = True
        Me.Label344.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label344.Location = New System.Drawing.Point(111, 74)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(45, 13)
        Me.Label344.TabIndex = 6
        Me.Label344.Text = "T-Shirt"
        '
        'TextBox325
        '
        Me.TextBox325.Location = New System.Drawing.Point(7, 71)
        Me.TextBox325.Name = "TextBox325"
        Me.TextBox325.Size = New System.Drawing.Size(100, 20)
        Me.TextBox325.TabIndex = 2
        '
        'Label345
        '
        Me.Label345.AutoSize = True
        Me.Label345.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label345.Location = New System.Drawing.Point(111, 48)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(86, 13)
        Me.Label345.TabIndex = 4
        Me.Label345.Text = "Banana Slicer"
        '
        'TextBox326
        '
        Me.TextBox326.Location = New System.Drawing.Point(7, 45)
        Me.TextBox326.Name = "TextBox326"
        Me.TextBox326.Size = New System.Drawing.Size(100, 20)
        Me.TextBox326.TabIndex = 1
        '
        'Label346
        '
        Me.Label346.AutoSize = True
        Me.Label346.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label346.Location = New System.Drawing.Point(111, 22)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(0, 13)
        Me.Label346.TabIndex = 1
        '
        'GroupBox88
        '
        Me.GroupBox88.BackColor = System.Drawing.Color.Gray
        Me.GroupBox88.Controls.Add(Me.GroupBox89)
        Me.GroupBox88.Controls.Add(Me.Label347)
        Me.GroupBox88.Controls.Add(Me.Label348)
        Me.GroupBox88.Controls.Add(Me.TextBox327)
        Me.GroupBox88.Controls.Add(Me.Label349)
        Me.GroupBox88.Controls.Add(Me.Label350)
        Me.GroupBox88.Controls.Add(Me.TextBox328)
        Me.GroupBox88.Controls.Add(Me.Label351)
        Me.GroupBox88.Controls.Add(Me.TextBox329)
        Me.GroupBox88.Controls.Add(Me.Label352)
        Me.GroupBox88.Controls.Add(Me.TextBox330)
        Me.GroupBox88.Controls.Add(Me.Label353)
        Me.GroupBox88.Controls.Add(Me.TextBox331)
        Me.GroupBox88.Controls.Add(Me.Label354)
        Me.GroupBox88.Controls.Add(Me.TextBox332)
        Me.GroupBox88.Controls.Add(Me.Label355)
        Me.GroupBox88.Controls.Add(Me.TextBox333)
        Me.GroupBox88.Controls.Add(Me.Label356)
        Me.GroupBox88.Controls.Add(Me.TextBox334)
        Me.GroupBox88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox88.ForeColor = System.Drawing.Color.White
        Me.GroupBox88.Location = New System.Drawing.Point(6, 95)
        Me.GroupBox88.Name = "GroupBox88"
    End Sub

End Class
