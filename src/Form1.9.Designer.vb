Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.SMMdSldAsianChk.TabIndex = 44
        Me.lblSoupMeditrn.AutoSize = True
        Me.lblSoupMeditrn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSoupMeditrn.Location = New System.Drawing.Point(418, 165)
        Me.lblSoupMeditrn.Name = "lblSoupMeditrn"
        Me.lblSoupMeditrn.Size = New System.Drawing.Size(88, 13)
        Me.lblSoupMeditrn.TabIndex = 126
        Me.lblSoupMeditrn.Text = "Mediterranean"
        Me.SMMdSldMeditrn.BackColor = System.Drawing.Color.LavenderBlush
        Me.SMMdSldMeditrn.Location = New System.Drawing.Point(512, 162)
        Me.SMMdSldMeditrn.Name = "SMMdSldMeditrn"
        Me.SMMdSldMeditrn.Size = New System.Drawing.Size(77, 20)
        Me.SMMdSldMeditrn.TabIndex = 43
        Me.lblCobb.AutoSize = True
        Me.lblCobb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCobb.Location = New System.Drawing.Point(418, 139)
        Me.lblCobb.Name = "lblCobb"
        Me.lblCobb.Size = New System.Drawing.Size(36, 13)
        Me.lblCobb.TabIndex = 124
        Me.lblCobb.Text = "Cobb"
        Me.SMMdSldCobb.BackColor = System.Drawing.Color.LavenderBlush
        Me.SMMdSldCobb.Location = New System.Drawing.Point(512, 136)
        Me.SMMdSldCobb.Name = "SMMdSldCobb"
        Me.SMMdSldCobb.Size = New System.Drawing.Size(77, 20)
        Me.SMMdSldCobb.TabIndex = 42
        Me.lblSaladsChkCaesar.AutoSize = True
        Me.lblSaladsChkCaesar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaladsChkCaesar.Location = New System.Drawing.Point(418, 113)
        Me.lblSaladsChkCaesar.Name = "lblSaladsChkCaesar"
        Me.lblSaladsChkCaesar.Size = New System.Drawing.Size(72, 13)
        Me.lblSaladsChkCaesar.TabIndex = 122
        Me.lblSaladsChkCaesar.Text = "Chk Caesar"
        Me.SMMdSldChkCaesar.BackColor = System.Drawing.Color.LavenderBlush
        Me.SMMdSldChkCaesar.Location = New System.Drawing.Point(512, 110)
        Me.SMMdSldChkCaesar.Name = "SMMdSldChkCaesar"
        Me.SMMdSldChkCaesar.Size = New System.Drawing.Size(77, 20)
        Me.SMMdSldChkCaesar.TabIndex = 41
        Me.lblSaladsCaesar.AutoSize = True
        Me.lblSaladsCaesar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaladsCaesar.Location = New System.Drawing.Point(418, 87)
        Me.lblSaladsCaesar.Name = "lblSaladsCaesar"
        Me.lblSaladsCaesar.Size = New System.Drawing.Size(46, 13)
        Me.lblSaladsCaesar.TabIndex = 120
        Me.lblSaladsCaesar.Text = "Caesar"
        Me.SMMdSldCaesar.BackColor = System.Drawing.Color.LavenderBlush
        Me.SMMdSldCaesar.Location = New System.Drawing.Point(512, 84)
        Me.SMMdSldCaesar.Name = "SMMdSldCaesar"
        Me.SMMdSldCaesar.Size = New System.Drawing.Size(77, 20)
        Me.SMMdSldCaesar.TabIndex = 40
        Me.lblSaladsSideSalad.AutoSize = True
        Me.lblSaladsSideSalad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaladsSideSalad.Location = New System.Drawing.Point(418, 61)
        Me.lblSaladsSideSalad.Name = "lblSaladsSideSalad"
        Me.lblSaladsSideSalad.Size = New System.Drawing.Size(68, 13)
        Me.lblSaladsSideSalad.TabIndex = 118
        Me.lblSaladsSideSalad.Text = "Side Salad"
        Me.SMMdSldSide.BackColor = System.Drawing.Color.LavenderBlush
        Me.SMMdSldSide.Location = New System.Drawing.Point(512, 58)
        Me.SMMdSldSide.Name = "SMMdSldSide"
        Me.SMMdSldSide.Size = New System.Drawing.Size(77, 20)
        Me.SMMdSldSide.TabIndex = 39
        Me.lblMediumSizeSalad.AutoSize = True
        Me.lblMediumSizeSalad.ForeColor = System.Drawing.Color.Yellow
        Me.lblMediumSizeSalad.Location = New System.Drawing.Point(523, 16)
        Me.lblMediumSizeSalad.Name = "lblMediumSizeSalad"
        Me.lblMediumSizeSalad.Size = New System.Drawing.Size(50, 13)
        Me.lblMediumSizeSalad.TabIndex = 116
        Me.lblMediumSizeSalad.Text = "Medium"
        Me.lblSaladsFavorite.AutoSize = True
        Me.lblSaladsFavorite.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaladsFavorite.Location = New System.Drawing.Point(418, 35)
        Me.lblSaladsFavorite.Name = "lblSaladsFavorite"
        Me.lblSaladsFavorite.Size = New System.Drawing.Size(53, 13)
        Me.lblSaladsFavorite.TabIndex = 115
        Me.lblSaladsFavorite.Text = "Favorite"
        Me.SMMdSldFavorite.BackColor = System.Drawing.Color.LavenderBlush
        Me.SMMdSldFavorite.Location = New System.Drawing.Point(512, 32)
        Me.SMMdSldFavorite.Name = "SMMdSldFavorite"
        Me.SMMdSldFavorite.Size = New System.Drawing.Size(77, 20)
        Me.SMMdSldFavorite.TabIndex = 38
        Me.lblCmboSmoothie.AutoSize = True
        Me.lblCmboSmoothie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCmboSmoothie.Location = New System.Drawing.Point(6, 419)
        Me.lblCmboSmoothie.Name = "lblCmboSmoothie"
        Me.lblCmboSmoothie.Size = New System.Drawing.Size(59, 13)
        Me.lblCmboSmoothie.TabIndex = 113
        Me.lblCmboSmoothie.Text = "Smoothie"
        Me.SMComboSmoothie.Location = New System.Drawing.Point(70, 416)
        Me.SMComboSmoothie.Name = "SMComboSmoothie"
        Me.SMComboSmoothie.Size = New System.Drawing.Size(77, 20)
        Me.SMComboSmoothie.TabIndex = 30
        Me.lblCmboShake.AutoSize = True
        Me.lblCmboShake.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCmboShake.Location = New System.Drawing.Point(6, 393)
        Me.lblCmboShake.Name = "lblCmboShake"
        Me.lblCmboShake.Size = New System.Drawing.Size(43, 13)
        Me.lblCmboShake.TabIndex = 111
        Me.lblCmboShake.Text = "Shake"
        Me.SMComboShake.Location = New System.Drawing.Point(70, 390)
        Me.SMComboShake.Name = "SMComboShake"
        Me.SMComboShake.Size = New System.Drawing.Size(77, 20)
        Me.SMComboShake.TabIndex = 29
        Me.lblCmboSalad.AutoSize = True
        Me.lblCmboSalad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCmboSalad.Location = New System.Drawing.Point(6, 367)
        Me.lblCmboSalad.Name = "lblCmboSalad"
        Me.lblCmboSalad.Size = New System.Drawing.Size(39, 13)
        Me.lblCmboSalad.TabIndex = 109
        Me.lblCmboSalad.Text = "Salad"
        Me.SMComboSalad.Location = New System.Drawing.Point(70, 364)
        Me.SMComboSalad.Name = "SMComboSalad"
        Me.SMComboSalad.Size = New System.Drawing.Size(77, 20)
        Me.SMComboSalad.TabIndex = 28
        Me.lblCmboWrap.AutoSize = True
        Me.lblCmboWrap.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCmboWrap.Location = New System.Drawing.Point(6, 341)
        Me.lblCmboWrap.Name = "lblCmboWrap"
        Me.lblCmboWrap.Size = New System.Drawing.Size(37, 13)
        Me.lblCmboWrap.TabIndex = 107
        Me.lblCmboWrap.Text = "Wrap"
        Me.SMComboWrap.Location = New System.Drawing.Point(70, 338)
        Me.SMComboWrap.Name = "SMComboWrap"
        Me.SMComboWrap.Size = New System.Drawing.Size(77, 20)
        Me.SMComboWrap.TabIndex = 27
        Me.lblCmboPanini.AutoSize = True
        Me.lblCmboPanini.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCmboPanini.Location = New System.Drawing.Point(6, 315)
        Me.lblCmboPanini.Name = "lblCmboPanini"
        Me.lblCmboPanini.Size = New System.Drawing.Size(42, 13)
        Me.lblCmboPanini.TabIndex = 105
        Me.lblCmboPanini.Text = "Panini"
        Me.SMComboPanini.Location = New System.Drawing.Point(70, 312)
        Me.SMComboPanini.Name = "SMComboPanini"
        Me.SMComboPanini.Size = New System.Drawing.Size(77, 20)
        Me.SMComboPanini.TabIndex = 26
        Me.lblComboItems.AutoSize = True
        Me.lblComboItems.ForeColor = System.Drawing.Color.Yellow
        Me.lblComboItems.Location = New System.Drawing.Point(6, 266)
        Me.lblComboItems.Name = "lblComboItems"
        Me.lblComboItems.Size = New System.Drawing.Size(79, 13)
        Me.lblComboItems.TabIndex = 103
        Me.lblComboItems.Text = "Combo Items"
        Me.lblCmboSandwich.AutoSize = True
        Me.lblCmboSandwich.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCmboSandwich.Location = New System.Drawing.Point(6, 289)
        Me.lblCmboSandwich.Name = "lblCmboSandwich"
        Me.lblCmboSandwich.Size = New System.Drawing.Size(62, 13)
        Me.lblCmboSandwich.TabIndex = 102
        Me.lblCmboSandwich.Text = "Sandwich"
        Me.SMComboSandwich.Location = New System.Drawing.Point(70, 286)
        Me.SMComboSandwich.Name = "SMComboSandwich"
        Me.SMComboSandwich.Size = New System.Drawing.Size(77, 20)
        Me.SMComboSandwich.TabIndex = 25
        Me.lblSoupTopping.AutoSize = True
        Me.lblSoupTopping.ForeColor = System.Drawing.Color.Yellow
        Me.lblSoupTopping.Location = New System.Drawing.Point(6, 188)
        Me.lblSoupTopping.Name = "lblSoupTopping"
        Me.lblSoupTopping.Size = New System.Drawing.Size(86, 13)
        Me.lblSoupTopping.TabIndex = 100
        Me.lblSoupTopping.Text = "Soup Topping"
        Me.lblSoupToppingTop.AutoSize = True
        Me.lblSoupToppingTop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSoupToppingTop.Location = New System.Drawing.Point(6, 210)
        Me.lblSoupToppingTop.Name = "lblSoupToppingTop"
        Me.lblSoupToppingTop.Size = New System.Drawing.Size(29, 13)
        Me.lblSoupToppingTop.TabIndex = 99
        Me.lblSoupToppingTop.Text = "Top"
        Me.SMSaladAlsFav.Location = New System.Drawing.Point(512, 244)
        Me.SMSaladAlsFav.Name = "SMSaladAlsFav"
        Me.SMSaladAlsFav.Size = New System.Drawing.Size(77, 20)
        Me.SMSaladAlsFav.TabIndex = 46
        Me.lblSoupDaily.AutoSize = True
        Me.lblSoupDaily.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSoupDaily.Location = New System.Drawing.Point(6, 165)
        Me.lblSoupDaily.Name = "lblSoupDaily"
        Me.lblSoupDaily.Size = New System.Drawing.Size(35, 13)
        Me.lblSoupDaily.TabIndex = 58
        Me.lblSoupDaily.Text = "Daily"
        Me.SMSpDailyCup.BackColor = System.Drawing.Color.LavenderBlush
        Me.SMSpDailyCup.Location = New System.Drawing.Point(71, 162)
        Me.SMSpDailyCup.Name = "SMSpDailyCup"
        Me.SMSpDailyCup.Size = New System.Drawing.Size(77, 20)
        Me.SMSpDailyCup.TabIndex = 5
        Me.lblSoupSpecialty.AutoSize = True
        Me.lblSoupSpecialty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSoupSpecialty.Location = New System.Drawing.Point(6, 139)
        Me.lblSoupSpecialty.Name = "lblSoupSpecialty"
        Me.lblSoupSpecialty.Size = New System.Drawing.Size(59, 13)
        Me.lblSoupSpecialty.TabIndex = 56
        Me.lblSoupSpecialty.Text = "Specialty"
        Me.SMSpSpecialtyCup.BackColor = System.Drawing.Color.LavenderBlush
        Me.SMSpSpecialtyCup.Location = New System.Drawing.Point(71, 136)
        Me.SMSpSpecialtyCup.Name = "SMSpSpecialtyCup"
        Me.SMSpSpecialtyCup.Size = New System.Drawing.Size(77, 20)
        Me.SMSpSpecialtyCup.TabIndex = 4
        Me.lblSoupChili.AutoSize = True
        Me.lblSoupChili.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSoupChili.Location = New System.Drawing.Point(6, 113)
        Me.lblSoupChili.Name = "lblSoupChili"
        Me.lblSoupChili.Size = New System.Drawing.Size(34, 13)
        Me.lblSoupChili.TabIndex = 54
        Me.lblSoupChili.Text = "Chilli"
        Me.SMSpChiliCup.BackColor = System.Drawing.Color.LavenderBlush
        Me.SMSpChiliCup.Location = New System.Drawing.Point(71, 110)
        Me.SMSpChiliCup.Name = "SMSpChiliCup"
        Me.SMSpChiliCup.Size = New System.Drawing.Size(77, 20)
        Me.SMSpChiliCup.TabIndex = 3
        Me.lblSoupSeafood.AutoSize = True
        Me.lblSoupSeafood.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSoupSeafood.Location = New System.Drawing.Point(6, 87)
        Me.lblSoupSeafood.Name = "lblSoupSeafood"
        Me.lblSoupSeafood.Size = New System.Drawing.Size(54, 13)
        Me.lblSoupSeafood.TabIndex = 52
        Me.lblSoupSeafood.Text = "Seafood"
        Me.SMSpSeafoodCup.BackColor = System.Drawing.Color.LavenderBlush
        Me.SMSpSeafoodCup.Location = New System.Drawing.Point(71, 84)
        Me.SMSpSeafoodCup.Name = "SMSpSeafoodCup"
        Me.SMSpSeafoodCup.Size = New System.Drawing.Size(77, 20)
        Me.SMSpSeafoodCup.TabIndex = 2
        Me.lblSoupMeat.AutoSize = True
        Me.lblSoupMeat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSoupMeat.Location = New System.Drawing.Point(6, 61)
        Me.lblSoupMeat.Name = "lblSoupMeat"
        Me.lblSoupMeat.Size = New System.Drawing.Size(35, 13)
        Me.lblSoupMeat.TabIndex = 50
        Me.lblSoupMeat.Text = "Meat"
        Me.SMSpMeatCup.BackColor = System.Drawing.Color.LavenderBlush
        Me.SMSpMeatCup.Location = New System.Drawing.Point(71, 58)
        Me.SMSpMeatCup.Name = "SMSpMeatCup"
        Me.SMSpMeatCup.Size = New System.Drawing.Size(77, 20)
        Me.SMSpMeatCup.TabIndex = 1
        Me.lblCupSize.AutoSize = True
        Me.lblCupSize.ForeColor = System.Drawing.Color.Yellow
        Me.lblCupSize.Location = New System.Drawing.Point(97, 16)
        Me.lblCupSize.Name = "lblCupSize"
        Me.lblCupSize.Size = New System.Drawing.Size(29, 13)
        Me.lblCupSize.TabIndex = 48
        Me.lblCupSize.Text = "Cup"
        Me.lblSoupVege.AutoSize = True
        Me.lblSoupVege.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSoupVege.Location = New System.Drawing.Point(6, 35)
        Me.lblSoupVege.Name = "lblSoupVege"
        Me.lblSoupVege.Size = New System.Drawing.Size(36, 13)
        Me.lblSoupVege.TabIndex = 1
        Me.lblSoupVege.Text = "Vege"
        Me.SMSpVegeCup.BackColor = System.Drawing.Color.LavenderBlush
        Me.SMSpVegeCup.Location = New System.Drawing.Point(71, 32)
        Me.SMSpVegeCup.Name = "SMSpVegeCup"
        Me.SMSpVegeCup.Size = New System.Drawing.Size(77, 20)
        Me.SMSpVegeCup.TabIndex = 0
        Me.TabPage_Blimpie.BackgroundImage = CType(resources.GetObject("TabPage_Blimpie.BackgroundImage"), System.Drawing.Image)
        Me.TabPage_Blimpie.Controls.Add(Me.gbBlimpiePix)
        Me.TabPage_Blimpie.Controls.Add(Me.gbBlimpieBevs)
        Me.TabPage_Blimpie.Controls.Add(Me.gbBlimpieFrshFavs)
        Me.TabPage_Blimpie.Controls.Add(Me.gbBlimpieOther)
        Me.TabPage_Blimpie.Controls.Add(Me.gbBlimpieSubs)
        Me.TabPage_Blimpie.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_Blimpie.Name = "TabPage_Blimpie"
        Me.TabPage_Blimpie.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Blimpie.Size = New System.Drawing.Size(822, 643)
        Me.TabPage_Blimpie.TabIndex = 9
        Me.TabPage_Blimpie.Text = "Blimpie"
        Me.TabPage_Blimpie.UseVisualStyleBackColor = True
        Me.gbBlimpiePix.BackColor = System.Drawing.Color.White
        Me.gbBlimpiePix.Controls.Add(Me.PictureBox1)
        Me.gbBlimpiePix.Location = New System.Drawing.Point(6, 6)
        Me.gbBlimpiePix.Name = "gbBlimpiePix"
        Me.gbBlimpiePix.Size = New System.Drawing.Size(810, 103)
        Me.gbBlimpiePix.TabIndex = 105
        Me.gbBlimpiePix.TabStop = False
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(277, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(260, 84)
        Me.PictureBox1.TabIndex = 104
        Me.PictureBox1.TabStop = False
        Me.gbBlimpieBevs.BackColor = System.Drawing.Color.Gray
        Me.gbBlimpieBevs.Controls.Add(Me.lblBlimpieBevsLarge)
        Me.gbBlimpieBevs.Controls.Add(Me.lblBlimpieBevsRegular)
        Me.gbBlimpieBevs.Controls.Add(Me.BLBevSodaLrg)
        Me.gbBlimpieBevs.Controls.Add(Me.gbBlimpieBevsWaterTx)
        Me.gbBlimpieBevs.Controls.Add(Me.gbBlimpieBevsSodaTx)
        Me.gbBlimpieBevs.Controls.Add(Me.lblBlimpieBevsWater)
        Me.gbBlimpieBevs.Controls.Add(Me.BLBevWater)
        Me.gbBlimpieBevs.Controls.Add(Me.lblBlimpieBevsSoda)
        Me.gbBlimpieBevs.Controls.Add(Me.BLBevSodaReg)
        Me.gbBlimpieBevs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbBlimpieBevs.ForeColor = System.Drawing.Color.White
        Me.gbBlimpieBevs.Location = New System.Drawing.Point(283, 346)
        Me.gbBlimpieBevs.Name = "gbBlimpieBevs"
        Me.gbBlimpieBevs.Size = New System.Drawing.Size(271, 291)
        Me.gbBlimpieBevs.TabIndex = 2
        Me.gbBlimpieBevs.TabStop = False
        Me.gbBlimpieBevs.Text = "BEVERAGES"
        Me.lblBlimpieBevsLarge.AutoSize = True
        Me.lblBlimpieBevsLarge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlimpieBevsLarge.ForeColor = System.Drawing.Color.Yellow
        Me.lblBlimpieBevsLarge.Location = New System.Drawing.Point(159, 29)
        Me.lblBlimpieBevsLarge.Name = "lblBlimpieBevsLarge"
        Me.lblBlimpieBevsLarge.Size = New System.Drawing.Size(39, 13)
        Me.lblBlimpieBevsLarge.TabIndex = 221
        Me.lblBlimpieBevsLarge.Text = "Large"
        Me.lblBlimpieBevsRegular.AutoSize = True
        Me.lblBlimpieBevsRegular.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlimpieBevsRegular.ForeColor = System.Drawing.Color.Yellow
        Me.lblBlimpieBevsRegular.Location = New System.Drawing.Point(76, 29)
        Me.lblBlimpieBevsRegular.Name = "lblBlimpieBevsRegular"
        Me.lblBlimpieBevsRegular.Size = New System.Drawing.Size(51, 13)
        Me.lblBlimpieBevsRegular.TabIndex = 220
        Me.lblBlimpieBevsRegular.Text = "Regular"
        Me.BLBevSodaLrg.Location = New System.Drawing.Point(162, 47)
        Me.BLBevSodaLrg.Name = "BLBevSodaLrg"
        Me.BLBevSodaLrg.Size = New System.Drawing.Size(77, 20)
        Me.BLBevSodaLrg.TabIndex = 1
        Me.gbBlimpieBevsWaterTx.BackColor = System.Drawing.Color.Black
        Me.gbBlimpieBevsWaterTx.Controls.Add(Me.rbBlimpieBevsWaterTxN)
        Me.gbBlimpieBevsWaterTx.Controls.Add(Me.rbBlimpieBevsWaterTxY)
        Me.gbBlimpieBevsWaterTx.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbBlimpieBevsWaterTx.Location = New System.Drawing.Point(77, 183)
        Me.gbBlimpieBevsWaterTx.Name = "gbBlimpieBevsWaterTx"
        Me.gbBlimpieBevsWaterTx.Size = New System.Drawing.Size(84, 38)
        Me.gbBlimpieBevsWaterTx.TabIndex = 199
        Me.gbBlimpieBevsWaterTx.TabStop = False
        Me.gbBlimpieBevsWaterTx.Text = "Taxed?"
        Me.rbBlimpieBevsWaterTxN.AutoSize = True
        Me.rbBlimpieBevsWaterTxN.Location = New System.Drawing.Point(45, 15)
        Me.rbBlimpieBevsWaterTxN.Name = "rbBlimpieBevsWaterTxN"
        Me.rbBlimpieBevsWaterTxN.Size = New System.Drawing.Size(34, 17)
        Me.rbBlimpieBevsWaterTxN.TabIndex = 1
        Me.rbBlimpieBevsWaterTxN.TabStop = True
        Me.rbBlimpieBevsWaterTxN.Text = "N"
        Me.rbBlimpieBevsWaterTxN.UseVisualStyleBackColor = True
        Me.rbBlimpieBevsWaterTxY.AutoSize = True
        Me.rbBlimpieBevsWaterTxY.Location = New System.Drawing.Point(6, 15)
        Me.rbBlimpieBevsWaterTxY.Name = "rbBlimpieBevsWaterTxY"
        Me.rbBlimpieBevsWaterTxY.Size = New System.Drawing.Size(33, 17)
        Me.rbBlimpieBevsWaterTxY.TabIndex = 0
        Me.rbBlimpieBevsWaterTxY.TabStop = True
        Me.rbBlimpieBevsWaterTxY.Text = "Y"
        Me.rbBlimpieBevsWaterTxY.UseVisualStyleBackColor = True
        Me.gbBlimpieBevsSodaTx.BackColor = System.Drawing.Color.Black
        Me.gbBlimpieBevsSodaTx.Controls.Add(Me.rbBlimpieBevsSodaTxN)
        Me.gbBlimpieBevsSodaTx.Controls.Add(Me.rbBlimpieBevsSodaTxY)
        Me.gbBlimpieBevsSodaTx.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbBlimpieBevsSodaTx.Location = New System.Drawing.Point(77, 82)
        Me.gbBlimpieBevsSodaTx.Name = "gbBlimpieBevsSodaTx"
        Me.gbBlimpieBevsSodaTx.Size = New System.Drawing.Size(84, 38)
        Me.gbBlimpieBevsSodaTx.TabIndex = 99
        Me.gbBlimpieBevsSodaTx.TabStop = False
        Me.gbBlimpieBevsSodaTx.Text = "Taxed?"
        Me.rbBlimpieBevsSodaTxN.AutoSize = True
        Me.rbBlimpieBevsSodaTxN.Location = New System.Drawing.Point(45, 15)
        Me.rbBlimpieBevsSodaTxN.Name = "rbBlimpieBevsSodaTxN"
        Me.rbBlimpieBevsSodaTxN.Size = New System.Drawing.Size(34, 17)
        Me.rbBlimpieBevsSodaTxN.TabIndex = 1
        Me.rbBlimpieBevsSodaTxN.TabStop = True
        Me.rbBlimpieBevsSodaTxN.Text = "N"
        Me.rbBlimpieBevsSodaTxN.UseVisualStyleBackColor = True
        Me.rbBlimpieBevsSodaTxY.AutoSize = True
        Me.rbBlimpieBevsSodaTxY.Location = New System.Drawing.Point(6, 15)
        Me.rbBlimpieBevsSodaTxY.Name = "rbBlimpieBevsSodaTxY"
        Me.rbBlimpieBevsSodaTxY.Size = New System.Drawing.Size(33, 17)
        Me.rbBlimpieBevsSodaTxY.TabIndex = 0
        Me.rbBlimpieBevsSodaTxY.TabStop = True
        Me.rbBlimpieBevsSodaTxY.Text = "Y"
        Me.rbBlimpieBevsSodaTxY.UseVisualStyleBackColor = True
        Me.lblBlimpieBevsWater.AutoSize = True
        Me.lblBlimpieBevsWater.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlimpieBevsWater.Location = New System.Drawing.Point(6, 152)
        Me.lblBlimpieBevsWater.Name = "lblBlimpieBevsWater"
        Me.lblBlimpieBevsWater.Size = New System.Drawing.Size(41, 13)
        Me.lblBlimpieBevsWater.TabIndex = 216
        Me.lblBlimpieBevsWater.Text = "Water"
        Me.BLBevWater.Location = New System.Drawing.Point(77, 148)
        Me.BLBevWater.Name = "BLBevWater"
        Me.BLBevWater.Size = New System.Drawing.Size(77, 20)
        Me.BLBevWater.TabIndex = 2
        Me.lblBlimpieBevsSoda.AutoSize = True
        Me.lblBlimpieBevsSoda.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlimpieBevsSoda.Location = New System.Drawing.Point(6, 51)
        Me.lblBlimpieBevsSoda.Name = "lblBlimpieBevsSoda"
        Me.lblBlimpieBevsSoda.Size = New System.Drawing.Size(36, 13)
        Me.lblBlimpieBevsSoda.TabIndex = 215
        Me.lblBlimpieBevsSoda.Text = "Soda"
        Me.BLBevSodaReg.Location = New System.Drawing.Point(77, 47)
        Me.BLBevSodaReg.Name = "BLBevSodaReg"
        Me.BLBevSodaReg.Size = New System.Drawing.Size(77, 20)
        Me.BLBevSodaReg.TabIndex = 0
        Me.gbBlimpieFrshFavs.BackColor = System.Drawing.Color.Gray
        Me.gbBlimpieFrshFavs.Controls.Add(Me.gbBlimpieFrshFavsTx)
        Me.gbBlimpieFrshFavs.Controls.Add(Me.BLFrsFavChiliBwl)
        Me.gbBlimpieFrshFavs.Controls.Add(Me.lblBlimpieFrshFavsChili)
        Me.gbBlimpieFrshFavs.Controls.Add(Me.BLFrsFavChiliCup)
        Me.gbBlimpieFrshFavs.Controls.Add(Me.lblBlimpieFrshFavsBowl)
        Me.gbBlimpieFrshFavs.Controls.Add(Me.lblBlimpieFrshFavsCup)
        Me.gbBlimpieFrshFavs.Controls.Add(Me.BLFrsFavSoupBwl)
        Me.gbBlimpieFrshFavs.Controls.Add(Me.lblBlimpieFrshFavsSoup)
        Me.gbBlimpieFrshFavs.Controls.Add(Me.BLFrsFavSoupCup)
        Me.gbBlimpieFrshFavs.Controls.Add(Me.lblBlimpieFrshFavsCaesar)
        Me.gbBlimpieFrshFavs.Controls.Add(Me.BLFrsFavCaesarSld)
        Me.gbBlimpieFrshFavs.Controls.Add(Me.lblBlimpieFrshFavsSoupSalad)
        Me.gbBlimpieFrshFavs.Controls.Add(Me.BLFrsFavSoupAndSalad)
        Me.gbBlimpieFrshFavs.Controls.Add(Me.lblBlimpieFrshFavsGarden)
        Me.gbBlimpieFrshFavs.Controls.Add(Me.BLFrsFavGardenSld)
        Me.gbBlimpieFrshFavs.Controls.Add(Me.lblBlimpieFrshFavsClub)
        Me.gbBlimpieFrshFavs.Controls.Add(Me.BLFrsFavClubSld)
        Me.gbBlimpieFrshFavs.Controls.Add(Me.lblBlimpieFrshFavsAntipasto)
        Me.gbBlimpieFrshFavs.Controls.Add(Me.BLFrsFavAntipastoSld)
        Me.gbBlimpieFrshFavs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbBlimpieFrshFavs.ForeColor = System.Drawing.Color.White
        Me.gbBlimpieFrshFavs.Location = New System.Drawing.Point(6, 346)
        Me.gbBlimpieFrshFavs.Name = "gbBlimpieFrshFavs"
        Me.gbBlimpieFrshFavs.Size = New System.Drawing.Size(271, 291)
        Me.gbBlimpieFrshFavs.TabIndex = 1
        Me.gbBlimpieFrshFavs.TabStop = False
        Me.gbBlimpieFrshFavs.Text = "FRESH FAVORITES"
        Me.gbBlimpieFrshFavsTx.BackColor = System.Drawing.Color.Black
        Me.gbBlimpieFrshFavsTx.Controls.Add(Me.rbBlimpieFrshFavsTxN)
        Me.gbBlimpieFrshFavsTx.Controls.Add(Me.rbBlimpieFrshFavsTxY)
        Me.gbBlimpieFrshFavsTx.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.gbBlimpieFrshFavsTx.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbBlimpieFrshFavsTx.Location = New System.Drawing.Point(3, 244)
        Me.gbBlimpieFrshFavsTx.Name = "gbBlimpieFrshFavsTx"
        Me.gbBlimpieFrshFavsTx.Size = New System.Drawing.Size(265, 44)
        Me.gbBlimpieFrshFavsTx.TabIndex = 99
        Me.gbBlimpieFrshFavsTx.TabStop = False
        Me.gbBlimpieFrshFavsTx.Text = "Can this group ever be taxed?"
        Me.rbBlimpieFrshFavsTxN.AutoSize = True
        Me.rbBlimpieFrshFavsTxN.Location = New System.Drawing.Point(45, 15)
        Me.rbBlimpieFrshFavsTxN.Name = "rbBlimpieFrshFavsTxN"
        Me.rbBlimpieFrshFavsTxN.Size = New System.Drawing.Size(34, 17)
        Me.rbBlimpieFrshFavsTxN.TabIndex = 1
        Me.rbBlimpieFrshFavsTxN.TabStop = True
        Me.rbBlimpieFrshFavsTxN.Text = "N"
        Me.rbBlimpieFrshFavsTxN.UseVisualStyleBackColor = True
        Me.rbBlimpieFrshFavsTxY.AutoSize = True
        Me.rbBlimpieFrshFavsTxY.Location = New System.Drawing.Point(6, 15)
        Me.rbBlimpieFrshFavsTxY.Name = "rbBlimpieFrshFavsTxY"
        Me.rbBlimpieFrshFavsTxY.Size = New System.Drawing.Size(33, 17)
        Me.rbBlimpieFrshFavsTxY.TabIndex = 0
        Me.rbBlimpieFrshFavsTxY.TabStop = True
        Me.rbBlimpieFrshFavsTxY.Text = "Y"
        Me.rbBlimpieFrshFavsTxY.UseVisualStyleBackColor = True
        Me.BLFrsFavChiliBwl.Location = New System.Drawing.Point(184, 197)
        Me.BLFrsFavChiliBwl.Name = "BLFrsFavChiliBwl"
        Me.BLFrsFavChiliBwl.Size = New System.Drawing.Size(77, 20)
        Me.BLFrsFavChiliBwl.TabIndex = 8
        Me.lblBlimpieFrshFavsChili.AutoSize = True
        Me.lblBlimpieFrshFavsChili.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlimpieFrshFavsChili.Location = New System.Drawing.Point(6, 200)
        Me.lblBlimpieFrshFavsChili.Name = "lblBlimpieFrshFavsChili"
        Me.lblBlimpieFrshFavsChili.Size = New System.Drawing.Size(31, 13)
        Me.lblBlimpieFrshFavsChili.TabIndex = 101
        Me.lblBlimpieFrshFavsChili.Text = "Chili"
        Me.BLFrsFavChiliCup.Location = New System.Drawing.Point(101, 197)
        Me.BLFrsFavChiliCup.Name = "BLFrsFavChiliCup"
        Me.BLFrsFavChiliCup.Size = New System.Drawing.Size(77, 20)
        Me.BLFrsFavChiliCup.TabIndex = 6
        Me.lblBlimpieFrshFavsBowl.AutoSize = True
        Me.lblBlimpieFrshFavsBowl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlimpieFrshFavsBowl.ForeColor = System.Drawing.Color.Yellow
        Me.lblBlimpieFrshFavsBowl.Location = New System.Drawing.Point(181, 155)
        Me.lblBlimpieFrshFavsBowl.Name = "lblBlimpieFrshFavsBowl"
        Me.lblBlimpieFrshFavsBowl.Size = New System.Drawing.Size(34, 13)
        Me.lblBlimpieFrshFavsBowl.TabIndex = 99
        Me.lblBlimpieFrshFavsBowl.Text = "Bowl"
        Me.lblBlimpieFrshFavsCup.AutoSize = True
        Me.lblBlimpieFrshFavsCup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlimpieFrshFavsCup.ForeColor = System.Drawing.Color.Yellow
        Me.lblBlimpieFrshFavsCup.Location = New System.Drawing.Point(98, 155)
        Me.lblBlimpieFrshFavsCup.Name = "lblBlimpieFrshFavsCup"
        Me.lblBlimpieFrshFavsCup.Size = New System.Drawing.Size(29, 13)
        Me.lblBlimpieFrshFavsCup.TabIndex = 98
        Me.lblBlimpieFrshFavsCup.Text = "Cup"
        Me.BLFrsFavSoupBwl.Location = New System.Drawing.Point(184, 171)
        Me.BLFrsFavSoupBwl.Name = "BLFrsFavSoupBwl"
        Me.BLFrsFavSoupBwl.Size = New System.Drawing.Size(77, 20)
        Me.BLFrsFavSoupBwl.TabIndex = 7
        Me.lblBlimpieFrshFavsSoup.AutoSize = True
        Me.lblBlimpieFrshFavsSoup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlimpieFrshFavsSoup.Location = New System.Drawing.Point(6, 174)
        Me.lblBlimpieFrshFavsSoup.Name = "lblBlimpieFrshFavsSoup"
        Me.lblBlimpieFrshFavsSoup.Size = New System.Drawing.Size(36, 13)
        Me.lblBlimpieFrshFavsSoup.TabIndex = 93
        Me.lblBlimpieFrshFavsSoup.Text = "Soup"
        Me.BLFrsFavSoupCup.Location = New System.Drawing.Point(101, 171)
        Me.BLFrsFavSoupCup.Name = "BLFrsFavSoupCup"
        Me.BLFrsFavSoupCup.Size = New System.Drawing.Size(77, 20)
        Me.BLFrsFavSoupCup.TabIndex = 5
        Me.lblBlimpieFrshFavsCaesar.AutoSize = True
        Me.lblBlimpieFrshFavsCaesar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlimpieFrshFavsCaesar.Location = New System.Drawing.Point(6, 51)
        Me.lblBlimpieFrshFavsCaesar.Name = "lblBlimpieFrshFavsCaesar"
        Me.lblBlimpieFrshFavsCaesar.Size = New System.Drawing.Size(46, 13)
        Me.lblBlimpieFrshFavsCaesar.TabIndex = 87
        Me.lblBlimpieFrshFavsCaesar.Text = "Caesar"
        Me.BLFrsFavCaesarSld.Location = New System.Drawing.Point(101, 48)
        Me.BLFrsFavCaesarSld.Name = "BLFrsFavCaesarSld"
        Me.BLFrsFavCaesarSld.Size = New System.Drawing.Size(77, 20)
        Me.BLFrsFavCaesarSld.TabIndex = 1
        Me.lblBlimpieFrshFavsSoupSalad.AutoSize = True
        Me.lblBlimpieFrshFavsSoupSalad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlimpieFrshFavsSoupSalad.Location = New System.Drawing.Point(6, 129)
        Me.lblBlimpieFrshFavsSoupSalad.Name = "lblBlimpieFrshFavsSoupSalad"
        Me.lblBlimpieFrshFavsSoupSalad.Size = New System.Drawing.Size(62, 13)
        Me.lblBlimpieFrshFavsSoupSalad.TabIndex = 8
        Me.lblBlimpieFrshFavsSoupSalad.Text = "Soup & Sal"
        Me.BLFrsFavSoupAndSalad.Location = New System.Drawing.Point(101, 126)
        Me.BLFrsFavSoupAndSalad.Name = "BLFrsFavSoupAndSalad"
        Me.BLFrsFavSoupAndSalad.Size = New System.Drawing.Size(77, 20)
        Me.BLFrsFavSoupAndSalad.TabIndex = 4
        Me.lblBlimpieFrshFavsGarden.AutoSize = True
        Me.lblBlimpieFrshFavsGarden.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlimpieFrshFavsGarden.Location = New System.Drawing.Point(6, 103)
        Me.lblBlimpieFrshFavsGarden.Name = "lblBlimpieFrshFavsGarden"
        Me.lblBlimpieFrshFavsGarden.Size = New System.Drawing.Size(48, 13)
        Me.lblBlimpieFrshFavsGarden.TabIndex = 6
        Me.lblBlimpieFrshFavsGarden.Text = "Garden"
        Me.BLFrsFavGardenSld.Location = New System.Drawing.Point(101, 100)
        Me.BLFrsFavGardenSld.Name = "BLFrsFavGardenSld"
        Me.BLFrsFavGardenSld.Size = New System.Drawing.Size(77, 20)
        Me.BLFrsFavGardenSld.TabIndex = 3
        Me.lblBlimpieFrshFavsClub.AutoSize = True
        Me.lblBlimpieFrshFavsClub.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlimpieFrshFavsClub.Location = New System.Drawing.Point(6, 77)
        Me.lblBlimpieFrshFavsClub.Name = "lblBlimpieFrshFavsClub"
        Me.lblBlimpieFrshFavsClub.Size = New System.Drawing.Size(32, 13)
        Me.lblBlimpieFrshFavsClub.TabIndex = 4
        Me.lblBlimpieFrshFavsClub.Text = "Club"
        Me.BLFrsFavClubSld.Location = New System.Drawing.Point(101, 74)
        Me.BLFrsFavClubSld.Name = "BLFrsFavClubSld"
        Me.BLFrsFavClubSld.Size = New System.Drawing.Size(77, 20)
        Me.BLFrsFavClubSld.TabIndex = 2
        Me.lblBlimpieFrshFavsAntipasto.AutoSize = True
        Me.lblBlimpieFrshFavsAntipasto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlimpieFrshFavsAntipasto.Location = New System.Drawing.Point(6, 25)
        Me.lblBlimpieFrshFavsAntipasto.Name = "lblBlimpieFrshFavsAntipasto"
        Me.lblBlimpieFrshFavsAntipasto.Size = New System.Drawing.Size(60, 13)
        Me.lblBlimpieFrshFavsAntipasto.TabIndex = 1
        Me.lblBlimpieFrshFavsAntipasto.Text = "Anitpasto"
        Me.BLFrsFavAntipastoSld.Location = New System.Drawing.Point(101, 22)
        Me.BLFrsFavAntipastoSld.Name = "BLFrsFavAntipastoSld"
        Me.BLFrsFavAntipastoSld.Size = New System.Drawing.Size(77, 20)
        Me.BLFrsFavAntipastoSld.TabIndex = 0
        Me.gbBlimpieOther.BackColor = System.Drawing.Color.Gray
        Me.gbBlimpieOther.Controls.Add(Me.lblBlimpieOtherComboIt)
        Me.gbBlimpieOther.Controls.Add(Me.BLOtherComboIt)
        Me.gbBlimpieOther.Controls.Add(Me.gbBlimpieOtherTx)
        Me.gbBlimpieOther.Controls.Add(Me.lblBlimpieOtherKidMeal)
        Me.gbBlimpieOther.Controls.Add(Me.Label226)
        Me.gbBlimpieOther.Controls.Add(Me.BLOtherKidMeal)
        Me.gbBlimpieOther.Controls.Add(Me.lblBlimpieOtherChips)
        Me.gbBlimpieOther.Controls.Add(Me.Label229)
        Me.gbBlimpieOther.Controls.Add(Me.BLOtherChips)
        Me.gbBlimpieOther.Controls.Add(Me.lblBlimpieOtherBrownie)
        Me.gbBlimpieOther.Controls.Add(Me.Label231)
        Me.gbBlimpieOther.Controls.Add(Me.BLOtherBrownie)
        Me.gbBlimpieOther.Controls.Add(Me.lblBlimpieOtherCookie)
        Me.gbBlimpieOther.Controls.Add(Me.BLOtherCookie)
        Me.gbBlimpieOther.Controls.Add(Me.lblBlimpieOtherMacPotSld)
        Me.gbBlimpieOther.Controls.Add(Me.BLOtherMacPotSld)
        Me.gbBlimpieOther.Controls.Add(Me.lblBlimpieOtherSideSalad)
        Me.gbBlimpieOther.Controls.Add(Me.BLOtherSideSld)
        Me.gbBlimpieOther.Controls.Add(Me.lblBlimpieOtherXCheese)
        Me.gbBlimpieOther.Controls.Add(Me.BLOtherXCheese)
        Me.gbBlimpieOther.Controls.Add(Me.lblBlimpieOtherXMeat)
        Me.gbBlimpieOther.Controls.Add(Me.BLOtherXMeat)
        Me.gbBlimpieOther.Controls.Add(Me.Label237)
        Me.gbBlimpieOther.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbBlimpieOther.ForeColor = System.Drawing.Color.White
        Me.gbBlimpieOther.Location = New System.Drawing.Point(560, 115)
        Me.gbBlimpieOther.Name = "gbBlimpieOther"
        Me.gbBlimpieOther.Size = New System.Drawing.Size(256, 522)
        Me.gbBlimpieOther.TabIndex = 3
        Me.gbBlimpieOther.TabStop = False
        Me.gbBlimpieOther.Text = "OTHER"
        Me.lblBlimpieOtherComboIt.AutoSize = True
        Me.lblBlimpieOtherComboIt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlimpieOtherComboIt.Location = New System.Drawing.Point(111, 230)
        Me.lblBlimpieOtherComboIt.Name = "lblBlimpieOtherComboIt"
        Me.lblBlimpieOtherComboIt.Size = New System.Drawing.Size(57, 13)
        Me.lblBlimpieOtherComboIt.TabIndex = 216
        Me.lblBlimpieOtherComboIt.Text = "Combo It"
        Me.BLOtherComboIt.Location = New System.Drawing.Point(7, 227)
        Me.BLOtherComboIt.Name = "BLOtherComboIt"
        Me.BLOtherComboIt.Size = New System.Drawing.Size(100, 20)
        Me.BLOtherComboIt.TabIndex = 8
        Me.gbBlimpieOtherTx.BackColor = System.Drawing.Color.Black
        Me.gbBlimpieOtherTx.Controls.Add(Me.rbBlimpieOtherTxN)
        Me.gbBlimpieOtherTx.Controls.Add(Me.rbBlimpieOtherTxY)
        Me.gbBlimpieOtherTx.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.gbBlimpieOtherTx.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbBlimpieOtherTx.Location = New System.Drawing.Point(3, 475)
        Me.gbBlimpieOtherTx.Name = "gbBlimpieOtherTx"
        Me.gbBlimpieOtherTx.Size = New System.Drawing.Size(250, 44)
        Me.gbBlimpieOtherTx.TabIndex = 99
        Me.gbBlimpieOtherTx.TabStop = False
        Me.gbBlimpieOtherTx.Text = "Can this group ever be taxed?"
        Me.rbBlimpieOtherTxN.AutoSize = True
        Me.rbBlimpieOtherTxN.Location = New System.Drawing.Point(45, 15)
        Me.rbBlimpieOtherTxN.Name = "rbBlimpieOtherTxN"
        Me.rbBlimpieOtherTxN.Size = New System.Drawing.Size(34, 17)
        Me.rbBlimpieOtherTxN.TabIndex = 1
        Me.rbBlimpieOtherTxN.TabStop = True
        Me.rbBlimpieOtherTxN.Text = "N"
        Me.rbBlimpieOtherTxN.UseVisualStyleBackColor = True
        Me.rbBlimpieOtherTxY.AutoSize = True
        Me.rbBlimpieOtherTxY.Location = New System.Drawing.Point(6, 15)
        Me.rbBlimpieOtherTxY.Name = "rbBlimpieOtherTxY"
        Me.rbBlimpieOtherTxY.Size = New System.Drawing.Size(33, 17)
        Me.rbBlimpieOtherTxY.TabIndex = 0
        Me.rbBlimpieOtherTxY.TabStop = True
        Me.rbBlimpieOtherTxY.Text = "Y"
        Me.rbBlimpieOtherTxY.UseVisualStyleBackColor = True
        Me.lblBlimpieOtherKidMeal.AutoSize = True
        Me.lblBlimpieOtherKidMeal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlimpieOtherKidMeal.Location = New System.Drawing.Point(111, 204)
        Me.lblBlimpieOtherKidMeal.Name = "lblBlimpieOtherKidMeal"
        Me.lblBlimpieOtherKidMeal.Size = New System.Drawing.Size(62, 13)
        Me.lblBlimpieOtherKidMeal.TabIndex = 57
        Me.lblBlimpieOtherKidMeal.Text = "Kids Meal"
        Me.Label226.AutoSize = True
        Me.Label226.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label226.Location = New System.Drawing.Point(111, 204)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(0, 13)
        Me.Label226.TabIndex = 56
        Me.BLOtherKidMeal.Location = New System.Drawing.Point(7, 201)
        Me.BLOtherKidMeal.Name = "BLOtherKidMeal"
        Me.BLOtherKidMeal.Size = New System.Drawing.Size(100, 20)
        Me.BLOtherKidMeal.TabIndex = 7
        Me.lblBlimpieOtherChips.AutoSize = True
        Me.lblBlimpieOtherChips.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlimpieOtherChips.Location = New System.Drawing.Point(111, 22)
        Me.lblBlimpieOtherChips.Name = "lblBlimpieOtherChips"
        Me.lblBlimpieOtherChips.Size = New System.Drawing.Size(38, 13)
        Me.lblBlimpieOtherChips.TabIndex = 54
        Me.lblBlimpieOtherChips.Text = "Chips"
        Me.Label229.AutoSize = True
        Me.Label229.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label229.Location = New System.Drawing.Point(113, 22)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(0, 13)
        Me.Label229.TabIndex = 53
        Me.BLOtherChips.Location = New System.Drawing.Point(7, 19)
        Me.BLOtherChips.Name = "BLOtherChips"
        Me.BLOtherChips.Size = New System.Drawing.Size(100, 20)
        Me.BLOtherChips.TabIndex = 0
        Me.lblBlimpieOtherBrownie.AutoSize = True
        Me.lblBlimpieOtherBrownie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlimpieOtherBrownie.Location = New System.Drawing.Point(111, 178)
        Me.lblBlimpieOtherBrownie.Name = "lblBlimpieOtherBrownie"
        Me.lblBlimpieOtherBrownie.Size = New System.Drawing.Size(52, 13)
        Me.lblBlimpieOtherBrownie.TabIndex = 44
        Me.lblBlimpieOtherBrownie.Text = "Brownie"
        Me.Label231.AutoSize = True
        Me.Label231.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label231.Location = New System.Drawing.Point(111, 178)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(0, 13)
        Me.Label231.TabIndex = 43
        Me.BLOtherBrownie.Location = New System.Drawing.Point(7, 175)
        Me.BLOtherBrownie.Name = "BLOtherBrownie"
        Me.BLOtherBrownie.Size = New System.Drawing.Size(100, 20)
        Me.BLOtherBrownie.TabIndex = 6
        Me.lblBlimpieOtherCookie.AutoSize = True
        Me.lblBlimpieOtherCookie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlimpieOtherCookie.Location = New System.Drawing.Point(111, 152)
        Me.lblBlimpieOtherCookie.Name = "lblBlimpieOtherCookie"
        Me.lblBlimpieOtherCookie.Size = New System.Drawing.Size(46, 13)
        Me.lblBlimpieOtherCookie.TabIndex = 41
        Me.lblBlimpieOtherCookie.Text = "Cookie"
        Me.BLOtherCookie.Location = New System.Drawing.Point(7, 149)
        Me.BLOtherCookie.Name = "BLOtherCookie"
        Me.BLOtherCookie.Size = New System.Drawing.Size(100, 20)
        Me.BLOtherCookie.TabIndex = 5
        Me.lblBlimpieOtherMacPotSld.AutoSize = True
        Me.lblBlimpieOtherMacPotSld.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlimpieOtherMacPotSld.Location = New System.Drawing.Point(111, 126)
        Me.lblBlimpieOtherMacPotSld.Name = "lblBlimpieOtherMacPotSld"
        Me.lblBlimpieOtherMacPotSld.Size = New System.Drawing.Size(92, 13)
        Me.lblBlimpieOtherMacPotSld.TabIndex = 10
        Me.lblBlimpieOtherMacPotSld.Text = "Mac/Pot Salad"
        Me.BLOtherMacPotSld.Location = New System.Drawing.Point(7, 123)
        Me.BLOtherMacPotSld.Name = "BLOtherMacPotSld"
        Me.BLOtherMacPotSld.Size = New System.Drawing.Size(100, 20)
        Me.BLOtherMacPotSld.TabIndex = 4
        Me.lblBlimpieOtherSideSalad.AutoSize = True
        Me.lblBlimpieOtherSideSalad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlimpieOtherSideSalad.Location = New System.Drawing.Point(111, 100)
        Me.lblBlimpieOtherSideSalad.Name = "lblBlimpieOtherSideSalad"
        Me.lblBlimpieOtherSideSalad.Size = New System.Drawing.Size(68, 13)
        Me.lblBlimpieOtherSideSalad.TabIndex = 8
        Me.lblBlimpieOtherSideSalad.Text = "Side Salad"
        Me.BLOtherSideSld.Location = New System.Drawing.Point(7, 97)
        Me.BLOtherSideSld.Name = "BLOtherSideSld"
        Me.BLOtherSideSld.Size = New System.Drawing.Size(100, 20)
        Me.BLOtherSideSld.TabIndex = 3
        Me.lblBlimpieOtherXCheese.AutoSize = True
        Me.lblBlimpieOtherXCheese.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlimpieOtherXCheese.Location = New System.Drawing.Point(111, 74)
        Me.lblBlimpieOtherXCheese.Name = "lblBlimpieOtherXCheese"
        Me.lblBlimpieOtherXCheese.Size = New System.Drawing.Size(61, 13)
        Me.lblBlimpieOtherXCheese.TabIndex = 6
        Me.lblBlimpieOtherXCheese.Text = "X-Cheese"
    End Sub

End Class
