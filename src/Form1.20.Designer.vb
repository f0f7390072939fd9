Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        Me.GroupBox88.Size = New System.Drawing.Size(255, 542)
        Me.GroupBox88.TabIndex = 0
        Me.GroupBox88.TabStop = False
        Me.GroupBox88.Text = "Food"
        '
        'GroupBox89
        '
        Me.GroupBox89.BackColor = System.Drawing.Color.Black
        Me.GroupBox89.Controls.Add(Me.RadioButton101)
        Me.GroupBox89.Controls.Add(Me.RadioButton102)
        Me.GroupBox89.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox89.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox89.Location = New System.Drawing.Point(3, 495)
        Me.GroupBox89.Name = "GroupBox89"
        Me.GroupBox89.Size = New System.Drawing.Size(249, 44)
        Me.GroupBox89.TabIndex = 99
        Me.GroupBox89.TabStop = False
        Me.GroupBox89.Text = "Can this group ever be taxed?"
        '
        'RadioButton101
        '
        Me.RadioButton101.AutoSize = True
        Me.RadioButton101.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton101.Name = "RadioButton101"
        Me.RadioButton101.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton101.TabIndex = 1
        Me.RadioButton101.TabStop = True
        Me.RadioButton101.Text = "N"
        Me.RadioButton101.UseVisualStyleBackColor = True
        '
        'RadioButton102
        '
        Me.RadioButton102.AutoSize = True
        Me.RadioButton102.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton102.Name = "RadioButton102"
        Me.RadioButton102.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton102.TabIndex = 0
        Me.RadioButton102.TabStop = True
        Me.RadioButton102.Text = "Y"
        Me.RadioButton102.UseVisualStyleBackColor = True
        '
        'Label347
        '
        Me.Label347.AutoSize = True
        Me.Label347.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label347.Location = New System.Drawing.Point(111, 204)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(46, 13)
        Me.Label347.TabIndex = 47
        Me.Label347.Text = "Cookie"
        '
        'Label348
        '
        Me.Label348.AutoSize = True
        Me.Label348.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label348.Location = New System.Drawing.Point(111, 204)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(0, 13)
        Me.Label348.TabIndex = 46
        '
        'TextBox327
        '
        Me.TextBox327.Location = New System.Drawing.Point(7, 201)
        Me.TextBox327.Name = "TextBox327"
        Me.TextBox327.Size = New System.Drawing.Size(100, 20)
        Me.TextBox327.TabIndex = 7
        '
        'Label349
        '
        Me.Label349.AutoSize = True
        Me.Label349.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label349.Location = New System.Drawing.Point(111, 178)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(41, 13)
        Me.Label349.TabIndex = 44
        Me.Label349.Text = "Mix In"
        '
        'Label350
        '
        Me.Label350.AutoSize = True
        Me.Label350.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label350.Location = New System.Drawing.Point(111, 178)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(0, 13)
        Me.Label350.TabIndex = 43
        '
        'TextBox328
        '
        Me.TextBox328.Location = New System.Drawing.Point(7, 175)
        Me.TextBox328.Name = "TextBox328"
        Me.TextBox328.Size = New System.Drawing.Size(100, 20)
        Me.TextBox328.TabIndex = 6
        '
        'Label351
        '
        Me.Label351.AutoSize = True
        Me.Label351.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label351.Location = New System.Drawing.Point(111, 152)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(111, 13)
        Me.Label351.TabIndex = 41
        Me.Label351.Text = "Parfait - Your Way"
        '
        'TextBox329
        '
        Me.TextBox329.Location = New System.Drawing.Point(7, 149)
        Me.TextBox329.Name = "TextBox329"
        Me.TextBox329.Size = New System.Drawing.Size(100, 20)
        Me.TextBox329.TabIndex = 5
        '
        'Label352
        '
        Me.Label352.AutoSize = True
        Me.Label352.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label352.Location = New System.Drawing.Point(111, 126)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(101, 13)
        Me.Label352.TabIndex = 10
        Me.Label352.Text = "Parfait - My Way"
        '
        'TextBox330
        '
        Me.TextBox330.Location = New System.Drawing.Point(7, 123)
        Me.TextBox330.Name = "TextBox330"
        Me.TextBox330.Size = New System.Drawing.Size(100, 20)
        Me.TextBox330.TabIndex = 4
        '
        'Label353
        '
        Me.Label353.AutoSize = True
        Me.Label353.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label353.Location = New System.Drawing.Point(111, 100)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(139, 13)
        Me.Label353.TabIndex = 8
        Me.Label353.Text = "Cold Cereal - Your Way"
        '
        'TextBox331
        '
        Me.TextBox331.Location = New System.Drawing.Point(7, 97)
        Me.TextBox331.Name = "TextBox331"
        Me.TextBox331.Size = New System.Drawing.Size(100, 20)
        Me.TextBox331.TabIndex = 3
        '
        'Label354
        '
        Me.Label354.AutoSize = True
        Me.Label354.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label354.Location = New System.Drawing.Point(111, 74)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(129, 13)
        Me.Label354.TabIndex = 6
        Me.Label354.Text = "Cold Cereal - My Way"
        '
        'TextBox332
        '
        Me.TextBox332.Location = New System.Drawing.Point(7, 71)
        Me.TextBox332.Name = "TextBox332"
        Me.TextBox332.Size = New System.Drawing.Size(100, 20)
        Me.TextBox332.TabIndex = 2
        '
        'Label355
        '
        Me.Label355.AutoSize = True
        Me.Label355.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label355.Location = New System.Drawing.Point(111, 48)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(134, 13)
        Me.Label355.TabIndex = 4
        Me.Label355.Text = "Hot Cereal - Your Way"
        '
        'TextBox333
        '
        Me.TextBox333.Location = New System.Drawing.Point(7, 45)
        Me.TextBox333.Name = "TextBox333"
        Me.TextBox333.Size = New System.Drawing.Size(100, 20)
        Me.TextBox333.TabIndex = 1
        '
        'Label356
        '
        Me.Label356.AutoSize = True
        Me.Label356.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label356.Location = New System.Drawing.Point(111, 22)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(124, 13)
        Me.Label356.TabIndex = 1
        Me.Label356.Text = "Hot Cereal - My Way"
        '
        'TextBox334
        '
        Me.TextBox334.Location = New System.Drawing.Point(7, 19)
        Me.TextBox334.Name = "TextBox334"
        Me.TextBox334.Size = New System.Drawing.Size(100, 20)
        Me.TextBox334.TabIndex = 0
        '
        'GroupBox90
        '
        Me.GroupBox90.BackColor = System.Drawing.Color.White
        Me.GroupBox90.Controls.Add(Me.PictureBox11)
        Me.GroupBox90.Enabled = False
        Me.GroupBox90.Location = New System.Drawing.Point(6, 5)
        Me.GroupBox90.Name = "GroupBox90"
        Me.GroupBox90.Size = New System.Drawing.Size(801, 86)
        Me.GroupBox90.TabIndex = 57
        Me.GroupBox90.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Location = New System.Drawing.Point(304, 8)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(186, 76)
        Me.PictureBox11.TabIndex = 56
        Me.PictureBox11.TabStop = False
        '
        'GroupBox91
        '
        Me.GroupBox91.BackColor = System.Drawing.Color.Gray
        Me.GroupBox91.Controls.Add(Me.GroupBox92)
        Me.GroupBox91.Controls.Add(Me.Label357)
        Me.GroupBox91.Controls.Add(Me.Label358)
        Me.GroupBox91.Controls.Add(Me.TextBox335)
        Me.GroupBox91.Controls.Add(Me.Label359)
        Me.GroupBox91.Controls.Add(Me.TextBox336)
        Me.GroupBox91.Controls.Add(Me.Label360)
        Me.GroupBox91.Controls.Add(Me.TextBox337)
        Me.GroupBox91.Controls.Add(Me.Label361)
        Me.GroupBox91.Controls.Add(Me.TextBox338)
        Me.GroupBox91.Controls.Add(Me.Label362)
        Me.GroupBox91.Controls.Add(Me.TextBox339)
        Me.GroupBox91.Controls.Add(Me.Label363)
        Me.GroupBox91.Controls.Add(Me.TextBox340)
        Me.GroupBox91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox91.ForeColor = System.Drawing.Color.White
        Me.GroupBox91.Location = New System.Drawing.Point(280, 95)
        Me.GroupBox91.Name = "GroupBox91"
        Me.GroupBox91.Size = New System.Drawing.Size(255, 542)
        Me.GroupBox91.TabIndex = 1
        Me.GroupBox91.TabStop = False
        Me.GroupBox91.Text = "Drinks"
        '
        'GroupBox92
        '
        Me.GroupBox92.BackColor = System.Drawing.Color.Black
        Me.GroupBox92.Controls.Add(Me.RadioButton103)
        Me.GroupBox92.Controls.Add(Me.RadioButton104)
        Me.GroupBox92.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox92.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox92.Location = New System.Drawing.Point(3, 495)
        Me.GroupBox92.Name = "GroupBox92"
        Me.GroupBox92.Size = New System.Drawing.Size(249, 44)
        Me.GroupBox92.TabIndex = 99
        Me.GroupBox92.TabStop = False
        Me.GroupBox92.Text = "Can this group ever be taxed?"
        '
        'RadioButton103
        '
        Me.RadioButton103.AutoSize = True
        Me.RadioButton103.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton103.Name = "RadioButton103"
        Me.RadioButton103.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton103.TabIndex = 1
        Me.RadioButton103.TabStop = True
        Me.RadioButton103.Text = "N"
        Me.RadioButton103.UseVisualStyleBackColor = True
        '
        'RadioButton104
        '
        Me.RadioButton104.AutoSize = True
        Me.RadioButton104.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton104.Name = "RadioButton104"
        Me.RadioButton104.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton104.TabIndex = 0
        Me.RadioButton104.TabStop = True
        Me.RadioButton104.Text = "Y"
        Me.RadioButton104.UseVisualStyleBackColor = True
        '
        'Label357
        '
        Me.Label357.AutoSize = True
        Me.Label357.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label357.Location = New System.Drawing.Point(111, 152)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(37, 13)
        Me.Label357.TabIndex = 49
        Me.Label357.Text = "Juice"
        '
        'Label358
        '
        Me.Label358.AutoSize = True
        Me.Label358.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label358.Location = New System.Drawing.Point(112, 152)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(0, 13)
        Me.Label358.TabIndex = 48
        '
        'TextBox335
        '
        Me.TextBox335.Location = New System.Drawing.Point(7, 149)
        Me.TextBox335.Name = "TextBox335"
        Me.TextBox335.Size = New System.Drawing.Size(100, 20)
        Me.TextBox335.TabIndex = 5
        '
        'Label359
        '
        Me.Label359.AutoSize = True
        Me.Label359.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label359.Location = New System.Drawing.Point(111, 126)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(55, 13)
        Me.Label359.TabIndex = 10
        Me.Label359.Text = "Soy Milk"
        '
        'TextBox336
        '
        Me.TextBox336.Location = New System.Drawing.Point(7, 123)
        Me.TextBox336.Name = "TextBox336"
        Me.TextBox336.Size = New System.Drawing.Size(100, 20)
        Me.TextBox336.TabIndex = 4
        '
        'Label360
        '
        Me.Label360.AutoSize = True
        Me.Label360.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label360.Location = New System.Drawing.Point(111, 100)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(30, 13)
        Me.Label360.TabIndex = 8
        Me.Label360.Text = "Milk"
        '
        'TextBox337
        '
        Me.TextBox337.Location = New System.Drawing.Point(7, 97)
        Me.TextBox337.Name = "TextBox337"
        Me.TextBox337.Size = New System.Drawing.Size(100, 20)
        Me.TextBox337.TabIndex = 3
        '
        'Label361
        '
        Me.Label361.AutoSize = True
        Me.Label361.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label361.Location = New System.Drawing.Point(111, 74)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(90, 13)
        Me.Label361.TabIndex = 6
        Me.Label361.Text = "Special Coffee"
        '
        'TextBox338
        '
        Me.TextBox338.Location = New System.Drawing.Point(7, 71)
        Me.TextBox338.Name = "TextBox338"
        Me.TextBox338.Size = New System.Drawing.Size(100, 20)
        Me.TextBox338.TabIndex = 2
        '
        'Label362
        '
        Me.Label362.AutoSize = True
        Me.Label362.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label362.Location = New System.Drawing.Point(111, 48)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(102, 13)
        Me.Label362.TabIndex = 4
        Me.Label362.Text = "Double Espresso"
        '
        'TextBox339
        '
        Me.TextBox339.Location = New System.Drawing.Point(7, 45)
        Me.TextBox339.Name = "TextBox339"
        Me.TextBox339.Size = New System.Drawing.Size(100, 20)
        Me.TextBox339.TabIndex = 1
        '
        'Label363
        '
        Me.Label363.AutoSize = True
        Me.Label363.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label363.Location = New System.Drawing.Point(111, 22)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(58, 13)
        Me.Label363.TabIndex = 1
        Me.Label363.Text = "Espresso"
        '
        'TextBox340
        '
        Me.TextBox340.Location = New System.Drawing.Point(7, 19)
        Me.TextBox340.Name = "TextBox340"
        Me.TextBox340.Size = New System.Drawing.Size(100, 20)
        Me.TextBox340.TabIndex = 0
        '
        'GroupBox93
        '
        Me.GroupBox93.BackColor = System.Drawing.Color.Gray
        Me.GroupBox93.Controls.Add(Me.GroupBox94)
        Me.GroupBox93.Controls.Add(Me.Label364)
        Me.GroupBox93.Controls.Add(Me.Label365)
        Me.GroupBox93.Controls.Add(Me.TextBox341)
        Me.GroupBox93.Controls.Add(Me.Label366)
        Me.GroupBox93.Controls.Add(Me.Label367)
        Me.GroupBox93.Controls.Add(Me.TextBox342)
        Me.GroupBox93.Controls.Add(Me.Label368)
        Me.GroupBox93.Controls.Add(Me.Label369)
        Me.GroupBox93.Controls.Add(Me.TextBox343)
        Me.GroupBox93.Controls.Add(Me.Label370)
        Me.GroupBox93.Controls.Add(Me.TextBox344)
        Me.GroupBox93.Controls.Add(Me.Label371)
        Me.GroupBox93.Controls.Add(Me.TextBox345)
        Me.GroupBox93.Controls.Add(Me.Label372)
        Me.GroupBox93.Controls.Add(Me.TextBox346)
        Me.GroupBox93.Controls.Add(Me.Label373)
        Me.GroupBox93.Controls.Add(Me.TextBox347)
        Me.GroupBox93.Controls.Add(Me.Label374)
        Me.GroupBox93.Controls.Add(Me.TextBox348)
        Me.GroupBox93.Controls.Add(Me.Label375)
        Me.GroupBox93.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox93.ForeColor = System.Drawing.Color.White
        Me.GroupBox93.Location = New System.Drawing.Point(553, 95)
        Me.GroupBox93.Name = "GroupBox93"
        Me.GroupBox93.Size = New System.Drawing.Size(255, 542)
        Me.GroupBox93.TabIndex = 2
        Me.GroupBox93.TabStop = False
        Me.GroupBox93.Text = "Retail"
        '
        'GroupBox94
        '
        Me.GroupBox94.BackColor = System.Drawing.Color.Black
        Me.GroupBox94.Controls.Add(Me.RadioButton105)
        Me.GroupBox94.Controls.Add(Me.RadioButton106)
        Me.GroupBox94.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox94.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox94.Location = New System.Drawing.Point(3, 495)
        Me.GroupBox94.Name = "GroupBox94"
        Me.GroupBox94.Size = New System.Drawing.Size(249, 44)
        Me.GroupBox94.TabIndex = 99
        Me.GroupBox94.TabStop = False
        Me.GroupBox94.Text = "Can this group ever be taxed?"
        '
        'RadioButton105
        '
        Me.RadioButton105.AutoSize = True
        Me.RadioButton105.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton105.Name = "RadioButton105"
        Me.RadioButton105.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton105.TabIndex = 1
        Me.RadioButton105.TabStop = True
        Me.RadioButton105.Text = "N"
        Me.RadioButton105.UseVisualStyleBackColor = True
        '
        'RadioButton106
        '
        Me.RadioButton106.AutoSize = True
        Me.RadioButton106.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton106.Name = "RadioButton106"
        Me.RadioButton106.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton106.TabIndex = 0
        Me.RadioButton106.TabStop = True
        Me.RadioButton106.Text = "Y"
        Me.RadioButton106.UseVisualStyleBackColor = True
        '
        'Label364
        '
        Me.Label364.AutoSize = True
        Me.Label364.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label364.Location = New System.Drawing.Point(111, 204)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(77, 13)
        Me.Label364.TabIndex = 57
        Me.Label364.Text = "My Way Box"
        '
        'Label365
        '
        Me.Label365.AutoSize = True
        Me.Label365.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label365.Location = New System.Drawing.Point(111, 204)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(0, 13)
        Me.Label365.TabIndex = 56
        '
        'TextBox341
        '
        Me.TextBox341.Location = New System.Drawing.Point(7, 201)
        Me.TextBox341.Name = "TextBox341"
        Me.TextBox341.Size = New System.Drawing.Size(100, 20)
        Me.TextBox341.TabIndex = 7
        '
        'Label366
        '
        Me.Label366.AutoSize = True
        Me.Label366.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label366.Location = New System.Drawing.Point(111, 22)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(81, 13)
        Me.Label366.TabIndex = 54
        Me.Label366.Text = "Sloop Straws"
        '
        'Label367
        '
        Me.Label367.AutoSize = True
        Me.Label367.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label367.Location = New System.Drawing.Point(113, 22)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(0, 13)
        Me.Label367.TabIndex = 53
        '
        'TextBox342
        '
        Me.TextBox342.Location = New System.Drawing.Point(7, 19)
        Me.TextBox342.Name = "TextBox342"
        Me.TextBox342.Size = New System.Drawing.Size(100, 20)
        Me.TextBox342.TabIndex = 0
        '
        'Label368
        '
        Me.Label368.AutoSize = True
        Me.Label368.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label368.Location = New System.Drawing.Point(111, 178)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(99, 13)
        Me.Label368.TabIndex = 44
        Me.Label368.Text = "Specialty Goods"
        '
        'Label369
        '
        Me.Label369.AutoSize = True
        Me.Label369.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label369.Location = New System.Drawing.Point(111, 178)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(0, 13)
        Me.Label369.TabIndex = 43
        '
        'TextBox343
        '
        Me.TextBox343.Location = New System.Drawing.Point(7, 175)
        Me.TextBox343.Name = "TextBox343"
        Me.TextBox343.Size = New System.Drawing.Size(100, 20)
        Me.TextBox343.TabIndex = 6
        '
        'Label370
        '
        Me.Label370.AutoSize = True
        Me.Label370.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label370.Location = New System.Drawing.Point(111, 152)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(66, 13)
        Me.Label370.TabIndex = 41
        Me.Label370.Text = "Retail Top"
        '
        'TextBox344
        '
        Me.TextBox344.Location = New System.Drawing.Point(7, 149)
        Me.TextBox344.Name = "TextBox344"
        Me.TextBox344.Size = New System.Drawing.Size(100, 20)
        Me.TextBox344.TabIndex = 5
        '
        'Label371
        '
        Me.Label371.AutoSize = True
        Me.Label371.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label371.Location = New System.Drawing.Point(111, 126)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(46, 13)
        Me.Label371.TabIndex = 10
        Me.Label371.Text = "Beanie"
        '
        'TextBox345
        '
        Me.TextBox345.Location = New System.Drawing.Point(7, 123)
        Me.TextBox345.Name = "TextBox345"
        Me.TextBox345.Size = New System.Drawing.Size(100, 20)
        Me.TextBox345.TabIndex = 4
        '
        'Label372
        '
        Me.Label372.AutoSize = True
        Me.Label372.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label372.Location = New System.Drawing.Point(111, 100)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(27, 13)
        Me.Label372.TabIndex = 8
        Me.Label372.Text = "Hat"
        '
        'TextBox346
        '
        Me.TextBox346.Location = New System.Drawing.Point(7, 97)
        Me.TextBox346.Name = "TextBox346"
        Me.TextBox346.Size = New System.Drawing.Size(100, 20)
        Me.TextBox346.TabIndex = 3
        '
        'Label373
        '
        Me.Label373.AutoSize = True
        Me.Label373.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label373.Location = New System.Drawing.Point(111, 74)
        Me.Label373.Name = "Label373"
        Me.Label373.Size = New System.Drawing.Size(45, 13)
        Me.Label373.TabIndex = 6
        Me.Label373.Text = "T-Shirt"
        '
        'TextBox347
        '
        Me.TextBox347.Location = New System.Drawing.Point(7, 71)
        Me.TextBox347.Name = "TextBox347"
        Me.TextBox347.Size = New System.Drawing.Size(100, 20)
        Me.TextBox347.TabIndex = 2
        '
        'Label374
        '
        Me.Label374.AutoSize = True
        Me.Label374.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label374.Location = New System.Drawing.Point(111, 48)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(86, 13)
        Me.Label374.TabIndex = 4
        Me.Label374.Text = "Banana Slicer"
        '
        'TextBox348
        '
        Me.TextBox348.Location = New System.Drawing.Point(7, 45)
        Me.TextBox348.Name = "TextBox348"
        Me.TextBox348.Size = New System.Drawing.Size(100, 20)
        Me.TextBox348.TabIndex = 1
        '
        'Label375
        '
        Me.Label375.AutoSize = True
        Me.Label375.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label375.Location = New System.Drawing.Point(111, 22)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(0, 13)
        Me.Label375.TabIndex = 1
        '
        'GroupBox95
        '
        Me.GroupBox95.BackColor = System.Drawing.Color.Gray
        Me.GroupBox95.Controls.Add(Me.GroupBox96)
        Me.GroupBox95.Controls.Add(Me.Label376)
        Me.GroupBox95.Controls.Add(Me.Label377)
        Me.GroupBox95.Controls.Add(Me.TextBox349)
        Me.GroupBox95.Controls.Add(Me.Label378)
        Me.GroupBox95.Controls.Add(Me.Label379)
        Me.GroupBox95.Controls.Add(Me.TextBox350)
        Me.GroupBox95.Controls.Add(Me.Label380)
        Me.GroupBox95.Controls.Add(Me.TextBox351)
        Me.GroupBox95.Controls.Add(Me.Label381)
        Me.GroupBox95.Controls.Add(Me.TextBox352)
        Me.GroupBox95.Controls.Add(Me.Label382)
        Me.GroupBox95.Controls.Add(Me.TextBox353)
        Me.GroupBox95.Controls.Add(Me.Label383)
        Me.GroupBox95.Controls.Add(Me.TextBox354)
        Me.GroupBox95.Controls.Add(Me.Label384)
        Me.GroupBox95.Controls.Add(Me.TextBox355)
        Me.GroupBox95.Controls.Add(Me.Label385)
        Me.GroupBox95.Controls.Add(Me.TextBox356)
        Me.GroupBox95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox95.ForeColor = System.Drawing.Color.White
        Me.GroupBox95.Location = New System.Drawing.Point(6, 95)
        Me.GroupBox95.Name = "GroupBox95"
        Me.GroupBox95.Size = New System.Drawing.Size(255, 542)
        Me.GroupBox95.TabIndex = 0
        Me.GroupBox95.TabStop = False
        Me.GroupBox95.Text = "Food"
        '
        'GroupBox96
        '
        Me.GroupBox96.BackColor = System.Drawing.Color.Black
        Me.GroupBox96.Controls.Add(Me.RadioButton107)
        Me.GroupBox96.Controls.Add(Me.RadioButton108)
        Me.GroupBox96.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox96.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox96.Location = New System.Drawing.Point(3, 495)
        Me.GroupBox96.Name = "GroupBox96"
        Me.GroupBox96.Size = New System.Drawing.Size(249, 44)
        Me.GroupBox96.TabIndex = 99
        Me.GroupBox96.TabStop = False
        Me.GroupBox96.Text = "Can this group ever be taxed?"
        '
        'RadioButton107
        '
        Me.RadioButton107.AutoSize = True
        Me.RadioButton107.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton107.Name = "RadioButton107"
        Me.RadioButton107.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton107.TabIndex = 1
        Me.RadioButton107.TabStop = True
        Me.RadioButton107.Text = "N"
        Me.RadioButton107.UseVisualStyleBackColor = True
        '
        'RadioButton108
        '
        Me.RadioButton108.AutoSize = True
        Me.RadioButton108.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton108.Name = "RadioButton108"
        Me.RadioButton108.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton108.TabIndex = 0
        Me.RadioButton108.TabStop = True
        Me.RadioButton108.Text = "Y"
        Me.RadioButton108.UseVisualStyleBackColor = True
        '
        'Label376
        '
        Me.Label376.AutoSize = True
        Me.Label376.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label376.Location = New System.Drawing.Point(111, 204)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(46, 13)
        Me.Label376.TabIndex = 47
        Me.Label376.Text = "Cookie"
        '
        'Label377
        '
        Me.Label377.AutoSize = True
        Me.Label377.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label377.Location = New System.Drawing.Point(111, 204)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(0, 13)
        Me.Label377.TabIndex = 46
        '
        'TextBox349
        '
        Me.TextBox349.Location = New System.Drawing.Point(7, 201)
        Me.TextBox349.Name = "TextBox349"
        Me.TextBox349.Size = New System.Drawing.Size(100, 20)
        Me.TextBox349.TabIndex = 7
        '
        'Label378
        '
        Me.Label378.AutoSize = True
        Me.Label378.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label378.Location = New System.Drawing.Point(111, 178)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(41, 13)
        Me.Label378.TabIndex = 44
        Me.Label378.Text = "Mix In"
        '
        'Label379
        '
        Me.Label379.AutoSize = True
        Me.Label379.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label379.Location = New System.Drawing.Point(111, 178)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(0, 13)
        Me.Label379.TabIndex = 43
        '
        'TextBox350
        '
        Me.TextBox350.Location = New System.Drawing.Point(7, 175)
        Me.TextBox350.Name = "TextBox350"
        Me.TextBox350.Size = New System.Drawing.Size(100, 20)
        Me.TextBox350.TabIndex = 6
        '
        'Label380
        '
        Me.Label380.AutoSize = True
        Me.Label380.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label380.Location = New System.Drawing.Point(111, 152)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(111, 13)
        Me.Label380.TabIndex = 41
        Me.Label380.Text = "Parfait - Your Way"
        '
        'TextBox351
        '
        Me.TextBox351.Location = New System.Drawing.Point(7, 149)
        Me.TextBox351.Name = "TextBox351"
        Me.TextBox351.Size = New System.Drawing.Size(100, 20)
        Me.TextBox351.TabIndex = 5
        '
        'Label381
        '
        Me.Label381.AutoSize = True
        Me.Label381.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label381.Location = New System.Drawing.Point(111, 126)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(101, 13)
        Me.Label381.TabIndex = 10
        Me.Label381.Text = "Parfait - My Way"
        '
        'TextBox352
        '
        Me.TextBox352.Location = New System.Drawing.Point(7, 123)
        Me.TextBox352.Name = "TextBox352"
        Me.TextBox352.Size = New System.Drawing.Size(100, 20)
        Me.TextBox352.TabIndex = 4
        '
        'Label382
        '
        Me.Label382.AutoSize = True
        Me.Label382.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label382.Location = New System.Drawing.Point(111, 100)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(139, 13)
        Me.Label382.TabIndex = 8
        Me.Label382.Text = "Cold Cereal - Your Way"
        '
        'TextBox353
        '
        Me.TextBox353.Location = New System.Drawing.Point(7, 97)
        Me.TextBox353.Name = "TextBox353"
        Me.TextBox353.Size = New System.Drawing.Size(100, 20)
        Me.TextBox353.TabIndex = 3
        '
        'Label383
        '
        Me.Label383.AutoSize = True
        Me.Label383.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label383.Location = New System.Drawing.Point(111, 74)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(129, 13)
        Me.Label383.TabIndex = 6
        Me.Label383.Text = "Cold Cereal - My Way"
        '
        'TextBox354
        '
        Me.TextBox354.Location = New System.Drawing.Point(7, 71)
        Me.TextBox354.Name = "TextBox354"
        Me.TextBox354.Size = New System.Drawing.Size(100, 20)
        Me.TextBox354.TabIndex = 2
        '
        'Label384
        '
        Me.Label384.AutoSize = True
        Me.Label384.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label384.Location = New System.Drawing.Point(111, 48)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(134, 13)
        Me.Label384.TabIndex = 4
        Me.Label384.Text = "Hot Cereal - Your Way"
        '
        'TextBox355
        '
        Me.TextBox355.Location = New System.Drawing.Point(7, 45)
        Me.TextBox355.Name = "TextBox355"
        Me.TextBox355.Size = New System.Drawing.Size(100, 20)
        Me.TextBox355.TabIndex = 1
        '
        'Label385
        '
        Me.Label385.AutoSize = True
        Me.Label385.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label385.Location = New System.Drawing.Point(111, 22)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(124, 13)
        Me.Label385.TabIndex = 1
        Me.Label385.Text = "Hot Cereal - My Way"
        '
        'TextBox356
        '
        Me.TextBox356.Location = New System.Drawing.Point(7, 19)
        Me.TextBox356.Name = "TextBox356"
        Me.TextBox356.Size = New System.Drawing.Size(100, 20)
        Me.TextBox356.TabIndex = 0
        '
        'Label430
        '
        Me.Label430.AutoSize = True
        Me.Label430.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label430.Location = New System.Drawing.Point(111, 231)
        Me.Label430.Name = "Label430"
        Me.Label430.Size = New System.Drawing.Size(147, 13)
        Me.Label430.TabIndex = 105
        Me.Label430.Text = "Large Dog Bone - Dozen"
        '
        'TextBox394
        '
        Me.TextBox394.Location = New System.Drawing.Point(7, 228)
        Me.TextBox394.Name = "TextBox394"
        Me.TextBox394.Size = New System.Drawing.Size(100, 20)
        Me.TextBox394.TabIndex = 102
        '
        'Label432
        '
        Me.Label432.AutoSize = True
        Me.Label432.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label432.Location = New System.Drawing.Point(111, 205)
        Me.Label432.Name = "Label432"
        Me.Label432.Size = New System.Drawing.Size(99, 13)
        Me.Label432.TabIndex = 104
        Me.Label432.Text = "Large Dog Bone"
        '
        'TextBox396
        '
        Me.TextBox396.Location = New System.Drawing.Point(7, 202)
        Me.TextBox396.Name = "TextBox396"
        Me.TextBox396.Size = New System.Drawing.Size(100, 20)
        Me.TextBox396.TabIndex = 101
        '
        'Label438
        '
        Me.Label438.AutoSize = True
        Me.Label438.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label438.Location = New System.Drawing.Point(111, 179)
        Me.Label438.Name = "Label438"
        Me.Label438.Size = New System.Drawing.Size(97, 13)
        Me.Label438.TabIndex = 103
        Me.Label438.Text = "Small Dog Bone"
        '
        'TextBox402
        '
        Me.TextBox402.Location = New System.Drawing.Point(7, 176)
        Me.TextBox402.Name = "TextBox402"
        Me.TextBox402.Size = New System.Drawing.Size(100, 20)
        Me.TextBox402.TabIndex = 100
        '
        'GroupBox104
        '
        Me.GroupBox104.BackColor = System.Drawing.Color.Black
        Me.GroupBox104.Controls.Add(Me.RadioButton115)
        Me.GroupBox104.Controls.Add(Me.RadioButton116)
        Me.GroupBox104.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox104.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox104.Location = New System.Drawing.Point(3, 268)
        Me.GroupBox104.Name = "GroupBox104"
        Me.GroupBox104.Size = New System.Drawing.Size(265, 44)
        Me.GroupBox104.TabIndex = 99
        Me.GroupBox104.TabStop = False
        Me.GroupBox104.Text = "Can this group ever be taxed?"
        '
        'RadioButton115
        '
        Me.RadioButton115.AutoSize = True
        Me.RadioButton115.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton115.Name = "RadioButton115"
        Me.RadioButton115.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton115.TabIndex = 1
        Me.RadioButton115.TabStop = True
        Me.RadioButton115.Text = "N"
        Me.RadioButton115.UseVisualStyleBackColor = True
        '
        'RadioButton116
        '
        Me.RadioButton116.AutoSize = True
        Me.RadioButton116.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton116.Name = "RadioButton116"
        Me.RadioButton116.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton116.TabIndex = 0
        Me.RadioButton116.TabStop = True
        Me.RadioButton116.Text = "Y"
        Me.RadioButton116.UseVisualStyleBackColor = True
        '
        'Label439
        '
        Me.Label439.AutoSize = True
        Me.Label439.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label439.Location = New System.Drawing.Point(111, 152)
        Me.Label439.Name = "Label439"
        Me.Label439.Size = New System.Drawing.Size(121, 13)
        Me.Label439.TabIndex = 49
        Me.Label439.Text = "Dipped Orange Peel"
        '
        'Label440
        '
        Me.Label440.AutoSize = True
        Me.Label440.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label440.Location = New System.Drawing.Point(112, 152)
        Me.Label440.Name = "Label440"
        Me.Label440.Size = New System.Drawing.Size(0, 13)
        Me.Label440.TabIndex = 48
        '
        'TextBox403
        '
        Me.TextBox403.Location = New System.Drawing.Point(7, 149)
        Me.TextBox403.Name = "TextBox403"
        Me.TextBox403.Size = New System.Drawing.Size(100, 20)
        Me.TextBox403.TabIndex = 5
        '
        'Label441
        '
        Me.Label441.AutoSize = True
        Me.Label441.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label441.Location = New System.Drawing.Point(111, 126)
        Me.Label441.Name = "Label441"
        Me.Label441.Size = New System.Drawing.Size(78, 13)
        Me.Label441.TabIndex = 10
        Me.Label441.Text = "Dipped Oreo"
        '
        'TextBox404
        '
        Me.TextBox404.Location = New System.Drawing.Point(7, 123)
        Me.TextBox404.Name = "TextBox404"
        Me.TextBox404.Size = New System.Drawing.Size(100, 20)
        Me.TextBox404.TabIndex = 4
        '
        'Label442
        '
        Me.Label442.AutoSize = True
        Me.Label442.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label442.Location = New System.Drawing.Point(111, 100)
        Me.Label442.Name = "Label442"
        Me.Label442.Size = New System.Drawing.Size(121, 13)
        Me.Label442.TabIndex = 8
        Me.Label442.Text = "Dip Graham Cracker"
        '
        'TextBox405
        '
        Me.TextBox405.Location = New System.Drawing.Point(7, 97)
        Me.TextBox405.Name = "TextBox405"
        Me.TextBox405.Size = New System.Drawing.Size(100, 20)
        Me.TextBox405.TabIndex = 3
        '
        'Label443
        '
        Me.Label443.AutoSize = True
        Me.Label443.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label443.Location = New System.Drawing.Point(111, 74)
        Me.Label443.Name = "Label443"
        Me.Label443.Size = New System.Drawing.Size(90, 13)
        Me.Label443.TabIndex = 6
        Me.Label443.Text = "Dipped Pretzel"
        '
        'TextBox406
        '
        Me.TextBox406.Location = New System.Drawing.Point(7, 71)
        Me.TextBox406.Name = "TextBox406"
        Me.TextBox406.Size = New System.Drawing.Size(100, 20)
        Me.TextBox406.TabIndex = 2
        '
        'Label444
        '
        Me.Label444.AutoSize = True
        Me.Label444.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label444.Location = New System.Drawing.Point(111, 48)
        Me.Label444.Name = "Label444"
        Me.Label444.Size = New System.Drawing.Size(65, 13)
        Me.Label444.TabIndex = 4
        Me.Label444.Text = "Candy Bar"
        '
        'TextBox407
        '
        Me.TextBox407.Location = New System.Drawing.Point(7, 45)
        Me.TextBox407.Name = "TextBox407"
        Me.TextBox407.Size = New System.Drawing.Size(100, 20)
        Me.TextBox407.TabIndex = 1
        '
        'Label445
        '
        Me.Label445.AutoSize = True
        Me.Label445.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label445.Location = New System.Drawing.Point(111, 22)
        Me.Label445.Name = "Label445"
        Me.Label445.Size = New System.Drawing.Size(69, 13)
        Me.Label445.TabIndex = 1
        Me.Label445.Text = "Truffle Box"
        '
        'TextBox408
        '
        Me.TextBox408.Location = New System.Drawing.Point(7, 19)
        Me.TextBox408.Name = "TextBox408"
        Me.TextBox408.Size = New System.Drawing.Size(100, 20)
        Me.TextBox408.TabIndex = 0
        '
        'Label446
        '
        Me.Label446.AutoSize = True
        Me.Label446.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label446.Location = New System.Drawing.Point(374, 258)
        Me.Label446.Name = "Label446"
        Me.Label446.Size = New System.Drawing.Size(84, 13)
        Me.Label446.TabIndex = 146
        Me.Label446.Text = "White Ribbon"
        '
        'TextBox409
        '
        Me.TextBox409.Location = New System.Drawing.Point(270, 255)
        Me.TextBox409.Name = "TextBox409"
        Me.TextBox409.Size = New System.Drawing.Size(100, 20)
        Me.TextBox409.TabIndex = 132
        '
        'Label447
        '
        Me.Label447.AutoSize = True
        Me.Label447.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label447.Location = New System.Drawing.Point(374, 388)
        Me.Label447.Name = "Label447"
        Me.Label447.Size = New System.Drawing.Size(112, 13)
        Me.Label447.TabIndex = 144
        Me.Label447.Text = "Maple Pecan Logs"
        '
        'TextBox410
        '
        Me.TextBox410.Location = New System.Drawing.Point(270, 385)
        Me.TextBox410.Name = "TextBox410"
        Me.TextBox410.Size = New System.Drawing.Size(100, 20)
        Me.TextBox410.TabIndex = 138
        '
        'Label448
        '
        Me.Label448.AutoSize = True
        Me.Label448.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label448.Location = New System.Drawing.Point(374, 362)
        Me.Label448.Name = "Label448"
        Me.Label448.Size = New System.Drawing.Size(73, 13)
        Me.Label448.TabIndex = 143
        Me.Label448.Text = "Hard Candy"
        '
        'TextBox411
        '
        Me.TextBox411.Location = New System.Drawing.Point(270, 359)
        Me.TextBox411.Name = "TextBox411"
        Me.TextBox411.Size = New System.Drawing.Size(100, 20)
        Me.TextBox411.TabIndex = 136
        '
        'Label449
        '
        Me.Label449.AutoSize = True
        Me.Label449.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label449.Location = New System.Drawing.Point(374, 336)
        Me.Label449.Name = "Label449"
        Me.Label449.Size = New System.Drawing.Size(94, 13)
        Me.Label449.TabIndex = 142
        Me.Label449.Text = "Liquorice - Red"
        '
        'TextBox412
        '
        Me.TextBox412.Location = New System.Drawing.Point(270, 333)
        Me.TextBox412.Name = "TextBox412"
        Me.TextBox412.Size = New System.Drawing.Size(100, 20)
        Me.TextBox412.TabIndex = 135
        '
        'Label450
        '
        Me.Label450.AutoSize = True
    End Sub

End Class
