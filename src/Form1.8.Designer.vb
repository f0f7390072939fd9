Partial Class Form1
    Inherits System.Windows.Forms.Form

    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()

        Me.gbSoupManFood.Controls.Add(Me.SMSandDaily)
        Me.gbSoupManFood.Controls.Add(Me.lblSandwichesGrlVege)
        Me.gbSoupManFood.Controls.Add(Me.SMSandLTO)
        Me.gbSoupManFood.Controls.Add(Me.lblSandwiches3Cheese)
        Me.gbSoupManFood.Controls.Add(Me.SMSandEggSld)
        Me.gbSoupManFood.Controls.Add(Me.lblSandwichesTunaSld)
        Me.gbSoupManFood.Controls.Add(Me.SMSandChkPan)
        Me.gbSoupManFood.Controls.Add(Me.lblSandwichesFrshMozz)
        Me.gbSoupManFood.Controls.Add(Me.SMSandTunaWrap)
        Me.gbSoupManFood.Controls.Add(Me.lblSandwichesHamSwiss)
        Me.gbSoupManFood.Controls.Add(Me.SMSandBfChkWrap)
        Me.gbSoupManFood.Controls.Add(Me.lblSandwiches)
        Me.gbSoupManFood.Controls.Add(Me.lblSandwichesTrky)
        Me.gbSoupManFood.Controls.Add(Me.SMSandItlnPan)
        Me.gbSoupManFood.Controls.Add(Me.lblSaladsAlsFav)
        Me.gbSoupManFood.Controls.Add(Me.SMSoupTopping)
        Me.gbSoupManFood.Controls.Add(Me.SMLgSldCYO)
        Me.gbSoupManFood.Controls.Add(Me.SMLgSldAsianChk)
        Me.gbSoupManFood.Controls.Add(Me.SMLgSldMeditrn)
        Me.gbSoupManFood.Controls.Add(Me.SMLgSldCobb)
        Me.gbSoupManFood.Controls.Add(Me.SMLgSldChkCaesar)
        Me.gbSoupManFood.Controls.Add(Me.SMLgSldCaesar)
        Me.gbSoupManFood.Controls.Add(Me.SMLgSldSide)
        Me.gbSoupManFood.Controls.Add(Me.lblLargeSizeSalad)
        Me.gbSoupManFood.Controls.Add(Me.SMLgSldFavorite)
        Me.gbSoupManFood.Controls.Add(Me.lblSaladsCYO)
        Me.gbSoupManFood.Controls.Add(Me.SMMdSldCYO)
        Me.gbSoupManFood.Controls.Add(Me.lblSaladsAsianChk)
        Me.gbSoupManFood.Controls.Add(Me.SMMdSldAsianChk)
        Me.gbSoupManFood.Controls.Add(Me.lblSoupMeditrn)
        Me.gbSoupManFood.Controls.Add(Me.SMMdSldMeditrn)
        Me.gbSoupManFood.Controls.Add(Me.lblCobb)
        Me.gbSoupManFood.Controls.Add(Me.SMMdSldCobb)
        Me.gbSoupManFood.Controls.Add(Me.lblSaladsChkCaesar)
        Me.gbSoupManFood.Controls.Add(Me.SMMdSldChkCaesar)
        Me.gbSoupManFood.Controls.Add(Me.lblSaladsCaesar)
        Me.gbSoupManFood.Controls.Add(Me.SMMdSldCaesar)
        Me.gbSoupManFood.Controls.Add(Me.lblSaladsSideSalad)
        Me.gbSoupManFood.Controls.Add(Me.SMMdSldSide)
        Me.gbSoupManFood.Controls.Add(Me.lblMediumSizeSalad)
        Me.gbSoupManFood.Controls.Add(Me.lblSaladsFavorite)
        Me.gbSoupManFood.Controls.Add(Me.SMMdSldFavorite)
        Me.gbSoupManFood.Controls.Add(Me.lblCmboSmoothie)
        Me.gbSoupManFood.Controls.Add(Me.SMComboSmoothie)
        Me.gbSoupManFood.Controls.Add(Me.lblCmboShake)
        Me.gbSoupManFood.Controls.Add(Me.SMComboShake)
        Me.gbSoupManFood.Controls.Add(Me.lblCmboSalad)
        Me.gbSoupManFood.Controls.Add(Me.SMComboSalad)
        Me.gbSoupManFood.Controls.Add(Me.lblCmboWrap)
        Me.gbSoupManFood.Controls.Add(Me.SMComboWrap)
        Me.gbSoupManFood.Controls.Add(Me.lblCmboPanini)
        Me.gbSoupManFood.Controls.Add(Me.SMComboPanini)
        Me.gbSoupManFood.Controls.Add(Me.lblComboItems)
        Me.gbSoupManFood.Controls.Add(Me.lblCmboSandwich)
        Me.gbSoupManFood.Controls.Add(Me.SMComboSandwich)
        Me.gbSoupManFood.Controls.Add(Me.lblSoupTopping)
        Me.gbSoupManFood.Controls.Add(Me.lblSoupToppingTop)
        Me.gbSoupManFood.Controls.Add(Me.SMSaladAlsFav)
        Me.gbSoupManFood.Controls.Add(Me.lblSoupDaily)
        Me.gbSoupManFood.Controls.Add(Me.SMSpDailyCup)
        Me.gbSoupManFood.Controls.Add(Me.lblSoupSpecialty)
        Me.gbSoupManFood.Controls.Add(Me.SMSpSpecialtyCup)
        Me.gbSoupManFood.Controls.Add(Me.lblSoupChili)
        Me.gbSoupManFood.Controls.Add(Me.SMSpChiliCup)
        Me.gbSoupManFood.Controls.Add(Me.lblSoupSeafood)
        Me.gbSoupManFood.Controls.Add(Me.SMSpSeafoodCup)
        Me.gbSoupManFood.Controls.Add(Me.lblSoupMeat)
        Me.gbSoupManFood.Controls.Add(Me.SMSpMeatCup)
        Me.gbSoupManFood.Controls.Add(Me.lblCupSize)
        Me.gbSoupManFood.Controls.Add(Me.lblSoupVege)
        Me.gbSoupManFood.Controls.Add(Me.SMSpVegeCup)
        Me.gbSoupManFood.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbSoupManFood.ForeColor = System.Drawing.Color.White
        Me.gbSoupManFood.Location = New System.Drawing.Point(6, 6)
        Me.gbSoupManFood.Name = "gbQuadeTecFood"
        Me.gbSoupManFood.Size = New System.Drawing.Size(810, 631)
        Me.gbSoupManFood.TabIndex = 0
        Me.gbSoupManFood.TabStop = False
        Me.gbSoupManFood.Text = "Food"
        '
        'gbSoupManFoodTx
        '
        Me.gbSoupManFoodTx.BackColor = System.Drawing.Color.Black
        Me.gbSoupManFoodTx.Controls.Add(Me.rbSoupManFoodTxN)
        Me.gbSoupManFoodTx.Controls.Add(Me.rbSoupManFoodTxY)
        Me.gbSoupManFoodTx.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbSoupManFoodTx.Location = New System.Drawing.Point(6, 581)
        Me.gbSoupManFoodTx.Name = "gbQuadeTecFoodTx"
        Me.gbSoupManFoodTx.Size = New System.Drawing.Size(241, 44)
        Me.gbSoupManFoodTx.TabIndex = 99
        Me.gbSoupManFoodTx.TabStop = False
        Me.gbSoupManFoodTx.Text = "Can this group ever be taxed?"
        '
        'rbSoupManFoodTxN
        '
        Me.rbSoupManFoodTxN.AutoSize = True
        Me.rbSoupManFoodTxN.Location = New System.Drawing.Point(45, 15)
        Me.rbSoupManFoodTxN.Name = "rbQuadeTecFoodTxN"
        Me.rbSoupManFoodTxN.Size = New System.Drawing.Size(34, 17)
        Me.rbSoupManFoodTxN.TabIndex = 1
        Me.rbSoupManFoodTxN.TabStop = True
        Me.rbSoupManFoodTxN.Text = "N"
        Me.rbSoupManFoodTxN.UseVisualStyleBackColor = True
        '
        'rbSoupManFoodTxY
        '
        Me.rbSoupManFoodTxY.AutoSize = True
        Me.rbSoupManFoodTxY.Location = New System.Drawing.Point(6, 15)
        Me.rbSoupManFoodTxY.Name = "rbQuadeTecFoodTxY"
        Me.rbSoupManFoodTxY.Size = New System.Drawing.Size(33, 17)
        Me.rbSoupManFoodTxY.TabIndex = 0
        Me.rbSoupManFoodTxY.TabStop = True
        Me.rbSoupManFoodTxY.Text = "Y"
        Me.rbSoupManFoodTxY.UseVisualStyleBackColor = True
        '
        'lblSalads
        '
        Me.lblSalads.AutoSize = True
        Me.lblSalads.ForeColor = System.Drawing.Color.Yellow
        Me.lblSalads.Location = New System.Drawing.Point(418, 16)
        Me.lblSalads.Name = "lblSalads"
        Me.lblSalads.Size = New System.Drawing.Size(45, 13)
        Me.lblSalads.TabIndex = 234
        Me.lblSalads.Text = "Salads"
        '
        'SMSpDailyGal
        '
        Me.SMSpDailyGal.BackColor = System.Drawing.Color.MintCream
        Me.SMSpDailyGal.Location = New System.Drawing.Point(320, 162)
        Me.SMSpDailyGal.Name = "SMSpDailyGal"
        Me.SMSpDailyGal.Size = New System.Drawing.Size(77, 20)
        Me.SMSpDailyGal.TabIndex = 23
        '
        'SMSpSpecialtyGal
        '
        Me.SMSpSpecialtyGal.BackColor = System.Drawing.Color.MintCream
        Me.SMSpSpecialtyGal.Location = New System.Drawing.Point(320, 136)
        Me.SMSpSpecialtyGal.Name = "SMSpSpecialtyGal"
        Me.SMSpSpecialtyGal.Size = New System.Drawing.Size(77, 20)
        Me.SMSpSpecialtyGal.TabIndex = 22
        '
        'SMSpChiliGal
        '
        Me.SMSpChiliGal.BackColor = System.Drawing.Color.MintCream
        Me.SMSpChiliGal.Location = New System.Drawing.Point(320, 110)
        Me.SMSpChiliGal.Name = "SMSpChiliGal"
        Me.SMSpChiliGal.Size = New System.Drawing.Size(77, 20)
        Me.SMSpChiliGal.TabIndex = 21
        '
        'SMSpSeafoodGal
        '
        Me.SMSpSeafoodGal.BackColor = System.Drawing.Color.MintCream
        Me.SMSpSeafoodGal.Location = New System.Drawing.Point(320, 84)
        Me.SMSpSeafoodGal.Name = "SMSpSeafoodGal"
        Me.SMSpSeafoodGal.Size = New System.Drawing.Size(77, 20)
        Me.SMSpSeafoodGal.TabIndex = 20
        '
        'SMSpMeatGal
        '
        Me.SMSpMeatGal.BackColor = System.Drawing.Color.MintCream
        Me.SMSpMeatGal.Location = New System.Drawing.Point(320, 58)
        Me.SMSpMeatGal.Name = "SMSpMeatGal"
        Me.SMSpMeatGal.Size = New System.Drawing.Size(77, 20)
        Me.SMSpMeatGal.TabIndex = 19
        '
        'lblGallonSize
        '
        Me.lblGallonSize.AutoSize = True
        Me.lblGallonSize.ForeColor = System.Drawing.Color.Yellow
        Me.lblGallonSize.Location = New System.Drawing.Point(335, 16)
        Me.lblGallonSize.Name = "lblGallonSize"
        Me.lblGallonSize.Size = New System.Drawing.Size(43, 13)
        Me.lblGallonSize.TabIndex = 233
        Me.lblGallonSize.Text = "Gallon"
        '
        'SMSpVegeGal
        '
        Me.SMSpVegeGal.BackColor = System.Drawing.Color.MintCream
        Me.SMSpVegeGal.Location = New System.Drawing.Point(320, 32)
        Me.SMSpVegeGal.Name = "SMSpVegeGal"
        Me.SMSpVegeGal.Size = New System.Drawing.Size(77, 20)
        Me.SMSpVegeGal.TabIndex = 18
        '
        'SMSpDailyQrt
        '
        Me.SMSpDailyQrt.BackColor = System.Drawing.Color.LightCyan
        Me.SMSpDailyQrt.Location = New System.Drawing.Point(237, 162)
        Me.SMSpDailyQrt.Name = "SMSpDailyQrt"
        Me.SMSpDailyQrt.Size = New System.Drawing.Size(77, 20)
        Me.SMSpDailyQrt.TabIndex = 17
        '
        'SMSpSpecialtyQrt
        '
        Me.SMSpSpecialtyQrt.BackColor = System.Drawing.Color.LightCyan
        Me.SMSpSpecialtyQrt.Location = New System.Drawing.Point(237, 136)
        Me.SMSpSpecialtyQrt.Name = "SMSpSpecialtyQrt"
        Me.SMSpSpecialtyQrt.Size = New System.Drawing.Size(77, 20)
        Me.SMSpSpecialtyQrt.TabIndex = 16
        '
        'SMSpChiliQrt
        '
        Me.SMSpChiliQrt.BackColor = System.Drawing.Color.LightCyan
        Me.SMSpChiliQrt.Location = New System.Drawing.Point(237, 110)
        Me.SMSpChiliQrt.Name = "SMSpChiliQrt"
        Me.SMSpChiliQrt.Size = New System.Drawing.Size(77, 20)
        Me.SMSpChiliQrt.TabIndex = 15
        '
        'SMSpSeafoodQrt
        '
        Me.SMSpSeafoodQrt.BackColor = System.Drawing.Color.LightCyan
        Me.SMSpSeafoodQrt.Location = New System.Drawing.Point(237, 84)
        Me.SMSpSeafoodQrt.Name = "SMSpSeafoodQrt"
        Me.SMSpSeafoodQrt.Size = New System.Drawing.Size(77, 20)
        Me.SMSpSeafoodQrt.TabIndex = 14
        '
        'SMSpMeatQrt
        '
        Me.SMSpMeatQrt.BackColor = System.Drawing.Color.LightCyan
        Me.SMSpMeatQrt.Location = New System.Drawing.Point(237, 58)
        Me.SMSpMeatQrt.Name = "SMSpMeatQrt"
        Me.SMSpMeatQrt.Size = New System.Drawing.Size(77, 20)
        Me.SMSpMeatQrt.TabIndex = 13
        '
        'lblQuartSize
        '
        Me.lblQuartSize.AutoSize = True
        Me.lblQuartSize.ForeColor = System.Drawing.Color.Yellow
        Me.lblQuartSize.Location = New System.Drawing.Point(259, 16)
        Me.lblQuartSize.Name = "lblQuartSize"
        Me.lblQuartSize.Size = New System.Drawing.Size(38, 13)
        Me.lblQuartSize.TabIndex = 226
        Me.lblQuartSize.Text = "Quart"
        '
        'SMSpVegeQrt
        '
        Me.SMSpVegeQrt.BackColor = System.Drawing.Color.LightCyan
        Me.SMSpVegeQrt.Location = New System.Drawing.Point(237, 32)
        Me.SMSpVegeQrt.Name = "SMSpVegeQrt"
        Me.SMSpVegeQrt.Size = New System.Drawing.Size(77, 20)
        Me.SMSpVegeQrt.TabIndex = 12
        '
        'SMSpDailyBwl
        '
        Me.SMSpDailyBwl.BackColor = System.Drawing.Color.Lavender
        Me.SMSpDailyBwl.Location = New System.Drawing.Point(154, 162)
        Me.SMSpDailyBwl.Name = "SMSpDailyBwl"
        Me.SMSpDailyBwl.Size = New System.Drawing.Size(77, 20)
        Me.SMSpDailyBwl.TabIndex = 11
        '
        'SMSpSpecialtyBwl
        '
        Me.SMSpSpecialtyBwl.BackColor = System.Drawing.Color.Lavender
        Me.SMSpSpecialtyBwl.Location = New System.Drawing.Point(154, 136)
        Me.SMSpSpecialtyBwl.Name = "SMSpSpecialtyBwl"
        Me.SMSpSpecialtyBwl.Size = New System.Drawing.Size(77, 20)
        Me.SMSpSpecialtyBwl.TabIndex = 10
        '
        'SMSpChiliBwl
        '
        Me.SMSpChiliBwl.BackColor = System.Drawing.Color.Lavender
        Me.SMSpChiliBwl.Location = New System.Drawing.Point(154, 110)
        Me.SMSpChiliBwl.Name = "SMSpChiliBwl"
        Me.SMSpChiliBwl.Size = New System.Drawing.Size(77, 20)
        Me.SMSpChiliBwl.TabIndex = 9
        '
        'SMSpSeafoodBwl
        '
        Me.SMSpSeafoodBwl.BackColor = System.Drawing.Color.Lavender
        Me.SMSpSeafoodBwl.Location = New System.Drawing.Point(154, 84)
        Me.SMSpSeafoodBwl.Name = "SMSpSeafoodBwl"
        Me.SMSpSeafoodBwl.Size = New System.Drawing.Size(77, 20)
        Me.SMSpSeafoodBwl.TabIndex = 8
        '
        'SMSpMeatBwl
        '
        Me.SMSpMeatBwl.BackColor = System.Drawing.Color.Lavender
        Me.SMSpMeatBwl.Location = New System.Drawing.Point(154, 58)
        Me.SMSpMeatBwl.Name = "SMSpMeatBwl"
        Me.SMSpMeatBwl.Size = New System.Drawing.Size(77, 20)
        Me.SMSpMeatBwl.TabIndex = 7
        '
        'lblBowlSize
        '
        Me.lblBowlSize.AutoSize = True
        Me.lblBowlSize.ForeColor = System.Drawing.Color.Yellow
        Me.lblBowlSize.Location = New System.Drawing.Point(180, 16)
        Me.lblBowlSize.Name = "lblBowlSize"
        Me.lblBowlSize.Size = New System.Drawing.Size(34, 13)
        Me.lblBowlSize.TabIndex = 219
        Me.lblBowlSize.Text = "Bowl"
        '
        'SMSpVegeBwl
        '
        Me.SMSpVegeBwl.BackColor = System.Drawing.Color.Lavender
        Me.SMSpVegeBwl.Location = New System.Drawing.Point(154, 32)
        Me.SMSpVegeBwl.Name = "SMSpVegeBwl"
        Me.SMSpVegeBwl.Size = New System.Drawing.Size(77, 20)
        Me.SMSpVegeBwl.TabIndex = 6
        '
        'gbSoupManSodaTx
        '
        Me.gbSoupManSodaTx.BackColor = System.Drawing.Color.Black
        Me.gbSoupManSodaTx.Controls.Add(Me.rbSoupManSodaTxN)
        Me.gbSoupManSodaTx.Controls.Add(Me.rbSoupManSodaTxY)
        Me.gbSoupManSodaTx.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbSoupManSodaTx.Location = New System.Drawing.Point(720, 587)
        Me.gbSoupManSodaTx.Name = "gbQuadeTecSodaTx"
        Me.gbSoupManSodaTx.Size = New System.Drawing.Size(84, 38)
        Me.gbSoupManSodaTx.TabIndex = 204
        Me.gbSoupManSodaTx.TabStop = False
        Me.gbSoupManSodaTx.Text = "Taxed?"
        '
        'rbSoupManSodaTxN
        '
        Me.rbSoupManSodaTxN.AutoSize = True
        Me.rbSoupManSodaTxN.Location = New System.Drawing.Point(45, 15)
        Me.rbSoupManSodaTxN.Name = "rbQuadeTecSodaTxN"
        Me.rbSoupManSodaTxN.Size = New System.Drawing.Size(34, 17)
        Me.rbSoupManSodaTxN.TabIndex = 1
        Me.rbSoupManSodaTxN.TabStop = True
        Me.rbSoupManSodaTxN.Text = "N"
        Me.rbSoupManSodaTxN.UseVisualStyleBackColor = True
        '
        'rbSoupManSodaTxY
        '
        Me.rbSoupManSodaTxY.AutoSize = True
        Me.rbSoupManSodaTxY.Location = New System.Drawing.Point(6, 15)
        Me.rbSoupManSodaTxY.Name = "rbQuadeTecSodaTxY"
        Me.rbSoupManSodaTxY.Size = New System.Drawing.Size(33, 17)
        Me.rbSoupManSodaTxY.TabIndex = 0
        Me.rbSoupManSodaTxY.TabStop = True
        Me.rbSoupManSodaTxY.Text = "Y"
        Me.rbSoupManSodaTxY.UseVisualStyleBackColor = True
        '
        'gbSoupManLmnAdeTx
        '
        Me.gbSoupManLmnAdeTx.BackColor = System.Drawing.Color.Black
        Me.gbSoupManLmnAdeTx.Controls.Add(Me.rbSoupManLmnAdeTxN)
        Me.gbSoupManLmnAdeTx.Controls.Add(Me.rbSoupManLmnAdeTxY)
        Me.gbSoupManLmnAdeTx.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbSoupManLmnAdeTx.Location = New System.Drawing.Point(720, 543)
        Me.gbSoupManLmnAdeTx.Name = "gbQuadeTecLmnAdeTx"
        Me.gbSoupManLmnAdeTx.Size = New System.Drawing.Size(84, 38)
        Me.gbSoupManLmnAdeTx.TabIndex = 203
        Me.gbSoupManLmnAdeTx.TabStop = False
        Me.gbSoupManLmnAdeTx.Text = "Taxed?"
        '
        'rbSoupManLmnAdeTxN
        '
        Me.rbSoupManLmnAdeTxN.AutoSize = True
        Me.rbSoupManLmnAdeTxN.Location = New System.Drawing.Point(45, 15)
        Me.rbSoupManLmnAdeTxN.Name = "rbQuadeTecLmnAdeTxN"
        Me.rbSoupManLmnAdeTxN.Size = New System.Drawing.Size(34, 17)
        Me.rbSoupManLmnAdeTxN.TabIndex = 1
        Me.rbSoupManLmnAdeTxN.TabStop = True
        Me.rbSoupManLmnAdeTxN.Text = "N"
        Me.rbSoupManLmnAdeTxN.UseVisualStyleBackColor = True
        '
        'rbSoupManLmnAdeTxY
        '
        Me.rbSoupManLmnAdeTxY.AutoSize = True
        Me.rbSoupManLmnAdeTxY.Location = New System.Drawing.Point(6, 15)
        Me.rbSoupManLmnAdeTxY.Name = "rbQuadeTecLmnAdeTxY"
        Me.rbSoupManLmnAdeTxY.Size = New System.Drawing.Size(33, 17)
        Me.rbSoupManLmnAdeTxY.TabIndex = 0
        Me.rbSoupManLmnAdeTxY.TabStop = True
        Me.rbSoupManLmnAdeTxY.Text = "Y"
        Me.rbSoupManLmnAdeTxY.UseVisualStyleBackColor = True
        '
        'gbSoupManHotTTx
        '
        Me.gbSoupManHotTTx.BackColor = System.Drawing.Color.Black
        Me.gbSoupManHotTTx.Controls.Add(Me.rbSoupManHotTTxN)
        Me.gbSoupManHotTTx.Controls.Add(Me.rbSoupManHotTTxY)
        Me.gbSoupManHotTTx.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbSoupManHotTTx.Location = New System.Drawing.Point(470, 586)
        Me.gbSoupManHotTTx.Name = "gbQuadeTecHotTTx"
        Me.gbSoupManHotTTx.Size = New System.Drawing.Size(84, 38)
        Me.gbSoupManHotTTx.TabIndex = 202
        Me.gbSoupManHotTTx.TabStop = False
        Me.gbSoupManHotTTx.Text = "Taxed?"
        '
        'rbSoupManHotTTxN
        '
        Me.rbSoupManHotTTxN.AutoSize = True
        Me.rbSoupManHotTTxN.Location = New System.Drawing.Point(45, 15)
        Me.rbSoupManHotTTxN.Name = "rbQuadeTecHotTTxN"
        Me.rbSoupManHotTTxN.Size = New System.Drawing.Size(34, 17)
        Me.rbSoupManHotTTxN.TabIndex = 1
        Me.rbSoupManHotTTxN.TabStop = True
        Me.rbSoupManHotTTxN.Text = "N"
        Me.rbSoupManHotTTxN.UseVisualStyleBackColor = True
        '
        'rbSoupManHotTTxY
        '
        Me.rbSoupManHotTTxY.AutoSize = True
        Me.rbSoupManHotTTxY.Location = New System.Drawing.Point(6, 15)
        Me.rbSoupManHotTTxY.Name = "rbQuadeTecHotTTxY"
        Me.rbSoupManHotTTxY.Size = New System.Drawing.Size(33, 17)
        Me.rbSoupManHotTTxY.TabIndex = 0
        Me.rbSoupManHotTTxY.TabStop = True
        Me.rbSoupManHotTTxY.Text = "Y"
        Me.rbSoupManHotTTxY.UseVisualStyleBackColor = True
        '
        'gbSoupManCldTTx
        '
        Me.gbSoupManCldTTx.BackColor = System.Drawing.Color.Black
        Me.gbSoupManCldTTx.Controls.Add(Me.rbSoupManCldTTxN)
        Me.gbSoupManCldTTx.Controls.Add(Me.rbSoupManCldTTxY)
        Me.gbSoupManCldTTx.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbSoupManCldTTx.Location = New System.Drawing.Point(470, 542)
        Me.gbSoupManCldTTx.Name = "gbQuadeTecCldTTx"
        Me.gbSoupManCldTTx.Size = New System.Drawing.Size(84, 38)
        Me.gbSoupManCldTTx.TabIndex = 201
        Me.gbSoupManCldTTx.TabStop = False
        Me.gbSoupManCldTTx.Text = "Taxed?"
        '
        'rbSoupManCldTTxN
        '
        Me.rbSoupManCldTTxN.AutoSize = True
        Me.rbSoupManCldTTxN.Location = New System.Drawing.Point(45, 15)
        Me.rbSoupManCldTTxN.Name = "rbQuadeTecCldTTxN"
        Me.rbSoupManCldTTxN.Size = New System.Drawing.Size(34, 17)
        Me.rbSoupManCldTTxN.TabIndex = 1
        Me.rbSoupManCldTTxN.TabStop = True
        Me.rbSoupManCldTTxN.Text = "N"
        Me.rbSoupManCldTTxN.UseVisualStyleBackColor = True
        '
        'rbSoupManCldTTxY
        '
        Me.rbSoupManCldTTxY.AutoSize = True
        Me.rbSoupManCldTTxY.Location = New System.Drawing.Point(6, 15)
        Me.rbSoupManCldTTxY.Name = "rbQuadeTecCldTTxY"
        Me.rbSoupManCldTTxY.Size = New System.Drawing.Size(33, 17)
        Me.rbSoupManCldTTxY.TabIndex = 0
        Me.rbSoupManCldTTxY.TabStop = True
        Me.rbSoupManCldTTxY.Text = "Y"
        Me.rbSoupManCldTTxY.UseVisualStyleBackColor = True
        '
        'lblSoupManBevSoda
        '
        Me.lblSoupManBevSoda.AutoSize = True
        Me.lblSoupManBevSoda.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSoupManBevSoda.Location = New System.Drawing.Point(566, 600)
        Me.lblSoupManBevSoda.Name = "lblQuadeTecBevSoda"
        Me.lblSoupManBevSoda.Size = New System.Drawing.Size(36, 13)
        Me.lblSoupManBevSoda.TabIndex = 207
        Me.lblSoupManBevSoda.Text = "Soda"
        '
        'SMBevSoda
        '
        Me.SMBevSoda.Location = New System.Drawing.Point(637, 596)
        Me.SMBevSoda.Name = "SMBevSoda"
        Me.SMBevSoda.Size = New System.Drawing.Size(77, 20)
        Me.SMBevSoda.TabIndex = 107
        '
        'lblSoupManBevLmnAde
        '
        Me.lblSoupManBevLmnAde.AutoSize = True
        Me.lblSoupManBevLmnAde.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSoupManBevLmnAde.Location = New System.Drawing.Point(566, 556)
        Me.lblSoupManBevLmnAde.Name = "lblQuadeTecBevLmnAde"
        Me.lblSoupManBevLmnAde.Size = New System.Drawing.Size(65, 13)
        Me.lblSoupManBevLmnAde.TabIndex = 205
        Me.lblSoupManBevLmnAde.Text = "Lemonade"
        '
        'SMBevLmnAde
        '
        Me.SMBevLmnAde.Location = New System.Drawing.Point(637, 552)
        Me.SMBevLmnAde.Name = "SMBevLmnAde"
        Me.SMBevLmnAde.Size = New System.Drawing.Size(77, 20)
        Me.SMBevLmnAde.TabIndex = 105
        '
        'lblSoupManBevHotTea
        '
        Me.lblSoupManBevHotTea.AutoSize = True
        Me.lblSoupManBevHotTea.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSoupManBevHotTea.Location = New System.Drawing.Point(323, 599)
        Me.lblSoupManBevHotTea.Name = "lblQuadeTecBevHotTea"
        Me.lblSoupManBevHotTea.Size = New System.Drawing.Size(53, 13)
        Me.lblSoupManBevHotTea.TabIndex = 203
        Me.lblSoupManBevHotTea.Text = "Hot Tea"
        '
        'SMBevHotTea
        '
        Me.SMBevHotTea.Location = New System.Drawing.Point(387, 595)
        Me.SMBevHotTea.Name = "SMBevHotTea"
        Me.SMBevHotTea.Size = New System.Drawing.Size(77, 20)
        Me.SMBevHotTea.TabIndex = 103
        '
        'lblSoupManBevCldTea
        '
        Me.lblSoupManBevCldTea.AutoSize = True
        Me.lblSoupManBevCldTea.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSoupManBevCldTea.Location = New System.Drawing.Point(323, 555)
        Me.lblSoupManBevCldTea.Name = "lblQuadeTecBevCldTea"
        Me.lblSoupManBevCldTea.Size = New System.Drawing.Size(58, 13)
        Me.lblSoupManBevCldTea.TabIndex = 201
        Me.lblSoupManBevCldTea.Text = "Cold Tea"
        '
        'SMBevCldTea
        '
        Me.SMBevCldTea.Location = New System.Drawing.Point(387, 551)
        Me.SMBevCldTea.Name = "SMBevCldTea"
        Me.SMBevCldTea.Size = New System.Drawing.Size(77, 20)
        Me.SMBevCldTea.TabIndex = 101
        '
        'lblSoupManBeverages
        '
        Me.lblSoupManBeverages.AutoSize = True
        Me.lblSoupManBeverages.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSoupManBeverages.ForeColor = System.Drawing.Color.Yellow
        Me.lblSoupManBeverages.Location = New System.Drawing.Point(388, 534)
        Me.lblSoupManBeverages.Name = "lblQuadeTecBeverages"
        Me.lblSoupManBeverages.Size = New System.Drawing.Size(67, 13)
        Me.lblSoupManBeverages.TabIndex = 199
        Me.lblSoupManBeverages.Text = "Beverages"
        '
        'lblOtherFruit
        '
        Me.lblOtherFruit.AutoSize = True
        Me.lblOtherFruit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherFruit.Location = New System.Drawing.Point(10, 522)
        Me.lblOtherFruit.Name = "lblOtherFruit"
        Me.lblOtherFruit.Size = New System.Drawing.Size(32, 13)
        Me.lblOtherFruit.TabIndex = 198
        Me.lblOtherFruit.Text = "Fruit"
        '
        'SMOtherFruit
        '
        Me.SMOtherFruit.Location = New System.Drawing.Point(70, 519)
        Me.SMOtherFruit.Name = "SMOtherFruit"
        Me.SMOtherFruit.Size = New System.Drawing.Size(77, 20)
        Me.SMOtherFruit.TabIndex = 33
        '
        'lblOtherLoafBrd
        '
        Me.lblOtherLoafBrd.AutoSize = True
        Me.lblOtherLoafBrd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherLoafBrd.Location = New System.Drawing.Point(10, 496)
        Me.lblOtherLoafBrd.Name = "lblOtherLoafBrd"
        Me.lblOtherLoafBrd.Size = New System.Drawing.Size(55, 13)
        Me.lblOtherLoafBrd.TabIndex = 196
        Me.lblOtherLoafBrd.Text = "Loaf Brd"
        '
        'SMOtherLoafBread
        '
        Me.SMOtherLoafBread.Location = New System.Drawing.Point(70, 493)
        Me.SMOtherLoafBread.Name = "SMOtherLoafBread"
        Me.SMOtherLoafBread.Size = New System.Drawing.Size(77, 20)
        Me.SMOtherLoafBread.TabIndex = 32
        '
        'lblOther3Choco
        '
        Me.lblOther3Choco.AutoSize = True
        Me.lblOther3Choco.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOther3Choco.Location = New System.Drawing.Point(10, 470)
        Me.lblOther3Choco.Name = "lblOther3Choco"
        Me.lblOther3Choco.Size = New System.Drawing.Size(54, 13)
        Me.lblOther3Choco.TabIndex = 194
        Me.lblOther3Choco.Text = "3 Choco"
        '
        'SMOther3Choco
        '
        Me.SMOther3Choco.Location = New System.Drawing.Point(70, 467)
        Me.SMOther3Choco.Name = "SMOther3Choco"
        Me.SMOther3Choco.Size = New System.Drawing.Size(77, 20)
        Me.SMOther3Choco.TabIndex = 31
        '
        'lblSoupManOther
        '
        Me.lblSoupManOther.AutoSize = True
        Me.lblSoupManOther.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSoupManOther.ForeColor = System.Drawing.Color.Yellow
        Me.lblSoupManOther.Location = New System.Drawing.Point(10, 445)
        Me.lblSoupManOther.Name = "lblQuadeTecOther"
        Me.lblSoupManOther.Size = New System.Drawing.Size(38, 13)
        Me.lblSoupManOther.TabIndex = 192
        Me.lblSoupManOther.Text = "Other"
        '
        'lblRiceBowlsSpecial
        '
        Me.lblRiceBowlsSpecial.AutoSize = True
        Me.lblRiceBowlsSpecial.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRiceBowlsSpecial.Location = New System.Drawing.Point(260, 367)
        Me.lblRiceBowlsSpecial.Name = "lblRiceBowlsSpecial"
        Me.lblRiceBowlsSpecial.Size = New System.Drawing.Size(49, 13)
        Me.lblRiceBowlsSpecial.TabIndex = 191
        Me.lblRiceBowlsSpecial.Text = "Special"
        '
        'SMRiceBwlSpecialty
        '
        Me.SMRiceBwlSpecialty.Location = New System.Drawing.Point(320, 364)
        Me.SMRiceBwlSpecialty.Name = "SMRiceBwlSpecialty"
        Me.SMRiceBwlSpecialty.Size = New System.Drawing.Size(77, 20)
        Me.SMRiceBwlSpecialty.TabIndex = 37
        '
        'lblRiceBowlsSeafood
        '
        Me.lblRiceBowlsSeafood.AutoSize = True
        Me.lblRiceBowlsSeafood.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRiceBowlsSeafood.Location = New System.Drawing.Point(260, 341)
        Me.lblRiceBowlsSeafood.Name = "lblRiceBowlsSeafood"
        Me.lblRiceBowlsSeafood.Size = New System.Drawing.Size(54, 13)
        Me.lblRiceBowlsSeafood.TabIndex = 189
        Me.lblRiceBowlsSeafood.Text = "Seafood"
        '
        'SMRiceBwlSeafood
        '
        Me.SMRiceBwlSeafood.Location = New System.Drawing.Point(320, 338)
        Me.SMRiceBwlSeafood.Name = "SMRiceBwlSeafood"
        Me.SMRiceBwlSeafood.Size = New System.Drawing.Size(77, 20)
        Me.SMRiceBwlSeafood.TabIndex = 36
        '
        'lblRiceBowlsMeat
        '
        Me.lblRiceBowlsMeat.AutoSize = True
        Me.lblRiceBowlsMeat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRiceBowlsMeat.Location = New System.Drawing.Point(260, 315)
        Me.lblRiceBowlsMeat.Name = "lblRiceBowlsMeat"
        Me.lblRiceBowlsMeat.Size = New System.Drawing.Size(35, 13)
        Me.lblRiceBowlsMeat.TabIndex = 187
        Me.lblRiceBowlsMeat.Text = "Meat"
        '
        'SMRiceBwlMeat
        '
        Me.SMRiceBwlMeat.Location = New System.Drawing.Point(320, 312)
        Me.SMRiceBwlMeat.Name = "SMRiceBwlMeat"
        Me.SMRiceBwlMeat.Size = New System.Drawing.Size(77, 20)
        Me.SMRiceBwlMeat.TabIndex = 35
        '
        'lblRiceBowlsVege
        '
        Me.lblRiceBowlsVege.AutoSize = True
        Me.lblRiceBowlsVege.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRiceBowlsVege.Location = New System.Drawing.Point(260, 289)
        Me.lblRiceBowlsVege.Name = "lblRiceBowlsVege"
        Me.lblRiceBowlsVege.Size = New System.Drawing.Size(36, 13)
        Me.lblRiceBowlsVege.TabIndex = 185
        Me.lblRiceBowlsVege.Text = "Vege"
        '
        'SMRiceBwlVege
        '
        Me.SMRiceBwlVege.Location = New System.Drawing.Point(320, 286)
        Me.SMRiceBwlVege.Name = "SMRiceBwlVege"
        Me.SMRiceBwlVege.Size = New System.Drawing.Size(77, 20)
        Me.SMRiceBwlVege.TabIndex = 34
        '
        'lblRiceBowls
        '
        Me.lblRiceBowls.AutoSize = True
        Me.lblRiceBowls.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRiceBowls.ForeColor = System.Drawing.Color.Yellow
        Me.lblRiceBowls.Location = New System.Drawing.Point(260, 270)
        Me.lblRiceBowls.Name = "lblRiceBowls"
        Me.lblRiceBowls.Size = New System.Drawing.Size(70, 13)
        Me.lblRiceBowls.TabIndex = 183
        Me.lblRiceBowls.Text = "Rice Bowls"
        '
        'lblSandwichesDaily
        '
        Me.lblSandwichesDaily.AutoSize = True
        Me.lblSandwichesDaily.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSandwichesDaily.Location = New System.Drawing.Point(595, 445)
        Me.lblSandwichesDaily.Name = "lblSandwichesDaily"
        Me.lblSandwichesDaily.Size = New System.Drawing.Size(35, 13)
        Me.lblSandwichesDaily.TabIndex = 181
        Me.lblSandwichesDaily.Text = "Daily"
        '
        'SMSandGrlChk
        '
        Me.SMSandGrlChk.Location = New System.Drawing.Point(512, 442)
        Me.SMSandGrlChk.Name = "SMSandGrlChk"
        Me.SMSandGrlChk.Size = New System.Drawing.Size(77, 20)
        Me.SMSandGrlChk.TabIndex = 61
        '
        'lblSandwichesLTO
        '
        Me.lblSandwichesLTO.AutoSize = True
        Me.lblSandwichesLTO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSandwichesLTO.Location = New System.Drawing.Point(595, 419)
        Me.lblSandwichesLTO.Name = "lblSandwichesLTO"
        Me.lblSandwichesLTO.Size = New System.Drawing.Size(31, 13)
        Me.lblSandwichesLTO.TabIndex = 179
        Me.lblSandwichesLTO.Text = "LTO"
        '
        'SMSandGrlVege
        '
        Me.SMSandGrlVege.Location = New System.Drawing.Point(512, 416)
        Me.SMSandGrlVege.Name = "SMSandGrlVege"
        Me.SMSandGrlVege.Size = New System.Drawing.Size(77, 20)
        Me.SMSandGrlVege.TabIndex = 60
        '
        'lblSandwichesEggSld
        '
        Me.lblSandwichesEggSld.AutoSize = True
        Me.lblSandwichesEggSld.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSandwichesEggSld.Location = New System.Drawing.Point(595, 393)
        Me.lblSandwichesEggSld.Name = "lblSandwichesEggSld"
        Me.lblSandwichesEggSld.Size = New System.Drawing.Size(65, 13)
        Me.lblSandwichesEggSld.TabIndex = 177
        Me.lblSandwichesEggSld.Text = "Egg Salad"
        '
        'SMSand3Cheese
        '
        Me.SMSand3Cheese.Location = New System.Drawing.Point(512, 390)
        Me.SMSand3Cheese.Name = "SMSand3Cheese"
        Me.SMSand3Cheese.Size = New System.Drawing.Size(77, 20)
        Me.SMSand3Cheese.TabIndex = 59
        '
        'lblSandwichesChkPan
        '
        Me.lblSandwichesChkPan.AutoSize = True
        Me.lblSandwichesChkPan.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSandwichesChkPan.Location = New System.Drawing.Point(595, 367)
        Me.lblSandwichesChkPan.Name = "lblSandwichesChkPan"
        Me.lblSandwichesChkPan.Size = New System.Drawing.Size(68, 13)
        Me.lblSandwichesChkPan.TabIndex = 175
        Me.lblSandwichesChkPan.Text = "Chk Panini"
        '
        'SMSandTunaSld
        '
        Me.SMSandTunaSld.Location = New System.Drawing.Point(512, 364)
        Me.SMSandTunaSld.Name = "SMSandTunaSld"
        Me.SMSandTunaSld.Size = New System.Drawing.Size(77, 20)
        Me.SMSandTunaSld.TabIndex = 58
        '
        'lblSandwichesTunaWrp
        '
        Me.lblSandwichesTunaWrp.AutoSize = True
        Me.lblSandwichesTunaWrp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSandwichesTunaWrp.Location = New System.Drawing.Point(595, 341)
        Me.lblSandwichesTunaWrp.Name = "lblSandwichesTunaWrp"
        Me.lblSandwichesTunaWrp.Size = New System.Drawing.Size(70, 13)
        Me.lblSandwichesTunaWrp.TabIndex = 173
        Me.lblSandwichesTunaWrp.Text = "Tuna Wrap"
        '
        'SMSandFrshMozz
        '
        Me.SMSandFrshMozz.Location = New System.Drawing.Point(512, 338)
        Me.SMSandFrshMozz.Name = "SMSandFrshMozz"
        Me.SMSandFrshMozz.Size = New System.Drawing.Size(77, 20)
        Me.SMSandFrshMozz.TabIndex = 57
        '
        'lblSandwichesBfChkWrp
        '
        Me.lblSandwichesBfChkWrp.AutoSize = True
        Me.lblSandwichesBfChkWrp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSandwichesBfChkWrp.Location = New System.Drawing.Point(595, 315)
        Me.lblSandwichesBfChkWrp.Name = "lblSandwichesBfChkWrp"
        Me.lblSandwichesBfChkWrp.Size = New System.Drawing.Size(95, 13)
        Me.lblSandwichesBfChkWrp.TabIndex = 171
        Me.lblSandwichesBfChkWrp.Text = "Beef/Chk Wrap"
        '
        'SMSandHamSwiss
        '
        Me.SMSandHamSwiss.Location = New System.Drawing.Point(512, 312)
        Me.SMSandHamSwiss.Name = "SMSandHamSwiss"
        Me.SMSandHamSwiss.Size = New System.Drawing.Size(77, 20)
        Me.SMSandHamSwiss.TabIndex = 56
        '
        'lblSandwichesItlPan
        '
        Me.lblSandwichesItlPan.AutoSize = True
        Me.lblSandwichesItlPan.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSandwichesItlPan.Location = New System.Drawing.Point(595, 289)
        Me.lblSandwichesItlPan.Name = "lblSandwichesItlPan"
        Me.lblSandwichesItlPan.Size = New System.Drawing.Size(81, 13)
        Me.lblSandwichesItlPan.TabIndex = 169
        Me.lblSandwichesItlPan.Text = "Italian Panini"
        '
        'SMSandTurkey
        '
        Me.SMSandTurkey.Location = New System.Drawing.Point(512, 286)
        Me.SMSandTurkey.Name = "SMSandTurkey"
        Me.SMSandTurkey.Size = New System.Drawing.Size(77, 20)
        Me.SMSandTurkey.TabIndex = 55
        '
        'lblSandwichesChkWrp
        '
        Me.lblSandwichesChkWrp.AutoSize = True
        Me.lblSandwichesChkWrp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSandwichesChkWrp.Location = New System.Drawing.Point(418, 471)
        Me.lblSandwichesChkWrp.Name = "lblSandwichesChkWrp"
        Me.lblSandwichesChkWrp.Size = New System.Drawing.Size(63, 13)
        Me.lblSandwichesChkWrp.TabIndex = 167
        Me.lblSandwichesChkWrp.Text = "Chk Wrap"
        '
        'SMSandChkWrap
        '
        Me.SMSandChkWrap.Location = New System.Drawing.Point(512, 468)
        Me.SMSandChkWrap.Name = "SMSandChkWrap"
        Me.SMSandChkWrap.Size = New System.Drawing.Size(77, 20)
        Me.SMSandChkWrap.TabIndex = 62
        '
        'lblSandwichesGrlChk
        '
        Me.lblSandwichesGrlChk.AutoSize = True
        Me.lblSandwichesGrlChk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSandwichesGrlChk.Location = New System.Drawing.Point(418, 445)
        Me.lblSandwichesGrlChk.Name = "lblSandwichesGrlChk"
        Me.lblSandwichesGrlChk.Size = New System.Drawing.Size(69, 13)
        Me.lblSandwichesGrlChk.TabIndex = 165
        Me.lblSandwichesGrlChk.Text = "Grilled Chk"
        '
        'SMSandDaily
        '
        Me.SMSandDaily.Location = New System.Drawing.Point(696, 442)
        Me.SMSandDaily.Name = "SMSandDaily"
        Me.SMSandDaily.Size = New System.Drawing.Size(77, 20)
        Me.SMSandDaily.TabIndex = 69
        '
        'lblSandwichesGrlVege
        '
        Me.lblSandwichesGrlVege.AutoSize = True
        Me.lblSandwichesGrlVege.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSandwichesGrlVege.Location = New System.Drawing.Point(418, 419)
        Me.lblSandwichesGrlVege.Name = "lblSandwichesGrlVege"
        Me.lblSandwichesGrlVege.Size = New System.Drawing.Size(62, 13)
        Me.lblSandwichesGrlVege.TabIndex = 163
        Me.lblSandwichesGrlVege.Text = "Grill Vege"
        '
        'SMSandLTO
        '
        Me.SMSandLTO.Location = New System.Drawing.Point(696, 416)
        Me.SMSandLTO.Name = "SMSandLTO"
        Me.SMSandLTO.Size = New System.Drawing.Size(77, 20)
        Me.SMSandLTO.TabIndex = 68
        '
        'lblSandwiches3Cheese
        '
        Me.lblSandwiches3Cheese.AutoSize = True
        Me.lblSandwiches3Cheese.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSandwiches3Cheese.Location = New System.Drawing.Point(418, 393)
        Me.lblSandwiches3Cheese.Name = "lblSandwiches3Cheese"
        Me.lblSandwiches3Cheese.Size = New System.Drawing.Size(60, 13)
        Me.lblSandwiches3Cheese.TabIndex = 161
        Me.lblSandwiches3Cheese.Text = "3 Cheese"
        '
        'SMSandEggSld
        '
        Me.SMSandEggSld.Location = New System.Drawing.Point(696, 390)
        Me.SMSandEggSld.Name = "SMSandEggSld"
        Me.SMSandEggSld.Size = New System.Drawing.Size(77, 20)
        Me.SMSandEggSld.TabIndex = 67
        '
        'lblSandwichesTunaSld
        '
        Me.lblSandwichesTunaSld.AutoSize = True
        Me.lblSandwichesTunaSld.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSandwichesTunaSld.Location = New System.Drawing.Point(418, 367)
        Me.lblSandwichesTunaSld.Name = "lblSandwichesTunaSld"
        Me.lblSandwichesTunaSld.Size = New System.Drawing.Size(72, 13)
        Me.lblSandwichesTunaSld.TabIndex = 159
        Me.lblSandwichesTunaSld.Text = "Tuna Salad"
        '
        'SMSandChkPan
        '
        Me.SMSandChkPan.Location = New System.Drawing.Point(696, 364)
        Me.SMSandChkPan.Name = "SMSandChkPan"
        Me.SMSandChkPan.Size = New System.Drawing.Size(77, 20)
        Me.SMSandChkPan.TabIndex = 66
        '
        'lblSandwichesFrshMozz
        '
        Me.lblSandwichesFrshMozz.AutoSize = True
        Me.lblSandwichesFrshMozz.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSandwichesFrshMozz.Location = New System.Drawing.Point(418, 341)
        Me.lblSandwichesFrshMozz.Name = "lblSandwichesFrshMozz"
        Me.lblSandwichesFrshMozz.Size = New System.Drawing.Size(71, 13)
        Me.lblSandwichesFrshMozz.TabIndex = 157
        Me.lblSandwichesFrshMozz.Text = "Fresh Mozz"
        '
        'SMSandTunaWrap
        '
        Me.SMSandTunaWrap.Location = New System.Drawing.Point(696, 338)
        Me.SMSandTunaWrap.Name = "SMSandTunaWrap"
        Me.SMSandTunaWrap.Size = New System.Drawing.Size(77, 20)
        Me.SMSandTunaWrap.TabIndex = 65
        '
        'lblSandwichesHamSwiss
        '
        Me.lblSandwichesHamSwiss.AutoSize = True
        Me.lblSandwichesHamSwiss.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSandwichesHamSwiss.Location = New System.Drawing.Point(418, 315)
        Me.lblSandwichesHamSwiss.Name = "lblSandwichesHamSwiss"
        Me.lblSandwichesHamSwiss.Size = New System.Drawing.Size(72, 13)
        Me.lblSandwichesHamSwiss.TabIndex = 155
        Me.lblSandwichesHamSwiss.Text = "Ham & Swiss"
        '
        'SMSandBfChkWrap
        '
        Me.SMSandBfChkWrap.Location = New System.Drawing.Point(696, 312)
        Me.SMSandBfChkWrap.Name = "SMSandBfChkWrap"
        Me.SMSandBfChkWrap.Size = New System.Drawing.Size(77, 20)
        Me.SMSandBfChkWrap.TabIndex = 64
        '
        'lblSandwiches
        '
        Me.lblSandwiches.AutoSize = True
        Me.lblSandwiches.ForeColor = System.Drawing.Color.Yellow
        Me.lblSandwiches.Location = New System.Drawing.Point(418, 270)
        Me.lblSandwiches.Name = "lblSandwiches"
        Me.lblSandwiches.Size = New System.Drawing.Size(75, 13)
        Me.lblSandwiches.TabIndex = 153
        Me.lblSandwiches.Text = "Sandwiches"
        '
        'lblSandwichesTrky
        '
        Me.lblSandwichesTrky.AutoSize = True
        Me.lblSandwichesTrky.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSandwichesTrky.Location = New System.Drawing.Point(418, 289)
        Me.lblSandwichesTrky.Name = "lblSandwichesTrky"
        Me.lblSandwichesTrky.Size = New System.Drawing.Size(46, 13)
        Me.lblSandwichesTrky.TabIndex = 152
        Me.lblSandwichesTrky.Text = "Turkey"
        '
        'SMSandItlnPan
        '
        Me.SMSandItlnPan.Location = New System.Drawing.Point(696, 286)
        Me.SMSandItlnPan.Name = "SMSandItlnPan"
        Me.SMSandItlnPan.Size = New System.Drawing.Size(77, 20)
        Me.SMSandItlnPan.TabIndex = 63
        '
        'lblSaladsAlsFav
        '
        Me.lblSaladsAlsFav.AutoSize = True
        Me.lblSaladsAlsFav.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaladsAlsFav.Location = New System.Drawing.Point(421, 243)
        Me.lblSaladsAlsFav.Name = "lblSaladsAlsFav"
        Me.lblSaladsAlsFav.Size = New System.Drawing.Size(52, 13)
        Me.lblSaladsAlsFav.TabIndex = 149
        Me.lblSaladsAlsFav.Text = "Max's Fav"
        '
        'SMSoupTopping
        '
        Me.SMSoupTopping.Location = New System.Drawing.Point(70, 207)
        Me.SMSoupTopping.Name = "SMSoupTopping"
        Me.SMSoupTopping.Size = New System.Drawing.Size(77, 20)
        Me.SMSoupTopping.TabIndex = 24
        '
        'SMLgSldCYO
        '
        Me.SMLgSldCYO.BackColor = System.Drawing.Color.Lavender
        Me.SMLgSldCYO.Location = New System.Drawing.Point(595, 214)
        Me.SMLgSldCYO.Name = "SMLgSldCYO"
        Me.SMLgSldCYO.Size = New System.Drawing.Size(77, 20)
        Me.SMLgSldCYO.TabIndex = 54
        '
        'SMLgSldAsianChk
        '
        Me.SMLgSldAsianChk.BackColor = System.Drawing.Color.Lavender
        Me.SMLgSldAsianChk.Location = New System.Drawing.Point(595, 188)
        Me.SMLgSldAsianChk.Name = "SMLgSldAsianChk"
        Me.SMLgSldAsianChk.Size = New System.Drawing.Size(77, 20)
        Me.SMLgSldAsianChk.TabIndex = 53
        '
        'SMLgSldMeditrn
        '
        Me.SMLgSldMeditrn.BackColor = System.Drawing.Color.Lavender
        Me.SMLgSldMeditrn.Location = New System.Drawing.Point(595, 162)
        Me.SMLgSldMeditrn.Name = "SMLgSldMeditrn"
        Me.SMLgSldMeditrn.Size = New System.Drawing.Size(77, 20)
        Me.SMLgSldMeditrn.TabIndex = 52
        '
        'SMLgSldCobb
        '
        Me.SMLgSldCobb.BackColor = System.Drawing.Color.Lavender
        Me.SMLgSldCobb.Location = New System.Drawing.Point(595, 136)
        Me.SMLgSldCobb.Name = "SMLgSldCobb"
        Me.SMLgSldCobb.Size = New System.Drawing.Size(77, 20)
        Me.SMLgSldCobb.TabIndex = 51
        '
        'SMLgSldChkCaesar
        '
        Me.SMLgSldChkCaesar.BackColor = System.Drawing.Color.Lavender
        Me.SMLgSldChkCaesar.Location = New System.Drawing.Point(595, 110)
        Me.SMLgSldChkCaesar.Name = "SMLgSldChkCaesar"
        Me.SMLgSldChkCaesar.Size = New System.Drawing.Size(77, 20)
        Me.SMLgSldChkCaesar.TabIndex = 50
        '
        'SMLgSldCaesar
        '
        Me.SMLgSldCaesar.BackColor = System.Drawing.Color.Lavender
        Me.SMLgSldCaesar.Location = New System.Drawing.Point(595, 84)
        Me.SMLgSldCaesar.Name = "SMLgSldCaesar"
        Me.SMLgSldCaesar.Size = New System.Drawing.Size(77, 20)
        Me.SMLgSldCaesar.TabIndex = 49
        '
        'SMLgSldSide
        '
        Me.SMLgSldSide.BackColor = System.Drawing.Color.Lavender
        Me.SMLgSldSide.Location = New System.Drawing.Point(595, 58)
        Me.SMLgSldSide.Name = "SMLgSldSide"
        Me.SMLgSldSide.Size = New System.Drawing.Size(77, 20)
        Me.SMLgSldSide.TabIndex = 48
        '
        'lblLargeSizeSalad
        '
        Me.lblLargeSizeSalad.AutoSize = True
        Me.lblLargeSizeSalad.ForeColor = System.Drawing.Color.Yellow
        Me.lblLargeSizeSalad.Location = New System.Drawing.Point(608, 16)
        Me.lblLargeSizeSalad.Name = "lblLargeSizeSalad"
        Me.lblLargeSizeSalad.Size = New System.Drawing.Size(39, 13)
        Me.lblLargeSizeSalad.TabIndex = 133
        Me.lblLargeSizeSalad.Text = "Large"
        '
        'SMLgSldFavorite
        '
        Me.SMLgSldFavorite.BackColor = System.Drawing.Color.Lavender
        Me.SMLgSldFavorite.Location = New System.Drawing.Point(595, 32)
        Me.SMLgSldFavorite.Name = "SMLgSldFavorite"
        Me.SMLgSldFavorite.Size = New System.Drawing.Size(77, 20)
        Me.SMLgSldFavorite.TabIndex = 47
        '
        'lblSaladsCYO
        '
        Me.lblSaladsCYO.AutoSize = True
        Me.lblSaladsCYO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaladsCYO.Location = New System.Drawing.Point(418, 217)
        Me.lblSaladsCYO.Name = "lblSaladsCYO"
        Me.lblSaladsCYO.Size = New System.Drawing.Size(68, 13)
        Me.lblSaladsCYO.TabIndex = 130
        Me.lblSaladsCYO.Text = "CYO Salad"
        '
        'SMMdSldCYO
        '
        Me.SMMdSldCYO.BackColor = System.Drawing.Color.LavenderBlush
        Me.SMMdSldCYO.Location = New System.Drawing.Point(512, 214)
        Me.SMMdSldCYO.Name = "SMMdSldCYO"
        Me.SMMdSldCYO.Size = New System.Drawing.Size(77, 20)
        Me.SMMdSldCYO.TabIndex = 45
        '
        'lblSaladsAsianChk
        '
        Me.lblSaladsAsianChk.AutoSize = True
        Me.lblSaladsAsianChk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaladsAsianChk.Location = New System.Drawing.Point(418, 191)
        Me.lblSaladsAsianChk.Name = "lblSaladsAsianChk"
        Me.lblSaladsAsianChk.Size = New System.Drawing.Size(64, 13)
        Me.lblSaladsAsianChk.TabIndex = 128
        Me.lblSaladsAsianChk.Text = "Asian Chk"
        '
        'SMMdSldAsianChk
        '
        Me.SMMdSldAsianChk.BackColor = System.Drawing.Color.LavenderBlush
        Me.SMMdSldAsianChk.Location = New System.Drawing.Point(512, 188)
        Me.SMMdSldAsianChk.Name = "SMMdSldAsianChk"
        Me.SMMdSldAsianChk.Size = New System.Drawing.Size(77, 20)

    End Sub

End Class
