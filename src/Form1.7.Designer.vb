Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'TabPage_StoreCoupons
        '
        Me.TabPage_StoreCoupons.Controls.Add(Me.lblStoreCpns)
        Me.TabPage_StoreCoupons.Controls.Add(Me.gbStoreCpnPricing)
        Me.TabPage_StoreCoupons.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_StoreCoupons.Name = "TabPage_StoreCoupons"
        Me.TabPage_StoreCoupons.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_StoreCoupons.Size = New System.Drawing.Size(822, 643)
        Me.TabPage_StoreCoupons.TabIndex = 6
        Me.TabPage_StoreCoupons.Text = "Store Coupons"
        Me.TabPage_StoreCoupons.UseVisualStyleBackColor = True
        '
        'lblStoreCpns
        '
        Me.lblStoreCpns.AutoSize = True
        Me.lblStoreCpns.BackColor = System.Drawing.Color.Firebrick
        Me.lblStoreCpns.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStoreCpns.ForeColor = System.Drawing.Color.White
        Me.lblStoreCpns.Location = New System.Drawing.Point(6, 3)
        Me.lblStoreCpns.Name = "lblStoreCpns"
        Me.lblStoreCpns.Size = New System.Drawing.Size(687, 55)
        Me.lblStoreCpns.TabIndex = 22
        Me.lblStoreCpns.Text = "Store Coupons - 1 through 99" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'gbStoreCpnPricing
        '
        Me.gbStoreCpnPricing.BackColor = System.Drawing.Color.Gray
        Me.gbStoreCpnPricing.Controls.Add(Me.gbStoreCpnPricingFdTx)
        Me.gbStoreCpnPricing.Controls.Add(Me.gbStoreCpnPricingBvTx)
        Me.gbStoreCpnPricing.Controls.Add(Me.Button_CpnClear)
        Me.gbStoreCpnPricing.Controls.Add(Me.TextBox_CPNStatus)
        Me.gbStoreCpnPricing.Controls.Add(Me.lblStoreCpnDescript)
        Me.gbStoreCpnPricing.Controls.Add(Me.Button_CpnLookup)
        Me.gbStoreCpnPricing.Controls.Add(Me.Button_CpnUpdate)
        Me.gbStoreCpnPricing.Controls.Add(Me.TextBox_CpnDesc)
        Me.gbStoreCpnPricing.Controls.Add(Me.TextBox_CpnNumber)
        Me.gbStoreCpnPricing.Controls.Add(Me.lblStoreCpnPrice)
        Me.gbStoreCpnPricing.Controls.Add(Me.lblStoreCpnNumber)
        Me.gbStoreCpnPricing.Controls.Add(Me.TextBox_CpnPrice)
        Me.gbStoreCpnPricing.Controls.Add(Me.Button_CpnPrev)
        Me.gbStoreCpnPricing.Controls.Add(Me.Button_CpnNext)
        Me.gbStoreCpnPricing.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.gbStoreCpnPricing.Location = New System.Drawing.Point(6, 61)
        Me.gbStoreCpnPricing.Name = "gbStoreCpnPricing"
        Me.gbStoreCpnPricing.Size = New System.Drawing.Size(448, 576)
        Me.gbStoreCpnPricing.TabIndex = 0
        Me.gbStoreCpnPricing.TabStop = False
        Me.gbStoreCpnPricing.Text = "Store Coupon Pricing"
        '
        'gbStoreCpnPricingFdTx
        '
        Me.gbStoreCpnPricingFdTx.BackColor = System.Drawing.Color.Black
        Me.gbStoreCpnPricingFdTx.Controls.Add(Me.rbStoreCpnPricingFdTxN)
        Me.gbStoreCpnPricingFdTx.Controls.Add(Me.rbStoreCpnPricingFdTxY)
        Me.gbStoreCpnPricingFdTx.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbStoreCpnPricingFdTx.Location = New System.Drawing.Point(158, 125)
        Me.gbStoreCpnPricingFdTx.Name = "gbStoreCpnPricingFdTx"
        Me.gbStoreCpnPricingFdTx.Size = New System.Drawing.Size(136, 38)
        Me.gbStoreCpnPricingFdTx.TabIndex = 217
        Me.gbStoreCpnPricingFdTx.TabStop = False
        Me.gbStoreCpnPricingFdTx.Text = "Food Taxable?"
        '
        'rbStoreCpnPricingFdTxN
        '
        Me.rbStoreCpnPricingFdTxN.AutoSize = True
        Me.rbStoreCpnPricingFdTxN.Location = New System.Drawing.Point(45, 15)
        Me.rbStoreCpnPricingFdTxN.Name = "rbStoreCpnPricingFdTxN"
        Me.rbStoreCpnPricingFdTxN.Size = New System.Drawing.Size(34, 17)
        Me.rbStoreCpnPricingFdTxN.TabIndex = 1
        Me.rbStoreCpnPricingFdTxN.TabStop = True
        Me.rbStoreCpnPricingFdTxN.Text = "N"
        Me.rbStoreCpnPricingFdTxN.UseVisualStyleBackColor = True
        '
        'rbStoreCpnPricingFdTxY
        '
        Me.rbStoreCpnPricingFdTxY.AutoSize = True
        Me.rbStoreCpnPricingFdTxY.Location = New System.Drawing.Point(6, 15)
        Me.rbStoreCpnPricingFdTxY.Name = "rbStoreCpnPricingFdTxY"
        Me.rbStoreCpnPricingFdTxY.Size = New System.Drawing.Size(33, 17)
        Me.rbStoreCpnPricingFdTxY.TabIndex = 0
        Me.rbStoreCpnPricingFdTxY.TabStop = True
        Me.rbStoreCpnPricingFdTxY.Text = "Y"
        Me.rbStoreCpnPricingFdTxY.UseVisualStyleBackColor = True
        '
        'gbStoreCpnPricingBvTx
        '
        Me.gbStoreCpnPricingBvTx.BackColor = System.Drawing.Color.Black
        Me.gbStoreCpnPricingBvTx.Controls.Add(Me.rbStoreCpnPricingBvTxN)
        Me.gbStoreCpnPricingBvTx.Controls.Add(Me.rbStoreCpnPricingBvTxY)
        Me.gbStoreCpnPricingBvTx.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbStoreCpnPricingBvTx.Location = New System.Drawing.Point(158, 175)
        Me.gbStoreCpnPricingBvTx.Name = "gbStoreCpnPricingBvTx"
        Me.gbStoreCpnPricingBvTx.Size = New System.Drawing.Size(136, 38)
        Me.gbStoreCpnPricingBvTx.TabIndex = 218
        Me.gbStoreCpnPricingBvTx.TabStop = False
        Me.gbStoreCpnPricingBvTx.Text = "Beverage Taxable?"
        '
        'rbStoreCpnPricingBvTxN
        '
        Me.rbStoreCpnPricingBvTxN.AutoSize = True
        Me.rbStoreCpnPricingBvTxN.Location = New System.Drawing.Point(45, 15)
        Me.rbStoreCpnPricingBvTxN.Name = "rbStoreCpnPricingBvTxN"
        Me.rbStoreCpnPricingBvTxN.Size = New System.Drawing.Size(34, 17)
        Me.rbStoreCpnPricingBvTxN.TabIndex = 1
        Me.rbStoreCpnPricingBvTxN.TabStop = True
        Me.rbStoreCpnPricingBvTxN.Text = "N"
        Me.rbStoreCpnPricingBvTxN.UseVisualStyleBackColor = True
        '
        'rbStoreCpnPricingBvTxY
        '
        Me.rbStoreCpnPricingBvTxY.AutoSize = True
        Me.rbStoreCpnPricingBvTxY.Location = New System.Drawing.Point(6, 15)
        Me.rbStoreCpnPricingBvTxY.Name = "rbStoreCpnPricingBvTxY"
        Me.rbStoreCpnPricingBvTxY.Size = New System.Drawing.Size(33, 17)
        Me.rbStoreCpnPricingBvTxY.TabIndex = 0
        Me.rbStoreCpnPricingBvTxY.TabStop = True
        Me.rbStoreCpnPricingBvTxY.Text = "Y"
        Me.rbStoreCpnPricingBvTxY.UseVisualStyleBackColor = True
        '
        'Button_CpnClear
        '
        Me.Button_CpnClear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_CpnClear.Location = New System.Drawing.Point(301, 125)
        Me.Button_CpnClear.Name = "Button_CpnClear"
        Me.Button_CpnClear.Size = New System.Drawing.Size(128, 23)
        Me.Button_CpnClear.TabIndex = 30
        Me.Button_CpnClear.Text = "Clear"
        Me.Button_CpnClear.UseVisualStyleBackColor = True
        '
        'TextBox_CPNStatus
        '
        Me.TextBox_CPNStatus.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TextBox_CPNStatus.Location = New System.Drawing.Point(158, 337)
        Me.TextBox_CPNStatus.MaxLength = 8
        Me.TextBox_CPNStatus.Name = "TextBox_CPNStatus"
        Me.TextBox_CPNStatus.ReadOnly = True
        Me.TextBox_CPNStatus.Size = New System.Drawing.Size(269, 20)
        Me.TextBox_CPNStatus.TabIndex = 23
        Me.TextBox_CPNStatus.TabStop = False
        '
        'lblStoreCpnDescript
        '
        Me.lblStoreCpnDescript.AutoSize = True
        Me.lblStoreCpnDescript.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblStoreCpnDescript.Location = New System.Drawing.Point(56, 53)
        Me.lblStoreCpnDescript.Name = "lblStoreCpnDescript"
        Me.lblStoreCpnDescript.Size = New System.Drawing.Size(79, 26)
        Me.lblStoreCpnDescript.TabIndex = 13
        Me.lblStoreCpnDescript.Text = "Description" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(8 Char Max)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Button_CpnLookup
        '
        Me.Button_CpnLookup.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_CpnLookup.Location = New System.Drawing.Point(300, 23)
        Me.Button_CpnLookup.Name = "Button_CpnLookup"
        Me.Button_CpnLookup.Size = New System.Drawing.Size(128, 23)
        Me.Button_CpnLookup.TabIndex = 5
        Me.Button_CpnLookup.Text = "Look Up"
        Me.Button_CpnLookup.UseVisualStyleBackColor = True
        '
        'Button_CpnUpdate
        '
        Me.Button_CpnUpdate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_CpnUpdate.Location = New System.Drawing.Point(158, 288)
        Me.Button_CpnUpdate.Name = "Button_CpnUpdate"
        Me.Button_CpnUpdate.Size = New System.Drawing.Size(270, 35)
        Me.Button_CpnUpdate.TabIndex = 8
        Me.Button_CpnUpdate.Text = "Update"
        Me.Button_CpnUpdate.UseVisualStyleBackColor = True
        '
        'TextBox_CpnDesc
        '
        Me.TextBox_CpnDesc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_CpnDesc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox_CpnDesc.Location = New System.Drawing.Point(158, 59)
        Me.TextBox_CpnDesc.MaxLength = 8
        Me.TextBox_CpnDesc.Name = "TextBox_CpnDesc"
        Me.TextBox_CpnDesc.Size = New System.Drawing.Size(136, 20)
        Me.TextBox_CpnDesc.TabIndex = 1
        '
        'TextBox_CpnNumber
        '
        Me.TextBox_CpnNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_CpnNumber.Location = New System.Drawing.Point(158, 25)
        Me.TextBox_CpnNumber.MaxLength = 8
        Me.TextBox_CpnNumber.Name = "TextBox_CpnNumber"
        Me.TextBox_CpnNumber.Size = New System.Drawing.Size(136, 20)
        Me.TextBox_CpnNumber.TabIndex = 0
        '
        'lblStoreCpnPrice
        '
        Me.lblStoreCpnPrice.AutoSize = True
        Me.lblStoreCpnPrice.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblStoreCpnPrice.Location = New System.Drawing.Point(99, 97)
        Me.lblStoreCpnPrice.Name = "lblStoreCpnPrice"
        Me.lblStoreCpnPrice.Size = New System.Drawing.Size(36, 13)
        Me.lblStoreCpnPrice.TabIndex = 16
        Me.lblStoreCpnPrice.Text = "Price"
        '
        'lblStoreCpnNumber
        '
        Me.lblStoreCpnNumber.AutoSize = True
        Me.lblStoreCpnNumber.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblStoreCpnNumber.Location = New System.Drawing.Point(38, 28)
        Me.lblStoreCpnNumber.Name = "lblStoreCpnNumber"
        Me.lblStoreCpnNumber.Size = New System.Drawing.Size(97, 13)
        Me.lblStoreCpnNumber.TabIndex = 21
        Me.lblStoreCpnNumber.Text = "Coupon Number"
        '
        'TextBox_CpnPrice
        '
        Me.TextBox_CpnPrice.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_CpnPrice.Location = New System.Drawing.Point(158, 94)
        Me.TextBox_CpnPrice.MaxLength = 8
        Me.TextBox_CpnPrice.Name = "TextBox_CpnPrice"
        Me.TextBox_CpnPrice.Size = New System.Drawing.Size(136, 20)
        Me.TextBox_CpnPrice.TabIndex = 2
        '
        'Button_CpnPrev
        '
        Me.Button_CpnPrev.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_CpnPrev.Location = New System.Drawing.Point(300, 57)
        Me.Button_CpnPrev.Name = "Button_CpnPrev"
        Me.Button_CpnPrev.Size = New System.Drawing.Size(128, 23)
        Me.Button_CpnPrev.TabIndex = 6
        Me.Button_CpnPrev.Text = "Previous"
        Me.Button_CpnPrev.UseVisualStyleBackColor = True
        '
        'Button_CpnNext
        '
        Me.Button_CpnNext.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_CpnNext.Location = New System.Drawing.Point(301, 92)
        Me.Button_CpnNext.Name = "Button_CpnNext"
        Me.Button_CpnNext.Size = New System.Drawing.Size(128, 23)
        Me.Button_CpnNext.TabIndex = 7
        Me.Button_CpnNext.Text = "Next"
        Me.Button_CpnNext.UseVisualStyleBackColor = True
        '
        'TabPage_Cereality
        '
        Me.TabPage_Cereality.BackgroundImage = CType(resources.GetObject("TabPage_Cereality.BackgroundImage"), System.Drawing.Image)
        Me.TabPage_Cereality.Controls.Add(Me.gbCerealityLogo)
        Me.TabPage_Cereality.Controls.Add(Me.gbCerealityDrinks)
        Me.TabPage_Cereality.Controls.Add(Me.gbCerealityRetail)
        Me.TabPage_Cereality.Controls.Add(Me.gbCerealityFood)
        Me.TabPage_Cereality.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_Cereality.Name = "TabPage_Cereality"
        Me.TabPage_Cereality.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Cereality.Size = New System.Drawing.Size(822, 643)
        Me.TabPage_Cereality.TabIndex = 7
        Me.TabPage_Cereality.Text = "Cereality"
        Me.TabPage_Cereality.UseVisualStyleBackColor = True
        '
        'gbCerealityLogo
        '
        Me.gbCerealityLogo.BackColor = System.Drawing.Color.White
        Me.gbCerealityLogo.Controls.Add(Me.pbCereality)
        Me.gbCerealityLogo.Enabled = False
        Me.gbCerealityLogo.Location = New System.Drawing.Point(6, 5)
        Me.gbCerealityLogo.Name = "gbCerealityLogo"
        Me.gbCerealityLogo.Size = New System.Drawing.Size(801, 86)
        Me.gbCerealityLogo.TabIndex = 57
        Me.gbCerealityLogo.TabStop = False
        '
        'pbCereality
        '
        Me.pbCereality.Image = CType(resources.GetObject("pbCereality.Image"), System.Drawing.Image)
        Me.pbCereality.Location = New System.Drawing.Point(304, 8)
        Me.pbCereality.Name = "pbCereality"
        Me.pbCereality.Size = New System.Drawing.Size(186, 76)
        Me.pbCereality.TabIndex = 56
        Me.pbCereality.TabStop = False
        '
        'gbCerealityDrinks
        '
        Me.gbCerealityDrinks.BackColor = System.Drawing.Color.Gray
        Me.gbCerealityDrinks.Controls.Add(Me.gbCerealityDrinksTx)
        Me.gbCerealityDrinks.Controls.Add(Me.lblDrnkJuice)
        Me.gbCerealityDrinks.Controls.Add(Me.Label154)
        Me.gbCerealityDrinks.Controls.Add(Me.Juice)
        Me.gbCerealityDrinks.Controls.Add(Me.lblDrnkSoyMilk)
        Me.gbCerealityDrinks.Controls.Add(Me.CerSoyMilk)
        Me.gbCerealityDrinks.Controls.Add(Me.lblDrnkMilk)
        Me.gbCerealityDrinks.Controls.Add(Me.CerMilk)
        Me.gbCerealityDrinks.Controls.Add(Me.lblDrnkSpclCoff)
        Me.gbCerealityDrinks.Controls.Add(Me.CerSpecCoffee)
        Me.gbCerealityDrinks.Controls.Add(Me.lblDrnkDblEspresso)
        Me.gbCerealityDrinks.Controls.Add(Me.CerDblEspresso)
        Me.gbCerealityDrinks.Controls.Add(Me.lblDrnkEspresso)
        Me.gbCerealityDrinks.Controls.Add(Me.CerEspresso)
        Me.gbCerealityDrinks.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbCerealityDrinks.ForeColor = System.Drawing.Color.White
        Me.gbCerealityDrinks.Location = New System.Drawing.Point(280, 95)
        Me.gbCerealityDrinks.Name = "gbCerealityDrinks"
        Me.gbCerealityDrinks.Size = New System.Drawing.Size(255, 542)
        Me.gbCerealityDrinks.TabIndex = 1
        Me.gbCerealityDrinks.TabStop = False
        Me.gbCerealityDrinks.Text = "Drinks"
        '
        'gbCerealityDrinksTx
        '
        Me.gbCerealityDrinksTx.BackColor = System.Drawing.Color.Black
        Me.gbCerealityDrinksTx.Controls.Add(Me.rbCerealityDrinksTxN)
        Me.gbCerealityDrinksTx.Controls.Add(Me.rbCerealityDrinksTxY)
        Me.gbCerealityDrinksTx.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.gbCerealityDrinksTx.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbCerealityDrinksTx.Location = New System.Drawing.Point(3, 495)
        Me.gbCerealityDrinksTx.Name = "gbCerealityDrinksTx"
        Me.gbCerealityDrinksTx.Size = New System.Drawing.Size(249, 44)
        Me.gbCerealityDrinksTx.TabIndex = 99
        Me.gbCerealityDrinksTx.TabStop = False
        Me.gbCerealityDrinksTx.Text = "Can this group ever be taxed?"
        '
        'rbCerealityDrinksTxN
        '
        Me.rbCerealityDrinksTxN.AutoSize = True
        Me.rbCerealityDrinksTxN.Location = New System.Drawing.Point(45, 15)
        Me.rbCerealityDrinksTxN.Name = "rbCerealityDrinksTxN"
        Me.rbCerealityDrinksTxN.Size = New System.Drawing.Size(34, 17)
        Me.rbCerealityDrinksTxN.TabIndex = 1
        Me.rbCerealityDrinksTxN.TabStop = True
        Me.rbCerealityDrinksTxN.Text = "N"
        Me.rbCerealityDrinksTxN.UseVisualStyleBackColor = True
        '
        'rbCerealityDrinksTxY
        '
        Me.rbCerealityDrinksTxY.AutoSize = True
        Me.rbCerealityDrinksTxY.Location = New System.Drawing.Point(6, 15)
        Me.rbCerealityDrinksTxY.Name = "rbCerealityDrinksTxY"
        Me.rbCerealityDrinksTxY.Size = New System.Drawing.Size(33, 17)
        Me.rbCerealityDrinksTxY.TabIndex = 0
        Me.rbCerealityDrinksTxY.TabStop = True
        Me.rbCerealityDrinksTxY.Text = "Y"
        Me.rbCerealityDrinksTxY.UseVisualStyleBackColor = True
        '
        'lblDrnkJuice
        '
        Me.lblDrnkJuice.AutoSize = True
        Me.lblDrnkJuice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDrnkJuice.Location = New System.Drawing.Point(111, 152)
        Me.lblDrnkJuice.Name = "lblDrnkJuice"
        Me.lblDrnkJuice.Size = New System.Drawing.Size(37, 13)
        Me.lblDrnkJuice.TabIndex = 49
        Me.lblDrnkJuice.Text = "Juice"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.Location = New System.Drawing.Point(112, 152)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(0, 13)
        Me.Label154.TabIndex = 48
        '
        'Juice
        '
        Me.Juice.Location = New System.Drawing.Point(7, 149)
        Me.Juice.Name = "Juice"
        Me.Juice.Size = New System.Drawing.Size(100, 20)
        Me.Juice.TabIndex = 5
        '
        'lblDrnkSoyMilk
        '
        Me.lblDrnkSoyMilk.AutoSize = True
        Me.lblDrnkSoyMilk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDrnkSoyMilk.Location = New System.Drawing.Point(111, 126)
        Me.lblDrnkSoyMilk.Name = "lblDrnkSoyMilk"
        Me.lblDrnkSoyMilk.Size = New System.Drawing.Size(55, 13)
        Me.lblDrnkSoyMilk.TabIndex = 10
        Me.lblDrnkSoyMilk.Text = "Soy Milk"
        '
        'CerSoyMilk
        '
        Me.CerSoyMilk.Location = New System.Drawing.Point(7, 123)
        Me.CerSoyMilk.Name = "CerSoyMilk"
        Me.CerSoyMilk.Size = New System.Drawing.Size(100, 20)
        Me.CerSoyMilk.TabIndex = 4
        '
        'lblDrnkMilk
        '
        Me.lblDrnkMilk.AutoSize = True
        Me.lblDrnkMilk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDrnkMilk.Location = New System.Drawing.Point(111, 100)
        Me.lblDrnkMilk.Name = "lblDrnkMilk"
        Me.lblDrnkMilk.Size = New System.Drawing.Size(30, 13)
        Me.lblDrnkMilk.TabIndex = 8
        Me.lblDrnkMilk.Text = "Milk"
        '
        'CerMilk
        '
        Me.CerMilk.Location = New System.Drawing.Point(7, 97)
        Me.CerMilk.Name = "CerMilk"
        Me.CerMilk.Size = New System.Drawing.Size(100, 20)
        Me.CerMilk.TabIndex = 3
        '
        'lblDrnkSpclCoff
        '
        Me.lblDrnkSpclCoff.AutoSize = True
        Me.lblDrnkSpclCoff.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDrnkSpclCoff.Location = New System.Drawing.Point(111, 74)
        Me.lblDrnkSpclCoff.Name = "lblDrnkSpclCoff"
        Me.lblDrnkSpclCoff.Size = New System.Drawing.Size(90, 13)
        Me.lblDrnkSpclCoff.TabIndex = 6
        Me.lblDrnkSpclCoff.Text = "Special Coffee"
        '
        'CerSpecCoffee
        '
        Me.CerSpecCoffee.Location = New System.Drawing.Point(7, 71)
        Me.CerSpecCoffee.Name = "CerSpecCoffee"
        Me.CerSpecCoffee.Size = New System.Drawing.Size(100, 20)
        Me.CerSpecCoffee.TabIndex = 2
        '
        'lblDrnkDblEspresso
        '
        Me.lblDrnkDblEspresso.AutoSize = True
        Me.lblDrnkDblEspresso.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDrnkDblEspresso.Location = New System.Drawing.Point(111, 48)
        Me.lblDrnkDblEspresso.Name = "lblDrnkDblEspresso"
        Me.lblDrnkDblEspresso.Size = New System.Drawing.Size(102, 13)
        Me.lblDrnkDblEspresso.TabIndex = 4
        Me.lblDrnkDblEspresso.Text = "Double Espresso"
        '
        'CerDblEspresso
        '
        Me.CerDblEspresso.Location = New System.Drawing.Point(7, 45)
        Me.CerDblEspresso.Name = "CerDblEspresso"
        Me.CerDblEspresso.Size = New System.Drawing.Size(100, 20)
        Me.CerDblEspresso.TabIndex = 1
        '
        'lblDrnkEspresso
        '
        Me.lblDrnkEspresso.AutoSize = True
        Me.lblDrnkEspresso.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDrnkEspresso.Location = New System.Drawing.Point(111, 22)
        Me.lblDrnkEspresso.Name = "lblDrnkEspresso"
        Me.lblDrnkEspresso.Size = New System.Drawing.Size(58, 13)
        Me.lblDrnkEspresso.TabIndex = 1
        Me.lblDrnkEspresso.Text = "Espresso"
        '
        'CerEspresso
        '
        Me.CerEspresso.Location = New System.Drawing.Point(7, 19)
        Me.CerEspresso.Name = "CerEspresso"
        Me.CerEspresso.Size = New System.Drawing.Size(100, 20)
        Me.CerEspresso.TabIndex = 0
        '
        'gbCerealityRetail
        '
        Me.gbCerealityRetail.BackColor = System.Drawing.Color.Gray
        Me.gbCerealityRetail.Controls.Add(Me.gbCerealityRetailTx)
        Me.gbCerealityRetail.Controls.Add(Me.lblRetailMyWayBox)
        Me.gbCerealityRetail.Controls.Add(Me.Label169)
        Me.gbCerealityRetail.Controls.Add(Me.MyWayBox)
        Me.gbCerealityRetail.Controls.Add(Me.lblRetailSloopStraws)
        Me.gbCerealityRetail.Controls.Add(Me.Label157)
        Me.gbCerealityRetail.Controls.Add(Me.Sloop)
        Me.gbCerealityRetail.Controls.Add(Me.lblRetailSpecialtyGoods)
        Me.gbCerealityRetail.Controls.Add(Me.Label175)
        Me.gbCerealityRetail.Controls.Add(Me.SpecialtyGoods)
        Me.gbCerealityRetail.Controls.Add(Me.lblRetailRetailTop)
        Me.gbCerealityRetail.Controls.Add(Me.RetailTop)
        Me.gbCerealityRetail.Controls.Add(Me.lblRetailBeanie)
        Me.gbCerealityRetail.Controls.Add(Me.Beanie)
        Me.gbCerealityRetail.Controls.Add(Me.lblRetailHat)
        Me.gbCerealityRetail.Controls.Add(Me.Hat)
        Me.gbCerealityRetail.Controls.Add(Me.lblRetailTShirt)
        Me.gbCerealityRetail.Controls.Add(Me.TShirt)
        Me.gbCerealityRetail.Controls.Add(Me.lblRetailBananaSlicer)
        Me.gbCerealityRetail.Controls.Add(Me.BananaSlicer)
        Me.gbCerealityRetail.Controls.Add(Me.Label182)
        Me.gbCerealityRetail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbCerealityRetail.ForeColor = System.Drawing.Color.White
        Me.gbCerealityRetail.Location = New System.Drawing.Point(553, 95)
        Me.gbCerealityRetail.Name = "gbCerealityRetail"
        Me.gbCerealityRetail.Size = New System.Drawing.Size(255, 542)
        Me.gbCerealityRetail.TabIndex = 2
        Me.gbCerealityRetail.TabStop = False
        Me.gbCerealityRetail.Text = "Retail"
        '
        'gbCerealityRetailTx
        '
        Me.gbCerealityRetailTx.BackColor = System.Drawing.Color.Black
        Me.gbCerealityRetailTx.Controls.Add(Me.rbCerealityRetailTxN)
        Me.gbCerealityRetailTx.Controls.Add(Me.rbCerealityRetailTxY)
        Me.gbCerealityRetailTx.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.gbCerealityRetailTx.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbCerealityRetailTx.Location = New System.Drawing.Point(3, 495)
        Me.gbCerealityRetailTx.Name = "gbCerealityRetailTx"
        Me.gbCerealityRetailTx.Size = New System.Drawing.Size(249, 44)
        Me.gbCerealityRetailTx.TabIndex = 99
        Me.gbCerealityRetailTx.TabStop = False
        Me.gbCerealityRetailTx.Text = "Can this group ever be taxed?"
        '
        'rbCerealityRetailTxN
        '
        Me.rbCerealityRetailTxN.AutoSize = True
        Me.rbCerealityRetailTxN.Location = New System.Drawing.Point(45, 15)
        Me.rbCerealityRetailTxN.Name = "rbCerealityRetailTxN"
        Me.rbCerealityRetailTxN.Size = New System.Drawing.Size(34, 17)
        Me.rbCerealityRetailTxN.TabIndex = 1
        Me.rbCerealityRetailTxN.TabStop = True
        Me.rbCerealityRetailTxN.Text = "N"
        Me.rbCerealityRetailTxN.UseVisualStyleBackColor = True
        '
        'rbCerealityRetailTxY
        '
        Me.rbCerealityRetailTxY.AutoSize = True
        Me.rbCerealityRetailTxY.Location = New System.Drawing.Point(6, 15)
        Me.rbCerealityRetailTxY.Name = "rbCerealityRetailTxY"
        Me.rbCerealityRetailTxY.Size = New System.Drawing.Size(33, 17)
        Me.rbCerealityRetailTxY.TabIndex = 0
        Me.rbCerealityRetailTxY.TabStop = True
        Me.rbCerealityRetailTxY.Text = "Y"
        Me.rbCerealityRetailTxY.UseVisualStyleBackColor = True
        '
        'lblRetailMyWayBox
        '
        Me.lblRetailMyWayBox.AutoSize = True
        Me.lblRetailMyWayBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetailMyWayBox.Location = New System.Drawing.Point(111, 204)
        Me.lblRetailMyWayBox.Name = "lblRetailMyWayBox"
        Me.lblRetailMyWayBox.Size = New System.Drawing.Size(77, 13)
        Me.lblRetailMyWayBox.TabIndex = 57
        Me.lblRetailMyWayBox.Text = "My Way Box"
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.Location = New System.Drawing.Point(111, 204)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(0, 13)
        Me.Label169.TabIndex = 56
        '
        'MyWayBox
        '
        Me.MyWayBox.Location = New System.Drawing.Point(7, 201)
        Me.MyWayBox.Name = "MyWayBox"
        Me.MyWayBox.Size = New System.Drawing.Size(100, 20)
        Me.MyWayBox.TabIndex = 7
        '
        'lblRetailSloopStraws
        '
        Me.lblRetailSloopStraws.AutoSize = True
        Me.lblRetailSloopStraws.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetailSloopStraws.Location = New System.Drawing.Point(111, 22)
        Me.lblRetailSloopStraws.Name = "lblRetailSloopStraws"
        Me.lblRetailSloopStraws.Size = New System.Drawing.Size(81, 13)
        Me.lblRetailSloopStraws.TabIndex = 54
        Me.lblRetailSloopStraws.Text = "Sloop Straws"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(113, 22)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(0, 13)
        Me.Label157.TabIndex = 53
        '
        'Sloop
        '
        Me.Sloop.Location = New System.Drawing.Point(7, 19)
        Me.Sloop.Name = "Sloop"
        Me.Sloop.Size = New System.Drawing.Size(100, 20)
        Me.Sloop.TabIndex = 0
        '
        'lblRetailSpecialtyGoods
        '
        Me.lblRetailSpecialtyGoods.AutoSize = True
        Me.lblRetailSpecialtyGoods.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetailSpecialtyGoods.Location = New System.Drawing.Point(111, 178)
        Me.lblRetailSpecialtyGoods.Name = "lblRetailSpecialtyGoods"
        Me.lblRetailSpecialtyGoods.Size = New System.Drawing.Size(99, 13)
        Me.lblRetailSpecialtyGoods.TabIndex = 44
        Me.lblRetailSpecialtyGoods.Text = "Specialty Goods"
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.Location = New System.Drawing.Point(111, 178)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(0, 13)
        Me.Label175.TabIndex = 43
        '
        'SpecialtyGoods
        '
        Me.SpecialtyGoods.Location = New System.Drawing.Point(7, 175)
        Me.SpecialtyGoods.Name = "SpecialtyGoods"
        Me.SpecialtyGoods.Size = New System.Drawing.Size(100, 20)
        Me.SpecialtyGoods.TabIndex = 6
        '
        'lblRetailRetailTop
        '
        Me.lblRetailRetailTop.AutoSize = True
        Me.lblRetailRetailTop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetailRetailTop.Location = New System.Drawing.Point(111, 152)
        Me.lblRetailRetailTop.Name = "lblRetailRetailTop"
        Me.lblRetailRetailTop.Size = New System.Drawing.Size(66, 13)
        Me.lblRetailRetailTop.TabIndex = 41
        Me.lblRetailRetailTop.Text = "Retail Top"
        '
        'RetailTop
        '
        Me.RetailTop.Location = New System.Drawing.Point(7, 149)
        Me.RetailTop.Name = "RetailTop"
        Me.RetailTop.Size = New System.Drawing.Size(100, 20)
        Me.RetailTop.TabIndex = 5
        '
        'lblRetailBeanie
        '
        Me.lblRetailBeanie.AutoSize = True
        Me.lblRetailBeanie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetailBeanie.Location = New System.Drawing.Point(111, 126)
        Me.lblRetailBeanie.Name = "lblRetailBeanie"
        Me.lblRetailBeanie.Size = New System.Drawing.Size(46, 13)
        Me.lblRetailBeanie.TabIndex = 10
        Me.lblRetailBeanie.Text = "Beanie"
        '
        'Beanie
        '
        Me.Beanie.Location = New System.Drawing.Point(7, 123)
        Me.Beanie.Name = "Beanie"
        Me.Beanie.Size = New System.Drawing.Size(100, 20)
        Me.Beanie.TabIndex = 4
        '
        'lblRetailHat
        '
        Me.lblRetailHat.AutoSize = True
        Me.lblRetailHat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetailHat.Location = New System.Drawing.Point(111, 100)
        Me.lblRetailHat.Name = "lblRetailHat"
        Me.lblRetailHat.Size = New System.Drawing.Size(27, 13)
        Me.lblRetailHat.TabIndex = 8
        Me.lblRetailHat.Text = "Hat"
        '
        'Hat
        '
        Me.Hat.Location = New System.Drawing.Point(7, 97)
        Me.Hat.Name = "Hat"
        Me.Hat.Size = New System.Drawing.Size(100, 20)
        Me.Hat.TabIndex = 3
        '
        'lblRetailTShirt
        '
        Me.lblRetailTShirt.AutoSize = True
        Me.lblRetailTShirt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetailTShirt.Location = New System.Drawing.Point(111, 74)
        Me.lblRetailTShirt.Name = "lblRetailTShirt"
        Me.lblRetailTShirt.Size = New System.Drawing.Size(45, 13)
        Me.lblRetailTShirt.TabIndex = 6
        Me.lblRetailTShirt.Text = "T-Shirt"
        '
        'TShirt
        '
        Me.TShirt.Location = New System.Drawing.Point(7, 71)
        Me.TShirt.Name = "TShirt"
        Me.TShirt.Size = New System.Drawing.Size(100, 20)
        Me.TShirt.TabIndex = 2
        '
        'lblRetailBananaSlicer
        '
        Me.lblRetailBananaSlicer.AutoSize = True
        Me.lblRetailBananaSlicer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetailBananaSlicer.Location = New System.Drawing.Point(111, 48)
        Me.lblRetailBananaSlicer.Name = "lblRetailBananaSlicer"
        Me.lblRetailBananaSlicer.Size = New System.Drawing.Size(86, 13)
        Me.lblRetailBananaSlicer.TabIndex = 4
        Me.lblRetailBananaSlicer.Text = "Banana Slicer"
        '
        'BananaSlicer
        '
        Me.BananaSlicer.Location = New System.Drawing.Point(7, 45)
        Me.BananaSlicer.Name = "BananaSlicer"
        Me.BananaSlicer.Size = New System.Drawing.Size(100, 20)
        Me.BananaSlicer.TabIndex = 1
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label182.Location = New System.Drawing.Point(111, 22)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(0, 13)
        Me.Label182.TabIndex = 1
        '
        'gbCerealityFood
        '
        Me.gbCerealityFood.BackColor = System.Drawing.Color.Gray
        Me.gbCerealityFood.Controls.Add(Me.gbCerealityFoodTx)
        Me.gbCerealityFood.Controls.Add(Me.lblFoodCookie)
        Me.gbCerealityFood.Controls.Add(Me.Label171)
        Me.gbCerealityFood.Controls.Add(Me.CerCookie)
        Me.gbCerealityFood.Controls.Add(Me.lblFoodMixIn)
        Me.gbCerealityFood.Controls.Add(Me.Label148)
        Me.gbCerealityFood.Controls.Add(Me.CerealMixIn)
        Me.gbCerealityFood.Controls.Add(Me.lblParfaitYourWay)
        Me.gbCerealityFood.Controls.Add(Me.ParfaitYourWay)
        Me.gbCerealityFood.Controls.Add(Me.lblParfaitMyWay)
        Me.gbCerealityFood.Controls.Add(Me.ParfaitMyWay)
        Me.gbCerealityFood.Controls.Add(Me.lblCldCrlYourWay)
        Me.gbCerealityFood.Controls.Add(Me.ColdCerealYourWay)
        Me.gbCerealityFood.Controls.Add(Me.lblCldCrlMyWay)
        Me.gbCerealityFood.Controls.Add(Me.ColdCerealMyWay)
        Me.gbCerealityFood.Controls.Add(Me.lblHtCrlYourWay)
        Me.gbCerealityFood.Controls.Add(Me.HotCerealYourWay)
        Me.gbCerealityFood.Controls.Add(Me.lblHtCrlMyWay)
        Me.gbCerealityFood.Controls.Add(Me.HotCerealMyWay)
        Me.gbCerealityFood.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbCerealityFood.ForeColor = System.Drawing.Color.White
        Me.gbCerealityFood.Location = New System.Drawing.Point(6, 95)
        Me.gbCerealityFood.Name = "gbCerealityFood"
        Me.gbCerealityFood.Size = New System.Drawing.Size(255, 542)
        Me.gbCerealityFood.TabIndex = 0
        Me.gbCerealityFood.TabStop = False
        Me.gbCerealityFood.Text = "Food"
        '
        'gbCerealityFoodTx
        '
        Me.gbCerealityFoodTx.BackColor = System.Drawing.Color.Black
        Me.gbCerealityFoodTx.Controls.Add(Me.rbCerealityFoodTxN)
        Me.gbCerealityFoodTx.Controls.Add(Me.rbCerealityFoodTxY)
        Me.gbCerealityFoodTx.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.gbCerealityFoodTx.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbCerealityFoodTx.Location = New System.Drawing.Point(3, 495)
        Me.gbCerealityFoodTx.Name = "gbCerealityFoodTx"
        Me.gbCerealityFoodTx.Size = New System.Drawing.Size(249, 44)
        Me.gbCerealityFoodTx.TabIndex = 99
        Me.gbCerealityFoodTx.TabStop = False
        Me.gbCerealityFoodTx.Text = "Can this group ever be taxed?"
        '
        'rbCerealityFoodTxN
        '
        Me.rbCerealityFoodTxN.AutoSize = True
        Me.rbCerealityFoodTxN.Location = New System.Drawing.Point(45, 15)
        Me.rbCerealityFoodTxN.Name = "rbCerealityFoodTxN"
        Me.rbCerealityFoodTxN.Size = New System.Drawing.Size(34, 17)
        Me.rbCerealityFoodTxN.TabIndex = 1
        Me.rbCerealityFoodTxN.TabStop = True
        Me.rbCerealityFoodTxN.Text = "N"
        Me.rbCerealityFoodTxN.UseVisualStyleBackColor = True
        '
        'rbCerealityFoodTxY
        '
        Me.rbCerealityFoodTxY.AutoSize = True
        Me.rbCerealityFoodTxY.Location = New System.Drawing.Point(6, 15)
        Me.rbCerealityFoodTxY.Name = "rbCerealityFoodTxY"
        Me.rbCerealityFoodTxY.Size = New System.Drawing.Size(33, 17)
        Me.rbCerealityFoodTxY.TabIndex = 0
        Me.rbCerealityFoodTxY.TabStop = True
        Me.rbCerealityFoodTxY.Text = "Y"
        Me.rbCerealityFoodTxY.UseVisualStyleBackColor = True
        '
        'lblFoodCookie
        '
        Me.lblFoodCookie.AutoSize = True
        Me.lblFoodCookie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFoodCookie.Location = New System.Drawing.Point(111, 204)
        Me.lblFoodCookie.Name = "lblFoodCookie"
        Me.lblFoodCookie.Size = New System.Drawing.Size(46, 13)
        Me.lblFoodCookie.TabIndex = 47
        Me.lblFoodCookie.Text = "Cookie"
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.Location = New System.Drawing.Point(111, 204)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(0, 13)
        Me.Label171.TabIndex = 46
        '
        'CerCookie
        '
        Me.CerCookie.Location = New System.Drawing.Point(7, 201)
        Me.CerCookie.Name = "CerCookie"
        Me.CerCookie.Size = New System.Drawing.Size(100, 20)
        Me.CerCookie.TabIndex = 7
        '
        'lblFoodMixIn
        '
        Me.lblFoodMixIn.AutoSize = True
        Me.lblFoodMixIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFoodMixIn.Location = New System.Drawing.Point(111, 178)
        Me.lblFoodMixIn.Name = "lblFoodMixIn"
        Me.lblFoodMixIn.Size = New System.Drawing.Size(41, 13)
        Me.lblFoodMixIn.TabIndex = 44
        Me.lblFoodMixIn.Text = "Mix In"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(111, 178)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(0, 13)
        Me.Label148.TabIndex = 43
        '
        'CerealMixIn
        '
        Me.CerealMixIn.Location = New System.Drawing.Point(7, 175)
        Me.CerealMixIn.Name = "CerealMixIn"
        Me.CerealMixIn.Size = New System.Drawing.Size(100, 20)
        Me.CerealMixIn.TabIndex = 6
        '
        'lblParfaitYourWay
        '
        Me.lblParfaitYourWay.AutoSize = True
        Me.lblParfaitYourWay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParfaitYourWay.Location = New System.Drawing.Point(111, 152)
        Me.lblParfaitYourWay.Name = "lblParfaitYourWay"
        Me.lblParfaitYourWay.Size = New System.Drawing.Size(111, 13)
        Me.lblParfaitYourWay.TabIndex = 41
        Me.lblParfaitYourWay.Text = "Parfait - Your Way"
        '
        'ParfaitYourWay
        '
        Me.ParfaitYourWay.Location = New System.Drawing.Point(7, 149)
        Me.ParfaitYourWay.Name = "ParfaitYourWay"
        Me.ParfaitYourWay.Size = New System.Drawing.Size(100, 20)
        Me.ParfaitYourWay.TabIndex = 5
        '
        'lblParfaitMyWay
        '
        Me.lblParfaitMyWay.AutoSize = True
        Me.lblParfaitMyWay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParfaitMyWay.Location = New System.Drawing.Point(111, 126)
        Me.lblParfaitMyWay.Name = "lblParfaitMyWay"
        Me.lblParfaitMyWay.Size = New System.Drawing.Size(101, 13)
        Me.lblParfaitMyWay.TabIndex = 10
        Me.lblParfaitMyWay.Text = "Parfait - My Way"
        '
        'ParfaitMyWay
        '
        Me.ParfaitMyWay.Location = New System.Drawing.Point(7, 123)
        Me.ParfaitMyWay.Name = "ParfaitMyWay"
        Me.ParfaitMyWay.Size = New System.Drawing.Size(100, 20)
        Me.ParfaitMyWay.TabIndex = 4
        '
        'lblCldCrlYourWay
        '
        Me.lblCldCrlYourWay.AutoSize = True
        Me.lblCldCrlYourWay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCldCrlYourWay.Location = New System.Drawing.Point(111, 100)
        Me.lblCldCrlYourWay.Name = "lblCldCrlYourWay"
        Me.lblCldCrlYourWay.Size = New System.Drawing.Size(139, 13)
        Me.lblCldCrlYourWay.TabIndex = 8
        Me.lblCldCrlYourWay.Text = "Cold Cereal - Your Way"
        '
        'ColdCerealYourWay
        '
        Me.ColdCerealYourWay.Location = New System.Drawing.Point(7, 97)
        Me.ColdCerealYourWay.Name = "ColdCerealYourWay"
        Me.ColdCerealYourWay.Size = New System.Drawing.Size(100, 20)
        Me.ColdCerealYourWay.TabIndex = 3
        '
        'lblCldCrlMyWay
        '
        Me.lblCldCrlMyWay.AutoSize = True
        Me.lblCldCrlMyWay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCldCrlMyWay.Location = New System.Drawing.Point(111, 74)
        Me.lblCldCrlMyWay.Name = "lblCldCrlMyWay"
        Me.lblCldCrlMyWay.Size = New System.Drawing.Size(129, 13)
        Me.lblCldCrlMyWay.TabIndex = 6
        Me.lblCldCrlMyWay.Text = "Cold Cereal - My Way"
        '
        'ColdCerealMyWay
        '
        Me.ColdCerealMyWay.Location = New System.Drawing.Point(7, 71)
        Me.ColdCerealMyWay.Name = "ColdCerealMyWay"
        Me.ColdCerealMyWay.Size = New System.Drawing.Size(100, 20)
        Me.ColdCerealMyWay.TabIndex = 2
        '
        'lblHtCrlYourWay
        '
        Me.lblHtCrlYourWay.AutoSize = True
        Me.lblHtCrlYourWay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHtCrlYourWay.Location = New System.Drawing.Point(111, 48)
        Me.lblHtCrlYourWay.Name = "lblHtCrlYourWay"
        Me.lblHtCrlYourWay.Size = New System.Drawing.Size(134, 13)
        Me.lblHtCrlYourWay.TabIndex = 4
        Me.lblHtCrlYourWay.Text = "Hot Cereal - Your Way"
        '
        'HotCerealYourWay
        '
        Me.HotCerealYourWay.Location = New System.Drawing.Point(7, 45)
        Me.HotCerealYourWay.Name = "HotCerealYourWay"
        Me.HotCerealYourWay.Size = New System.Drawing.Size(100, 20)
        Me.HotCerealYourWay.TabIndex = 1
        '
        'lblHtCrlMyWay
        '
        Me.lblHtCrlMyWay.AutoSize = True
        Me.lblHtCrlMyWay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHtCrlMyWay.Location = New System.Drawing.Point(111, 22)
        Me.lblHtCrlMyWay.Name = "lblHtCrlMyWay"
        Me.lblHtCrlMyWay.Size = New System.Drawing.Size(124, 13)
        Me.lblHtCrlMyWay.TabIndex = 1
        Me.lblHtCrlMyWay.Text = "Hot Cereal - My Way"
        '
        'HotCerealMyWay
        '
        Me.HotCerealMyWay.Location = New System.Drawing.Point(7, 19)
        Me.HotCerealMyWay.Name = "HotCerealMyWay"
        Me.HotCerealMyWay.Size = New System.Drawing.Size(100, 20)
        Me.HotCerealMyWay.TabIndex = 0
        '
        'TabPage_SoupMan
        '
        Me.TabPage_SoupMan.BackgroundImage = CType(resources.GetObject("TabPage_SoupMan.BackgroundImage"), System.Drawing.Image)
        Me.TabPage_SoupMan.Controls.Add(Me.gbSoupManFood)
        Me.TabPage_SoupMan.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_SoupMan.Name = "TabPage_SoupMan"
        Me.TabPage_SoupMan.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_SoupMan.Size = New System.Drawing.Size(822, 643)
        Me.TabPage_SoupMan.TabIndex = 8
        Me.TabPage_SoupMan.Text = "SoupMan"
        Me.TabPage_SoupMan.UseVisualStyleBackColor = True
        '
        'gbSoupManFood
        '
        Me.gbSoupManFood.BackColor = System.Drawing.Color.Gray
        Me.gbSoupManFood.Controls.Add(Me.gbSoupManFoodTx)
        Me.gbSoupManFood.Controls.Add(Me.lblSalads)
        Me.gbSoupManFood.Controls.Add(Me.SMSpDailyGal)
        Me.gbSoupManFood.Controls.Add(Me.SMSpSpecialtyGal)
        Me.gbSoupManFood.Controls.Add(Me.SMSpChiliGal)
        Me.gbSoupManFood.Controls.Add(Me.SMSpSeafoodGal)
        Me.gbSoupManFood.Controls.Add(Me.SMSpMeatGal)
        Me.gbSoupManFood.Controls.Add(Me.lblGallonSize)
        Me.gbSoupManFood.Controls.Add(Me.SMSpVegeGal)
        Me.gbSoupManFood.Controls.Add(Me.SMSpDailyQrt)
        Me.gbSoupManFood.Controls.Add(Me.SMSpSpecialtyQrt)
        Me.gbSoupManFood.Controls.Add(Me.SMSpChiliQrt)
        Me.gbSoupManFood.Controls.Add(Me.SMSpSeafoodQrt)
        Me.gbSoupManFood.Controls.Add(Me.SMSpMeatQrt)
        Me.gbSoupManFood.Controls.Add(Me.lblQuartSize)
        Me.gbSoupManFood.Controls.Add(Me.SMSpVegeQrt)
        Me.gbSoupManFood.Controls.Add(Me.SMSpDailyBwl)
        Me.gbSoupManFood.Controls.Add(Me.SMSpSpecialtyBwl)
        Me.gbSoupManFood.Controls.Add(Me.SMSpChiliBwl)
        Me.gbSoupManFood.Controls.Add(Me.SMSpSeafoodBwl)
        Me.gbSoupManFood.Controls.Add(Me.SMSpMeatBwl)
        Me.gbSoupManFood.Controls.Add(Me.lblBowlSize)
        Me.gbSoupManFood.Controls.Add(Me.SMSpVegeBwl)
        Me.gbSoupManFood.Controls.Add(Me.gbSoupManSodaTx)
        Me.gbSoupManFood.Controls.Add(Me.gbSoupManLmnAdeTx)
        Me.gbSoupManFood.Controls.Add(Me.gbSoupManHotTTx)
        Me.gbSoupManFood.Controls.Add(Me.gbSoupManCldTTx)
        Me.gbSoupManFood.Controls.Add(Me.lblSoupManBevSoda)
        Me.gbSoupManFood.Controls.Add(Me.SMBevSoda)
        Me.gbSoupManFood.Controls.Add(Me.lblSoupManBevLmnAde)
        Me.gbSoupManFood.Controls.Add(Me.SMBevLmnAde)
        Me.gbSoupManFood.Controls.Add(Me.lblSoupManBevHotTea)
        Me.gbSoupManFood.Controls.Add(Me.SMBevHotTea)
        Me.gbSoupManFood.Controls.Add(Me.lblSoupManBevCldTea)
        Me.gbSoupManFood.Controls.Add(Me.SMBevCldTea)
        Me.gbSoupManFood.Controls.Add(Me.lblSoupManBeverages)
        Me.gbSoupManFood.Controls.Add(Me.lblOtherFruit)
        Me.gbSoupManFood.Controls.Add(Me.SMOtherFruit)
        Me.gbSoupManFood.Controls.Add(Me.lblOtherLoafBrd)
        Me.gbSoupManFood.Controls.Add(Me.SMOtherLoafBread)
        Me.gbSoupManFood.Controls.Add(Me.lblOther3Choco)
        Me.gbSoupManFood.Controls.Add(Me.SMOther3Choco)
        Me.gbSoupManFood.Controls.Add(Me.lblSoupManOther)
        Me.gbSoupManFood.Controls.Add(Me.lblRiceBowlsSpecial)
        Me.gbSoupManFood.Controls.Add(Me.SMRiceBwlSpecialty)
        Me.gbSoupManFood.Controls.Add(Me.lblRiceBowlsSeafood)
        Me.gbSoupManFood.Controls.Add(Me.SMRiceBwlSeafood)
        Me.gbSoupManFood.Controls.Add(Me.lblRiceBowlsMeat)
        Me.gbSoupManFood.Controls.Add(Me.SMRiceBwlMeat)
        Me.gbSoupManFood.Controls.Add(Me.lblRiceBowlsVege)
        Me.gbSoupManFood.Controls.Add(Me.SMRiceBwlVege)
        Me.gbSoupManFood.Controls.Add(Me.lblRiceBowls)
        Me.gbSoupManFood.Controls.Add(Me.lblSandwichesDaily)
        Me.gbSoupManFood.Controls.Add(Me.SMSandGrlChk)
        Me.gbSoupManFood.Controls.Add(Me.lblSandwichesLTO)
        Me.gbSoupManFood.Controls.Add(Me.SMSandGrlVege)
        Me.gbSoupManFood.Controls.Add(Me.lblSandwichesEggSld)
        Me.gbSoupManFood.Controls.Add(Me.SMSand3Cheese)
        Me.gbSoupManFood.Controls.Add(Me.lblSandwichesChkPan)
        Me.gbSoupManFood.Controls.Add(Me.SMSandTunaSld)
        Me.gbSoupManFood.Controls.Add(Me.lblSandwichesTunaWrp)
        Me.gbSoupManFood.Controls.Add(Me.SMSandFrshMozz)
        Me.gbSoupManFood.Controls.Add(Me.lblSandwichesBfChkWrp)
        Me.gbSoupManFood.Controls.Add(Me.SMSandHamSwiss)
        Me.gbSoupManFood.Controls.Add(Me.lblSandwichesItlPan)
        Me.gbSoupManFood.Controls.Add(Me.SMSandTurkey)
        Me.gbSoupManFood.Controls.Add(Me.lblSandwichesChkWrp)
        Me.gbSoupManFood.Controls.Add(Me.SMSandChkWrap)
        Me.gbSoupManFood.Controls.Add(Me.lblSandwichesGrlChk)
    End Sub

End Class
