Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart21()
        Me.Label450.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label450.Location = New System.Drawing.Point(374, 310)
        Me.Label450.Name = "Label450"
        Me.Label450.Size = New System.Drawing.Size(103, 13)
        Me.Label450.TabIndex = 139
        Me.Label450.Text = "Liquorice - Black"
        '
        'TextBox413
        '
        Me.TextBox413.Location = New System.Drawing.Point(270, 307)
        Me.TextBox413.Name = "TextBox413"
        Me.TextBox413.Size = New System.Drawing.Size(100, 20)
        Me.TextBox413.TabIndex = 134
        '
        'Label451
        '
        Me.Label451.AutoSize = True
        Me.Label451.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label451.Location = New System.Drawing.Point(374, 284)
        Me.Label451.Name = "Label451"
        Me.Label451.Size = New System.Drawing.Size(84, 13)
        Me.Label451.TabIndex = 137
        Me.Label451.Text = "Peanut Brittle"
        '
        'TextBox414
        '
        Me.TextBox414.Location = New System.Drawing.Point(270, 281)
        Me.TextBox414.Name = "TextBox414"
        Me.TextBox414.Size = New System.Drawing.Size(100, 20)
        Me.TextBox414.TabIndex = 133
        '
        'Label452
        '
        Me.Label452.AutoSize = True
        Me.Label452.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label452.Location = New System.Drawing.Point(374, 232)
        Me.Label452.Name = "Label452"
        Me.Label452.Size = New System.Drawing.Size(103, 13)
        Me.Label452.TabIndex = 131
        Me.Label452.Text = "White Haystacks"
        '
        'TextBox415
        '
        Me.TextBox415.Location = New System.Drawing.Point(270, 229)
        Me.TextBox415.Name = "TextBox415"
        Me.TextBox415.Size = New System.Drawing.Size(100, 20)
        Me.TextBox415.TabIndex = 125
        '
        'Label453
        '
        Me.Label453.AutoSize = True
        Me.Label453.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label453.Location = New System.Drawing.Point(374, 50)
        Me.Label453.Name = "Label453"
        Me.Label453.Size = New System.Drawing.Size(97, 13)
        Me.Label453.TabIndex = 130
        Me.Label453.Text = "Espresso Beans"
        '
        'TextBox416
        '
        Me.TextBox416.Location = New System.Drawing.Point(270, 47)
        Me.TextBox416.Name = "TextBox416"
        Me.TextBox416.Size = New System.Drawing.Size(100, 20)
        Me.TextBox416.TabIndex = 116
        '
        'Label454
        '
        Me.Label454.AutoSize = True
        Me.Label454.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label454.Location = New System.Drawing.Point(374, 206)
        Me.Label454.Name = "Label454"
        Me.Label454.Size = New System.Drawing.Size(69, 13)
        Me.Label454.TabIndex = 129
        Me.Label454.Text = "Rocky Pop"
        '
        'TextBox417
        '
        Me.TextBox417.Location = New System.Drawing.Point(270, 203)
        Me.TextBox417.Name = "TextBox417"
        Me.TextBox417.Size = New System.Drawing.Size(100, 20)
        Me.TextBox417.TabIndex = 124
        '
        'Label455
        '
        Me.Label455.AutoSize = True
        Me.Label455.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label455.Location = New System.Drawing.Point(374, 180)
        Me.Label455.Name = "Label455"
        Me.Label455.Size = New System.Drawing.Size(79, 13)
        Me.Label455.TabIndex = 128
        Me.Label455.Text = "Pecan Bears"
        '
        'TextBox418
        '
        Me.TextBox418.Location = New System.Drawing.Point(270, 177)
        Me.TextBox418.Name = "TextBox418"
        Me.TextBox418.Size = New System.Drawing.Size(100, 20)
        Me.TextBox418.TabIndex = 122
        '
        'Label456
        '
        Me.Label456.AutoSize = True
        Me.Label456.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label456.Location = New System.Drawing.Point(374, 154)
        Me.Label456.Name = "Label456"
        Me.Label456.Size = New System.Drawing.Size(72, 13)
        Me.Label456.TabIndex = 127
        Me.Label456.Text = "Non-Pareils"
        '
        'TextBox419
        '
        Me.TextBox419.Location = New System.Drawing.Point(270, 151)
        Me.TextBox419.Name = "TextBox419"
        Me.TextBox419.Size = New System.Drawing.Size(100, 20)
        Me.TextBox419.TabIndex = 120
        '
        'Label457
        '
        Me.Label457.AutoSize = True
        Me.Label457.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label457.Location = New System.Drawing.Point(374, 128)
        Me.Label457.Name = "Label457"
        Me.Label457.Size = New System.Drawing.Size(118, 13)
        Me.Label457.TabIndex = 126
        Me.Label457.Text = "Mountain Malt Balls"
        '
        'TextBox420
        '
        Me.TextBox420.Location = New System.Drawing.Point(270, 125)
        Me.TextBox420.Name = "TextBox420"
        Me.TextBox420.Size = New System.Drawing.Size(100, 20)
        Me.TextBox420.TabIndex = 119
        '
        'Label458
        '
        Me.Label458.AutoSize = True
        Me.Label458.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label458.Location = New System.Drawing.Point(374, 102)
        Me.Label458.Name = "Label458"
        Me.Label458.Size = New System.Drawing.Size(80, 13)
        Me.Label458.TabIndex = 123
        Me.Label458.Text = "Gummi Bears"
        '
        'TextBox421
        '
        Me.TextBox421.Location = New System.Drawing.Point(270, 99)
        Me.TextBox421.Name = "TextBox421"
        Me.TextBox421.Size = New System.Drawing.Size(100, 20)
        Me.TextBox421.TabIndex = 118
        '
        'Label459
        '
        Me.Label459.AutoSize = True
        Me.Label459.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label459.Location = New System.Drawing.Point(374, 76)
        Me.Label459.Name = "Label459"
        Me.Label459.Size = New System.Drawing.Size(89, 13)
        Me.Label459.TabIndex = 121
        Me.Label459.Text = "English Toffee"
        '
        'TextBox422
        '
        Me.TextBox422.Location = New System.Drawing.Point(270, 73)
        Me.TextBox422.Name = "TextBox422"
        Me.TextBox422.Size = New System.Drawing.Size(100, 20)
        Me.TextBox422.TabIndex = 117
        '
        'Label460
        '
        Me.Label460.AutoSize = True
        Me.Label460.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label460.Location = New System.Drawing.Point(374, 24)
        Me.Label460.Name = "Label460"
        Me.Label460.Size = New System.Drawing.Size(58, 13)
        Me.Label460.TabIndex = 115
        Me.Label460.Text = "Caramels"
        '
        'TextBox423
        '
        Me.TextBox423.Location = New System.Drawing.Point(270, 21)
        Me.TextBox423.Name = "TextBox423"
        Me.TextBox423.Size = New System.Drawing.Size(100, 20)
        Me.TextBox423.TabIndex = 109
        '
        'Label461
        '
        Me.Label461.AutoSize = True
        Me.Label461.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label461.Location = New System.Drawing.Point(112, 231)
        Me.Label461.Name = "Label461"
        Me.Label461.Size = New System.Drawing.Size(140, 13)
        Me.Label461.TabIndex = 114
        Me.Label461.Text = "Mini Truffle Box (round)"
        '
        'TextBox424
        '
        Me.TextBox424.Location = New System.Drawing.Point(8, 228)
        Me.TextBox424.Name = "TextBox424"
        Me.TextBox424.Size = New System.Drawing.Size(100, 20)
        Me.TextBox424.TabIndex = 100
        '
        'Label462
        '
        Me.Label462.AutoSize = True
        Me.Label462.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label462.Location = New System.Drawing.Point(112, 387)
        Me.Label462.Name = "Label462"
        Me.Label462.Size = New System.Drawing.Size(131, 13)
        Me.Label462.TabIndex = 113
        Me.Label462.Text = "Candy Bar Assortment"
        '
        'TextBox425
        '
        Me.TextBox425.Location = New System.Drawing.Point(8, 384)
        Me.TextBox425.Name = "TextBox425"
        Me.TextBox425.Size = New System.Drawing.Size(100, 20)
        Me.TextBox425.TabIndex = 108
        '
        'Label463
        '
        Me.Label463.AutoSize = True
        Me.Label463.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label463.Location = New System.Drawing.Point(112, 361)
        Me.Label463.Name = "Label463"
        Me.Label463.Size = New System.Drawing.Size(147, 13)
        Me.Label463.TabIndex = 112
        Me.Label463.Text = "NSA Gift Box Assortment"
        '
        'TextBox426
        '
        Me.TextBox426.Location = New System.Drawing.Point(8, 358)
        Me.TextBox426.Name = "TextBox426"
        Me.TextBox426.Size = New System.Drawing.Size(100, 20)
        Me.TextBox426.TabIndex = 106
        '
        'Label464
        '
        Me.Label464.AutoSize = True
        Me.Label464.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label464.Location = New System.Drawing.Point(112, 335)
        Me.Label464.Name = "Label464"
        Me.Label464.Size = New System.Drawing.Size(152, 13)
        Me.Label464.TabIndex = 111
        Me.Label464.Text = "Cherry Cordial Assortment"
        '
        'TextBox427
        '
        Me.TextBox427.Location = New System.Drawing.Point(8, 332)
        Me.TextBox427.Name = "TextBox427"
        Me.TextBox427.Size = New System.Drawing.Size(100, 20)
        Me.TextBox427.TabIndex = 104
        '
        'Label465
        '
        Me.Label465.AutoSize = True
        Me.Label465.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label465.Location = New System.Drawing.Point(112, 309)
        Me.Label465.Name = "Label465"
        Me.Label465.Size = New System.Drawing.Size(143, 13)
        Me.Label465.TabIndex = 110
        Me.Label465.Text = "Caramel Box Assortment"
        '
        'TextBox428
        '
        Me.TextBox428.Location = New System.Drawing.Point(8, 306)
        Me.TextBox428.Name = "TextBox428"
        Me.TextBox428.Size = New System.Drawing.Size(100, 20)
        Me.TextBox428.TabIndex = 103
        '
        'Label466
        '
        Me.Label466.AutoSize = True
        Me.Label466.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label466.Location = New System.Drawing.Point(112, 283)
        Me.Label466.Name = "Label466"
        Me.Label466.Size = New System.Drawing.Size(152, 13)
        Me.Label466.TabIndex = 107
        Me.Label466.Text = "Rocky Mountain Mint Box"
        '
        'TextBox429
        '
        Me.TextBox429.Location = New System.Drawing.Point(8, 280)
        Me.TextBox429.Name = "TextBox429"
        Me.TextBox429.Size = New System.Drawing.Size(100, 20)
        Me.TextBox429.TabIndex = 102
        '
        'Label467
        '
        Me.Label467.AutoSize = True
        Me.Label467.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label467.Location = New System.Drawing.Point(112, 257)
        Me.Label467.Name = "Label467"
        Me.Label467.Size = New System.Drawing.Size(114, 13)
        Me.Label467.TabIndex = 105
        Me.Label467.Text = "English Toffee Box"
        '
        'TextBox430
        '
        Me.TextBox430.Location = New System.Drawing.Point(8, 254)
        Me.TextBox430.Name = "TextBox430"
        Me.TextBox430.Size = New System.Drawing.Size(100, 20)
        Me.TextBox430.TabIndex = 101
        '
        'GroupBox106
        '
        Me.GroupBox106.BackColor = System.Drawing.Color.Black
        Me.GroupBox106.Controls.Add(Me.RadioButton117)
        Me.GroupBox106.Controls.Add(Me.RadioButton118)
        Me.GroupBox106.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox106.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox106.Location = New System.Drawing.Point(3, 495)
        Me.GroupBox106.Name = "GroupBox106"
        Me.GroupBox106.Size = New System.Drawing.Size(509, 44)
        Me.GroupBox106.TabIndex = 99
        Me.GroupBox106.TabStop = False
        Me.GroupBox106.Text = "Can this group ever be taxed?"
        '
        'RadioButton117
        '
        Me.RadioButton117.AutoSize = True
        Me.RadioButton117.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton117.Name = "RadioButton117"
        Me.RadioButton117.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton117.TabIndex = 1
        Me.RadioButton117.TabStop = True
        Me.RadioButton117.Text = "N"
        Me.RadioButton117.UseVisualStyleBackColor = True
        '
        'RadioButton118
        '
        Me.RadioButton118.AutoSize = True
        Me.RadioButton118.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton118.Name = "RadioButton118"
        Me.RadioButton118.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton118.TabIndex = 0
        Me.RadioButton118.TabStop = True
        Me.RadioButton118.Text = "Y"
        Me.RadioButton118.UseVisualStyleBackColor = True
        '
        'Label468
        '
        Me.Label468.AutoSize = True
        Me.Label468.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label468.Location = New System.Drawing.Point(111, 204)
        Me.Label468.Name = "Label468"
        Me.Label468.Size = New System.Drawing.Size(69, 13)
        Me.Label468.TabIndex = 57
        Me.Label468.Text = "Truffle Box"
        '
        'Label469
        '
        Me.Label469.AutoSize = True
        Me.Label469.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label469.Location = New System.Drawing.Point(111, 204)
        Me.Label469.Name = "Label469"
        Me.Label469.Size = New System.Drawing.Size(0, 13)
        Me.Label469.TabIndex = 56
        '
        'TextBox431
        '
        Me.TextBox431.Location = New System.Drawing.Point(7, 201)
        Me.TextBox431.Name = "TextBox431"
        Me.TextBox431.Size = New System.Drawing.Size(100, 20)
        Me.TextBox431.TabIndex = 7
        '
        'Label470
        '
        Me.Label470.AutoSize = True
        Me.Label470.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label470.Location = New System.Drawing.Point(111, 22)
        Me.Label470.Name = "Label470"
        Me.Label470.Size = New System.Drawing.Size(116, 13)
        Me.Label470.TabIndex = 54
        Me.Label470.Text = "4 Piece Assortment"
        '
        'Label471
        '
        Me.Label471.AutoSize = True
        Me.Label471.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label471.Location = New System.Drawing.Point(113, 22)
        Me.Label471.Name = "Label471"
        Me.Label471.Size = New System.Drawing.Size(0, 13)
        Me.Label471.TabIndex = 53
        '
        'TextBox432
        '
        Me.TextBox432.Location = New System.Drawing.Point(7, 19)
        Me.TextBox432.Name = "TextBox432"
        Me.TextBox432.Size = New System.Drawing.Size(100, 20)
        Me.TextBox432.TabIndex = 0
        '
        'Label472
        '
        Me.Label472.AutoSize = True
        Me.Label472.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label472.Location = New System.Drawing.Point(111, 178)
        Me.Label472.Name = "Label472"
        Me.Label472.Size = New System.Drawing.Size(101, 13)
        Me.Label472.TabIndex = 44
        Me.Label472.Text = "Soft Centers Gift"
        '
        'Label473
        '
        Me.Label473.AutoSize = True
        Me.Label473.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label473.Location = New System.Drawing.Point(111, 178)
        Me.Label473.Name = "Label473"
        Me.Label473.Size = New System.Drawing.Size(0, 13)
        Me.Label473.TabIndex = 43
        '
        'TextBox433
        '
        Me.TextBox433.Location = New System.Drawing.Point(7, 175)
        Me.TextBox433.Name = "TextBox433"
        Me.TextBox433.Size = New System.Drawing.Size(100, 20)
        Me.TextBox433.TabIndex = 6
        '
        'Label474
        '
        Me.Label474.AutoSize = True
        Me.Label474.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label474.Location = New System.Drawing.Point(111, 152)
        Me.Label474.Name = "Label474"
        Me.Label474.Size = New System.Drawing.Size(146, 13)
        Me.Label474.TabIndex = 41
        Me.Label474.Text = "Large Nut / Caramel Gift"
        '
        'TextBox434
        '
        Me.TextBox434.Location = New System.Drawing.Point(7, 149)
        Me.TextBox434.Name = "TextBox434"
        Me.TextBox434.Size = New System.Drawing.Size(100, 20)
        Me.TextBox434.TabIndex = 5
        '
        'Label475
        '
        Me.Label475.AutoSize = True
        Me.Label475.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label475.Location = New System.Drawing.Point(111, 126)
        Me.Label475.Name = "Label475"
        Me.Label475.Size = New System.Drawing.Size(129, 13)
        Me.Label475.TabIndex = 10
        Me.Label475.Text = "Large Gift Assortment"
        '
        'TextBox435
        '
        Me.TextBox435.Location = New System.Drawing.Point(7, 123)
        Me.TextBox435.Name = "TextBox435"
        Me.TextBox435.Size = New System.Drawing.Size(100, 20)
        Me.TextBox435.TabIndex = 4
        '
        'Label476
        '
        Me.Label476.AutoSize = True
        Me.Label476.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label476.Location = New System.Drawing.Point(111, 100)
        Me.Label476.Name = "Label476"
        Me.Label476.Size = New System.Drawing.Size(132, 13)
        Me.Label476.TabIndex = 8
        Me.Label476.Text = "Gift Assortment (Dark)"
        '
        'TextBox436
        '
        Me.TextBox436.Location = New System.Drawing.Point(7, 97)
        Me.TextBox436.Name = "TextBox436"
        Me.TextBox436.Size = New System.Drawing.Size(100, 20)
        Me.TextBox436.TabIndex = 3
        '
        'Label477
        '
        Me.Label477.AutoSize = True
        Me.Label477.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label477.Location = New System.Drawing.Point(111, 74)
        Me.Label477.Name = "Label477"
        Me.Label477.Size = New System.Drawing.Size(93, 13)
        Me.Label477.TabIndex = 6
        Me.Label477.Text = "Gift Assortment"
        '
        'TextBox437
        '
        Me.TextBox437.Location = New System.Drawing.Point(7, 71)
        Me.TextBox437.Name = "TextBox437"
        Me.TextBox437.Size = New System.Drawing.Size(100, 20)
        Me.TextBox437.TabIndex = 2
        '
        'Label478
        '
        Me.Label478.AutoSize = True
        Me.Label478.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label478.Location = New System.Drawing.Point(111, 48)
        Me.Label478.Name = "Label478"
        Me.Label478.Size = New System.Drawing.Size(127, 13)
        Me.Label478.TabIndex = 4
        Me.Label478.Text = "Small Gift Assortment"
        '
        'TextBox438
        '
        Me.TextBox438.Location = New System.Drawing.Point(7, 45)
        Me.TextBox438.Name = "TextBox438"
        Me.TextBox438.Size = New System.Drawing.Size(100, 20)
        Me.TextBox438.TabIndex = 1
        '
        'Label479
        '
        Me.Label479.AutoSize = True
        Me.Label479.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label479.Location = New System.Drawing.Point(111, 22)
        Me.Label479.Name = "Label479"
        Me.Label479.Size = New System.Drawing.Size(0, 13)
        Me.Label479.TabIndex = 1
        '
        'GroupBox108
        '
        Me.GroupBox108.BackColor = System.Drawing.Color.Black
        Me.GroupBox108.Controls.Add(Me.RadioButton119)
        Me.GroupBox108.Controls.Add(Me.RadioButton120)
        Me.GroupBox108.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox108.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox108.Location = New System.Drawing.Point(3, 145)
        Me.GroupBox108.Name = "GroupBox108"
        Me.GroupBox108.Size = New System.Drawing.Size(268, 44)
        Me.GroupBox108.TabIndex = 99
        Me.GroupBox108.TabStop = False
        Me.GroupBox108.Text = "Can this group ever be taxed?"
        '
        'RadioButton119
        '
        Me.RadioButton119.AutoSize = True
        Me.RadioButton119.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton119.Name = "RadioButton119"
        Me.RadioButton119.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton119.TabIndex = 1
        Me.RadioButton119.TabStop = True
        Me.RadioButton119.Text = "N"
        Me.RadioButton119.UseVisualStyleBackColor = True
        '
        'RadioButton120
        '
        Me.RadioButton120.AutoSize = True
        Me.RadioButton120.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton120.Name = "RadioButton120"
        Me.RadioButton120.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton120.TabIndex = 0
        Me.RadioButton120.TabStop = True
        Me.RadioButton120.Text = "Y"
        Me.RadioButton120.UseVisualStyleBackColor = True
        '
        'Label480
        '
        Me.Label480.AutoSize = True
        Me.Label480.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label480.Location = New System.Drawing.Point(111, 204)
        Me.Label480.Name = "Label480"
        Me.Label480.Size = New System.Drawing.Size(0, 13)
        Me.Label480.TabIndex = 46
        '
        'Label481
        '
        Me.Label481.AutoSize = True
        Me.Label481.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label481.Location = New System.Drawing.Point(111, 178)
        Me.Label481.Name = "Label481"
        Me.Label481.Size = New System.Drawing.Size(0, 13)
        Me.Label481.TabIndex = 43
        '
        'Label482
        '
        Me.Label482.AutoSize = True
        Me.Label482.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label482.Location = New System.Drawing.Point(111, 100)
        Me.Label482.Name = "Label482"
        Me.Label482.Size = New System.Drawing.Size(95, 13)
        Me.Label482.TabIndex = 8
        Me.Label482.Text = "Specialty Apple"
        '
        'TextBox439
        '
        Me.TextBox439.Location = New System.Drawing.Point(7, 97)
        Me.TextBox439.Name = "TextBox439"
        Me.TextBox439.Size = New System.Drawing.Size(100, 20)
        Me.TextBox439.TabIndex = 3
        '
        'Label483
        '
        Me.Label483.AutoSize = True
        Me.Label483.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label483.Location = New System.Drawing.Point(111, 74)
        Me.Label483.Name = "Label483"
        Me.Label483.Size = New System.Drawing.Size(100, 13)
        Me.Label483.TabIndex = 6
        Me.Label483.Text = "2 Topping Apple"
        '
        'TextBox440
        '
        Me.TextBox440.Location = New System.Drawing.Point(7, 71)
        Me.TextBox440.Name = "TextBox440"
        Me.TextBox440.Size = New System.Drawing.Size(100, 20)
        Me.TextBox440.TabIndex = 2
        '
        'Label484
        '
        Me.Label484.AutoSize = True
        Me.Label484.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label484.Location = New System.Drawing.Point(111, 48)
        Me.Label484.Name = "Label484"
        Me.Label484.Size = New System.Drawing.Size(100, 13)
        Me.Label484.TabIndex = 4
        Me.Label484.Text = "1 Topping Apple"
        '
        'TextBox441
        '
        Me.TextBox441.Location = New System.Drawing.Point(7, 45)
        Me.TextBox441.Name = "TextBox441"
        Me.TextBox441.Size = New System.Drawing.Size(100, 20)
        Me.TextBox441.TabIndex = 1
        '
        'Label485
        '
        Me.Label485.AutoSize = True
        Me.Label485.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label485.Location = New System.Drawing.Point(111, 22)
        Me.Label485.Name = "Label485"
        Me.Label485.Size = New System.Drawing.Size(71, 13)
        Me.Label485.TabIndex = 1
        Me.Label485.Text = "Plain Apple"
        '
        'TextBox442
        '
        Me.TextBox442.Location = New System.Drawing.Point(7, 19)
        Me.TextBox442.Name = "TextBox442"
        Me.TextBox442.Size = New System.Drawing.Size(100, 20)
        Me.TextBox442.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.Location = New System.Drawing.Point(347, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(153, 13)
        Me.Label2.TabIndex = 101
        Me.Label2.Text = "- 5500 stores do not price"
        '
        'Label389
        '
        Me.Label389.AutoSize = True
        Me.Label389.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label389.ForeColor = System.Drawing.Color.Yellow
        Me.Label389.Location = New System.Drawing.Point(302, 42)
        Me.Label389.Name = "Label389"
        Me.Label389.Size = New System.Drawing.Size(168, 13)
        Me.Label389.TabIndex = 102
        Me.Label389.Text = "cake only (not including toy)"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(841, 722)
        Me.Controls.Add(Me.btExit)
        Me.Controls.Add(Me.Label167)
        Me.Controls.Add(Me.Button_Exit)
        Me.Controls.Add(Me.tcMenuOptions)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pricing Adjuster"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.tcMenuOptions.ResumeLayout(False)
        Me.TabPage_IceCream.ResumeLayout(False)
        Me.gbSundaes.ResumeLayout(False)
        Me.gbSundaes.PerformLayout()
        Me.gbSunTx.ResumeLayout(False)
        Me.gbSunTx.PerformLayout()
        Me.gbShakesSm.ResumeLayout(False)
        Me.gbShakesSm.PerformLayout()
        Me.gbShSmTx.ResumeLayout(False)
        Me.gbShSmTx.PerformLayout()
        CType(Me.pbIceCrmPrd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbIceCream.ResumeLayout(False)
        Me.gbIceCream.PerformLayout()
        Me.gbICTx.ResumeLayout(False)
        Me.gbICTx.PerformLayout()
        Me.TabPage_Cakes.ResumeLayout(False)
        Me.gbPie.ResumeLayout(False)
        Me.gbPie.PerformLayout()
        Me.gbPieTx.ResumeLayout(False)
        Me.gbPieTx.PerformLayout()
        Me.gbCakeAddOn.ResumeLayout(False)
        Me.gbCakeAddOn.PerformLayout()
        Me.gbCakeAddTx.ResumeLayout(False)
        Me.gbCakeAddTx.PerformLayout()
        CType(Me.pbCakes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbCakes.ResumeLayout(False)
        Me.gbCakes.PerformLayout()
        Me.gbCakesTx.ResumeLayout(False)
        Me.gbCakesTx.PerformLayout()
        Me.TabPage_Drinks.ResumeLayout(False)
        Me.gbHotBevMisc.ResumeLayout(False)
        Me.gbHotBevMisc.PerformLayout()
        Me.gbHtBvAddOnTx.ResumeLayout(False)
        Me.gbHtBvAddOnTx.PerformLayout()
        CType(Me.pbDrinks, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbHotBev.ResumeLayout(False)
        Me.gbHotBev.PerformLayout()
        Me.gbHtBvTx.ResumeLayout(False)
        Me.gbHtBvTx.PerformLayout()
        Me.gbColdBev.ResumeLayout(False)
        Me.gbColdBev.PerformLayout()
        Me.gbCldBevOptBtl.ResumeLayout(False)
        Me.gbCldBevOptBtl.PerformLayout()
        Me.gbCldBevNCarbBtl.ResumeLayout(False)
        Me.gbCldBevNCarbBtl.PerformLayout()
        Me.gbCldBevCarbBtl.ResumeLayout(False)
        Me.gbCldBevCarbBtl.PerformLayout()
        Me.gbCldBevSodaBtl.ResumeLayout(False)
        Me.gbCldBevSodaBtl.PerformLayout()
        Me.gbCldBevTeaBtl.ResumeLayout(False)
        Me.gbCldBevTeaBtl.PerformLayout()
        Me.gbCldBevOptTx.ResumeLayout(False)
        Me.gbCldBevOptTx.PerformLayout()
        Me.gbCldBevTeaTx.ResumeLayout(False)
        Me.gbCldBevTeaTx.PerformLayout()
        Me.gbCldBevCarbTx.ResumeLayout(False)
        Me.gbCldBevCarbTx.PerformLayout()
        Me.gbCldBevSodaTx.ResumeLayout(False)
        Me.gbCldBevSodaTx.PerformLayout()
        Me.gbCldBevNCarbTx.ResumeLayout(False)
        Me.gbCldBevNCarbTx.PerformLayout()
        Me.gbCldBevWtrBtl.ResumeLayout(False)
        Me.gbCldBevWtrBtl.PerformLayout()
        Me.gbCldBevWtrTx.ResumeLayout(False)
        Me.gbCldBevWtrTx.PerformLayout()
        Me.TabPage_Catering.ResumeLayout(False)
        Me.gbCSAtHome.ResumeLayout(False)
        Me.gbCSAtHome.PerformLayout()
        Me.gbCSAtHomeTx.ResumeLayout(False)
        Me.gbCSAtHomeTx.PerformLayout()
        Me.gbToGoIC.ResumeLayout(False)
        Me.gbToGoIC.PerformLayout()
        Me.gbToGoICTx.ResumeLayout(False)
        Me.gbToGoICTx.PerformLayout()
        CType(Me.pbToGo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbCaterCake.ResumeLayout(False)
        Me.gbCaterCake.PerformLayout()
        Me.gbCaterCakeTx.ResumeLayout(False)
        Me.gbCaterCakeTx.PerformLayout()
        Me.gbCaterIC.ResumeLayout(False)
        Me.gbCaterIC.PerformLayout()
        Me.gbCaterICTx.ResumeLayout(False)
        Me.gbCaterICTx.PerformLayout()
        Me.TabPage_Other.ResumeLayout(False)
        Me.gbOtherJellyBelly.ResumeLayout(False)
        Me.gbOtherJellyBelly.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.gbOtherOther.ResumeLayout(False)
        Me.gbOtherOther.PerformLayout()
        Me.gbOtherOtherTx.ResumeLayout(False)
        Me.gbOtherOtherTx.PerformLayout()
        CType(Me.pbOtherCSC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbOtherSoup.ResumeLayout(False)
        Me.gbOtherSoup.PerformLayout()
        Me.gbOtherSoupTx.ResumeLayout(False)
        Me.gbOtherSoupTx.PerformLayout()
        Me.gbOtherWaffle.ResumeLayout(False)
        Me.gbOtherWaffle.PerformLayout()
        Me.gbOtherWaffleTx.ResumeLayout(False)
        Me.gbOtherWaffleTx.PerformLayout()
        Me.TabPage_StoreCoupons.ResumeLayout(False)
        Me.TabPage_StoreCoupons.PerformLayout()
        Me.gbStoreCpnPricing.ResumeLayout(False)
        Me.gbStoreCpnPricing.PerformLayout()
        Me.gbStoreCpnPricingFdTx.ResumeLayout(False)
        Me.gbStoreCpnPricingFdTx.PerformLayout()
        Me.gbStoreCpnPricingBvTx.ResumeLayout(False)
        Me.gbStoreCpnPricingBvTx.PerformLayout()
        Me.TabPage_Cereality.ResumeLayout(False)
        Me.gbCerealityLogo.ResumeLayout(False)
        CType(Me.pbCereality, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbCerealityDrinks.ResumeLayout(False)
        Me.gbCerealityDrinks.PerformLayout()
        Me.gbCerealityDrinksTx.ResumeLayout(False)
        Me.gbCerealityDrinksTx.PerformLayout()
        Me.gbCerealityRetail.ResumeLayout(False)
        Me.gbCerealityRetail.PerformLayout()
        Me.gbCerealityRetailTx.ResumeLayout(False)
        Me.gbCerealityRetailTx.PerformLayout()
        Me.gbCerealityFood.ResumeLayout(False)
        Me.gbCerealityFood.PerformLayout()
        Me.gbCerealityFoodTx.ResumeLayout(False)
        Me.gbCerealityFoodTx.PerformLayout()
        Me.TabPage_SoupMan.ResumeLayout(False)
        Me.gbSoupManFood.ResumeLayout(False)
        Me.gbSoupManFood.PerformLayout()
        Me.gbSoupManFoodTx.ResumeLayout(False)
        Me.gbSoupManFoodTx.PerformLayout()
        Me.gbSoupManSodaTx.ResumeLayout(False)
        Me.gbSoupManSodaTx.PerformLayout()
        Me.gbSoupManLmnAdeTx.ResumeLayout(False)
        Me.gbSoupManLmnAdeTx.PerformLayout()
        Me.gbSoupManHotTTx.ResumeLayout(False)
        Me.gbSoupManHotTTx.PerformLayout()
        Me.gbSoupManCldTTx.ResumeLayout(False)
        Me.gbSoupManCldTTx.PerformLayout()
        Me.TabPage_Blimpie.ResumeLayout(False)
        Me.gbBlimpiePix.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBlimpieBevs.ResumeLayout(False)
        Me.gbBlimpieBevs.PerformLayout()
        Me.gbBlimpieBevsWaterTx.ResumeLayout(False)
        Me.gbBlimpieBevsWaterTx.PerformLayout()
        Me.gbBlimpieBevsSodaTx.ResumeLayout(False)
        Me.gbBlimpieBevsSodaTx.PerformLayout()
        Me.gbBlimpieFrshFavs.ResumeLayout(False)
        Me.gbBlimpieFrshFavs.PerformLayout()
        Me.gbBlimpieFrshFavsTx.ResumeLayout(False)
        Me.gbBlimpieFrshFavsTx.PerformLayout()
        Me.gbBlimpieOther.ResumeLayout(False)
        Me.gbBlimpieOther.PerformLayout()
        Me.gbBlimpieOtherTx.ResumeLayout(False)
        Me.gbBlimpieOtherTx.PerformLayout()
        Me.gbBlimpieSubs.ResumeLayout(False)
        Me.gbBlimpieSubs.PerformLayout()
        Me.gbBlimpieSubsTx.ResumeLayout(False)
        Me.gbBlimpieSubsTx.PerformLayout()
        Me.TabPage_RckyMntn.ResumeLayout(False)
        Me.GroupBox97.ResumeLayout(False)
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox98.ResumeLayout(False)
        Me.gbBlimpieMisc1Tx.ResumeLayout(False)
        Me.gbBlimpieMisc1Tx.PerformLayout()
        Me.GroupBox101.ResumeLayout(False)
        Me.GroupBox101.PerformLayout()
        Me.gbBlimpieCaterTx.ResumeLayout(False)
        Me.gbBlimpieCaterTx.PerformLayout()
        Me.GroupBox112.ResumeLayout(False)
        Me.gbBlimpieMisc2Tx.ResumeLayout(False)
        Me.gbBlimpieMisc2Tx.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.GroupBox99.ResumeLayout(False)
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbRckMtnMisc.ResumeLayout(False)
        Me.gbRckMtnMisc.PerformLayout()
        Me.GroupBox105.ResumeLayout(False)
        Me.GroupBox105.PerformLayout()
        Me.gbRckMtnRetail.ResumeLayout(False)
        Me.gbRckMtnRetail.PerformLayout()
        Me.gbRckMtnRetailTx.ResumeLayout(False)
        Me.gbRckMtnRetailTx.PerformLayout()
        Me.gbRckMtnApples.ResumeLayout(False)
        Me.gbRckMtnApples.PerformLayout()
        Me.gbRckMtnAppleTx.ResumeLayout(False)
        Me.gbRckMtnAppleTx.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox37.PerformLayout()
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox38.PerformLayout()
        Me.GroupBox39.ResumeLayout(False)
        Me.GroupBox39.PerformLayout()
        Me.GroupBox40.ResumeLayout(False)
        Me.GroupBox40.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox41.ResumeLayout(False)
        Me.GroupBox41.PerformLayout()
        Me.GroupBox42.ResumeLayout(False)
        Me.GroupBox42.PerformLayout()
        Me.GroupBox43.ResumeLayout(False)
        Me.GroupBox43.PerformLayout()
        Me.GroupBox44.ResumeLayout(False)
        Me.GroupBox44.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox45.ResumeLayout(False)
        Me.GroupBox45.PerformLayout()
        Me.GroupBox46.ResumeLayout(False)
        Me.GroupBox46.PerformLayout()
        Me.GroupBox47.ResumeLayout(False)
        Me.GroupBox47.PerformLayout()
        Me.GroupBox48.ResumeLayout(False)
        Me.GroupBox48.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox49.ResumeLayout(False)
        Me.GroupBox49.PerformLayout()
        Me.GroupBox50.ResumeLayout(False)
        Me.GroupBox50.PerformLayout()
        Me.GroupBox51.ResumeLayout(False)
        Me.GroupBox51.PerformLayout()
        Me.GroupBox52.ResumeLayout(False)
        Me.GroupBox52.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox53.ResumeLayout(False)
        Me.GroupBox53.PerformLayout()
        Me.GroupBox54.ResumeLayout(False)
        Me.GroupBox54.PerformLayout()
        Me.GroupBox55.ResumeLayout(False)
        Me.GroupBox55.PerformLayout()
        Me.GroupBox56.ResumeLayout(False)
        Me.GroupBox56.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.GroupBox57.ResumeLayout(False)
        Me.GroupBox57.PerformLayout()
        Me.GroupBox58.ResumeLayout(False)
        Me.GroupBox58.PerformLayout()
        Me.GroupBox59.ResumeLayout(False)
        Me.GroupBox59.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox60.ResumeLayout(False)
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox61.ResumeLayout(False)
        Me.GroupBox61.PerformLayout()
        Me.GroupBox62.ResumeLayout(False)
        Me.GroupBox62.PerformLayout()
        Me.GroupBox63.ResumeLayout(False)
        Me.GroupBox63.PerformLayout()
        Me.GroupBox64.ResumeLayout(False)
        Me.GroupBox64.PerformLayout()
        Me.GroupBox65.ResumeLayout(False)
        Me.GroupBox65.PerformLayout()
        Me.GroupBox66.ResumeLayout(False)
        Me.GroupBox66.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.GroupBox67.ResumeLayout(False)
        Me.GroupBox67.PerformLayout()
        Me.GroupBox68.ResumeLayout(False)
        Me.GroupBox68.PerformLayout()
        Me.GroupBox69.ResumeLayout(False)
        Me.GroupBox69.PerformLayout()
        Me.GroupBox70.ResumeLayout(False)
        Me.GroupBox70.PerformLayout()
        Me.GroupBox71.ResumeLayout(False)
        Me.GroupBox71.PerformLayout()
        Me.GroupBox72.ResumeLayout(False)
        Me.GroupBox72.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.GroupBox73.ResumeLayout(False)
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox74.ResumeLayout(False)
        Me.GroupBox74.PerformLayout()
        Me.GroupBox75.ResumeLayout(False)
        Me.GroupBox75.PerformLayout()
        Me.GroupBox76.ResumeLayout(False)
        Me.GroupBox76.PerformLayout()
        Me.GroupBox77.ResumeLayout(False)
        Me.GroupBox77.PerformLayout()
        Me.GroupBox78.ResumeLayout(False)
        Me.GroupBox78.PerformLayout()
        Me.GroupBox79.ResumeLayout(False)
        Me.GroupBox79.PerformLayout()
        Me.GroupBox80.ResumeLayout(False)
        Me.GroupBox80.PerformLayout()
        Me.GroupBox81.ResumeLayout(False)
        Me.GroupBox81.PerformLayout()
        Me.GroupBox82.ResumeLayout(False)
        Me.GroupBox82.PerformLayout()
        Me.GroupBox83.ResumeLayout(False)
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox84.ResumeLayout(False)
        Me.GroupBox84.PerformLayout()
        Me.GroupBox85.ResumeLayout(False)
        Me.GroupBox85.PerformLayout()
        Me.GroupBox86.ResumeLayout(False)
        Me.GroupBox86.PerformLayout()
        Me.GroupBox87.ResumeLayout(False)
        Me.GroupBox87.PerformLayout()
        Me.GroupBox88.ResumeLayout(False)
        Me.GroupBox88.PerformLayout()
        Me.GroupBox89.ResumeLayout(False)
        Me.GroupBox89.PerformLayout()
        Me.GroupBox90.ResumeLayout(False)
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox91.ResumeLayout(False)
        Me.GroupBox91.PerformLayout()
        Me.GroupBox92.ResumeLayout(False)
        Me.GroupBox92.PerformLayout()
        Me.GroupBox93.ResumeLayout(False)
        Me.GroupBox93.PerformLayout()
        Me.GroupBox94.ResumeLayout(False)
        Me.GroupBox94.PerformLayout()
        Me.GroupBox95.ResumeLayout(False)
        Me.GroupBox95.PerformLayout()
        Me.GroupBox96.ResumeLayout(False)
        Me.GroupBox96.PerformLayout()
        Me.GroupBox104.ResumeLayout(False)
        Me.GroupBox104.PerformLayout()
        Me.GroupBox106.ResumeLayout(False)
        Me.GroupBox106.PerformLayout()
        Me.GroupBox108.ResumeLayout(False)
        Me.GroupBox108.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
