Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'gbCakes
        '
        Me.gbCakes.Name = "gbCakes"
        Me.gbCakes.Size = New System.Drawing.Size(545, 531)
        Me.gbCakes.TabIndex = 0
        Me.gbCakes.TabStop = False
        Me.gbCakes.Text = "Cakes"
        '
        'lblThemeIssue
        '
        Me.lblThemeIssue.AutoSize = True
        Me.lblThemeIssue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThemeIssue.ForeColor = System.Drawing.Color.Yellow
        Me.lblThemeIssue.Location = New System.Drawing.Point(291, 27)
        Me.lblThemeIssue.Name = "lblThemeIssue"
        Me.lblThemeIssue.Size = New System.Drawing.Size(221, 13)
        Me.lblThemeIssue.TabIndex = 100
        Me.lblThemeIssue.Text = "- Touch screens enter price of Theme"
        '
        'gbCakesTx
        '
        Me.gbCakesTx.BackColor = System.Drawing.Color.Black
        Me.gbCakesTx.Controls.Add(Me.rbCakeTxN)
        Me.gbCakesTx.Controls.Add(Me.rbCakeTxY)
        Me.gbCakesTx.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.gbCakesTx.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbCakesTx.Location = New System.Drawing.Point(3, 484)
        Me.gbCakesTx.Name = "gbCakesTx"
        Me.gbCakesTx.Size = New System.Drawing.Size(539, 44)
        Me.gbCakesTx.TabIndex = 99
        Me.gbCakesTx.TabStop = False
        Me.gbCakesTx.Text = "Can this group ever be taxed?"
        '
        'rbCakeTxN
        '
        Me.rbCakeTxN.AutoSize = True
        Me.rbCakeTxN.Location = New System.Drawing.Point(45, 15)
        Me.rbCakeTxN.Name = "rbCakeTxN"
        Me.rbCakeTxN.Size = New System.Drawing.Size(34, 17)
        Me.rbCakeTxN.TabIndex = 1
        Me.rbCakeTxN.TabStop = True
        Me.rbCakeTxN.Text = "N"
        Me.rbCakeTxN.UseVisualStyleBackColor = True
        '
        'rbCakeTxY
        '
        Me.rbCakeTxY.AutoSize = True
        Me.rbCakeTxY.Location = New System.Drawing.Point(6, 15)
        Me.rbCakeTxY.Name = "rbCakeTxY"
        Me.rbCakeTxY.Size = New System.Drawing.Size(33, 17)
        Me.rbCakeTxY.TabIndex = 0
        Me.rbCakeTxY.TabStop = True
        Me.rbCakeTxY.Text = "Y"
        Me.rbCakeTxY.UseVisualStyleBackColor = True
        '
        'lblThmPet
        '
        Me.lblThmPet.AutoSize = True
        Me.lblThmPet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThmPet.ForeColor = System.Drawing.Color.Gray
        Me.lblThmPet.Location = New System.Drawing.Point(393, 36)
        Me.lblThmPet.Name = "lblThmPet"
        Me.lblThmPet.Size = New System.Drawing.Size(40, 13)
        Me.lblThmPet.TabIndex = 53
        Me.lblThmPet.Text = "Petite"
        '
        'th_petite
        '
        Me.th_petite.BackColor = System.Drawing.Color.Gray
        Me.th_petite.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.th_petite.ForeColor = System.Drawing.Color.Gray
        Me.th_petite.Location = New System.Drawing.Point(287, 33)
        Me.th_petite.Name = "th_petite"
        Me.th_petite.ReadOnly = True
        Me.th_petite.Size = New System.Drawing.Size(100, 13)
        Me.th_petite.TabIndex = 10
        Me.th_petite.TabStop = False
        Me.th_petite.Text = "Not Available"
        '
        'lblBDayPet
        '
        Me.lblBDayPet.AutoSize = True
        Me.lblBDayPet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBDayPet.ForeColor = System.Drawing.Color.Gray
        Me.lblBDayPet.Location = New System.Drawing.Point(393, 222)
        Me.lblBDayPet.Name = "lblBDayPet"
        Me.lblBDayPet.Size = New System.Drawing.Size(40, 13)
        Me.lblBDayPet.TabIndex = 51
        Me.lblBDayPet.Text = "Petite"
        '
        'br_petite
        '
        Me.br_petite.BackColor = System.Drawing.Color.Gray
        Me.br_petite.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.br_petite.ForeColor = System.Drawing.Color.Gray
        Me.br_petite.Location = New System.Drawing.Point(287, 219)
        Me.br_petite.Name = "br_petite"
        Me.br_petite.ReadOnly = True
        Me.br_petite.Size = New System.Drawing.Size(100, 13)
        Me.br_petite.TabIndex = 15
        Me.br_petite.TabStop = False
        Me.br_petite.Text = "Not Available"
        '
        'lblBDayLgRc
        '
        Me.lblBDayLgRc.AutoSize = True
        Me.lblBDayLgRc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBDayLgRc.Location = New System.Drawing.Point(392, 326)
        Me.lblBDayLgRc.Name = "lblBDayLgRc"
        Me.lblBDayLgRc.Size = New System.Drawing.Size(101, 13)
        Me.lblBDayLgRc.TabIndex = 48
        Me.lblBDayLgRc.Text = "Large Rectangle"
        '
        'br_lrec
        '
        Me.br_lrec.Location = New System.Drawing.Point(287, 323)
        Me.br_lrec.Name = "br_lrec"
        Me.br_lrec.Size = New System.Drawing.Size(100, 20)
        Me.br_lrec.TabIndex = 19
        '
        'lblBDaySmRd
        '
        Me.lblBDaySmRd.AutoSize = True
        Me.lblBDaySmRd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBDaySmRd.Location = New System.Drawing.Point(393, 248)
        Me.lblBDaySmRd.Name = "lblBDaySmRd"
        Me.lblBDaySmRd.Size = New System.Drawing.Size(78, 13)
        Me.lblBDaySmRd.TabIndex = 46
        Me.lblBDaySmRd.Text = "Small Round"
        '
        'br_srnd
        '
        Me.br_srnd.Location = New System.Drawing.Point(287, 245)
        Me.br_srnd.Name = "br_srnd"
        Me.br_srnd.Size = New System.Drawing.Size(100, 20)
        Me.br_srnd.TabIndex = 16
        '
        'lblCakesBirthday
        '
        Me.lblCakesBirthday.AutoSize = True
        Me.lblCakesBirthday.ForeColor = System.Drawing.Color.Yellow
        Me.lblCakesBirthday.Location = New System.Drawing.Point(284, 200)
        Me.lblCakesBirthday.Name = "lblCakesBirthday"
        Me.lblCakesBirthday.Size = New System.Drawing.Size(53, 13)
        Me.lblCakesBirthday.TabIndex = 43
        Me.lblCakesBirthday.Text = "Birthday"
        '
        'lblCakesTheme
        '
        Me.lblCakesTheme.AutoSize = True
        Me.lblCakesTheme.ForeColor = System.Drawing.Color.Yellow
        Me.lblCakesTheme.Location = New System.Drawing.Point(284, 11)
        Me.lblCakesTheme.Name = "lblCakesTheme"
        Me.lblCakesTheme.Size = New System.Drawing.Size(45, 13)
        Me.lblCakesTheme.TabIndex = 42
        Me.lblCakesTheme.Text = "Theme"
        '
        'lblCakesCustom
        '
        Me.lblCakesCustom.AutoSize = True
        Me.lblCakesCustom.ForeColor = System.Drawing.Color.Yellow
        Me.lblCakesCustom.Location = New System.Drawing.Point(6, 200)
        Me.lblCakesCustom.Name = "lblCakesCustom"
        Me.lblCakesCustom.Size = New System.Drawing.Size(48, 13)
        Me.lblCakesCustom.TabIndex = 41
        Me.lblCakesCustom.Text = "Custom"
        '
        'lblCakesSign
        '
        Me.lblCakesSign.AutoSize = True
        Me.lblCakesSign.ForeColor = System.Drawing.Color.Yellow
        Me.lblCakesSign.Location = New System.Drawing.Point(6, 17)
        Me.lblCakesSign.Name = "lblCakesSign"
        Me.lblCakesSign.Size = New System.Drawing.Size(61, 13)
        Me.lblCakesSign.TabIndex = 40
        Me.lblCakesSign.Text = "Signature"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(6, 485)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(194, 13)
        Me.Label108.TabIndex = 39
        Me.Label108.Text = "Can this Group ever be Taxable?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Tax_Cakes
        '
        Me.Tax_Cakes.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Tax_Cakes.FormattingEnabled = True
        Me.Tax_Cakes.Items.AddRange(New Object() {"Yes", "No"})
        Me.Tax_Cakes.Location = New System.Drawing.Point(5, 504)
        Me.Tax_Cakes.Name = "Tax_Cakes"
        Me.Tax_Cakes.Size = New System.Drawing.Size(99, 21)
        Me.Tax_Cakes.TabIndex = 10
        '
        'lblBDaySmRc
        '
        Me.lblBDaySmRc.AutoSize = True
        Me.lblBDaySmRc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBDaySmRc.Location = New System.Drawing.Point(392, 300)
        Me.lblBDaySmRc.Name = "lblBDaySmRc"
        Me.lblBDaySmRc.Size = New System.Drawing.Size(99, 13)
        Me.lblBDaySmRc.TabIndex = 8
        Me.lblBDaySmRc.Text = "Small Rectangle"
        '
        'lblThmLgRc
        '
        Me.lblThmLgRc.AutoSize = True
        Me.lblThmLgRc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThmLgRc.Location = New System.Drawing.Point(392, 140)
        Me.lblThmLgRc.Name = "lblThmLgRc"
        Me.lblThmLgRc.Size = New System.Drawing.Size(101, 13)
        Me.lblThmLgRc.TabIndex = 10
        Me.lblThmLgRc.Text = "Large Rectangle"
        '
        'br_srec
        '
        Me.br_srec.Location = New System.Drawing.Point(287, 297)
        Me.br_srec.Name = "br_srec"
        Me.br_srec.Size = New System.Drawing.Size(100, 20)
        Me.br_srec.TabIndex = 18
        '
        'lblCustLgRc
        '
        Me.lblCustLgRc.AutoSize = True
        Me.lblCustLgRc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustLgRc.Location = New System.Drawing.Point(111, 323)
        Me.lblCustLgRc.Name = "lblCustLgRc"
        Me.lblCustLgRc.Size = New System.Drawing.Size(101, 13)
        Me.lblCustLgRc.TabIndex = 10
        Me.lblCustLgRc.Text = "Large Rectangle"
        '
        'lblBDayLgRd
        '
        Me.lblBDayLgRd.AutoSize = True
        Me.lblBDayLgRd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBDayLgRd.Location = New System.Drawing.Point(393, 274)
        Me.lblBDayLgRd.Name = "lblBDayLgRd"
        Me.lblBDayLgRd.Size = New System.Drawing.Size(80, 13)
        Me.lblBDayLgRd.TabIndex = 6
        Me.lblBDayLgRd.Text = "Large Round"
        '
        'th_lrec
        '
        Me.th_lrec.Location = New System.Drawing.Point(287, 137)
        Me.th_lrec.Name = "th_lrec"
        Me.th_lrec.Size = New System.Drawing.Size(100, 20)
        Me.th_lrec.TabIndex = 14
        '
        'br_lrnd
        '
        Me.br_lrnd.Location = New System.Drawing.Point(287, 271)
        Me.br_lrnd.Name = "br_lrnd"
        Me.br_lrnd.Size = New System.Drawing.Size(100, 20)
        Me.br_lrnd.TabIndex = 17
        '
        'lblSignLgRc
        '
        Me.lblSignLgRc.AutoSize = True
        Me.lblSignLgRc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSignLgRc.Location = New System.Drawing.Point(111, 140)
        Me.lblSignLgRc.Name = "lblSignLgRc"
        Me.lblSignLgRc.Size = New System.Drawing.Size(101, 13)
        Me.lblSignLgRc.TabIndex = 10
        Me.lblSignLgRc.Text = "Large Rectangle"
        '
        'lblThmSmRc
        '
        Me.lblThmSmRc.AutoSize = True
        Me.lblThmSmRc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThmSmRc.Location = New System.Drawing.Point(392, 114)
        Me.lblThmSmRc.Name = "lblThmSmRc"
        Me.lblThmSmRc.Size = New System.Drawing.Size(99, 13)
        Me.lblThmSmRc.TabIndex = 8
        Me.lblThmSmRc.Text = "Small Rectangle"
        '
        'cs_lrec
        '
        Me.cs_lrec.Location = New System.Drawing.Point(6, 320)
        Me.cs_lrec.Name = "cs_lrec"
        Me.cs_lrec.Size = New System.Drawing.Size(100, 20)
        Me.cs_lrec.TabIndex = 9
        '
        'th_srec
        '
        Me.th_srec.Location = New System.Drawing.Point(287, 111)
        Me.th_srec.Name = "th_srec"
        Me.th_srec.Size = New System.Drawing.Size(100, 20)
        Me.th_srec.TabIndex = 13
        '
        'sg_lrec
        '
        Me.sg_lrec.Location = New System.Drawing.Point(6, 137)
        Me.sg_lrec.Name = "sg_lrec"
        Me.sg_lrec.Size = New System.Drawing.Size(100, 20)
        Me.sg_lrec.TabIndex = 4
        '
        'lblThmLgRd
        '
        Me.lblThmLgRd.AutoSize = True
        Me.lblThmLgRd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThmLgRd.Location = New System.Drawing.Point(393, 88)
        Me.lblThmLgRd.Name = "lblThmLgRd"
        Me.lblThmLgRd.Size = New System.Drawing.Size(80, 13)
        Me.lblThmLgRd.TabIndex = 6
        Me.lblThmLgRd.Text = "Large Round"
        '
        'lblCustSmRc
        '
        Me.lblCustSmRc.AutoSize = True
        Me.lblCustSmRc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustSmRc.Location = New System.Drawing.Point(111, 297)
        Me.lblCustSmRc.Name = "lblCustSmRc"
        Me.lblCustSmRc.Size = New System.Drawing.Size(99, 13)
        Me.lblCustSmRc.TabIndex = 8
        Me.lblCustSmRc.Text = "Small Rectangle"
        '
        'th_lrnd
        '
        Me.th_lrnd.Location = New System.Drawing.Point(287, 85)
        Me.th_lrnd.Name = "th_lrnd"
        Me.th_lrnd.Size = New System.Drawing.Size(100, 20)
        Me.th_lrnd.TabIndex = 12
        '
        'lblSignSmRc
        '
        Me.lblSignSmRc.AutoSize = True
        Me.lblSignSmRc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSignSmRc.Location = New System.Drawing.Point(111, 114)
        Me.lblSignSmRc.Name = "lblSignSmRc"
        Me.lblSignSmRc.Size = New System.Drawing.Size(99, 13)
        Me.lblSignSmRc.TabIndex = 8
        Me.lblSignSmRc.Text = "Small Rectangle"
        '
        'lblThmSmRd
        '
        Me.lblThmSmRd.AutoSize = True
        Me.lblThmSmRd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThmSmRd.Location = New System.Drawing.Point(392, 62)
        Me.lblThmSmRd.Name = "lblThmSmRd"
        Me.lblThmSmRd.Size = New System.Drawing.Size(78, 13)
        Me.lblThmSmRd.TabIndex = 4
        Me.lblThmSmRd.Text = "Small Round"
        '
        'cs_srec
        '
        Me.cs_srec.Location = New System.Drawing.Point(6, 294)
        Me.cs_srec.Name = "cs_srec"
        Me.cs_srec.Size = New System.Drawing.Size(100, 20)
        Me.cs_srec.TabIndex = 8
        '
        'th_srnd
        '
        Me.th_srnd.Location = New System.Drawing.Point(287, 59)
        Me.th_srnd.Name = "th_srnd"
        Me.th_srnd.Size = New System.Drawing.Size(100, 20)
        Me.th_srnd.TabIndex = 11
        '
        'sg_srec
        '
        Me.sg_srec.Location = New System.Drawing.Point(6, 111)
        Me.sg_srec.Name = "sg_srec"
        Me.sg_srec.Size = New System.Drawing.Size(100, 20)
        Me.sg_srec.TabIndex = 3
        '
        'lblCustLgRd
        '
        Me.lblCustLgRd.AutoSize = True
        Me.lblCustLgRd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustLgRd.Location = New System.Drawing.Point(112, 271)
        Me.lblCustLgRd.Name = "lblCustLgRd"
        Me.lblCustLgRd.Size = New System.Drawing.Size(80, 13)
        Me.lblCustLgRd.TabIndex = 6
        Me.lblCustLgRd.Text = "Large Round"
        '
        'lblSignLgRd
        '
        Me.lblSignLgRd.AutoSize = True
        Me.lblSignLgRd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSignLgRd.Location = New System.Drawing.Point(112, 88)
        Me.lblSignLgRd.Name = "lblSignLgRd"
        Me.lblSignLgRd.Size = New System.Drawing.Size(80, 13)
        Me.lblSignLgRd.TabIndex = 6
        Me.lblSignLgRd.Text = "Large Round"
        '
        'cs_lrnd
        '
        Me.cs_lrnd.Location = New System.Drawing.Point(6, 268)
        Me.cs_lrnd.Name = "cs_lrnd"
        Me.cs_lrnd.Size = New System.Drawing.Size(100, 20)
        Me.cs_lrnd.TabIndex = 7
        '
        'sg_lrnd
        '
        Me.sg_lrnd.Location = New System.Drawing.Point(6, 85)
        Me.sg_lrnd.Name = "sg_lrnd"
        Me.sg_lrnd.Size = New System.Drawing.Size(100, 20)
        Me.sg_lrnd.TabIndex = 2
        '
        'lblCustSmRd
        '
        Me.lblCustSmRd.AutoSize = True
        Me.lblCustSmRd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustSmRd.Location = New System.Drawing.Point(111, 245)
        Me.lblCustSmRd.Name = "lblCustSmRd"
        Me.lblCustSmRd.Size = New System.Drawing.Size(78, 13)
        Me.lblCustSmRd.TabIndex = 4
        Me.lblCustSmRd.Text = "Small Round"
        '
        'lblSignSmRd
        '
        Me.lblSignSmRd.AutoSize = True
        Me.lblSignSmRd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSignSmRd.Location = New System.Drawing.Point(111, 62)
        Me.lblSignSmRd.Name = "lblSignSmRd"
        Me.lblSignSmRd.Size = New System.Drawing.Size(78, 13)
        Me.lblSignSmRd.TabIndex = 4
        Me.lblSignSmRd.Text = "Small Round"
        '
        'cs_srnd
        '
        Me.cs_srnd.Location = New System.Drawing.Point(6, 242)
        Me.cs_srnd.Name = "cs_srnd"
        Me.cs_srnd.Size = New System.Drawing.Size(100, 20)
        Me.cs_srnd.TabIndex = 6
        '
        'sg_srnd
        '
        Me.sg_srnd.Location = New System.Drawing.Point(6, 59)
        Me.sg_srnd.Name = "sg_srnd"
        Me.sg_srnd.Size = New System.Drawing.Size(100, 20)
        Me.sg_srnd.TabIndex = 1
        '
        'lblCustPet
        '
        Me.lblCustPet.AutoSize = True
        Me.lblCustPet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustPet.Location = New System.Drawing.Point(112, 219)
        Me.lblCustPet.Name = "lblCustPet"
        Me.lblCustPet.Size = New System.Drawing.Size(40, 13)
        Me.lblCustPet.TabIndex = 1
        Me.lblCustPet.Text = "Petite"
        '
        'lblSignPet
        '
        Me.lblSignPet.AutoSize = True
        Me.lblSignPet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSignPet.Location = New System.Drawing.Point(112, 36)
        Me.lblSignPet.Name = "lblSignPet"
        Me.lblSignPet.Size = New System.Drawing.Size(40, 13)
        Me.lblSignPet.TabIndex = 1
        Me.lblSignPet.Text = "Petite"
        '
        'cs_pet
        '
        Me.cs_pet.Location = New System.Drawing.Point(6, 216)
        Me.cs_pet.Name = "cs_pet"
        Me.cs_pet.Size = New System.Drawing.Size(100, 20)
        Me.cs_pet.TabIndex = 5
        '
        'sg_pet
        '
        Me.sg_pet.Location = New System.Drawing.Point(6, 33)
        Me.sg_pet.Name = "sg_pet"
        Me.sg_pet.Size = New System.Drawing.Size(100, 20)
        Me.sg_pet.TabIndex = 0
        '
        'TabPage_Drinks
        '
        Me.TabPage_Drinks.BackgroundImage = CType(resources.GetObject("TabPage_Drinks.BackgroundImage"), System.Drawing.Image)
        Me.TabPage_Drinks.Controls.Add(Me.gbHotBevMisc)
        Me.TabPage_Drinks.Controls.Add(Me.pbDrinks)
        Me.TabPage_Drinks.Controls.Add(Me.gbHotBev)
        Me.TabPage_Drinks.Controls.Add(Me.gbColdBev)
        Me.TabPage_Drinks.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_Drinks.Name = "TabPage_Drinks"
        Me.TabPage_Drinks.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Drinks.Size = New System.Drawing.Size(822, 643)
        Me.TabPage_Drinks.TabIndex = 3
        Me.TabPage_Drinks.Text = "Drinks"
        Me.TabPage_Drinks.UseVisualStyleBackColor = True
        '
        'gbHotBevMisc
        '
        Me.gbHotBevMisc.BackColor = System.Drawing.Color.Gray
        Me.gbHotBevMisc.Controls.Add(Me.gbHtBvAddOnTx)
        Me.gbHotBevMisc.Controls.Add(Me.lblHtBevAddOnScoop)
        Me.gbHotBevMisc.Controls.Add(Me.DrnkScoop)
        Me.gbHotBevMisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbHotBevMisc.ForeColor = System.Drawing.Color.White
        Me.gbHotBevMisc.Location = New System.Drawing.Point(6, 473)
        Me.gbHotBevMisc.Name = "gbHotBevMisc"
        Me.gbHotBevMisc.Size = New System.Drawing.Size(436, 166)
        Me.gbHotBevMisc.TabIndex = 1
        Me.gbHotBevMisc.TabStop = False
        Me.gbHotBevMisc.Text = "Hot Beverage Add Ons"
        '
        'gbHtBvAddOnTx
        '
        Me.gbHtBvAddOnTx.BackColor = System.Drawing.Color.Black
        Me.gbHtBvAddOnTx.Controls.Add(Me.rbHtBvAddOnTxN)
        Me.gbHtBvAddOnTx.Controls.Add(Me.rbHtBvAddOnTxY)
        Me.gbHtBvAddOnTx.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.gbHtBvAddOnTx.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbHtBvAddOnTx.Location = New System.Drawing.Point(3, 119)
        Me.gbHtBvAddOnTx.Name = "gbHtBvAddOnTx"
        Me.gbHtBvAddOnTx.Size = New System.Drawing.Size(430, 44)
        Me.gbHtBvAddOnTx.TabIndex = 99
        Me.gbHtBvAddOnTx.TabStop = False
        Me.gbHtBvAddOnTx.Text = "Can this group ever be taxed?"
        '
        'rbHtBvAddOnTxN
        '
        Me.rbHtBvAddOnTxN.AutoSize = True
        Me.rbHtBvAddOnTxN.Location = New System.Drawing.Point(45, 15)
        Me.rbHtBvAddOnTxN.Name = "rbHtBvAddOnTxN"
        Me.rbHtBvAddOnTxN.Size = New System.Drawing.Size(34, 17)
        Me.rbHtBvAddOnTxN.TabIndex = 1
        Me.rbHtBvAddOnTxN.TabStop = True
        Me.rbHtBvAddOnTxN.Text = "N"
        Me.rbHtBvAddOnTxN.UseVisualStyleBackColor = True
        '
        'rbHtBvAddOnTxY
        '
        Me.rbHtBvAddOnTxY.AutoSize = True
        Me.rbHtBvAddOnTxY.Location = New System.Drawing.Point(6, 15)
        Me.rbHtBvAddOnTxY.Name = "rbHtBvAddOnTxY"
        Me.rbHtBvAddOnTxY.Size = New System.Drawing.Size(33, 17)
        Me.rbHtBvAddOnTxY.TabIndex = 0
        Me.rbHtBvAddOnTxY.TabStop = True
        Me.rbHtBvAddOnTxY.Text = "Y"
        Me.rbHtBvAddOnTxY.UseVisualStyleBackColor = True
        '
        'lblHtBevAddOnScoop
        '
        Me.lblHtBevAddOnScoop.AutoSize = True
        Me.lblHtBevAddOnScoop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHtBevAddOnScoop.Location = New System.Drawing.Point(112, 31)
        Me.lblHtBevAddOnScoop.Name = "lblHtBevAddOnScoop"
        Me.lblHtBevAddOnScoop.Size = New System.Drawing.Size(77, 13)
        Me.lblHtBevAddOnScoop.TabIndex = 0
        Me.lblHtBevAddOnScoop.Text = "Drink Scoop"
        '
        'DrnkScoop
        '
        Me.DrnkScoop.Location = New System.Drawing.Point(6, 28)
        Me.DrnkScoop.Name = "DrnkScoop"
        Me.DrnkScoop.Size = New System.Drawing.Size(100, 20)
        Me.DrnkScoop.TabIndex = 0
        '
        'pbDrinks
        '
        Me.pbDrinks.Image = CType(resources.GetObject("pbDrinks.Image"), System.Drawing.Image)
        Me.pbDrinks.Location = New System.Drawing.Point(6, 6)
        Me.pbDrinks.Name = "pbDrinks"
        Me.pbDrinks.Size = New System.Drawing.Size(804, 96)
        Me.pbDrinks.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbDrinks.TabIndex = 24
        Me.pbDrinks.TabStop = False
        '
        'gbHotBev
        '
        Me.gbHotBev.BackColor = System.Drawing.Color.Gray
        Me.gbHotBev.Controls.Add(Me.IcCofFlGh)
        Me.gbHotBev.Controls.Add(Me.lblHtBevIcedCoffeeFlavored)
        Me.gbHotBev.Controls.Add(Me.IcCofFlLv)
        Me.gbHotBev.Controls.Add(Me.IcCofFlLk)
        Me.gbHotBev.Controls.Add(Me.BlCofFlGh)
        Me.gbHotBev.Controls.Add(Me.lblHtBevBlndCoffeeFlavored)
        Me.gbHotBev.Controls.Add(Me.BlCofFlLv)
        Me.gbHotBev.Controls.Add(Me.BlCofFlLk)
        Me.gbHotBev.Controls.Add(Me.Label388)
        Me.gbHotBev.Controls.Add(Me.IcCofRgGh)
        Me.gbHotBev.Controls.Add(Me.lblHtBevIcedCoffeeReg)
        Me.gbHotBev.Controls.Add(Me.Label390)
        Me.gbHotBev.Controls.Add(Me.IcCofRgLv)
        Me.gbHotBev.Controls.Add(Me.Label391)
        Me.gbHotBev.Controls.Add(Me.IcCofRgLk)
        Me.gbHotBev.Controls.Add(Me.Label1)
        Me.gbHotBev.Controls.Add(Me.BlCofRgGh)
        Me.gbHotBev.Controls.Add(Me.lblHtBevBlndCoffeeReg)
        Me.gbHotBev.Controls.Add(Me.Label386)
        Me.gbHotBev.Controls.Add(Me.BlCofRgLv)
        Me.gbHotBev.Controls.Add(Me.Label387)
        Me.gbHotBev.Controls.Add(Me.BlCofRgLk)
        Me.gbHotBev.Controls.Add(Me.lblHtBevHtChcGHIt)
        Me.gbHotBev.Controls.Add(Me.Chocgh)
        Me.gbHotBev.Controls.Add(Me.lblHtBevCofGHIt)
        Me.gbHotBev.Controls.Add(Me.cofgh)
        Me.gbHotBev.Controls.Add(Me.gbHtBvTx)
        Me.gbHotBev.Controls.Add(Me.lblHtBevHtChcLVIt)
        Me.gbHotBev.Controls.Add(Me.lblHtBevHtChcLKIt)
        Me.gbHotBev.Controls.Add(Me.lblHtBevCoffee)
        Me.gbHotBev.Controls.Add(Me.Choclv)
        Me.gbHotBev.Controls.Add(Me.lblHtBevHotChoc)
        Me.gbHotBev.Controls.Add(Me.Choclk)
        Me.gbHotBev.Controls.Add(Me.lblHtBevCofLVIt)
        Me.gbHotBev.Controls.Add(Me.coflv)
        Me.gbHotBev.Controls.Add(Me.lblHtBevCofLKIt)
        Me.gbHotBev.Controls.Add(Me.coflk)
        Me.gbHotBev.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbHotBev.ForeColor = System.Drawing.Color.White
        Me.gbHotBev.Location = New System.Drawing.Point(448, 107)
        Me.gbHotBev.Name = "gbHotBev"
        Me.gbHotBev.Size = New System.Drawing.Size(369, 532)
        Me.gbHotBev.TabIndex = 2
        Me.gbHotBev.TabStop = False
        Me.gbHotBev.Text = "Hot Beverages"
        '
        'IcCofFlGh
        '
        Me.IcCofFlGh.Location = New System.Drawing.Point(215, 446)
        Me.IcCofFlGh.Name = "IcCofFlGh"
        Me.IcCofFlGh.Size = New System.Drawing.Size(100, 20)
        Me.IcCofFlGh.TabIndex = 17
        '
        'lblHtBevIcedCoffeeFlavored
        '
        Me.lblHtBevIcedCoffeeFlavored.AutoSize = True
        Me.lblHtBevIcedCoffeeFlavored.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHtBevIcedCoffeeFlavored.ForeColor = System.Drawing.Color.Yellow
        Me.lblHtBevIcedCoffeeFlavored.Location = New System.Drawing.Point(215, 378)
        Me.lblHtBevIcedCoffeeFlavored.Name = "lblHtBevIcedCoffeeFlavored"
        Me.lblHtBevIcedCoffeeFlavored.Size = New System.Drawing.Size(120, 13)
        Me.lblHtBevIcedCoffeeFlavored.TabIndex = 240
        Me.lblHtBevIcedCoffeeFlavored.Text = "Iced Coffee - Flavor"
        '
        'IcCofFlLv
        '
        Me.IcCofFlLv.Location = New System.Drawing.Point(215, 420)
        Me.IcCofFlLv.Name = "IcCofFlLv"
        Me.IcCofFlLv.Size = New System.Drawing.Size(100, 20)
        Me.IcCofFlLv.TabIndex = 16
        '
        'IcCofFlLk
        '
        Me.IcCofFlLk.Location = New System.Drawing.Point(215, 394)
        Me.IcCofFlLk.Name = "IcCofFlLk"
        Me.IcCofFlLk.Size = New System.Drawing.Size(100, 20)
        Me.IcCofFlLk.TabIndex = 15
        '
        'BlCofFlGh
        '
        Me.BlCofFlGh.Location = New System.Drawing.Point(215, 327)
        Me.BlCofFlGh.Name = "BlCofFlGh"
        Me.BlCofFlGh.Size = New System.Drawing.Size(100, 20)
        Me.BlCofFlGh.TabIndex = 11
        '
        'lblHtBevBlndCoffeeFlavored
        '
        Me.lblHtBevBlndCoffeeFlavored.AutoSize = True
        Me.lblHtBevBlndCoffeeFlavored.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHtBevBlndCoffeeFlavored.ForeColor = System.Drawing.Color.Yellow
        Me.lblHtBevBlndCoffeeFlavored.Location = New System.Drawing.Point(215, 259)
        Me.lblHtBevBlndCoffeeFlavored.Name = "lblHtBevBlndCoffeeFlavored"
        Me.lblHtBevBlndCoffeeFlavored.Size = New System.Drawing.Size(141, 13)
        Me.lblHtBevBlndCoffeeFlavored.TabIndex = 236
        Me.lblHtBevBlndCoffeeFlavored.Text = "Blended Coffee - Flavor"
        '
        'BlCofFlLv
        '
        Me.BlCofFlLv.Location = New System.Drawing.Point(215, 301)
        Me.BlCofFlLv.Name = "BlCofFlLv"
        Me.BlCofFlLv.Size = New System.Drawing.Size(100, 20)
        Me.BlCofFlLv.TabIndex = 10
        '
        'BlCofFlLk
        '
        Me.BlCofFlLk.Location = New System.Drawing.Point(215, 275)
        Me.BlCofFlLk.Name = "BlCofFlLk"
        Me.BlCofFlLk.Size = New System.Drawing.Size(100, 20)
        Me.BlCofFlLk.TabIndex = 9
        '
        'Label388
        '
        Me.Label388.AutoSize = True
        Me.Label388.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label388.Location = New System.Drawing.Point(111, 448)
        Me.Label388.Name = "Label388"
        Me.Label388.Size = New System.Drawing.Size(84, 13)
        Me.Label388.TabIndex = 232
        Me.Label388.Text = "Gotta Have It"
        '
        'IcCofRgGh
        '
        Me.IcCofRgGh.Location = New System.Drawing.Point(6, 445)
        Me.IcCofRgGh.Name = "IcCofRgGh"
        Me.IcCofRgGh.Size = New System.Drawing.Size(100, 20)
        Me.IcCofRgGh.TabIndex = 14
        '
        'lblHtBevIcedCoffeeReg
        '
        Me.lblHtBevIcedCoffeeReg.AutoSize = True
        Me.lblHtBevIcedCoffeeReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHtBevIcedCoffeeReg.ForeColor = System.Drawing.Color.Yellow
        Me.lblHtBevIcedCoffeeReg.Location = New System.Drawing.Point(6, 377)
        Me.lblHtBevIcedCoffeeReg.Name = "lblHtBevIcedCoffeeReg"
        Me.lblHtBevIcedCoffeeReg.Size = New System.Drawing.Size(129, 13)
        Me.lblHtBevIcedCoffeeReg.TabIndex = 231
        Me.lblHtBevIcedCoffeeReg.Text = "Iced Coffee - Regular"
        '
        'Label390
        '
        Me.Label390.AutoSize = True
        Me.Label390.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label390.Location = New System.Drawing.Point(111, 422)
        Me.Label390.Name = "Label390"
        Me.Label390.Size = New System.Drawing.Size(47, 13)
        Me.Label390.TabIndex = 230
        Me.Label390.Text = "Love It"
        '
        'IcCofRgLv
        '
        Me.IcCofRgLv.Location = New System.Drawing.Point(6, 419)
        Me.IcCofRgLv.Name = "IcCofRgLv"
        Me.IcCofRgLv.Size = New System.Drawing.Size(100, 20)
        Me.IcCofRgLv.TabIndex = 13
        '
        'Label391
        '
        Me.Label391.AutoSize = True
        Me.Label391.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label391.Location = New System.Drawing.Point(112, 396)
        Me.Label391.Name = "Label391"
        Me.Label391.Size = New System.Drawing.Size(43, 13)
        Me.Label391.TabIndex = 227
        Me.Label391.Text = "Like It"
        '
        'IcCofRgLk
        '
        Me.IcCofRgLk.Location = New System.Drawing.Point(6, 393)
        Me.IcCofRgLk.Name = "IcCofRgLk"
        Me.IcCofRgLk.Size = New System.Drawing.Size(100, 20)
        Me.IcCofRgLk.TabIndex = 12
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(111, 328)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 13)
        Me.Label1.TabIndex = 225
        Me.Label1.Text = "Gotta Have It"
        '
        'BlCofRgGh
        '
        Me.BlCofRgGh.Location = New System.Drawing.Point(6, 325)
        Me.BlCofRgGh.Name = "BlCofRgGh"
        Me.BlCofRgGh.Size = New System.Drawing.Size(100, 20)
        Me.BlCofRgGh.TabIndex = 8
        '
        'lblHtBevBlndCoffeeReg
        '
        Me.lblHtBevBlndCoffeeReg.AutoSize = True
        Me.lblHtBevBlndCoffeeReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHtBevBlndCoffeeReg.ForeColor = System.Drawing.Color.Yellow
        Me.lblHtBevBlndCoffeeReg.Location = New System.Drawing.Point(6, 257)
        Me.lblHtBevBlndCoffeeReg.Name = "lblHtBevBlndCoffeeReg"
        Me.lblHtBevBlndCoffeeReg.Size = New System.Drawing.Size(150, 13)
        Me.lblHtBevBlndCoffeeReg.TabIndex = 224
        Me.lblHtBevBlndCoffeeReg.Text = "Blended Coffee - Regular"
        '
        'Label386
        '
        Me.Label386.AutoSize = True
        Me.Label386.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label386.Location = New System.Drawing.Point(111, 302)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(47, 13)
        Me.Label386.TabIndex = 223
        Me.Label386.Text = "Love It"
        '
        'BlCofRgLv
        '
        Me.BlCofRgLv.Location = New System.Drawing.Point(6, 299)
        Me.BlCofRgLv.Name = "BlCofRgLv"
        Me.BlCofRgLv.Size = New System.Drawing.Size(100, 20)
        Me.BlCofRgLv.TabIndex = 7
        '
        'Label387
        '
        Me.Label387.AutoSize = True
        Me.Label387.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label387.Location = New System.Drawing.Point(112, 276)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(43, 13)
        Me.Label387.TabIndex = 220
        Me.Label387.Text = "Like It"
        '
        'BlCofRgLk
        '
        Me.BlCofRgLk.Location = New System.Drawing.Point(6, 273)
        Me.BlCofRgLk.Name = "BlCofRgLk"
        Me.BlCofRgLk.Size = New System.Drawing.Size(100, 20)
        Me.BlCofRgLk.TabIndex = 6
        '
        'lblHtBevHtChcGHIt
        '
        Me.lblHtBevHtChcGHIt.AutoSize = True
        Me.lblHtBevHtChcGHIt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHtBevHtChcGHIt.Location = New System.Drawing.Point(111, 195)
        Me.lblHtBevHtChcGHIt.Name = "lblHtBevHtChcGHIt"
        Me.lblHtBevHtChcGHIt.Size = New System.Drawing.Size(84, 13)
        Me.lblHtBevHtChcGHIt.TabIndex = 218
        Me.lblHtBevHtChcGHIt.Text = "Gotta Have It"
        '
        'Chocgh
        '
        Me.Chocgh.Location = New System.Drawing.Point(6, 192)
        Me.Chocgh.Name = "Chocgh"
        Me.Chocgh.Size = New System.Drawing.Size(100, 20)
        Me.Chocgh.TabIndex = 5
        '
        'lblHtBevCofGHIt
        '
        Me.lblHtBevCofGHIt.AutoSize = True
        Me.lblHtBevCofGHIt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHtBevCofGHIt.Location = New System.Drawing.Point(111, 96)
        Me.lblHtBevCofGHIt.Name = "lblHtBevCofGHIt"
        Me.lblHtBevCofGHIt.Size = New System.Drawing.Size(84, 13)
        Me.lblHtBevCofGHIt.TabIndex = 216
        Me.lblHtBevCofGHIt.Text = "Gotta Have It"
        '
        'cofgh
        '
        Me.cofgh.Location = New System.Drawing.Point(6, 93)
        Me.cofgh.Name = "cofgh"
        Me.cofgh.Size = New System.Drawing.Size(100, 20)
        Me.cofgh.TabIndex = 2
        '
        'gbHtBvTx
        '
        Me.gbHtBvTx.BackColor = System.Drawing.Color.Black
        Me.gbHtBvTx.Controls.Add(Me.rbHtBvTxN)
        Me.gbHtBvTx.Controls.Add(Me.rbHtBvTxY)
        Me.gbHtBvTx.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.gbHtBvTx.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbHtBvTx.Location = New System.Drawing.Point(3, 485)
        Me.gbHtBvTx.Name = "gbHtBvTx"
        Me.gbHtBvTx.Size = New System.Drawing.Size(363, 44)
        Me.gbHtBvTx.TabIndex = 99
        Me.gbHtBvTx.TabStop = False
        Me.gbHtBvTx.Text = "Can this group ever be taxed?"
        '
        'rbHtBvTxN
        '
        Me.rbHtBvTxN.AutoSize = True
        Me.rbHtBvTxN.Location = New System.Drawing.Point(45, 15)
        Me.rbHtBvTxN.Name = "rbHtBvTxN"
        Me.rbHtBvTxN.Size = New System.Drawing.Size(34, 17)
        Me.rbHtBvTxN.TabIndex = 1
        Me.rbHtBvTxN.TabStop = True
        Me.rbHtBvTxN.Text = "N"
        Me.rbHtBvTxN.UseVisualStyleBackColor = True
        '
        'rbHtBvTxY
        '
        Me.rbHtBvTxY.AutoSize = True
        Me.rbHtBvTxY.Location = New System.Drawing.Point(6, 15)
        Me.rbHtBvTxY.Name = "rbHtBvTxY"
        Me.rbHtBvTxY.Size = New System.Drawing.Size(33, 17)
        Me.rbHtBvTxY.TabIndex = 0
        Me.rbHtBvTxY.TabStop = True
        Me.rbHtBvTxY.Text = "Y"
        Me.rbHtBvTxY.UseVisualStyleBackColor = True
        '
        'lblHtBevHtChcLVIt
        '
        Me.lblHtBevHtChcLVIt.AutoSize = True
        Me.lblHtBevHtChcLVIt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHtBevHtChcLVIt.Location = New System.Drawing.Point(111, 171)
        Me.lblHtBevHtChcLVIt.Name = "lblHtBevHtChcLVIt"
        Me.lblHtBevHtChcLVIt.Size = New System.Drawing.Size(47, 13)
        Me.lblHtBevHtChcLVIt.TabIndex = 32
        Me.lblHtBevHtChcLVIt.Text = "Love It"
        '
        'lblHtBevHtChcLKIt
        '
        Me.lblHtBevHtChcLKIt.AutoSize = True
        Me.lblHtBevHtChcLKIt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHtBevHtChcLKIt.Location = New System.Drawing.Point(112, 145)
        Me.lblHtBevHtChcLKIt.Name = "lblHtBevHtChcLKIt"
        Me.lblHtBevHtChcLKIt.Size = New System.Drawing.Size(43, 13)
        Me.lblHtBevHtChcLKIt.TabIndex = 31
        Me.lblHtBevHtChcLKIt.Text = "Like It"
        '
        'lblHtBevCoffee
        '
        Me.lblHtBevCoffee.AutoSize = True
        Me.lblHtBevCoffee.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHtBevCoffee.ForeColor = System.Drawing.Color.Yellow
        Me.lblHtBevCoffee.Location = New System.Drawing.Point(6, 25)
        Me.lblHtBevCoffee.Name = "lblHtBevCoffee"
        Me.lblHtBevCoffee.Size = New System.Drawing.Size(44, 13)
        Me.lblHtBevCoffee.TabIndex = 30
        Me.lblHtBevCoffee.Text = "Coffee"
        '
        'Choclv
        '
        Me.Choclv.Location = New System.Drawing.Point(6, 166)
        Me.Choclv.Name = "Choclv"
        Me.Choclv.Size = New System.Drawing.Size(100, 20)
        Me.Choclv.TabIndex = 4
        '
        'lblHtBevHotChoc
        '
        Me.lblHtBevHotChoc.AutoSize = True
        Me.lblHtBevHotChoc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHtBevHotChoc.ForeColor = System.Drawing.Color.Yellow
        Me.lblHtBevHotChoc.Location = New System.Drawing.Point(6, 124)
        Me.lblHtBevHotChoc.Name = "lblHtBevHotChoc"
        Me.lblHtBevHotChoc.Size = New System.Drawing.Size(88, 13)
        Me.lblHtBevHotChoc.TabIndex = 6
        Me.lblHtBevHotChoc.Text = "Hot Chocolate"
        '
        'Choclk
        '
        Me.Choclk.Location = New System.Drawing.Point(6, 140)
        Me.Choclk.Name = "Choclk"
        Me.Choclk.Size = New System.Drawing.Size(100, 20)
        Me.Choclk.TabIndex = 3
        '
        'lblHtBevCofLVIt
        '
        Me.lblHtBevCofLVIt.AutoSize = True
        Me.lblHtBevCofLVIt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHtBevCofLVIt.Location = New System.Drawing.Point(111, 70)
        Me.lblHtBevCofLVIt.Name = "lblHtBevCofLVIt"
        Me.lblHtBevCofLVIt.Size = New System.Drawing.Size(47, 13)
        Me.lblHtBevCofLVIt.TabIndex = 4
        Me.lblHtBevCofLVIt.Text = "Love It"
        '
        'coflv
        '
        Me.coflv.Location = New System.Drawing.Point(6, 67)
        Me.coflv.Name = "coflv"
        Me.coflv.Size = New System.Drawing.Size(100, 20)
        Me.coflv.TabIndex = 1
        '
        'lblHtBevCofLKIt
        '
        Me.lblHtBevCofLKIt.AutoSize = True
        Me.lblHtBevCofLKIt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHtBevCofLKIt.Location = New System.Drawing.Point(112, 44)
        Me.lblHtBevCofLKIt.Name = "lblHtBevCofLKIt"
        Me.lblHtBevCofLKIt.Size = New System.Drawing.Size(43, 13)
        Me.lblHtBevCofLKIt.TabIndex = 1
        Me.lblHtBevCofLKIt.Text = "Like It"
        '
        'coflk
        '
        Me.coflk.Location = New System.Drawing.Point(6, 41)
        Me.coflk.Name = "coflk"
        Me.coflk.Size = New System.Drawing.Size(100, 20)
        Me.coflk.TabIndex = 0
        '
        'gbColdBev
        '
        Me.gbColdBev.BackColor = System.Drawing.Color.Gray
        Me.gbColdBev.Controls.Add(Me.gbCldBevOptBtl)
        Me.gbColdBev.Controls.Add(Me.gbCldBevNCarbBtl)
        Me.gbColdBev.Controls.Add(Me.gbCldBevCarbBtl)
        Me.gbColdBev.Controls.Add(Me.gbCldBevSodaBtl)
        Me.gbColdBev.Controls.Add(Me.gbCldBevTeaBtl)
        Me.gbColdBev.Controls.Add(Me.gbCldBevOptTx)
        Me.gbColdBev.Controls.Add(Me.gbCldBevTeaTx)
        Me.gbColdBev.Controls.Add(Me.gbCldBevCarbTx)
        Me.gbColdBev.Controls.Add(Me.gbCldBevSodaTx)
        Me.gbColdBev.Controls.Add(Me.gbCldBevNCarbTx)
        Me.gbColdBev.Controls.Add(Me.gbCldBevWtrBtl)
        Me.gbColdBev.Controls.Add(Me.gbCldBevWtrTx)
        Me.gbColdBev.Controls.Add(Me.lblCldBevBtlDep)
        Me.gbColdBev.Controls.Add(Me.BtlDeposit)
        Me.gbColdBev.Controls.Add(Me.lblCldBevPrice)
        Me.gbColdBev.Controls.Add(Me.lblCldBevOptnl)
        Me.gbColdBev.Controls.Add(Me.opt)
        Me.gbColdBev.Controls.Add(Me.lblCldBevCarb)
        Me.gbColdBev.Controls.Add(Me.carb)
        Me.gbColdBev.Controls.Add(Me.lblCldBevNCarb)
        Me.gbColdBev.Controls.Add(Me.ncarb)
        Me.gbColdBev.Controls.Add(Me.lblCldBevTea)
        Me.gbColdBev.Controls.Add(Me.tea)
        Me.gbColdBev.Controls.Add(Me.lblCldBevSoda)
        Me.gbColdBev.Controls.Add(Me.soda)
        Me.gbColdBev.Controls.Add(Me.lblCldBevWtr)
        Me.gbColdBev.Controls.Add(Me.water)
        Me.gbColdBev.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbColdBev.ForeColor = System.Drawing.Color.White
        Me.gbColdBev.Location = New System.Drawing.Point(6, 107)
        Me.gbColdBev.Name = "gbColdBev"
        Me.gbColdBev.Size = New System.Drawing.Size(436, 351)
        Me.gbColdBev.TabIndex = 0
        Me.gbColdBev.TabStop = False
        Me.gbColdBev.Text = "Cold Beverages"
        '
        'gbCldBevOptBtl
        '
        Me.gbCldBevOptBtl.BackColor = System.Drawing.Color.Black
        Me.gbCldBevOptBtl.Controls.Add(Me.rbCldBevOptBtlN)
        Me.gbCldBevOptBtl.Controls.Add(Me.rbCldBevOptBtlY)
        Me.gbCldBevOptBtl.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbCldBevOptBtl.Location = New System.Drawing.Point(307, 250)
        Me.gbCldBevOptBtl.Name = "gbCldBevOptBtl"
        Me.gbCldBevOptBtl.Size = New System.Drawing.Size(101, 38)
        Me.gbCldBevOptBtl.TabIndex = 18
        Me.gbCldBevOptBtl.TabStop = False
        Me.gbCldBevOptBtl.Text = "Bottle Deposit"
        '
        'rbCldBevOptBtlN
        '
        Me.rbCldBevOptBtlN.AutoSize = True
        Me.rbCldBevOptBtlN.Location = New System.Drawing.Point(45, 15)
        Me.rbCldBevOptBtlN.Name = "rbCldBevOptBtlN"
        Me.rbCldBevOptBtlN.Size = New System.Drawing.Size(34, 17)
        Me.rbCldBevOptBtlN.TabIndex = 1
        Me.rbCldBevOptBtlN.TabStop = True
        Me.rbCldBevOptBtlN.Text = "N"
        Me.rbCldBevOptBtlN.UseVisualStyleBackColor = True
        '
        'rbCldBevOptBtlY
        '
        Me.rbCldBevOptBtlY.AutoSize = True
        Me.rbCldBevOptBtlY.BackColor = System.Drawing.Color.Black
        Me.rbCldBevOptBtlY.Location = New System.Drawing.Point(6, 15)
        Me.rbCldBevOptBtlY.Name = "rbCldBevOptBtlY"
        Me.rbCldBevOptBtlY.Size = New System.Drawing.Size(33, 17)
        Me.rbCldBevOptBtlY.TabIndex = 0
        Me.rbCldBevOptBtlY.TabStop = True
        Me.rbCldBevOptBtlY.Text = "Y"
        Me.rbCldBevOptBtlY.UseVisualStyleBackColor = False
        '
        'gbCldBevNCarbBtl
        '
        Me.gbCldBevNCarbBtl.BackColor = System.Drawing.Color.Black
        Me.gbCldBevNCarbBtl.Controls.Add(Me.rbCldBevNCarbBtlN)
        Me.gbCldBevNCarbBtl.Controls.Add(Me.rbCldBevNCarbBtlY)
        Me.gbCldBevNCarbBtl.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbCldBevNCarbBtl.Location = New System.Drawing.Point(307, 162)
        Me.gbCldBevNCarbBtl.Name = "gbCldBevNCarbBtl"
        Me.gbCldBevNCarbBtl.Size = New System.Drawing.Size(101, 38)
        Me.gbCldBevNCarbBtl.TabIndex = 14
        Me.gbCldBevNCarbBtl.TabStop = False
        Me.gbCldBevNCarbBtl.Text = "Bottle Deposit"
        '
        'rbCldBevNCarbBtlN
        '
        Me.rbCldBevNCarbBtlN.AutoSize = True
        Me.rbCldBevNCarbBtlN.Location = New System.Drawing.Point(45, 15)
        Me.rbCldBevNCarbBtlN.Name = "rbCldBevNCarbBtlN"
        Me.rbCldBevNCarbBtlN.Size = New System.Drawing.Size(34, 17)
        Me.rbCldBevNCarbBtlN.TabIndex = 1
        Me.rbCldBevNCarbBtlN.TabStop = True
        Me.rbCldBevNCarbBtlN.Text = "N"
        Me.rbCldBevNCarbBtlN.UseVisualStyleBackColor = True
        '
        'rbCldBevNCarbBtlY
        '
        Me.rbCldBevNCarbBtlY.AutoSize = True
        Me.rbCldBevNCarbBtlY.BackColor = System.Drawing.Color.Black
        Me.rbCldBevNCarbBtlY.Location = New System.Drawing.Point(6, 15)
        Me.rbCldBevNCarbBtlY.Name = "rbCldBevNCarbBtlY"
        Me.rbCldBevNCarbBtlY.Size = New System.Drawing.Size(33, 17)
        Me.rbCldBevNCarbBtlY.TabIndex = 0
        Me.rbCldBevNCarbBtlY.TabStop = True
        Me.rbCldBevNCarbBtlY.Text = "Y"
        Me.rbCldBevNCarbBtlY.UseVisualStyleBackColor = False
        '
        'gbCldBevCarbBtl
        '
        Me.gbCldBevCarbBtl.BackColor = System.Drawing.Color.Black
        Me.gbCldBevCarbBtl.Controls.Add(Me.rbCldBevCarbBtlN)
        Me.gbCldBevCarbBtl.Controls.Add(Me.rbCldBevCarbBtlY)
        Me.gbCldBevCarbBtl.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbCldBevCarbBtl.Location = New System.Drawing.Point(307, 206)
        Me.gbCldBevCarbBtl.Name = "gbCldBevCarbBtl"
        Me.gbCldBevCarbBtl.Size = New System.Drawing.Size(101, 38)
        Me.gbCldBevCarbBtl.TabIndex = 16
        Me.gbCldBevCarbBtl.TabStop = False
        Me.gbCldBevCarbBtl.Text = "Bottle Deposit"
        '
        'rbCldBevCarbBtlN
        '
        Me.rbCldBevCarbBtlN.AutoSize = True
        Me.rbCldBevCarbBtlN.BackColor = System.Drawing.Color.Black
        Me.rbCldBevCarbBtlN.Location = New System.Drawing.Point(45, 15)
        Me.rbCldBevCarbBtlN.Name = "rbCldBevCarbBtlN"
        Me.rbCldBevCarbBtlN.Size = New System.Drawing.Size(34, 17)
        Me.rbCldBevCarbBtlN.TabIndex = 1
        Me.rbCldBevCarbBtlN.TabStop = True
        Me.rbCldBevCarbBtlN.Text = "N"
        Me.rbCldBevCarbBtlN.UseVisualStyleBackColor = False
        '
        'rbCldBevCarbBtlY
        '
        Me.rbCldBevCarbBtlY.AutoSize = True
        Me.rbCldBevCarbBtlY.Location = New System.Drawing.Point(6, 15)
    End Sub

End Class
