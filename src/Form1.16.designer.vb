Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        '
        'TextBox151
        '
        Me.TextBox151.Location = New System.Drawing.Point(6, 45)
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New System.Drawing.Size(100, 20)
        Me.TextBox151.TabIndex = 4
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.ForeColor = System.Drawing.Color.Gray
        Me.Label176.Location = New System.Drawing.Point(112, 309)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(39, 13)
        Me.Label176.TabIndex = 223
        Me.Label176.Text = "Sours"
        '
        'TextBox152
        '
        Me.TextBox152.BackColor = System.Drawing.Color.Gray
        Me.TextBox152.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox152.ForeColor = System.Drawing.Color.Gray
        Me.TextBox152.Location = New System.Drawing.Point(6, 306)
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New System.Drawing.Size(100, 13)
        Me.TextBox152.TabIndex = 3
        Me.TextBox152.TabStop = False
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.ForeColor = System.Drawing.Color.Gray
        Me.Label177.Location = New System.Drawing.Point(112, 283)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(63, 13)
        Me.Label177.TabIndex = 221
        Me.Label177.Text = "Fruit Bowl"
        '
        'TextBox153
        '
        Me.TextBox153.BackColor = System.Drawing.Color.Gray
        Me.TextBox153.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox153.ForeColor = System.Drawing.Color.Gray
        Me.TextBox153.Location = New System.Drawing.Point(6, 280)
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New System.Drawing.Size(100, 13)
        Me.TextBox153.TabIndex = 2
        Me.TextBox153.TabStop = False
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.ForeColor = System.Drawing.Color.Gray
        Me.Label178.Location = New System.Drawing.Point(112, 257)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(66, 13)
        Me.Label178.TabIndex = 219
        Me.Label178.Text = "20 Flavors"
        '
        'TextBox154
        '
        Me.TextBox154.BackColor = System.Drawing.Color.Gray
        Me.TextBox154.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox154.ForeColor = System.Drawing.Color.Gray
        Me.TextBox154.Location = New System.Drawing.Point(6, 254)
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New System.Drawing.Size(100, 13)
        Me.TextBox154.TabIndex = 1
        Me.TextBox154.TabStop = False
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.Location = New System.Drawing.Point(112, 22)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(70, 13)
        Me.Label179.TabIndex = 217
        Me.Label179.Text = "3.5oz Bags"
        '
        'TextBox155
        '
        Me.TextBox155.Location = New System.Drawing.Point(6, 19)
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New System.Drawing.Size(100, 20)
        Me.TextBox155.TabIndex = 0
        '
        'GroupBox50
        '
        Me.GroupBox50.BackColor = System.Drawing.Color.Black
        Me.GroupBox50.Controls.Add(Me.RadioButton59)
        Me.GroupBox50.Controls.Add(Me.RadioButton60)
        Me.GroupBox50.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox50.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox50.Location = New System.Drawing.Point(3, 410)
        Me.GroupBox50.Name = "GroupBox50"
        Me.GroupBox50.Size = New System.Drawing.Size(241, 44)
        Me.GroupBox50.TabIndex = 99
        Me.GroupBox50.TabStop = False
        Me.GroupBox50.Text = "Can this group ever be taxed?"
        '
        'RadioButton59
        '
        Me.RadioButton59.AutoSize = True
        Me.RadioButton59.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton59.Name = "RadioButton59"
        Me.RadioButton59.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton59.TabIndex = 1
        Me.RadioButton59.TabStop = True
        Me.RadioButton59.Text = "N"
        Me.RadioButton59.UseVisualStyleBackColor = True
        '
        'RadioButton60
        '
        Me.RadioButton60.AutoSize = True
        Me.RadioButton60.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton60.Name = "RadioButton60"
        Me.RadioButton60.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton60.TabIndex = 0
        Me.RadioButton60.TabStop = True
        Me.RadioButton60.Text = "Y"
        Me.RadioButton60.UseVisualStyleBackColor = True
        '
        'GroupBox51
        '
        Me.GroupBox51.BackColor = System.Drawing.Color.Gray
        Me.GroupBox51.Controls.Add(Me.Label180)
        Me.GroupBox51.Controls.Add(Me.Label181)
        Me.GroupBox51.Controls.Add(Me.Label183)
        Me.GroupBox51.Controls.Add(Me.TextBox156)
        Me.GroupBox51.Controls.Add(Me.Label184)
        Me.GroupBox51.Controls.Add(Me.TextBox157)
        Me.GroupBox51.Controls.Add(Me.GroupBox52)
        Me.GroupBox51.Controls.Add(Me.Label185)
        Me.GroupBox51.Controls.Add(Me.TextBox158)
        Me.GroupBox51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox51.ForeColor = System.Drawing.Color.White
        Me.GroupBox51.Location = New System.Drawing.Point(6, 339)
        Me.GroupBox51.Name = "GroupBox51"
        Me.GroupBox51.Size = New System.Drawing.Size(247, 226)
        Me.GroupBox51.TabIndex = 1
        Me.GroupBox51.TabStop = False
        Me.GroupBox51.Text = "Other"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.ForeColor = System.Drawing.Color.Yellow
        Me.Label180.Location = New System.Drawing.Point(144, 89)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(101, 13)
        Me.Label180.TabIndex = 223
        Me.Label180.Text = "price at this time"
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label181.ForeColor = System.Drawing.Color.Yellow
        Me.Label181.Location = New System.Drawing.Point(164, 74)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(58, 13)
        Me.Label181.TabIndex = 222
        Me.Label181.Text = "*Do NOT"
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.Location = New System.Drawing.Point(112, 48)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(63, 13)
        Me.Label183.TabIndex = 221
        Me.Label183.Text = "Cupcakes"
        '
        'TextBox156
        '
        Me.TextBox156.Location = New System.Drawing.Point(6, 44)
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New System.Drawing.Size(100, 20)
        Me.TextBox156.TabIndex = 1
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.Location = New System.Drawing.Point(112, 74)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(46, 13)
        Me.Label184.TabIndex = 219
        Me.Label184.Text = "Cookie"
        '
        'TextBox157
        '
        Me.TextBox157.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox157.Location = New System.Drawing.Point(6, 71)
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Size = New System.Drawing.Size(100, 20)
        Me.TextBox157.TabIndex = 2
        '
        'GroupBox52
        '
        Me.GroupBox52.BackColor = System.Drawing.Color.Black
        Me.GroupBox52.Controls.Add(Me.RadioButton61)
        Me.GroupBox52.Controls.Add(Me.RadioButton62)
        Me.GroupBox52.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox52.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox52.Location = New System.Drawing.Point(3, 179)
        Me.GroupBox52.Name = "GroupBox52"
        Me.GroupBox52.Size = New System.Drawing.Size(241, 44)
        Me.GroupBox52.TabIndex = 99
        Me.GroupBox52.TabStop = False
        Me.GroupBox52.Text = "Can this group ever be taxed?"
        '
        'RadioButton61
        '
        Me.RadioButton61.AutoSize = True
        Me.RadioButton61.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton61.Name = "RadioButton61"
        Me.RadioButton61.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton61.TabIndex = 1
        Me.RadioButton61.TabStop = True
        Me.RadioButton61.Text = "N"
        Me.RadioButton61.UseVisualStyleBackColor = True
        '
        'RadioButton62
        '
        Me.RadioButton62.AutoSize = True
        Me.RadioButton62.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton62.Name = "RadioButton62"
        Me.RadioButton62.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton62.TabIndex = 0
        Me.RadioButton62.TabStop = True
        Me.RadioButton62.Text = "Y"
        Me.RadioButton62.UseVisualStyleBackColor = True
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.Location = New System.Drawing.Point(112, 22)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(114, 13)
        Me.Label185.TabIndex = 1
        Me.Label185.Text = "Yogurt - Open Item"
        '
        'TextBox158
        '
        Me.TextBox158.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox158.Enabled = False
        Me.TextBox158.Location = New System.Drawing.Point(6, 19)
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New System.Drawing.Size(100, 20)
        Me.TextBox158.TabIndex = 0
        Me.TextBox158.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(798, 96)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 23
        Me.PictureBox7.TabStop = False
        '
        'GroupBox53
        '
        Me.GroupBox53.BackColor = System.Drawing.Color.Gray
        Me.GroupBox53.Controls.Add(Me.GroupBox54)
        Me.GroupBox53.Controls.Add(Me.Label186)
        Me.GroupBox53.Controls.Add(Me.TextBox159)
        Me.GroupBox53.Controls.Add(Me.Label187)
        Me.GroupBox53.Controls.Add(Me.TextBox160)
        Me.GroupBox53.Controls.Add(Me.Label188)
        Me.GroupBox53.Controls.Add(Me.TextBox161)
        Me.GroupBox53.Controls.Add(Me.Label189)
        Me.GroupBox53.Controls.Add(Me.TextBox162)
        Me.GroupBox53.Controls.Add(Me.Label190)
        Me.GroupBox53.Controls.Add(Me.TextBox163)
        Me.GroupBox53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox53.ForeColor = System.Drawing.Color.White
        Me.GroupBox53.Location = New System.Drawing.Point(281, 107)
        Me.GroupBox53.Name = "GroupBox53"
        Me.GroupBox53.Size = New System.Drawing.Size(247, 458)
        Me.GroupBox53.TabIndex = 2
        Me.GroupBox53.TabStop = False
        Me.GroupBox53.Text = "Soup"
        '
        'GroupBox54
        '
        Me.GroupBox54.BackColor = System.Drawing.Color.Black
        Me.GroupBox54.Controls.Add(Me.RadioButton63)
        Me.GroupBox54.Controls.Add(Me.RadioButton64)
        Me.GroupBox54.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox54.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox54.Location = New System.Drawing.Point(3, 411)
        Me.GroupBox54.Name = "GroupBox54"
        Me.GroupBox54.Size = New System.Drawing.Size(241, 44)
        Me.GroupBox54.TabIndex = 99
        Me.GroupBox54.TabStop = False
        Me.GroupBox54.Text = "Can this group ever be taxed?"
        '
        'RadioButton63
        '
        Me.RadioButton63.AutoSize = True
        Me.RadioButton63.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton63.Name = "RadioButton63"
        Me.RadioButton63.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton63.TabIndex = 1
        Me.RadioButton63.TabStop = True
        Me.RadioButton63.Text = "N"
        Me.RadioButton63.UseVisualStyleBackColor = True
        '
        'RadioButton64
        '
        Me.RadioButton64.AutoSize = True
        Me.RadioButton64.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton64.Name = "RadioButton64"
        Me.RadioButton64.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton64.TabIndex = 0
        Me.RadioButton64.TabStop = True
        Me.RadioButton64.Text = "Y"
        Me.RadioButton64.UseVisualStyleBackColor = True
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.Location = New System.Drawing.Point(112, 126)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(59, 13)
        Me.Label186.TabIndex = 10
        Me.Label186.Text = "Toppings"
        '
        'TextBox159
        '
        Me.TextBox159.Location = New System.Drawing.Point(6, 123)
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New System.Drawing.Size(100, 20)
        Me.TextBox159.TabIndex = 4
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.Location = New System.Drawing.Point(111, 100)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(43, 13)
        Me.Label187.TabIndex = 8
        Me.Label187.Text = "Gallon"
        '
        'TextBox160
        '
        Me.TextBox160.Location = New System.Drawing.Point(6, 97)
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New System.Drawing.Size(100, 20)
        Me.TextBox160.TabIndex = 3
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.Location = New System.Drawing.Point(112, 74)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(38, 13)
        Me.Label188.TabIndex = 6
        Me.Label188.Text = "Quart"
        '
        'TextBox161
        '
        Me.TextBox161.Location = New System.Drawing.Point(6, 71)
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New System.Drawing.Size(100, 20)
        Me.TextBox161.TabIndex = 2
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.Location = New System.Drawing.Point(111, 48)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(34, 13)
        Me.Label189.TabIndex = 4
        Me.Label189.Text = "Bowl"
        '
        'TextBox162
        '
        Me.TextBox162.Location = New System.Drawing.Point(6, 45)
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New System.Drawing.Size(100, 20)
        Me.TextBox162.TabIndex = 1
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.Location = New System.Drawing.Point(112, 22)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(29, 13)
        Me.Label190.TabIndex = 1
        Me.Label190.Text = "Cup"
        '
        'TextBox163
        '
        Me.TextBox163.Location = New System.Drawing.Point(6, 19)
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New System.Drawing.Size(100, 20)
        Me.TextBox163.TabIndex = 0
        '
        'GroupBox55
        '
        Me.GroupBox55.BackColor = System.Drawing.Color.Gray
        Me.GroupBox55.Controls.Add(Me.GroupBox56)
        Me.GroupBox55.Controls.Add(Me.Label191)
        Me.GroupBox55.Controls.Add(Me.TextBox164)
        Me.GroupBox55.Controls.Add(Me.Label192)
        Me.GroupBox55.Controls.Add(Me.TextBox165)
        Me.GroupBox55.Controls.Add(Me.Label193)
        Me.GroupBox55.Controls.Add(Me.TextBox166)
        Me.GroupBox55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox55.ForeColor = System.Drawing.Color.White
        Me.GroupBox55.Location = New System.Drawing.Point(6, 107)
        Me.GroupBox55.Name = "GroupBox55"
        Me.GroupBox55.Size = New System.Drawing.Size(247, 226)
        Me.GroupBox55.TabIndex = 0
        Me.GroupBox55.TabStop = False
        Me.GroupBox55.Text = "Waffles"
        '
        'GroupBox56
        '
        Me.GroupBox56.BackColor = System.Drawing.Color.Black
        Me.GroupBox56.Controls.Add(Me.RadioButton65)
        Me.GroupBox56.Controls.Add(Me.RadioButton66)
        Me.GroupBox56.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox56.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox56.Location = New System.Drawing.Point(3, 179)
        Me.GroupBox56.Name = "GroupBox56"
        Me.GroupBox56.Size = New System.Drawing.Size(241, 44)
        Me.GroupBox56.TabIndex = 99
        Me.GroupBox56.TabStop = False
        Me.GroupBox56.Text = "Can this group ever be taxed?"
        '
        'RadioButton65
        '
        Me.RadioButton65.AutoSize = True
        Me.RadioButton65.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton65.Name = "RadioButton65"
        Me.RadioButton65.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton65.TabIndex = 1
        Me.RadioButton65.TabStop = True
        Me.RadioButton65.Text = "N"
        Me.RadioButton65.UseVisualStyleBackColor = True
        '
        'RadioButton66
        '
        Me.RadioButton66.AutoSize = True
        Me.RadioButton66.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton66.Name = "RadioButton66"
        Me.RadioButton66.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton66.TabIndex = 0
        Me.RadioButton66.TabStop = True
        Me.RadioButton66.Text = "Y"
        Me.RadioButton66.UseVisualStyleBackColor = True
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.Location = New System.Drawing.Point(112, 74)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(25, 13)
        Me.Label191.TabIndex = 6
        Me.Label191.Text = "Kid"
        '
        'TextBox164
        '
        Me.TextBox164.Location = New System.Drawing.Point(6, 71)
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New System.Drawing.Size(100, 20)
        Me.TextBox164.TabIndex = 2
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.Location = New System.Drawing.Point(111, 48)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(47, 13)
        Me.Label192.TabIndex = 4
        Me.Label192.Text = "Dipped"
        '
        'TextBox165
        '
        Me.TextBox165.Location = New System.Drawing.Point(6, 45)
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.Size = New System.Drawing.Size(100, 20)
        Me.TextBox165.TabIndex = 1
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.Location = New System.Drawing.Point(112, 22)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(35, 13)
        Me.Label193.TabIndex = 1
        Me.Label193.Text = "Plain"
        '
        'TextBox166
        '
        Me.TextBox166.Location = New System.Drawing.Point(6, 19)
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.Size = New System.Drawing.Size(100, 20)
        Me.TextBox166.TabIndex = 0
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Label194)
        Me.TabPage6.Controls.Add(Me.GroupBox57)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(822, 643)
        Me.TabPage6.TabIndex = 6
        Me.TabPage6.Text = "Store Coupons"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.BackColor = System.Drawing.Color.Firebrick
        Me.Label194.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.ForeColor = System.Drawing.Color.White
        Me.Label194.Location = New System.Drawing.Point(6, 3)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(687, 55)
        Me.Label194.TabIndex = 22
        Me.Label194.Text = "Store Coupons - 1 through 99" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupBox57
        '
        Me.GroupBox57.BackColor = System.Drawing.Color.Gray
        Me.GroupBox57.Controls.Add(Me.GroupBox58)
        Me.GroupBox57.Controls.Add(Me.GroupBox59)
        Me.GroupBox57.Controls.Add(Me.Button2)
        Me.GroupBox57.Controls.Add(Me.TextBox167)
        Me.GroupBox57.Controls.Add(Me.Label195)
        Me.GroupBox57.Controls.Add(Me.Button3)
        Me.GroupBox57.Controls.Add(Me.Button4)
        Me.GroupBox57.Controls.Add(Me.TextBox168)
        Me.GroupBox57.Controls.Add(Me.TextBox169)
        Me.GroupBox57.Controls.Add(Me.Label196)
        Me.GroupBox57.Controls.Add(Me.Label197)
        Me.GroupBox57.Controls.Add(Me.TextBox170)
        Me.GroupBox57.Controls.Add(Me.Button5)
        Me.GroupBox57.Controls.Add(Me.Button6)
        Me.GroupBox57.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.GroupBox57.Location = New System.Drawing.Point(6, 61)
        Me.GroupBox57.Name = "GroupBox57"
        Me.GroupBox57.Size = New System.Drawing.Size(448, 576)
        Me.GroupBox57.TabIndex = 0
        Me.GroupBox57.TabStop = False
        Me.GroupBox57.Text = "Store Coupon Pricing"
        '
        'GroupBox58
        '
        Me.GroupBox58.BackColor = System.Drawing.Color.Black
        Me.GroupBox58.Controls.Add(Me.RadioButton67)
        Me.GroupBox58.Controls.Add(Me.RadioButton68)
        Me.GroupBox58.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox58.Location = New System.Drawing.Point(158, 125)
        Me.GroupBox58.Name = "GroupBox58"
        Me.GroupBox58.Size = New System.Drawing.Size(136, 38)
        Me.GroupBox58.TabIndex = 217
        Me.GroupBox58.TabStop = False
        Me.GroupBox58.Text = "Food Taxable?"
        '
        'RadioButton67
        '
        Me.RadioButton67.AutoSize = True
        Me.RadioButton67.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton67.Name = "RadioButton67"
        Me.RadioButton67.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton67.TabIndex = 1
        Me.RadioButton67.TabStop = True
        Me.RadioButton67.Text = "N"
        Me.RadioButton67.UseVisualStyleBackColor = True
        '
        'RadioButton68
        '
        Me.RadioButton68.AutoSize = True
        Me.RadioButton68.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton68.Name = "RadioButton68"
        Me.RadioButton68.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton68.TabIndex = 0
        Me.RadioButton68.TabStop = True
        Me.RadioButton68.Text = "Y"
        Me.RadioButton68.UseVisualStyleBackColor = True
        '
        'GroupBox59
        '
        Me.GroupBox59.BackColor = System.Drawing.Color.Black
        Me.GroupBox59.Controls.Add(Me.RadioButton69)
        Me.GroupBox59.Controls.Add(Me.RadioButton70)
        Me.GroupBox59.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox59.Location = New System.Drawing.Point(158, 175)
        Me.GroupBox59.Name = "GroupBox59"
        Me.GroupBox59.Size = New System.Drawing.Size(136, 38)
        Me.GroupBox59.TabIndex = 218
        Me.GroupBox59.TabStop = False
        Me.GroupBox59.Text = "Beverage Taxable?"
        '
        'RadioButton69
        '
        Me.RadioButton69.AutoSize = True
        Me.RadioButton69.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton69.Name = "RadioButton69"
        Me.RadioButton69.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton69.TabIndex = 1
        Me.RadioButton69.TabStop = True
        Me.RadioButton69.Text = "N"
        Me.RadioButton69.UseVisualStyleBackColor = True
        '
        'RadioButton70
        '
        Me.RadioButton70.AutoSize = True
        Me.RadioButton70.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton70.Name = "RadioButton70"
        Me.RadioButton70.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton70.TabIndex = 0
        Me.RadioButton70.TabStop = True
        Me.RadioButton70.Text = "Y"
        Me.RadioButton70.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button2.Location = New System.Drawing.Point(301, 125)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(128, 23)
        Me.Button2.TabIndex = 30
        Me.Button2.Text = "Clear"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TextBox167
        '
        Me.TextBox167.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TextBox167.Location = New System.Drawing.Point(158, 337)
        Me.TextBox167.MaxLength = 8
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.ReadOnly = True
        Me.TextBox167.Size = New System.Drawing.Size(269, 20)
        Me.TextBox167.TabIndex = 23
        Me.TextBox167.TabStop = False
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label195.Location = New System.Drawing.Point(56, 53)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(67, 26)
        Me.Label195.TabIndex = 13
        Me.Label195.Text = "Description" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(8 Char Max)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Button3
        '
        Me.Button3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button3.Location = New System.Drawing.Point(300, 23)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(128, 23)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "Look Up"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button4.Location = New System.Drawing.Point(158, 288)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(270, 35)
        Me.Button4.TabIndex = 8
        Me.Button4.Text = "Update"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TextBox168
        '
        Me.TextBox168.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox168.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox168.Location = New System.Drawing.Point(158, 59)
        Me.TextBox168.MaxLength = 8
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.Size = New System.Drawing.Size(136, 20)
        Me.TextBox168.TabIndex = 1
        '
        'TextBox169
        '
        Me.TextBox169.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox169.Location = New System.Drawing.Point(158, 25)
        Me.TextBox169.MaxLength = 8
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New System.Drawing.Size(136, 20)
        Me.TextBox169.TabIndex = 0
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label196.Location = New System.Drawing.Point(99, 97)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(31, 13)
        Me.Label196.TabIndex = 16
        Me.Label196.Text = "Price"
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label197.Location = New System.Drawing.Point(38, 28)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(84, 13)
        Me.Label197.TabIndex = 21
        Me.Label197.Text = "Coupon Number"
        '
        'TextBox170
        '
        Me.TextBox170.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox170.Location = New System.Drawing.Point(158, 94)
        Me.TextBox170.MaxLength = 8
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.Size = New System.Drawing.Size(136, 20)
        Me.TextBox170.TabIndex = 2
        '
        'Button5
        '
        Me.Button5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button5.Location = New System.Drawing.Point(300, 57)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(128, 23)
        Me.Button5.TabIndex = 6
        Me.Button5.Text = "Previous"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button6.Location = New System.Drawing.Point(301, 92)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(128, 23)
        Me.Button6.TabIndex = 7
        Me.Button6.Text = "Next"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.GroupBox60)
        Me.TabPage7.Controls.Add(Me.GroupBox61)
        Me.TabPage7.Controls.Add(Me.GroupBox63)
        Me.TabPage7.Controls.Add(Me.GroupBox65)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(822, 643)
        Me.TabPage7.TabIndex = 7
        Me.TabPage7.Text = "Norlatec"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'GroupBox60
        '
        Me.GroupBox60.BackColor = System.Drawing.Color.White
        Me.GroupBox60.Controls.Add(Me.PictureBox8)
        Me.GroupBox60.Enabled = False
        Me.GroupBox60.Location = New System.Drawing.Point(6, 5)
        Me.GroupBox60.Name = "GroupBox60"
        Me.GroupBox60.Size = New System.Drawing.Size(801, 86)
        Me.GroupBox60.TabIndex = 57
        Me.GroupBox60.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Location = New System.Drawing.Point(304, 8)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(186, 76)
        Me.PictureBox8.TabIndex = 56
        Me.PictureBox8.TabStop = False
        '
        'GroupBox61
        '
        Me.GroupBox61.BackColor = System.Drawing.Color.Gray
        Me.GroupBox61.Controls.Add(Me.GroupBox62)
        Me.GroupBox61.Controls.Add(Me.Label198)
        Me.GroupBox61.Controls.Add(Me.Label199)
        Me.GroupBox61.Controls.Add(Me.TextBox171)
        Me.GroupBox61.Controls.Add(Me.Label200)
        Me.GroupBox61.Controls.Add(Me.TextBox172)
        Me.GroupBox61.Controls.Add(Me.Label201)
        Me.GroupBox61.Controls.Add(Me.TextBox173)
        Me.GroupBox61.Controls.Add(Me.Label202)
        Me.GroupBox61.Controls.Add(Me.TextBox174)
        Me.GroupBox61.Controls.Add(Me.Label203)
        Me.GroupBox61.Controls.Add(Me.TextBox175)
        Me.GroupBox61.Controls.Add(Me.Label204)
        Me.GroupBox61.Controls.Add(Me.TextBox176)
        Me.GroupBox61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox61.ForeColor = System.Drawing.Color.White
        Me.GroupBox61.Location = New System.Drawing.Point(280, 95)
        Me.GroupBox61.Name = "GroupBox61"
        Me.GroupBox61.Size = New System.Drawing.Size(255, 542)
        Me.GroupBox61.TabIndex = 1
        Me.GroupBox61.TabStop = False
        Me.GroupBox61.Text = "Drinks"
        '
        'GroupBox62
        '
        Me.GroupBox62.BackColor = System.Drawing.Color.Black
        Me.GroupBox62.Controls.Add(Me.RadioButton71)
        Me.GroupBox62.Controls.Add(Me.RadioButton72)
        Me.GroupBox62.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox62.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox62.Location = New System.Drawing.Point(3, 495)
        Me.GroupBox62.Name = "GroupBox62"
        Me.GroupBox62.Size = New System.Drawing.Size(249, 44)
        Me.GroupBox62.TabIndex = 99
        Me.GroupBox62.TabStop = False
        Me.GroupBox62.Text = "Can this group ever be taxed?"
        '
        'RadioButton71
        '
        Me.RadioButton71.AutoSize = True
        Me.RadioButton71.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton71.Name = "RadioButton71"
        Me.RadioButton71.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton71.TabIndex = 1
        Me.RadioButton71.TabStop = True
        Me.RadioButton71.Text = "N"
        Me.RadioButton71.UseVisualStyleBackColor = True
        '
        'RadioButton72
        '
        Me.RadioButton72.AutoSize = True
        Me.RadioButton72.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton72.Name = "RadioButton72"
        Me.RadioButton72.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton72.TabIndex = 0
        Me.RadioButton72.TabStop = True
        Me.RadioButton72.Text = "Y"
        Me.RadioButton72.UseVisualStyleBackColor = True
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.Location = New System.Drawing.Point(111, 152)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(37, 13)
        Me.Label198.TabIndex = 49
        Me.Label198.Text = "Juice"
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.Location = New System.Drawing.Point(112, 152)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(0, 13)
        Me.Label199.TabIndex = 48
        '
        'TextBox171
        '
        Me.TextBox171.Location = New System.Drawing.Point(7, 149)
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.Size = New System.Drawing.Size(100, 20)
        Me.TextBox171.TabIndex = 5
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.Location = New System.Drawing.Point(111, 126)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(55, 13)
        Me.Label200.TabIndex = 10
        Me.Label200.Text = "Soy Milk"
        '
        'TextBox172
        '
        Me.TextBox172.Location = New System.Drawing.Point(7, 123)
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.Size = New System.Drawing.Size(100, 20)
        Me.TextBox172.TabIndex = 4
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.Location = New System.Drawing.Point(111, 100)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(30, 13)
        Me.Label201.TabIndex = 8
        Me.Label201.Text = "Milk"
        '
        'TextBox173
        '
        Me.TextBox173.Location = New System.Drawing.Point(7, 97)
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.Size = New System.Drawing.Size(100, 20)
        Me.TextBox173.TabIndex = 3
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label202.Location = New System.Drawing.Point(111, 74)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(90, 13)
        Me.Label202.TabIndex = 6
        Me.Label202.Text = "Special Coffee"
        '
        'TextBox174
        '
        Me.TextBox174.Location = New System.Drawing.Point(7, 71)
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.Size = New System.Drawing.Size(100, 20)
        Me.TextBox174.TabIndex = 2
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.Location = New System.Drawing.Point(111, 48)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(102, 13)
        Me.Label203.TabIndex = 4
        Me.Label203.Text = "Double Espresso"
        '
        'TextBox175
        '
        Me.TextBox175.Location = New System.Drawing.Point(7, 45)
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.Size = New System.Drawing.Size(100, 20)
        Me.TextBox175.TabIndex = 1
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.Location = New System.Drawing.Point(111, 22)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(58, 13)
        Me.Label204.TabIndex = 1
        Me.Label204.Text = "Espresso"
        '
        'TextBox176
        '
        Me.TextBox176.Location = New System.Drawing.Point(7, 19)
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.Size = New System.Drawing.Size(100, 20)
        Me.TextBox176.TabIndex = 0
        '
        'GroupBox63
        '
        Me.GroupBox63.BackColor = System.Drawing.Color.Gray
        Me.GroupBox63.Controls.Add(Me.GroupBox64)
        Me.GroupBox63.Controls.Add(Me.Label205)
        Me.GroupBox63.Controls.Add(Me.Label206)
        Me.GroupBox63.Controls.Add(Me.TextBox177)
        Me.GroupBox63.Controls.Add(Me.Label207)
        Me.GroupBox63.Controls.Add(Me.Label208)
        Me.GroupBox63.Controls.Add(Me.TextBox178)
        Me.GroupBox63.Controls.Add(Me.Label209)
        Me.GroupBox63.Controls.Add(Me.Label210)
        Me.GroupBox63.Controls.Add(Me.TextBox179)
        Me.GroupBox63.Controls.Add(Me.Label211)
        Me.GroupBox63.Controls.Add(Me.TextBox180)
        Me.GroupBox63.Controls.Add(Me.Label212)
        Me.GroupBox63.Controls.Add(Me.TextBox181)
        Me.GroupBox63.Controls.Add(Me.Label213)
        Me.GroupBox63.Controls.Add(Me.TextBox182)
        Me.GroupBox63.Controls.Add(Me.Label214)
        Me.GroupBox63.Controls.Add(Me.TextBox183)
        Me.GroupBox63.Controls.Add(Me.Label215)
        Me.GroupBox63.Controls.Add(Me.TextBox184)
        Me.GroupBox63.Controls.Add(Me.Label216)
        Me.GroupBox63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox63.ForeColor = System.Drawing.Color.White
        Me.GroupBox63.Location = New System.Drawing.Point(553, 95)
        Me.GroupBox63.Name = "GroupBox63"
        Me.GroupBox63.Size = New System.Drawing.Size(255, 542)
        Me.GroupBox63.TabIndex = 2
        Me.GroupBox63.TabStop = False
        Me.GroupBox63.Text = "Retail"
        '
        'GroupBox64
        '
        Me.GroupBox64.BackColor = System.Drawing.Color.Black
        Me.GroupBox64.Controls.Add(Me.RadioButton73)
        Me.GroupBox64.Controls.Add(Me.RadioButton74)
        Me.GroupBox64.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox64.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox64.Location = New System.Drawing.Point(3, 495)
        Me.GroupBox64.Name = "GroupBox64"
        Me.GroupBox64.Size = New System.Drawing.Size(249, 44)
        Me.GroupBox64.TabIndex = 99
        Me.GroupBox64.TabStop = False
        Me.GroupBox64.Text = "Can this group ever be taxed?"
        '
        'RadioButton73
        '
        Me.RadioButton73.AutoSize = True
        Me.RadioButton73.Location = New System.Drawing.Point(45, 15)
        Me.RadioButton73.Name = "RadioButton73"
        Me.RadioButton73.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton73.TabIndex = 1
        Me.RadioButton73.TabStop = True
        Me.RadioButton73.Text = "N"
        Me.RadioButton73.UseVisualStyleBackColor = True
        '
        'RadioButton74
        '
        Me.RadioButton74.AutoSize = True
        Me.RadioButton74.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton74.Name = "RadioButton74"
        Me.RadioButton74.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton74.TabIndex = 0
        Me.RadioButton74.TabStop = True
        Me.RadioButton74.Text = "Y"
        Me.RadioButton74.UseVisualStyleBackColor = True
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.Location = New System.Drawing.Point(111, 204)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(77, 13)
        Me.Label205.TabIndex = 57
        Me.Label205.Text = "My Way Box"
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.Location = New System.Drawing.Point(111, 204)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(0, 13)
        Me.Label206.TabIndex = 56
        '
        'TextBox177
        '
        Me.TextBox177.Location = New System.Drawing.Point(7, 201)
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New System.Drawing.Size(100, 20)
        Me.TextBox177.TabIndex = 7
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.Location = New System.Drawing.Point(111, 22)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(81, 13)
        Me.Label207.TabIndex = 54
        Me.Label207.Text = "Sloop Straws"
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label208.Location = New System.Drawing.Point(113, 22)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(0, 13)
        Me.Label208.TabIndex = 53
        '
        'TextBox178
        '
        Me.TextBox178.Location = New System.Drawing.Point(7, 19)
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New System.Drawing.Size(100, 20)
        Me.TextBox178.TabIndex = 0
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label209.Location = New System.Drawing.Point(111, 178)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(99, 13)
        Me.Label209.TabIndex = 44
        Me.Label209.Text = "Specialty Goods"
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label210.Location = New System.Drawing.Point(111, 178)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(0, 13)
        Me.Label210.TabIndex = 43
        '
        'TextBox179
        '
        Me.TextBox179.Location = New System.Drawing.Point(7, 175)
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New System.Drawing.Size(100, 20)
        Me.TextBox179.TabIndex = 6
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label211.Location = New System.Drawing.Point(111, 152)
        Me.Label211.Name = "Label211"
    End Sub

End Class
