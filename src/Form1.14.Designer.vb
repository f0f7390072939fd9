Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        ' 
        'Label88
        ' 
        Me.Label88.Text = "Large Rectangle"
        ' 
        'TextBox82
        ' 
        Me.TextBox82.Location = New System.Drawing.Point(287, 279)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(100, 20)
        Me.TextBox82.TabIndex = 18
        ' 
        'Label89
        ' 
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(111, 305)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(101, 13)
        Me.Label89.TabIndex = 10
        Me.Label89.Text = "Large Rectangle"
        ' 
        'Label90
        ' 
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(393, 256)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(80, 13)
        Me.Label90.TabIndex = 6
        Me.Label90.Text = "Large Round"
        ' 
        'TextBox83
        ' 
        Me.TextBox83.Location = New System.Drawing.Point(287, 137)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(100, 20)
        Me.TextBox83.TabIndex = 14
        ' 
        'TextBox84
        ' 
        Me.TextBox84.Location = New System.Drawing.Point(287, 253)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(100, 20)
        Me.TextBox84.TabIndex = 17
        ' 
        'Label91
        ' 
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(111, 140)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(101, 13)
        Me.Label91.TabIndex = 10
        Me.Label91.Text = "Large Rectangle"
        ' 
        'Label92
        ' 
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(392, 114)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(99, 13)
        Me.Label92.TabIndex = 8
        Me.Label92.Text = "Small Rectangle"
        ' 
        'TextBox85
        ' 
        Me.TextBox85.Location = New System.Drawing.Point(6, 302)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(100, 20)
        Me.TextBox85.TabIndex = 9
        ' 
        'TextBox86
        ' 
        Me.TextBox86.Location = New System.Drawing.Point(287, 111)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(100, 20)
        Me.TextBox86.TabIndex = 13
        ' 
        'TextBox87
        ' 
        Me.TextBox87.Location = New System.Drawing.Point(6, 137)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(100, 20)
        Me.TextBox87.TabIndex = 4
        ' 
        'Label93
        ' 
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(393, 88)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(80, 13)
        Me.Label93.TabIndex = 6
        Me.Label93.Text = "Large Round"
        ' 
        'Label94
        ' 
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(111, 279)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(99, 13)
        Me.Label94.TabIndex = 8
        Me.Label94.Text = "Small Rectangle"
        ' 
        'TextBox88
        ' 
        Me.TextBox88.Location = New System.Drawing.Point(287, 85)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(100, 20)
        Me.TextBox88.TabIndex = 12
        ' 
        'Label95
        ' 
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(111, 114)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(99, 13)
        Me.Label95.TabIndex = 8
        Me.Label95.Text = "Small Rectangle"
        ' 
        'Label96
        ' 
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(392, 62)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(78, 13)
        Me.Label96.TabIndex = 4
        Me.Label96.Text = "Small Round"
        ' 
        'TextBox89
        ' 
        Me.TextBox89.Location = New System.Drawing.Point(6, 276)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(100, 20)
        Me.TextBox89.TabIndex = 8
        ' 
        'TextBox90
        ' 
        Me.TextBox90.Location = New System.Drawing.Point(287, 59)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(100, 20)
        Me.TextBox90.TabIndex = 11
        ' 
        'TextBox91
        ' 
        Me.TextBox91.Location = New System.Drawing.Point(6, 111)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(100, 20)
        Me.TextBox91.TabIndex = 3
        ' 
        'Label97
        ' 
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(112, 253)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(80, 13)
        Me.Label97.TabIndex = 6
        Me.Label97.Text = "Large Round"
        ' 
        'Label98
        ' 
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(112, 88)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(80, 13)
        Me.Label98.TabIndex = 6
        Me.Label98.Text = "Large Round"
        ' 
        'TextBox92
        ' 
        Me.TextBox92.Location = New System.Drawing.Point(6, 250)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(100, 20)
        Me.TextBox92.TabIndex = 7
        ' 
        'TextBox93
        ' 
        Me.TextBox93.Location = New System.Drawing.Point(6, 85)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(100, 20)
        Me.TextBox93.TabIndex = 2
        ' 
        'Label99
        ' 
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(111, 227)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(78, 13)
        Me.Label99.TabIndex = 4
        Me.Label99.Text = "Small Round"
        ' 
        'Label100
        ' 
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(111, 62)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(78, 13)
        Me.Label100.TabIndex = 4
        Me.Label100.Text = "Small Round"
        ' 
        'TextBox94
        ' 
        Me.TextBox94.Location = New System.Drawing.Point(6, 224)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(100, 20)
        Me.TextBox94.TabIndex = 6
        ' 
        'TextBox95
        ' 
        Me.TextBox95.Location = New System.Drawing.Point(6, 59)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New System.Drawing.Size(100, 20)
        Me.TextBox95.TabIndex = 1
        ' 
        'Label101
        ' 
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(112, 201)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(40, 13)
        Me.Label101.TabIndex = 1
        Me.Label101.Text = "Petite"
        ' 
        'Label102
        ' 
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(112, 36)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(40, 13)
        Me.Label102.TabIndex = 1
        Me.Label102.Text = "Petite"
        ' 
        'TextBox96
        ' 
        Me.TextBox96.Location = New System.Drawing.Point(6, 198)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(100, 20)
        Me.TextBox96.TabIndex = 5
        ' 
        'TextBox97
        ' 
        Me.TextBox97.Location = New System.Drawing.Point(6, 33)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New System.Drawing.Size(100, 20)
        Me.TextBox97.TabIndex = 0
        ' 
        'TabPage3
        ' 
        Me.TabPage3.Controls.Add(Me.GroupBox24)
        Me.TabPage3.Controls.Add(Me.PictureBox5)
        Me.TabPage3.Controls.Add(Me.GroupBox26)
        Me.TabPage3.Controls.Add(Me.GroupBox28)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(822, 643)
        Me.TabPage3.TabIndex = 3
        Me.TabPage3.Text = "Drinks"
        Me.TabPage3.UseVisualStyleBackColor = True
        ' 
        'GroupBox24
        ' 
        Me.GroupBox24.BackColor = System.Drawing.Color.Gray
        Me.GroupBox24.Controls.Add(Me.GroupBox25)
        Me.GroupBox24.Controls.Add(Me.Label103)
        Me.GroupBox24.Controls.Add(Me.TextBox98)
        Me.GroupBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox24.ForeColor = System.Drawing.Color.White
        Me.GroupBox24.Location = New System.Drawing.Point(557, 442)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(247, 196)
        Me.GroupBox24.TabIndex = 2
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Hot Beverage Add Ons"
        ' 
        'GroupBox25
        ' 
        Me.GroupBox25.BackColor = System.Drawing.Color.Black
        Me.GroupBox25.Controls.Add(Me.RadioButton23)
        Me.GroupBox25.Controls.Add(Me.RadioButton24)
        Me.GroupBox25.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox25.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox25.Location = New System.Drawing.Point(3, 149)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(241, 44)
        Me.GroupBox25.TabIndex = 99
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Can this group ever be taxed?"
        ' 
        'RadioButton23
        ' 
        Me.RadioButton23.AutoSize = True
        Me.RadioButton23.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton23.TabIndex = 1
        Me.RadioButton23.TabStop = True
        Me.RadioButton23.Text = "N"
        Me.RadioButton23.UseVisualStyleBackColor = True
        ' 
        'RadioButton24
        ' 
        Me.RadioButton24.AutoSize = True
        Me.RadioButton24.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton24.TabIndex = 0
        Me.RadioButton24.TabStop = True
        Me.RadioButton24.Text = "Y"
        Me.RadioButton24.UseVisualStyleBackColor = True
        ' 
        'Label103
        ' 
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(112, 31)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(77, 13)
        Me.Label103.TabIndex = 0
        Me.Label103.Text = "Drink Scoop"
        ' 
        'TextBox98
        ' 
        Me.TextBox98.Location = New System.Drawing.Point(6, 28)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New System.Drawing.Size(100, 20)
        Me.TextBox98.TabIndex = 0
        ' 
        'PictureBox5
        ' 
        Me.PictureBox5.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(804, 96)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 24
        Me.PictureBox5.TabStop = False
        ' 
        'GroupBox26
        ' 
        Me.GroupBox26.BackColor = System.Drawing.Color.Gray
        Me.GroupBox26.Controls.Add(Me.Label104)
        Me.GroupBox26.Controls.Add(Me.TextBox99)
        Me.GroupBox26.Controls.Add(Me.Label105)
        Me.GroupBox26.Controls.Add(Me.TextBox100)
        Me.GroupBox26.Controls.Add(Me.GroupBox27)
        Me.GroupBox26.Controls.Add(Me.Label106)
        Me.GroupBox26.Controls.Add(Me.Label107)
        Me.GroupBox26.Controls.Add(Me.Label109)
        Me.GroupBox26.Controls.Add(Me.TextBox101)
        Me.GroupBox26.Controls.Add(Me.Label110)
        Me.GroupBox26.Controls.Add(Me.TextBox102)
        Me.GroupBox26.Controls.Add(Me.Label111)
        Me.GroupBox26.Controls.Add(Me.TextBox103)
        Me.GroupBox26.Controls.Add(Me.Label112)
        Me.GroupBox26.Controls.Add(Me.TextBox104)
        Me.GroupBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox26.ForeColor = System.Drawing.Color.White
        Me.GroupBox26.Location = New System.Drawing.Point(557, 107)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(247, 329)
        Me.GroupBox26.TabIndex = 1
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Hot Beverages"
        ' 
        'Label104
        ' 
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(111, 205)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(84, 13)
        Me.Label104.TabIndex = 218
        Me.Label104.Text = "Gotta Have It"
        ' 
        'TextBox99
        ' 
        Me.TextBox99.Location = New System.Drawing.Point(6, 202)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New System.Drawing.Size(100, 20)
        Me.TextBox99.TabIndex = 5
        ' 
        'Label105
        ' 
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(111, 100)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(84, 13)
        Me.Label105.TabIndex = 216
        Me.Label105.Text = "Gotta Have It"
        ' 
        'TextBox100
        ' 
        Me.TextBox100.Location = New System.Drawing.Point(6, 97)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(100, 20)
        Me.TextBox100.TabIndex = 2
        ' 
        'GroupBox27
        ' 
        Me.GroupBox27.BackColor = System.Drawing.Color.Black
        Me.GroupBox27.Controls.Add(Me.RadioButton25)
        Me.GroupBox27.Controls.Add(Me.RadioButton26)
        Me.GroupBox27.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox27.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox27.Location = New System.Drawing.Point(3, 282)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(241, 44)
        Me.GroupBox27.TabIndex = 99
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Can this group ever be taxed?"
        ' 
        'RadioButton25
        ' 
        Me.RadioButton25.AutoSize = True
        Me.RadioButton25.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton25.TabIndex = 1
        Me.RadioButton25.TabStop = True
        Me.RadioButton25.Text = "N"
        Me.RadioButton25.UseVisualStyleBackColor = True
        ' 
        'RadioButton26
        ' 
        Me.RadioButton26.AutoSize = True
        Me.RadioButton26.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton26.TabIndex = 0
        Me.RadioButton26.TabStop = True
        Me.RadioButton26.Text = "Y"
        Me.RadioButton26.UseVisualStyleBackColor = True
        ' 
        'Label106
        ' 
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(111, 181)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(47, 13)
        Me.Label106.TabIndex = 32
        Me.Label106.Text = "Love It"
        ' 
        'Label107
        ' 
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(112, 155)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(43, 13)
        Me.Label107.TabIndex = 31
        Me.Label107.Text = "Like It"
        ' 
        'Label109
        ' 
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.Yellow
        Me.Label109.Location = New System.Drawing.Point(6, 29)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(44, 13)
        Me.Label109.TabIndex = 30
        Me.Label109.Text = "Coffee"
        ' 
        'TextBox101
        ' 
        Me.TextBox101.Location = New System.Drawing.Point(6, 176)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(100, 20)
        Me.TextBox101.TabIndex = 4
        ' 
        'Label110
        ' 
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.Yellow
        Me.Label110.Location = New System.Drawing.Point(6, 134)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(88, 13)
        Me.Label110.TabIndex = 6
        Me.Label110.Text = "Hot Chocolate"
        ' 
        'TextBox102
        ' 
        Me.TextBox102.Location = New System.Drawing.Point(6, 150)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(100, 20)
        Me.TextBox102.TabIndex = 3
        ' 
        'Label111
        ' 
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(111, 74)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(47, 13)
        Me.Label111.TabIndex = 4
        Me.Label111.Text = "Love It"
        ' 
        'TextBox103
        ' 
        Me.TextBox103.Location = New System.Drawing.Point(6, 71)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(100, 20)
        Me.TextBox103.TabIndex = 1
        ' 
        'Label112
        ' 
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(112, 48)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(43, 13)
        Me.Label112.TabIndex = 1
        Me.Label112.Text = "Like It"
        ' 
        'TextBox104
        ' 
        Me.TextBox104.Location = New System.Drawing.Point(6, 45)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(100, 20)
        Me.TextBox104.TabIndex = 0
        ' 
        'GroupBox28
        ' 
        Me.GroupBox28.BackColor = System.Drawing.Color.Gray
        Me.GroupBox28.Controls.Add(Me.GroupBox29)
        Me.GroupBox28.Controls.Add(Me.GroupBox30)
        Me.GroupBox28.Controls.Add(Me.GroupBox31)
        Me.GroupBox28.Controls.Add(Me.GroupBox32)
        Me.GroupBox28.Controls.Add(Me.GroupBox33)
        Me.GroupBox28.Controls.Add(Me.GroupBox34)
        Me.GroupBox28.Controls.Add(Me.GroupBox35)
        Me.GroupBox28.Controls.Add(Me.GroupBox36)
        Me.GroupBox28.Controls.Add(Me.GroupBox37)
        Me.GroupBox28.Controls.Add(Me.GroupBox38)
        Me.GroupBox28.Controls.Add(Me.GroupBox39)
        Me.GroupBox28.Controls.Add(Me.GroupBox40)
        Me.GroupBox28.Controls.Add(Me.Label113)
        Me.GroupBox28.Controls.Add(Me.TextBox105)
        Me.GroupBox28.Controls.Add(Me.Label114)
        Me.GroupBox28.Controls.Add(Me.Label115)
        Me.GroupBox28.Controls.Add(Me.TextBox106)
        Me.GroupBox28.Controls.Add(Me.Label116)
        Me.GroupBox28.Controls.Add(Me.TextBox107)
        Me.GroupBox28.Controls.Add(Me.Label117)
        Me.GroupBox28.Controls.Add(Me.TextBox108)
        Me.GroupBox28.Controls.Add(Me.Label118)
        Me.GroupBox28.Controls.Add(Me.TextBox109)
        Me.GroupBox28.Controls.Add(Me.Label119)
        Me.GroupBox28.Controls.Add(Me.TextBox110)
        Me.GroupBox28.Controls.Add(Me.Label120)
        Me.GroupBox28.Controls.Add(Me.TextBox111)
        Me.GroupBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox28.ForeColor = System.Drawing.Color.White
        Me.GroupBox28.Location = New System.Drawing.Point(6, 107)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(509, 531)
        Me.GroupBox28.TabIndex = 0
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Cold Beverages"
        ' 
        'GroupBox29
        ' 
        Me.GroupBox29.BackColor = System.Drawing.Color.Black
        Me.GroupBox29.Controls.Add(Me.RadioButton27)
        Me.GroupBox29.Controls.Add(Me.RadioButton28)
        Me.GroupBox29.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox29.Location = New System.Drawing.Point(322, 249)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(106, 38)
        Me.GroupBox29.TabIndex = 18
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "Bottle Deposit"
        ' 
        'RadioButton27
        ' 
        Me.RadioButton27.AutoSize = True
        Me.RadioButton27.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton27.TabIndex = 1
        Me.RadioButton27.TabStop = True
        Me.RadioButton27.Text = "N"
        Me.RadioButton27.UseVisualStyleBackColor = True
        ' 
        'RadioButton28
        ' 
        Me.RadioButton28.AutoSize = True
        Me.RadioButton28.BackColor = System.Drawing.Color.Black
        Me.RadioButton28.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton28.TabIndex = 0
        Me.RadioButton28.TabStop = True
        Me.RadioButton28.Text = "Y"
        Me.RadioButton28.UseVisualStyleBackColor = False
        ' 
        'GroupBox30
        ' 
        Me.GroupBox30.BackColor = System.Drawing.Color.Black
        Me.GroupBox30.Controls.Add(Me.RadioButton29)
        Me.GroupBox30.Controls.Add(Me.RadioButton30)
        Me.GroupBox30.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox30.Location = New System.Drawing.Point(322, 161)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(106, 38)
        Me.GroupBox30.TabIndex = 14
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "Bottle Deposit"
        ' 
        'RadioButton29
        ' 
        Me.RadioButton29.AutoSize = True
        Me.RadioButton29.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton29.TabIndex = 1
        Me.RadioButton29.TabStop = True
        Me.RadioButton29.Text = "N"
        Me.RadioButton29.UseVisualStyleBackColor = True
        ' 
        'RadioButton30
        ' 
        Me.RadioButton30.AutoSize = True
        Me.RadioButton30.BackColor = System.Drawing.Color.Black
        Me.RadioButton30.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton30.TabIndex = 0
        Me.RadioButton30.TabStop = True
        Me.RadioButton30.Text = "Y"
        Me.RadioButton30.UseVisualStyleBackColor = False
        ' 
        'GroupBox31
        ' 
        Me.GroupBox31.BackColor = System.Drawing.Color.Black
        Me.GroupBox31.Controls.Add(Me.RadioButton31)
        Me.GroupBox31.Controls.Add(Me.RadioButton32)
        Me.GroupBox31.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox31.Location = New System.Drawing.Point(322, 205)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(106, 38)
        Me.GroupBox31.TabIndex = 16
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "Bottle Deposit"
        ' 
        'RadioButton31
        ' 
        Me.RadioButton31.AutoSize = True
        Me.RadioButton31.BackColor = System.Drawing.Color.Black
        Me.RadioButton31.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton31.Name = "RadioButton31"
        Me.RadioButton31.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton31.TabIndex = 1
        Me.RadioButton31.TabStop = True
        Me.RadioButton31.Text = "N"
        Me.RadioButton31.UseVisualStyleBackColor = False
        ' 
        'RadioButton32
        ' 
        Me.RadioButton32.AutoSize = True
        Me.RadioButton32.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton32.Name = "RadioButton32"
        Me.RadioButton32.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton32.TabIndex = 0
        Me.RadioButton32.TabStop = True
        Me.RadioButton32.Text = "Y"
        Me.RadioButton32.UseVisualStyleBackColor = True
        ' 
        'GroupBox32
        ' 
        Me.GroupBox32.BackColor = System.Drawing.Color.Black
        Me.GroupBox32.Controls.Add(Me.RadioButton33)
        Me.GroupBox32.Controls.Add(Me.RadioButton34)
        Me.GroupBox32.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox32.Location = New System.Drawing.Point(322, 73)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(106, 38)
        Me.GroupBox32.TabIndex = 10
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "Bottle Deposit"
        ' 
        'RadioButton33
        ' 
        Me.RadioButton33.AutoSize = True
        Me.RadioButton33.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton33.Name = "RadioButton33"
        Me.RadioButton33.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton33.TabIndex = 1
        Me.RadioButton33.TabStop = True
        Me.RadioButton33.Text = "N"
        Me.RadioButton33.UseVisualStyleBackColor = True
        ' 
        'RadioButton34
        ' 
        Me.RadioButton34.AutoSize = True
        Me.RadioButton34.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton34.Name = "RadioButton34"
        Me.RadioButton34.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton34.TabIndex = 0
        Me.RadioButton34.TabStop = True
        Me.RadioButton34.Text = "Y"
        Me.RadioButton34.UseVisualStyleBackColor = True
        ' 
        'GroupBox33
        ' 
        Me.GroupBox33.BackColor = System.Drawing.Color.Black
        Me.GroupBox33.Controls.Add(Me.RadioButton35)
        Me.GroupBox33.Controls.Add(Me.RadioButton36)
        Me.GroupBox33.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox33.Location = New System.Drawing.Point(322, 117)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(106, 38)
        Me.GroupBox33.TabIndex = 12
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "Bottle Deposit"
        ' 
        'RadioButton35
        ' 
        Me.RadioButton35.AutoSize = True
        Me.RadioButton35.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton35.Name = "RadioButton35"
        Me.RadioButton35.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton35.TabIndex = 1
        Me.RadioButton35.TabStop = True
        Me.RadioButton35.Text = "N"
        Me.RadioButton35.UseVisualStyleBackColor = True
        ' 
        'RadioButton36
        ' 
        Me.RadioButton36.AutoSize = True
        Me.RadioButton36.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton36.Name = "RadioButton36"
        Me.RadioButton36.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton36.TabIndex = 0
        Me.RadioButton36.TabStop = True
        Me.RadioButton36.Text = "Y"
        Me.RadioButton36.UseVisualStyleBackColor = True
        ' 
        'GroupBox34
        ' 
        Me.GroupBox34.BackColor = System.Drawing.Color.Black
        Me.GroupBox34.Controls.Add(Me.RadioButton37)
        Me.GroupBox34.Controls.Add(Me.RadioButton38)
        Me.GroupBox34.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox34.Location = New System.Drawing.Point(232, 249)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(84, 38)
        Me.GroupBox34.TabIndex = 17
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "Taxed?"
        ' 
        'RadioButton37
        ' 
        Me.RadioButton37.AutoSize = True
        Me.RadioButton37.BackColor = System.Drawing.Color.Black
        Me.RadioButton37.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton37.Name = "RadioButton37"
        Me.RadioButton37.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton37.TabIndex = 1
        Me.RadioButton37.TabStop = True
        Me.RadioButton37.Text = "N"
        Me.RadioButton37.UseVisualStyleBackColor = False
        ' 
        'RadioButton38
        ' 
        Me.RadioButton38.AutoSize = True
        Me.RadioButton38.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton38.Name = "RadioButton38"
        Me.RadioButton38.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton38.TabIndex = 0
        Me.RadioButton38.TabStop = True
        Me.RadioButton38.Text = "Y"
        Me.RadioButton38.UseVisualStyleBackColor = True
        ' 
        'GroupBox35
        ' 
        Me.GroupBox35.BackColor = System.Drawing.Color.Black
        Me.GroupBox35.Controls.Add(Me.RadioButton39)
        Me.GroupBox35.Controls.Add(Me.RadioButton40)
        Me.GroupBox35.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox35.Location = New System.Drawing.Point(232, 117)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(84, 38)
        Me.GroupBox35.TabIndex = 11
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "Taxed?"
        ' 
        'RadioButton39
        ' 
        Me.RadioButton39.AutoSize = True
        Me.RadioButton39.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton39.Name = "RadioButton39"
        Me.RadioButton39.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton39.TabIndex = 1
        Me.RadioButton39.TabStop = True
        Me.RadioButton39.Text = "N"
        Me.RadioButton39.UseVisualStyleBackColor = True
        ' 
        'RadioButton40
        ' 
        Me.RadioButton40.AutoSize = True
        Me.RadioButton40.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton40.Name = "RadioButton40"
        Me.RadioButton40.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton40.TabIndex = 0
        Me.RadioButton40.TabStop = True
        Me.RadioButton40.Text = "Y"
        Me.RadioButton40.UseVisualStyleBackColor = True
        ' 
        'GroupBox36
        ' 
        Me.GroupBox36.BackColor = System.Drawing.Color.Black
        Me.GroupBox36.Controls.Add(Me.RadioButton41)
        Me.GroupBox36.Controls.Add(Me.RadioButton42)
        Me.GroupBox36.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox36.Location = New System.Drawing.Point(232, 205)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(84, 38)
        Me.GroupBox36.TabIndex = 15
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "Taxed?"
        ' 
        'RadioButton41
        ' 
        Me.RadioButton41.AutoSize = True
        Me.RadioButton41.BackColor = System.Drawing.Color.Black
        Me.RadioButton41.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton41.Name = "RadioButton41"
        Me.RadioButton41.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton41.TabIndex = 1
        Me.RadioButton41.TabStop = True
        Me.RadioButton41.Text = "N"
        Me.RadioButton41.UseVisualStyleBackColor = False
        ' 
        'RadioButton42
        ' 
        Me.RadioButton42.AutoSize = True
        Me.RadioButton42.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton42.Name = "RadioButton42"
        Me.RadioButton42.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton42.TabIndex = 0
        Me.RadioButton42.TabStop = True
        Me.RadioButton42.Text = "Y"
        Me.RadioButton42.UseVisualStyleBackColor = True
        ' 
        'GroupBox37
        ' 
        Me.GroupBox37.BackColor = System.Drawing.Color.Black
        Me.GroupBox37.Controls.Add(Me.RadioButton43)
        Me.GroupBox37.Controls.Add(Me.RadioButton44)
        Me.GroupBox37.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox37.Location = New System.Drawing.Point(232, 73)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(84, 38)
        Me.GroupBox37.TabIndex = 9
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "Taxed?"
        ' 
        'RadioButton43
        ' 
        Me.RadioButton43.AutoSize = True
        Me.RadioButton43.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton43.Name = "RadioButton43"
        Me.RadioButton43.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton43.TabIndex = 1
        Me.RadioButton43.TabStop = True
        Me.RadioButton43.Text = "N"
        Me.RadioButton43.UseVisualStyleBackColor = True
        ' 
        'RadioButton44
        ' 
        Me.RadioButton44.AutoSize = True
        Me.RadioButton44.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton44.Name = "RadioButton44"
        Me.RadioButton44.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton44.TabIndex = 0
        Me.RadioButton44.TabStop = True
        Me.RadioButton44.Text = "Y"
        Me.RadioButton44.UseVisualStyleBackColor = True
        ' 
        'GroupBox38
        ' 
        Me.GroupBox38.BackColor = System.Drawing.Color.Black
        Me.GroupBox38.Controls.Add(Me.RadioButton45)
        Me.GroupBox38.Controls.Add(Me.RadioButton46)
        Me.GroupBox38.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox38.Location = New System.Drawing.Point(232, 161)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(84, 38)
        Me.GroupBox38.TabIndex = 13
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "Taxed?"
        ' 
        'RadioButton45
        ' 
        Me.RadioButton45.AutoSize = True
        Me.RadioButton45.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton45.Name = "RadioButton45"
        Me.RadioButton45.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton45.TabIndex = 1
        Me.RadioButton45.TabStop = True
        Me.RadioButton45.Text = "N"
        Me.RadioButton45.UseVisualStyleBackColor = True
        ' 
        'RadioButton46
        ' 
        Me.RadioButton46.AutoSize = True
        Me.RadioButton46.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton46.Name = "RadioButton46"
        Me.RadioButton46.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton46.TabIndex = 0
        Me.RadioButton46.TabStop = True
        Me.RadioButton46.Text = "Y"
        Me.RadioButton46.UseVisualStyleBackColor = True
        ' 
        'GroupBox39
        ' 
        Me.GroupBox39.BackColor = System.Drawing.Color.Black
        Me.GroupBox39.Controls.Add(Me.RadioButton47)
        Me.GroupBox39.Controls.Add(Me.RadioButton48)
        Me.GroupBox39.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox39.Location = New System.Drawing.Point(322, 29)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(106, 38)
        Me.GroupBox39.TabIndex = 8
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "Bottle Deposit"
        ' 
        'RadioButton47
        ' 
        Me.RadioButton47.AutoSize = True
        Me.RadioButton47.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton47.Name = "RadioButton47"
        Me.RadioButton47.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton47.TabIndex = 1
        Me.RadioButton47.TabStop = True
        Me.RadioButton47.Text = "N"
        Me.RadioButton47.UseVisualStyleBackColor = True
        ' 
        'RadioButton48
        ' 
        Me.RadioButton48.AutoSize = True
        Me.RadioButton48.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton48.Name = "RadioButton48"
        Me.RadioButton48.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton48.TabIndex = 0
        Me.RadioButton48.TabStop = True
        Me.RadioButton48.Text = "Y"
        Me.RadioButton48.UseVisualStyleBackColor = True
        ' 
        'GroupBox40
        ' 
        Me.GroupBox40.BackColor = System.Drawing.Color.Black
        Me.GroupBox40.Controls.Add(Me.RadioButton49)
        Me.GroupBox40.Controls.Add(Me.RadioButton50)
        Me.GroupBox40.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox40.Location = New System.Drawing.Point(232, 29)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(84, 38)
        Me.GroupBox40.TabIndex = 7
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "Taxed?"
        ' 
        'RadioButton49
        ' 
        Me.RadioButton49.AutoSize = True
        Me.RadioButton49.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton49.Name = "RadioButton49"
        Me.RadioButton49.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton49.TabIndex = 1
        Me.RadioButton49.TabStop = True
        Me.RadioButton49.Text = "N"
        Me.RadioButton49.UseVisualStyleBackColor = True
        ' 
        'RadioButton50
        ' 
        Me.RadioButton50.AutoSize = True
        Me.RadioButton50.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton50.Name = "RadioButton50"
        Me.RadioButton50.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton50.TabIndex = 0
        Me.RadioButton50.TabStop = True
        Me.RadioButton50.Text = "Y"
        Me.RadioButton50.UseVisualStyleBackColor = True
        ' 
        'Label113
        ' 
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.Yellow
        Me.Label113.Location = New System.Drawing.Point(33, 316)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(87, 13)
        Me.Label113.TabIndex = 31
        Me.Label113.Text = "Bottle Deposit"
        ' 
        'TextBox105
        ' 
        Me.TextBox105.Location = New System.Drawing.Point(126, 309)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(100, 20)
        Me.TextBox105.TabIndex = 6
        ' 
        'Label114
        ' 
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(153, 29)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(36, 13)
        Me.Label114.TabIndex = 25
        Me.Label114.Text = "Price"
        ' 
        'Label115
        ' 
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.Yellow
        Me.Label115.Location = New System.Drawing.Point(66, 270)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(54, 13)
        Me.Label115.TabIndex = 12
        Me.Label115.Text = "Optional"
        ' 
        'TextBox106
        ' 
        Me.TextBox106.Location = New System.Drawing.Point(126, 263)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(100, 20)
        Me.TextBox106.TabIndex = 5
        ' 
        'Label116
        ' 
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.Yellow
        Me.Label116.Location = New System.Drawing.Point(48, 221)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(72, 13)
        Me.Label116.TabIndex = 10
        Me.Label116.Text = "Carbonated"
        ' 
        'TextBox107
        ' 
        Me.TextBox107.Location = New System.Drawing.Point(126, 215)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(100, 20)
        Me.TextBox107.TabIndex = 4
        ' 
        'Label117
        ' 
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.Yellow
        Me.Label117.Location = New System.Drawing.Point(21, 175)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(99, 13)
        Me.Label117.TabIndex = 8
        Me.Label117.Text = "Non-Carbonated"
        ' 
        'TextBox108
        ' 
        Me.TextBox108.Location = New System.Drawing.Point(126, 170)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(100, 20)
        Me.TextBox108.TabIndex = 3
        ' 
        'Label118
        ' 
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.Yellow
        Me.Label118.Location = New System.Drawing.Point(27, 129)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(93, 13)
        Me.Label118.TabIndex = 6
        Me.Label118.Text = "Tea/Lemonade"
        ' 
        'TextBox109
        ' 
        Me.TextBox109.Location = New System.Drawing.Point(126, 125)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(100, 20)
        Me.TextBox109.TabIndex = 2
        ' 
        'Label119
        ' 
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.Yellow
        Me.Label119.Location = New System.Drawing.Point(84, 88)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(36, 13)
        Me.Label119.TabIndex = 4
        Me.Label119.Text = "Soda"
        ' 
        'TextBox110
        ' 
        Me.TextBox110.Location = New System.Drawing.Point(126, 85)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(100, 20)
        Me.TextBox110.TabIndex = 1
        ' 
        'Label120
        ' 
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.Yellow
        Me.Label120.Location = New System.Drawing.Point(79, 48)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(41, 13)
        Me.Label120.TabIndex = 1
        Me.Label120.Text = "Water"
        ' 
        'TextBox111
        ' 
        Me.TextBox111.Location = New System.Drawing.Point(126, 46)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(100, 20)
        Me.TextBox111.TabIndex = 0
        ' 
        'TabPage4
        ' 
        Me.TabPage4.Controls.Add(Me.GroupBox41)
        Me.TabPage4.Controls.Add(Me.GroupBox43)
        Me.TabPage4.Controls.Add(Me.PictureBox6)
        Me.TabPage4.Controls.Add(Me.GroupBox45)
        Me.TabPage4.Controls.Add(Me.GroupBox47)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
    End Sub
End Class
