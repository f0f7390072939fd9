Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'BLOtherXCheese
        '
        Me.BLOtherXCheese.Location = New System.Drawing.Point(7, 71)
        Me.BLOtherXCheese.Name = "BLOtherXCheese"
        Me.BLOtherXCheese.Size = New System.Drawing.Size(100, 20)
        Me.BLOtherXCheese.TabIndex = 2
        '
        'lblBlimpieOtherXMeat
        '
        Me.lblBlimpieOtherXMeat.AutoSize = True
        Me.lblBlimpieOtherXMeat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlimpieOtherXMeat.Location = New System.Drawing.Point(111, 48)
        Me.lblBlimpieOtherXMeat.Name = "lblBlimpieOtherXMeat"
        Me.lblBlimpieOtherXMeat.Size = New System.Drawing.Size(47, 13)
        Me.lblBlimpieOtherXMeat.TabIndex = 4
        Me.lblBlimpieOtherXMeat.Text = "X-Meat"
        '
        'BLOtherXMeat
        '
        Me.BLOtherXMeat.Location = New System.Drawing.Point(7, 45)
        Me.BLOtherXMeat.Name = "BLOtherXMeat"
        Me.BLOtherXMeat.Size = New System.Drawing.Size(100, 20)
        Me.BLOtherXMeat.TabIndex = 1
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label237.Location = New System.Drawing.Point(111, 22)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(0, 13)
        Me.Label237.TabIndex = 1
        '
        'gbBlimpieSubs
        '
        Me.gbBlimpieSubs.BackColor = System.Drawing.Color.Gray
        Me.gbBlimpieSubs.Controls.Add(Me.gbBlimpieSubsTx)
        Me.gbBlimpieSubs.Controls.Add(Me.BLFavSubWrap)
        Me.gbBlimpieSubs.Controls.Add(Me.BLFavSub12inCiab)
        Me.gbBlimpieSubs.Controls.Add(Me.BLFavSub12inBread)
        Me.gbBlimpieSubs.Controls.Add(Me.BLFavSub6inCiab)
        Me.gbBlimpieSubs.Controls.Add(Me.lblSubsFavSub)
        Me.gbBlimpieSubs.Controls.Add(Me.BLFavSub6inBread)
        Me.gbBlimpieSubs.Controls.Add(Me.lblSubWrap)
        Me.gbBlimpieSubs.Controls.Add(Me.lbl12inCiabata)
        Me.gbBlimpieSubs.Controls.Add(Me.lbl12inBread)
        Me.gbBlimpieSubs.Controls.Add(Me.lbl6inCiabata)
        Me.gbBlimpieSubs.Controls.Add(Me.lbl6inBread)
        Me.gbBlimpieSubs.Controls.Add(Me.BLPaniniWrap)
        Me.gbBlimpieSubs.Controls.Add(Me.BLHotSubWrap)
        Me.gbBlimpieSubs.Controls.Add(Me.BLSprStkSubWrap)
        Me.gbBlimpieSubs.Controls.Add(Me.BLDeliSubWrap)
        Me.gbBlimpieSubs.Controls.Add(Me.BLPanini12inCiab)
        Me.gbBlimpieSubs.Controls.Add(Me.BLHotSub12inCiab)
        Me.gbBlimpieSubs.Controls.Add(Me.BLSprStkSub12inCiab)
        Me.gbBlimpieSubs.Controls.Add(Me.BLDeliSub12inCiab)
        Me.gbBlimpieSubs.Controls.Add(Me.BLPanini12inBread)
        Me.gbBlimpieSubs.Controls.Add(Me.BLHotSub12inBread)
        Me.gbBlimpieSubs.Controls.Add(Me.BLSprStkSub12inBread)
        Me.gbBlimpieSubs.Controls.Add(Me.BLDeliSub12inBread)
        Me.gbBlimpieSubs.Controls.Add(Me.BLPanini6inCiab)
        Me.gbBlimpieSubs.Controls.Add(Me.BLHotSub6inCiab)
        Me.gbBlimpieSubs.Controls.Add(Me.BLSprStkSub6inCiab)
        Me.gbBlimpieSubs.Controls.Add(Me.BLDeliSub6inCiab)
        Me.gbBlimpieSubs.Controls.Add(Me.lblSubsPanini)
        Me.gbBlimpieSubs.Controls.Add(Me.BLPanini6inBread)
        Me.gbBlimpieSubs.Controls.Add(Me.lblSubsHotSub)
        Me.gbBlimpieSubs.Controls.Add(Me.BLHotSub6inBread)
        Me.gbBlimpieSubs.Controls.Add(Me.lblSubsSprStack)
        Me.gbBlimpieSubs.Controls.Add(Me.BLSprStkSub6inBread)
        Me.gbBlimpieSubs.Controls.Add(Me.lblSubsDeliSub)
        Me.gbBlimpieSubs.Controls.Add(Me.BLDeliSub6inBread)
        Me.gbBlimpieSubs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbBlimpieSubs.ForeColor = System.Drawing.Color.White
        Me.gbBlimpieSubs.Location = New System.Drawing.Point(6, 115)
        Me.gbBlimpieSubs.Name = "gbBlimpieSubs"
        Me.gbBlimpieSubs.Size = New System.Drawing.Size(548, 228)
        Me.gbBlimpieSubs.TabIndex = 0
        Me.gbBlimpieSubs.TabStop = False
        Me.gbBlimpieSubs.Text = "SUBS"
        '
        'gbBlimpieSubsTx
        '
        Me.gbBlimpieSubsTx.BackColor = System.Drawing.Color.Black
        Me.gbBlimpieSubsTx.Controls.Add(Me.rbBlimpieSubsTxN)
        Me.gbBlimpieSubsTx.Controls.Add(Me.rbBlimpieSubsTxY)
        Me.gbBlimpieSubsTx.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.gbBlimpieSubsTx.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbBlimpieSubsTx.Location = New System.Drawing.Point(3, 181)
        Me.gbBlimpieSubsTx.Name = "gbBlimpieSubsTx"
        Me.gbBlimpieSubsTx.Size = New System.Drawing.Size(542, 44)
        Me.gbBlimpieSubsTx.TabIndex = 99
        Me.gbBlimpieSubsTx.TabStop = False
        Me.gbBlimpieSubsTx.Text = "Can this group ever be taxed?"
        '
        'rbBlimpieSubsTxN
        '
        Me.rbBlimpieSubsTxN.AutoSize = True
        Me.rbBlimpieSubsTxN.Location = New System.Drawing.Point(45, 15)
        Me.rbBlimpieSubsTxN.Name = "rbBlimpieSubsTxN"
        Me.rbBlimpieSubsTxN.Size = New System.Drawing.Size(34, 17)
        Me.rbBlimpieSubsTxN.TabIndex = 1
        Me.rbBlimpieSubsTxN.Text = "N"
        Me.rbBlimpieSubsTxN.UseVisualStyleBackColor = True
        '
        'rbBlimpieSubsTxY
        '
        Me.rbBlimpieSubsTxY.AutoSize = True
        Me.rbBlimpieSubsTxY.Location = New System.Drawing.Point(6, 15)
        Me.rbBlimpieSubsTxY.Name = "rbBlimpieSubsTxY"
        Me.rbBlimpieSubsTxY.Size = New System.Drawing.Size(33, 17)
        Me.rbBlimpieSubsTxY.TabIndex = 0
        Me.rbBlimpieSubsTxY.Text = "Y"
        Me.rbBlimpieSubsTxY.UseVisualStyleBackColor = True
        '
        'BLFavSubWrap
        '
        Me.BLFavSubWrap.BackColor = System.Drawing.Color.LightYellow
        Me.BLFavSubWrap.Location = New System.Drawing.Point(433, 58)
        Me.BLFavSubWrap.Name = "BLFavSubWrap"
        Me.BLFavSubWrap.Size = New System.Drawing.Size(77, 20)
        Me.BLFavSubWrap.TabIndex = 21
        '
        'BLFavSub12inCiab
        '
        Me.BLFavSub12inCiab.BackColor = System.Drawing.Color.MintCream
        Me.BLFavSub12inCiab.Location = New System.Drawing.Point(350, 58)
        Me.BLFavSub12inCiab.Name = "BLFavSub12inCiab"
        Me.BLFavSub12inCiab.Size = New System.Drawing.Size(77, 20)
        Me.BLFavSub12inCiab.TabIndex = 16
        '
        'BLFavSub12inBread
        '
        Me.BLFavSub12inBread.BackColor = System.Drawing.Color.LightCyan
        Me.BLFavSub12inBread.Location = New System.Drawing.Point(267, 58)
        Me.BLFavSub12inBread.Name = "BLFavSub12inBread"
        Me.BLFavSub12inBread.Size = New System.Drawing.Size(77, 20)
        Me.BLFavSub12inBread.TabIndex = 11
        '
        'BLFavSub6inCiab
        '
        Me.BLFavSub6inCiab.BackColor = System.Drawing.Color.Lavender
        Me.BLFavSub6inCiab.Location = New System.Drawing.Point(184, 58)
        Me.BLFavSub6inCiab.Name = "BLFavSub6inCiab"
        Me.BLFavSub6inCiab.Size = New System.Drawing.Size(77, 20)
        Me.BLFavSub6inCiab.TabIndex = 6
        '
        'lblSubsFavSub
        '
        Me.lblSubsFavSub.AutoSize = True
        Me.lblSubsFavSub.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubsFavSub.Location = New System.Drawing.Point(6, 61)
        Me.lblSubsFavSub.Name = "lblSubsFavSub"
        Me.lblSubsFavSub.Size = New System.Drawing.Size(60, 13)
        Me.lblSubsFavSub.TabIndex = 87
        Me.lblSubsFavSub.Text = "Fav Subs"
        '
        'BLFavSub6inBread
        '
        Me.BLFavSub6inBread.BackColor = System.Drawing.Color.LavenderBlush
        Me.BLFavSub6inBread.Location = New System.Drawing.Point(101, 58)
        Me.BLFavSub6inBread.Name = "BLFavSub6inBread"
        Me.BLFavSub6inBread.Size = New System.Drawing.Size(77, 20)
        Me.BLFavSub6inBread.TabIndex = 1
        '
        'lblSubWrap
        '
        Me.lblSubWrap.AutoSize = True
        Me.lblSubWrap.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubWrap.ForeColor = System.Drawing.Color.Yellow
        Me.lblSubWrap.Location = New System.Drawing.Point(430, 16)
        Me.lblSubWrap.Name = "lblSubWrap"
        Me.lblSubWrap.Size = New System.Drawing.Size(37, 13)
        Me.lblSubWrap.TabIndex = 85
        Me.lblSubWrap.Text = "Wrap"
        '
        'lbl12inCiabata
        '
        Me.lbl12inCiabata.AutoSize = True
        Me.lbl12inCiabata.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl12inCiabata.ForeColor = System.Drawing.Color.Yellow
        Me.lbl12inCiabata.Location = New System.Drawing.Point(347, 16)
        Me.lbl12inCiabata.Name = "lbl12inCiabata"
        Me.lbl12inCiabata.Size = New System.Drawing.Size(74, 13)
        Me.lbl12inCiabata.TabIndex = 84
        Me.lbl12inCiabata.Text = "12"" Ciabata"
        '
        'lbl12inBread
        '
        Me.lbl12inBread.AutoSize = True
        Me.lbl12inBread.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl12inBread.ForeColor = System.Drawing.Color.Yellow
        Me.lbl12inBread.Location = New System.Drawing.Point(264, 16)
        Me.lbl12inBread.Name = "lbl12inBread"
        Me.lbl12inBread.Size = New System.Drawing.Size(64, 13)
        Me.lbl12inBread.TabIndex = 83
        Me.lbl12inBread.Text = "12"" Bread"
        '
        'lbl6inCiabata
        '
        Me.lbl6inCiabata.AutoSize = True
        Me.lbl6inCiabata.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6inCiabata.ForeColor = System.Drawing.Color.Yellow
        Me.lbl6inCiabata.Location = New System.Drawing.Point(181, 16)
        Me.lbl6inCiabata.Name = "lbl6inCiabata"
        Me.lbl6inCiabata.Size = New System.Drawing.Size(67, 13)
        Me.lbl6inCiabata.TabIndex = 82
        Me.lbl6inCiabata.Text = "6"" Ciabata"
        '
        'lbl6inBread
        '
        Me.lbl6inBread.AutoSize = True
        Me.lbl6inBread.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6inBread.ForeColor = System.Drawing.Color.Yellow
        Me.lbl6inBread.Location = New System.Drawing.Point(98, 16)
        Me.lbl6inBread.Name = "lbl6inBread"
        Me.lbl6inBread.Size = New System.Drawing.Size(57, 13)
        Me.lbl6inBread.TabIndex = 81
        Me.lbl6inBread.Text = "6"" Bread"
        '
        'BLPaniniWrap
        '
        Me.BLPaniniWrap.BackColor = System.Drawing.Color.LightYellow
        Me.BLPaniniWrap.Location = New System.Drawing.Point(433, 136)
        Me.BLPaniniWrap.Name = "BLPaniniWrap"
        Me.BLPaniniWrap.Size = New System.Drawing.Size(77, 20)
        Me.BLPaniniWrap.TabIndex = 24
        '
        'BLHotSubWrap
        '
        Me.BLHotSubWrap.BackColor = System.Drawing.Color.LightYellow
        Me.BLHotSubWrap.Location = New System.Drawing.Point(433, 110)
        Me.BLHotSubWrap.Name = "BLHotSubWrap"
        Me.BLHotSubWrap.Size = New System.Drawing.Size(77, 20)
        Me.BLHotSubWrap.TabIndex = 23
        '
        'BLSprStkSubWrap
        '
        Me.BLSprStkSubWrap.BackColor = System.Drawing.Color.LightYellow
        Me.BLSprStkSubWrap.Location = New System.Drawing.Point(433, 84)
        Me.BLSprStkSubWrap.Name = "BLSprStkSubWrap"
        Me.BLSprStkSubWrap.Size = New System.Drawing.Size(77, 20)
        Me.BLSprStkSubWrap.TabIndex = 22
        '
        'BLDeliSubWrap
        '
        Me.BLDeliSubWrap.BackColor = System.Drawing.Color.LightYellow
        Me.BLDeliSubWrap.Location = New System.Drawing.Point(433, 32)
        Me.BLDeliSubWrap.Name = "BLDeliSubWrap"
        Me.BLDeliSubWrap.Size = New System.Drawing.Size(77, 20)
        Me.BLDeliSubWrap.TabIndex = 20
        '
        'BLPanini12inCiab
        '
        Me.BLPanini12inCiab.BackColor = System.Drawing.Color.MintCream
        Me.BLPanini12inCiab.Location = New System.Drawing.Point(350, 136)
        Me.BLPanini12inCiab.Name = "BLPanini12inCiab"
        Me.BLPanini12inCiab.Size = New System.Drawing.Size(77, 20)
        Me.BLPanini12inCiab.TabIndex = 19
        '
        'BLHotSub12inCiab
        '
        Me.BLHotSub12inCiab.BackColor = System.Drawing.Color.MintCream
        Me.BLHotSub12inCiab.Location = New System.Drawing.Point(350, 110)
        Me.BLHotSub12inCiab.Name = "BLHotSub12inCiab"
        Me.BLHotSub12inCiab.Size = New System.Drawing.Size(77, 20)
        Me.BLHotSub12inCiab.TabIndex = 18
        '
        'BLSprStkSub12inCiab
        '
        Me.BLSprStkSub12inCiab.BackColor = System.Drawing.Color.MintCream
        Me.BLSprStkSub12inCiab.Location = New System.Drawing.Point(350, 84)
        Me.BLSprStkSub12inCiab.Name = "BLSprStkSub12inCiab"
        Me.BLSprStkSub12inCiab.Size = New System.Drawing.Size(77, 20)
        Me.BLSprStkSub12inCiab.TabIndex = 17
        '
        'BLDeliSub12inCiab
        '
        Me.BLDeliSub12inCiab.BackColor = System.Drawing.Color.MintCream
        Me.BLDeliSub12inCiab.Location = New System.Drawing.Point(350, 32)
        Me.BLDeliSub12inCiab.Name = "BLDeliSub12inCiab"
        Me.BLDeliSub12inCiab.Size = New System.Drawing.Size(77, 20)
        Me.BLDeliSub12inCiab.TabIndex = 15
        '
        'BLPanini12inBread
        '
        Me.BLPanini12inBread.BackColor = System.Drawing.Color.LightCyan
        Me.BLPanini12inBread.Location = New System.Drawing.Point(267, 136)
        Me.BLPanini12inBread.Name = "BLPanini12inBread"
        Me.BLPanini12inBread.Size = New System.Drawing.Size(77, 20)
        Me.BLPanini12inBread.TabIndex = 14
        '
        'BLHotSub12inBread
        '
        Me.BLHotSub12inBread.BackColor = System.Drawing.Color.LightCyan
        Me.BLHotSub12inBread.Location = New System.Drawing.Point(267, 110)
        Me.BLHotSub12inBread.Name = "BLHotSub12inBread"
        Me.BLHotSub12inBread.Size = New System.Drawing.Size(77, 20)
        Me.BLHotSub12inBread.TabIndex = 13
        '
        'BLSprStkSub12inBread
        '
        Me.BLSprStkSub12inBread.BackColor = System.Drawing.Color.LightCyan
        Me.BLSprStkSub12inBread.Location = New System.Drawing.Point(267, 84)
        Me.BLSprStkSub12inBread.Name = "BLSprStkSub12inBread"
        Me.BLSprStkSub12inBread.Size = New System.Drawing.Size(77, 20)
        Me.BLSprStkSub12inBread.TabIndex = 12
        '
        'BLDeliSub12inBread
        '
        Me.BLDeliSub12inBread.BackColor = System.Drawing.Color.LightCyan
        Me.BLDeliSub12inBread.Location = New System.Drawing.Point(267, 32)
        Me.BLDeliSub12inBread.Name = "BLDeliSub12inBread"
        Me.BLDeliSub12inBread.Size = New System.Drawing.Size(77, 20)
        Me.BLDeliSub12inBread.TabIndex = 10
        '
        'BLPanini6inCiab
        '
        Me.BLPanini6inCiab.BackColor = System.Drawing.Color.Lavender
        Me.BLPanini6inCiab.Location = New System.Drawing.Point(184, 136)
        Me.BLPanini6inCiab.Name = "BLPanini6inCiab"
        Me.BLPanini6inCiab.Size = New System.Drawing.Size(77, 20)
        Me.BLPanini6inCiab.TabIndex = 9
        '
        'BLHotSub6inCiab
        '
        Me.BLHotSub6inCiab.BackColor = System.Drawing.Color.Lavender
        Me.BLHotSub6inCiab.Location = New System.Drawing.Point(184, 110)
        Me.BLHotSub6inCiab.Name = "BLHotSub6inCiab"
        Me.BLHotSub6inCiab.Size = New System.Drawing.Size(77, 20)
        Me.BLHotSub6inCiab.TabIndex = 8
        '
        'BLSprStkSub6inCiab
        '
        Me.BLSprStkSub6inCiab.BackColor = System.Drawing.Color.Lavender
        Me.BLSprStkSub6inCiab.Location = New System.Drawing.Point(184, 84)
        Me.BLSprStkSub6inCiab.Name = "BLSprStkSub6inCiab"
        Me.BLSprStkSub6inCiab.Size = New System.Drawing.Size(77, 20)
        Me.BLSprStkSub6inCiab.TabIndex = 7
        '
        'BLDeliSub6inCiab
        '
        Me.BLDeliSub6inCiab.BackColor = System.Drawing.Color.Lavender
        Me.BLDeliSub6inCiab.Location = New System.Drawing.Point(184, 32)
        Me.BLDeliSub6inCiab.Name = "BLDeliSub6inCiab"
        Me.BLDeliSub6inCiab.Size = New System.Drawing.Size(77, 20)
        Me.BLDeliSub6inCiab.TabIndex = 5
        '
        'lblSubsPanini
        '
        Me.lblSubsPanini.AutoSize = True
        Me.lblSubsPanini.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubsPanini.Location = New System.Drawing.Point(6, 139)
        Me.lblSubsPanini.Name = "lblSubsPanini"
        Me.lblSubsPanini.Size = New System.Drawing.Size(42, 13)
        Me.lblSubsPanini.TabIndex = 8
        Me.lblSubsPanini.Text = "Panini"
        '
        'BLPanini6inBread
        '
        Me.BLPanini6inBread.BackColor = System.Drawing.Color.LavenderBlush
        Me.BLPanini6inBread.Location = New System.Drawing.Point(101, 136)
        Me.BLPanini6inBread.Name = "BLPanini6inBread"
        Me.BLPanini6inBread.Size = New System.Drawing.Size(77, 20)
        Me.BLPanini6inBread.TabIndex = 4
        '
        'lblSubsHotSub
        '
        Me.lblSubsHotSub.AutoSize = True
        Me.lblSubsHotSub.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubsHotSub.Location = New System.Drawing.Point(6, 113)
        Me.lblSubsHotSub.Name = "lblSubsHotSub"
        Me.lblSubsHotSub.Size = New System.Drawing.Size(59, 13)
        Me.lblSubsHotSub.TabIndex = 6
        Me.lblSubsHotSub.Text = "Hot Subs"
        '
        'BLHotSub6inBread
        '
        Me.BLHotSub6inBread.BackColor = System.Drawing.Color.LavenderBlush
        Me.BLHotSub6inBread.Location = New System.Drawing.Point(101, 110)
        Me.BLHotSub6inBread.Name = "BLHotSub6inBread"
        Me.BLHotSub6inBread.Size = New System.Drawing.Size(77, 20)
        Me.BLHotSub6inBread.TabIndex = 3
        '
        'lblSubsSprStack
        '
        Me.lblSubsSprStack.AutoSize = True
        Me.lblSubsSprStack.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubsSprStack.Location = New System.Drawing.Point(6, 87)
        Me.lblSubsSprStack.Name = "lblSubsSprStack"
        Me.lblSubsSprStack.Size = New System.Drawing.Size(77, 13)
        Me.lblSubsSprStack.TabIndex = 4
        Me.lblSubsSprStack.Text = "Super Stack"
        '
        'BLSprStkSub6inBread
        '
        Me.BLSprStkSub6inBread.BackColor = System.Drawing.Color.LavenderBlush
        Me.BLSprStkSub6inBread.Location = New System.Drawing.Point(101, 84)
        Me.BLSprStkSub6inBread.Name = "BLSprStkSub6inBread"
        Me.BLSprStkSub6inBread.Size = New System.Drawing.Size(77, 20)
        Me.BLSprStkSub6inBread.TabIndex = 2
        '
        'lblSubsDeliSub
        '
        Me.lblSubsDeliSub.AutoSize = True
        Me.lblSubsDeliSub.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubsDeliSub.Location = New System.Drawing.Point(6, 35)
        Me.lblSubsDeliSub.Name = "lblSubsDeliSub"
        Me.lblSubsDeliSub.Size = New System.Drawing.Size(61, 13)
        Me.lblSubsDeliSub.TabIndex = 1
        Me.lblSubsDeliSub.Text = "Deli Subs"
        '
        'BLDeliSub6inBread
        '
        Me.BLDeliSub6inBread.BackColor = System.Drawing.Color.LavenderBlush
        Me.BLDeliSub6inBread.Location = New System.Drawing.Point(101, 32)
        Me.BLDeliSub6inBread.Name = "BLDeliSub6inBread"
        Me.BLDeliSub6inBread.Size = New System.Drawing.Size(77, 20)
        Me.BLDeliSub6inBread.TabIndex = 0
        '
        'TabPage_RckyMntn
        '
        Me.TabPage_RckyMntn.BackgroundImage = CType(resources.GetObject("TabPage_RckyMntn.BackgroundImage"), System.Drawing.Image)
        Me.TabPage_RckyMntn.Controls.Add(Me.GroupBox97)
        Me.TabPage_RckyMntn.Controls.Add(Me.GroupBox98)
        Me.TabPage_RckyMntn.Controls.Add(Me.GroupBox101)
        Me.TabPage_RckyMntn.Controls.Add(Me.GroupBox112)
        Me.TabPage_RckyMntn.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_RckyMntn.Name = "TabPage_RckyMntn"
        Me.TabPage_RckyMntn.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_RckyMntn.Size = New System.Drawing.Size(822, 643)
        Me.TabPage_RckyMntn.TabIndex = 10
        Me.TabPage_RckyMntn.Text = "Blimpie2"
        Me.TabPage_RckyMntn.UseVisualStyleBackColor = True
        '
        'GroupBox97
        '
        Me.GroupBox97.BackColor = System.Drawing.Color.White
        Me.GroupBox97.Controls.Add(Me.PictureBox12)
        Me.GroupBox97.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox97.Name = "GroupBox97"
        Me.GroupBox97.Size = New System.Drawing.Size(810, 103)
        Me.GroupBox97.TabIndex = 110
        Me.GroupBox97.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(277, 12)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(260, 84)
        Me.PictureBox12.TabIndex = 104
        Me.PictureBox12.TabStop = False
        '
        'GroupBox98
        '
        Me.GroupBox98.BackColor = System.Drawing.Color.Gray
        Me.GroupBox98.Controls.Add(Me.gbBlimpieMisc1Tx)
        Me.GroupBox98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox98.ForeColor = System.Drawing.Color.White
        Me.GroupBox98.Location = New System.Drawing.Point(283, 114)
        Me.GroupBox98.Name = "GroupBox98"
        Me.GroupBox98.Size = New System.Drawing.Size(271, 523)
        Me.GroupBox98.TabIndex = 1
        Me.GroupBox98.TabStop = False
        '
        'gbBlimpieMisc1Tx
        '
        Me.gbBlimpieMisc1Tx.BackColor = System.Drawing.Color.Black
        Me.gbBlimpieMisc1Tx.Controls.Add(Me.rbBlimpieMisc1TxN)
        Me.gbBlimpieMisc1Tx.Controls.Add(Me.rbBlimpieMisc1TxY)
        Me.gbBlimpieMisc1Tx.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.gbBlimpieMisc1Tx.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbBlimpieMisc1Tx.Location = New System.Drawing.Point(3, 476)
        Me.gbBlimpieMisc1Tx.Name = "gbBlimpieMisc1Tx"
        Me.gbBlimpieMisc1Tx.Size = New System.Drawing.Size(265, 44)
        Me.gbBlimpieMisc1Tx.TabIndex = 222
        Me.gbBlimpieMisc1Tx.TabStop = False
        Me.gbBlimpieMisc1Tx.Text = "Can this group ever be taxed?"
        '
        'rbBlimpieMisc1TxN
        '
        Me.rbBlimpieMisc1TxN.AutoSize = True
        Me.rbBlimpieMisc1TxN.Location = New System.Drawing.Point(45, 15)
        Me.rbBlimpieMisc1TxN.Name = "rbBlimpieMisc1TxN"
        Me.rbBlimpieMisc1TxN.Size = New System.Drawing.Size(34, 17)
        Me.rbBlimpieMisc1TxN.TabIndex = 1
        Me.rbBlimpieMisc1TxN.TabStop = True
        Me.rbBlimpieMisc1TxN.Text = "N"
        Me.rbBlimpieMisc1TxN.UseVisualStyleBackColor = True
        '
        'rbBlimpieMisc1TxY
        '
        Me.rbBlimpieMisc1TxY.AutoSize = True
        Me.rbBlimpieMisc1TxY.Location = New System.Drawing.Point(6, 15)
        Me.rbBlimpieMisc1TxY.Name = "rbBlimpieMisc1TxY"
        Me.rbBlimpieMisc1TxY.Size = New System.Drawing.Size(33, 17)
        Me.rbBlimpieMisc1TxY.TabIndex = 0
        Me.rbBlimpieMisc1TxY.TabStop = True
        Me.rbBlimpieMisc1TxY.Text = "Y"
        Me.rbBlimpieMisc1TxY.UseVisualStyleBackColor = True
        '
        'GroupBox101
        '
        Me.GroupBox101.BackColor = System.Drawing.Color.Gray
        Me.GroupBox101.Controls.Add(Me.lblCateringPotSalad)
        Me.GroupBox101.Controls.Add(Me.BLCatrPotSalad)
        Me.GroupBox101.Controls.Add(Me.lblCateringGrmtDsrt)
        Me.GroupBox101.Controls.Add(Me.BLCatrGrmtDsrt)
        Me.GroupBox101.Controls.Add(Me.lblCateringCookieTray)
        Me.GroupBox101.Controls.Add(Me.BLCatrCookieTray)
        Me.GroupBox101.Controls.Add(Me.lblCateringMacSalad)
        Me.GroupBox101.Controls.Add(Me.BLCatrMacSalad)
        Me.GroupBox101.Controls.Add(Me.lblCateringCondTray)
        Me.GroupBox101.Controls.Add(Me.BLCatrCondTray)
        Me.GroupBox101.Controls.Add(Me.lblCateringFrshSalad)
        Me.GroupBox101.Controls.Add(Me.BLCatrFrshSalad)
        Me.GroupBox101.Controls.Add(Me.lblCateringFrtTray)
        Me.GroupBox101.Controls.Add(Me.BLCatrFrtTray)
        Me.GroupBox101.Controls.Add(Me.lblCateringVeggTray)
        Me.GroupBox101.Controls.Add(Me.BLCatrVeggTray)
        Me.GroupBox101.Controls.Add(Me.lblCateringChesTray)
        Me.GroupBox101.Controls.Add(Me.BLCatrChesTray)
        Me.GroupBox101.Controls.Add(Me.gbBlimpieCaterTx)
        Me.GroupBox101.Controls.Add(Me.lblCatering6ftBlst)
        Me.GroupBox101.Controls.Add(Me.BLCatr6ftBlst)
        Me.GroupBox101.Controls.Add(Me.lblCateringMtChTray)
        Me.GroupBox101.Controls.Add(Me.BLCatrMtCsTray)
        Me.GroupBox101.Controls.Add(Me.lblCateringWrapTray)
        Me.GroupBox101.Controls.Add(Me.BLCatrWrapTray)
        Me.GroupBox101.Controls.Add(Me.lblCateringSldrTray)
        Me.GroupBox101.Controls.Add(Me.BLCatrSldrTray)
        Me.GroupBox101.Controls.Add(Me.lblCatering3ftBlst)
        Me.GroupBox101.Controls.Add(Me.BLCatr3ftBlst)
        Me.GroupBox101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox101.ForeColor = System.Drawing.Color.White
        Me.GroupBox101.Location = New System.Drawing.Point(6, 114)
        Me.GroupBox101.Name = "GroupBox101"
        Me.GroupBox101.Size = New System.Drawing.Size(271, 523)
        Me.GroupBox101.TabIndex = 0
        Me.GroupBox101.TabStop = False
        Me.GroupBox101.Text = "CATERING"
        '
        'lblCateringPotSalad
        '
        Me.lblCateringPotSalad.AutoSize = True
        Me.lblCateringPotSalad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCateringPotSalad.Location = New System.Drawing.Point(6, 311)
        Me.lblCateringPotSalad.Name = "lblCateringPotSalad"
        Me.lblCateringPotSalad.Size = New System.Drawing.Size(135, 13)
        Me.lblCateringPotSalad.TabIndex = 119
        Me.lblCateringPotSalad.Text = "Prepared Potato Salad"
        '
        'BLCatrPotSalad
        '
        Me.BLCatrPotSalad.Location = New System.Drawing.Point(184, 308)
        Me.BLCatrPotSalad.Name = "BLCatrPotSalad"
        Me.BLCatrPotSalad.Size = New System.Drawing.Size(77, 20)
        Me.BLCatrPotSalad.TabIndex = 11
        '
        'lblCateringGrmtDsrt
        '
        Me.lblCateringGrmtDsrt.AutoSize = True
        Me.lblCateringGrmtDsrt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCateringGrmtDsrt.Location = New System.Drawing.Point(6, 363)
        Me.lblCateringGrmtDsrt.Name = "lblCateringGrmtDsrt"
        Me.lblCateringGrmtDsrt.Size = New System.Drawing.Size(142, 13)
        Me.lblCateringGrmtDsrt.TabIndex = 117
        Me.lblCateringGrmtDsrt.Text = "Gourmet Dessert Platter"
        '
        'BLCatrGrmtDsrt
        '
        Me.BLCatrGrmtDsrt.Location = New System.Drawing.Point(184, 360)
        Me.BLCatrGrmtDsrt.Name = "BLCatrGrmtDsrt"
        Me.BLCatrGrmtDsrt.Size = New System.Drawing.Size(77, 20)
        Me.BLCatrGrmtDsrt.TabIndex = 13
        '
        'lblCateringCookieTray
        '
        Me.lblCateringCookieTray.AutoSize = True
        Me.lblCateringCookieTray.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCateringCookieTray.Location = New System.Drawing.Point(6, 337)
        Me.lblCateringCookieTray.Name = "lblCateringCookieTray"
        Me.lblCateringCookieTray.Size = New System.Drawing.Size(75, 13)
        Me.lblCateringCookieTray.TabIndex = 115
        Me.lblCateringCookieTray.Text = "Cookie Tray"
        '
        'BLCatrCookieTray
        '
        Me.BLCatrCookieTray.Location = New System.Drawing.Point(184, 334)
        Me.BLCatrCookieTray.Name = "BLCatrCookieTray"
        Me.BLCatrCookieTray.Size = New System.Drawing.Size(77, 20)
        Me.BLCatrCookieTray.TabIndex = 12
        '
        'lblCateringMacSalad
        '
        Me.lblCateringMacSalad.AutoSize = True
        Me.lblCateringMacSalad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCateringMacSalad.Location = New System.Drawing.Point(6, 285)
        Me.lblCateringMacSalad.Name = "lblCateringMacSalad"
        Me.lblCateringMacSalad.Size = New System.Drawing.Size(150, 13)
        Me.lblCateringMacSalad.TabIndex = 111
        Me.lblCateringMacSalad.Text = "Prepared Macaroni Salad"
        '
        'BLCatrMacSalad
        '
        Me.BLCatrMacSalad.Location = New System.Drawing.Point(184, 282)
        Me.BLCatrMacSalad.Name = "BLCatrMacSalad"
        Me.BLCatrMacSalad.Size = New System.Drawing.Size(77, 20)
        Me.BLCatrMacSalad.TabIndex = 10
        '
        'lblCateringCondTray
        '
        Me.lblCateringCondTray.AutoSize = True
        Me.lblCateringCondTray.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCateringCondTray.Location = New System.Drawing.Point(6, 181)
        Me.lblCateringCondTray.Name = "lblCateringCondTray"
        Me.lblCateringCondTray.Size = New System.Drawing.Size(101, 13)
        Me.lblCateringCondTray.TabIndex = 109
        Me.lblCateringCondTray.Text = "Condiments Tray"
        '
        'BLCatrCondTray
        '
        Me.BLCatrCondTray.Location = New System.Drawing.Point(184, 178)
        Me.BLCatrCondTray.Name = "BLCatrCondTray"
        Me.BLCatrCondTray.Size = New System.Drawing.Size(77, 20)
        Me.BLCatrCondTray.TabIndex = 6
        '
        'lblCateringFrshSalad
        '
        Me.lblCateringFrshSalad.AutoSize = True
        Me.lblCateringFrshSalad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCateringFrshSalad.Location = New System.Drawing.Point(6, 259)
        Me.lblCateringFrshSalad.Name = "lblCateringFrshSalad"
        Me.lblCateringFrshSalad.Size = New System.Drawing.Size(119, 13)
        Me.lblCateringFrshSalad.TabIndex = 108
        Me.lblCateringFrshSalad.Text = "Fresh Tossed Salad"
        '
        'BLCatrFrshSalad
        '
        Me.BLCatrFrshSalad.Location = New System.Drawing.Point(184, 256)
        Me.BLCatrFrshSalad.Name = "BLCatrFrshSalad"
        Me.BLCatrFrshSalad.Size = New System.Drawing.Size(77, 20)
        Me.BLCatrFrshSalad.TabIndex = 9
        '
        'lblCateringFrtTray
        '
        Me.lblCateringFrtTray.AutoSize = True
        Me.lblCateringFrtTray.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCateringFrtTray.Location = New System.Drawing.Point(6, 233)
        Me.lblCateringFrtTray.Name = "lblCateringFrtTray"
        Me.lblCateringFrtTray.Size = New System.Drawing.Size(61, 13)
        Me.lblCateringFrtTray.TabIndex = 107
        Me.lblCateringFrtTray.Text = "Fruit Tray"
        '
        'BLCatrFrtTray
        '
        Me.BLCatrFrtTray.Location = New System.Drawing.Point(184, 230)
        Me.BLCatrFrtTray.Name = "BLCatrFrtTray"
        Me.BLCatrFrtTray.Size = New System.Drawing.Size(77, 20)
        Me.BLCatrFrtTray.TabIndex = 8
        '
        'lblCateringVeggTray
        '
        Me.lblCateringVeggTray.AutoSize = True
        Me.lblCateringVeggTray.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCateringVeggTray.Location = New System.Drawing.Point(6, 207)
        Me.lblCateringVeggTray.Name = "lblCateringVeggTray"
        Me.lblCateringVeggTray.Size = New System.Drawing.Size(93, 13)
        Me.lblCateringVeggTray.TabIndex = 105
        Me.lblCateringVeggTray.Text = "Vegetable Tray"
        '
        'BLCatrVeggTray
        '
        Me.BLCatrVeggTray.Location = New System.Drawing.Point(184, 204)
        Me.BLCatrVeggTray.Name = "BLCatrVeggTray"
        Me.BLCatrVeggTray.Size = New System.Drawing.Size(77, 20)
        Me.BLCatrVeggTray.TabIndex = 7
        '
        'lblCateringChesTray
        '
        Me.lblCateringChesTray.AutoSize = True
        Me.lblCateringChesTray.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCateringChesTray.Location = New System.Drawing.Point(6, 155)
        Me.lblCateringChesTray.Name = "lblCateringChesTray"
        Me.lblCateringChesTray.Size = New System.Drawing.Size(78, 13)
        Me.lblCateringChesTray.TabIndex = 101
        Me.lblCateringChesTray.Text = "Cheese Tray"
        '
        'BLCatrChesTray
        '
        Me.BLCatrChesTray.Location = New System.Drawing.Point(184, 152)
        Me.BLCatrChesTray.Name = "BLCatrChesTray"
        Me.BLCatrChesTray.Size = New System.Drawing.Size(77, 20)
        Me.BLCatrChesTray.TabIndex = 5
        '
        'gbBlimpieCaterTx
        '
        Me.gbBlimpieCaterTx.BackColor = System.Drawing.Color.Black
        Me.gbBlimpieCaterTx.Controls.Add(Me.rbBlimpieCaterTxN)
        Me.gbBlimpieCaterTx.Controls.Add(Me.rbBlimpieCaterTxY)
        Me.gbBlimpieCaterTx.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.gbBlimpieCaterTx.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbBlimpieCaterTx.Location = New System.Drawing.Point(3, 476)
        Me.gbBlimpieCaterTx.Name = "gbBlimpieCaterTx"
        Me.gbBlimpieCaterTx.Size = New System.Drawing.Size(265, 44)
        Me.gbBlimpieCaterTx.TabIndex = 99
        Me.gbBlimpieCaterTx.TabStop = False
        Me.gbBlimpieCaterTx.Text = "Can this group ever be taxed?"
        '
        'rbBlimpieCaterTxN
        '
        Me.rbBlimpieCaterTxN.AutoSize = True
        Me.rbBlimpieCaterTxN.Location = New System.Drawing.Point(45, 15)
        Me.rbBlimpieCaterTxN.Name = "rbBlimpieCaterTxN"
        Me.rbBlimpieCaterTxN.Size = New System.Drawing.Size(34, 17)
        Me.rbBlimpieCaterTxN.TabIndex = 1
        Me.rbBlimpieCaterTxN.TabStop = True
        Me.rbBlimpieCaterTxN.Text = "N"
        Me.rbBlimpieCaterTxN.UseVisualStyleBackColor = True
        '
        'rbBlimpieCaterTxY
        '
        Me.rbBlimpieCaterTxY.AutoSize = True
        Me.rbBlimpieCaterTxY.Location = New System.Drawing.Point(6, 15)
        Me.rbBlimpieCaterTxY.Name = "rbBlimpieCaterTxY"
        Me.rbBlimpieCaterTxY.Size = New System.Drawing.Size(33, 17)
        Me.rbBlimpieCaterTxY.TabIndex = 0
        Me.rbBlimpieCaterTxY.TabStop = True
        Me.rbBlimpieCaterTxY.Text = "Y"
        Me.rbBlimpieCaterTxY.UseVisualStyleBackColor = True
        '
        'lblCatering6ftBlst
        '
        Me.lblCatering6ftBlst.AutoSize = True
        Me.lblCatering6ftBlst.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCatering6ftBlst.Location = New System.Drawing.Point(6, 51)
        Me.lblCatering6ftBlst.Name = "lblCatering6ftBlst"
        Me.lblCatering6ftBlst.Size = New System.Drawing.Size(64, 13)
        Me.lblCatering6ftBlst.TabIndex = 87
        Me.lblCatering6ftBlst.Text = "6-ft Blasts"
        '
        'BLCatr6ftBlst
        '
        Me.BLCatr6ftBlst.Location = New System.Drawing.Point(184, 48)
        Me.BLCatr6ftBlst.Name = "BLCatr6ftBlst"
        Me.BLCatr6ftBlst.Size = New System.Drawing.Size(77, 20)
        Me.BLCatr6ftBlst.TabIndex = 1
        '
        'lblCateringMtChTray
        '
        Me.lblCateringMtChTray.AutoSize = True
        Me.lblCateringMtChTray.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCateringMtChTray.Location = New System.Drawing.Point(6, 129)
        Me.lblCateringMtChTray.Name = "lblCateringMtChTray"
        Me.lblCateringMtChTray.Size = New System.Drawing.Size(120, 13)
        Me.lblCateringMtChTray.TabIndex = 8
        Me.lblCateringMtChTray.Text = "Meat / Cheese Tray"
        '
        'BLCatrMtCsTray
        '
        Me.BLCatrMtCsTray.Location = New System.Drawing.Point(184, 126)
        Me.BLCatrMtCsTray.Name = "BLCatrMtCsTray"
        Me.BLCatrMtCsTray.Size = New System.Drawing.Size(77, 20)
        Me.BLCatrMtCsTray.TabIndex = 4
        '
        'lblCateringWrapTray
        '
        Me.lblCateringWrapTray.AutoSize = True
        Me.lblCateringWrapTray.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCateringWrapTray.Location = New System.Drawing.Point(6, 103)
        Me.lblCateringWrapTray.Name = "lblCateringWrapTray"
        Me.lblCateringWrapTray.Size = New System.Drawing.Size(66, 13)
        Me.lblCateringWrapTray.TabIndex = 6
        Me.lblCateringWrapTray.Text = "Wrap Tray"
        '
        'BLCatrWrapTray
        '
        Me.BLCatrWrapTray.Location = New System.Drawing.Point(184, 100)
        Me.BLCatrWrapTray.Name = "BLCatrWrapTray"
        Me.BLCatrWrapTray.Size = New System.Drawing.Size(77, 20)
        Me.BLCatrWrapTray.TabIndex = 3
        '
        'lblCateringSldrTray
        '
        Me.lblCateringSldrTray.AutoSize = True
        Me.lblCateringSldrTray.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCateringSldrTray.Location = New System.Drawing.Point(6, 77)
        Me.lblCateringSldrTray.Name = "lblCateringSldrTray"
        Me.lblCateringSldrTray.Size = New System.Drawing.Size(74, 13)
        Me.lblCateringSldrTray.TabIndex = 4
        Me.lblCateringSldrTray.Text = "Sliders Tray"
        '
        'BLCatrSldrTray
        '
        Me.BLCatrSldrTray.Location = New System.Drawing.Point(184, 74)
        Me.BLCatrSldrTray.Name = "BLCatrSldrTray"
        Me.BLCatrSldrTray.Size = New System.Drawing.Size(77, 20)
        Me.BLCatrSldrTray.TabIndex = 2
        '
        'lblCatering3ftBlst
        '
        Me.lblCatering3ftBlst.AutoSize = True
        Me.lblCatering3ftBlst.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCatering3ftBlst.Location = New System.Drawing.Point(6, 25)
        Me.lblCatering3ftBlst.Name = "lblCatering3ftBlst"
        Me.lblCatering3ftBlst.Size = New System.Drawing.Size(64, 13)
        Me.lblCatering3ftBlst.TabIndex = 1
        Me.lblCatering3ftBlst.Text = "3-ft Blasts"
        '
        'BLCatr3ftBlst
        '
        Me.BLCatr3ftBlst.Location = New System.Drawing.Point(184, 22)
        Me.BLCatr3ftBlst.Name = "BLCatr3ftBlst"
        Me.BLCatr3ftBlst.Size = New System.Drawing.Size(77, 20)
        Me.BLCatr3ftBlst.TabIndex = 0
        '
        'GroupBox112
        '
        Me.GroupBox112.BackColor = System.Drawing.Color.Gray
        Me.GroupBox112.Controls.Add(Me.gbBlimpieMisc2Tx)
        Me.GroupBox112.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox112.ForeColor = System.Drawing.Color.White
        Me.GroupBox112.Location = New System.Drawing.Point(560, 113)
        Me.GroupBox112.Name = "GroupBox112"
        Me.GroupBox112.Size = New System.Drawing.Size(256, 524)
        Me.GroupBox112.TabIndex = 2
        Me.GroupBox112.TabStop = False
        '
        'gbBlimpieMisc2Tx
        '
        Me.gbBlimpieMisc2Tx.BackColor = System.Drawing.Color.Black
        Me.gbBlimpieMisc2Tx.Controls.Add(Me.rbBlimpieMisc2TxN)
        Me.gbBlimpieMisc2Tx.Controls.Add(Me.rbBlimpieMisc2TxY)
        Me.gbBlimpieMisc2Tx.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.gbBlimpieMisc2Tx.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbBlimpieMisc2Tx.Location = New System.Drawing.Point(3, 477)
        Me.gbBlimpieMisc2Tx.Name = "gbBlimpieMisc2Tx"
        Me.gbBlimpieMisc2Tx.Size = New System.Drawing.Size(250, 44)
        Me.gbBlimpieMisc2Tx.TabIndex = 99
        Me.gbBlimpieMisc2Tx.TabStop = False
        Me.gbBlimpieMisc2Tx.Text = "Can this group ever be taxed?"
        '
        'rbBlimpieMisc2TxN
        '
        Me.rbBlimpieMisc2TxN.AutoSize = True
        Me.rbBlimpieMisc2TxN.Location = New System.Drawing.Point(45, 15)
        Me.rbBlimpieMisc2TxN.Name = "rbBlimpieMisc2TxN"
        Me.rbBlimpieMisc2TxN.Size = New System.Drawing.Size(34, 17)
        Me.rbBlimpieMisc2TxN.TabIndex = 1
        Me.rbBlimpieMisc2TxN.TabStop = True
        Me.rbBlimpieMisc2TxN.Text = "N"
        Me.rbBlimpieMisc2TxN.UseVisualStyleBackColor = True
        '
        'rbBlimpieMisc2TxY
        '
        Me.rbBlimpieMisc2TxY.AutoSize = True
        Me.rbBlimpieMisc2TxY.Location = New System.Drawing.Point(6, 15)
        Me.rbBlimpieMisc2TxY.Name = "rbBlimpieMisc2TxY"
        Me.rbBlimpieMisc2TxY.Size = New System.Drawing.Size(33, 17)
        Me.rbBlimpieMisc2TxY.TabIndex = 0
        Me.rbBlimpieMisc2TxY.TabStop = True
        Me.rbBlimpieMisc2TxY.Text = "Y"
        Me.rbBlimpieMisc2TxY.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.BackgroundImage = My.Resources.Resources.granite
        Me.TabPage10.Controls.Add(Me.GroupBox99)
        Me.TabPage10.Controls.Add(Me.gbRckMtnMisc)
        Me.TabPage10.Controls.Add(Me.gbRckMtnRetail)
        Me.TabPage10.Controls.Add(Me.gbRckMtnApples)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(822, 643)
        Me.TabPage10.TabIndex = 11
        Me.TabPage10.Text = "RckyMntn"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'GroupBox99
        '
        Me.GroupBox99.BackColor = System.Drawing.Color.Peru
        Me.GroupBox99.Controls.Add(Me.PictureBox13)
        Me.GroupBox99.Location = New System.Drawing.Point(9, 5)
        Me.GroupBox99.Name = "GroupBox99"
        Me.GroupBox99.Size = New System.Drawing.Size(810, 103)
        Me.GroupBox99.TabIndex = 111
        Me.GroupBox99.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(319, 11)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(167, 84)
        Me.PictureBox13.TabIndex = 104
        Me.PictureBox13.TabStop = False
        '
        'gbRckMtnMisc
        '
        Me.gbRckMtnMisc.BackColor = System.Drawing.Color.Gray
        Me.gbRckMtnMisc.Controls.Add(Me.lblMiscLrgDogBone12)
        Me.gbRckMtnMisc.Controls.Add(Me.RMMiscLrgDogBone12)
        Me.gbRckMtnMisc.Controls.Add(Me.lblMiscLrgDogBone)
        Me.gbRckMtnMisc.Controls.Add(Me.RMMiscLrgDogBone)
        Me.gbRckMtnMisc.Controls.Add(Me.lblMiscSmlDogBone)
        Me.gbRckMtnMisc.Controls.Add(Me.RMMiscSmlDogBone)
        Me.gbRckMtnMisc.Controls.Add(Me.GroupBox105)
        Me.gbRckMtnMisc.Controls.Add(Me.lblMiscDippOrngPeel)
        Me.gbRckMtnMisc.Controls.Add(Me.Label490)
        Me.gbRckMtnMisc.Controls.Add(Me.RMMiscDippOrngPeel)
        Me.gbRckMtnMisc.Controls.Add(Me.lblMiscDippOreo)
        Me.gbRckMtnMisc.Controls.Add(Me.RMMiscDippOreo)
        Me.gbRckMtnMisc.Controls.Add(Me.lblMiscDippGrhmCkr)
        Me.gbRckMtnMisc.Controls.Add(Me.RMMiscDippGrhmCkr)
        Me.gbRckMtnMisc.Controls.Add(Me.lblMiscDippPrtz)
        Me.gbRckMtnMisc.Controls.Add(Me.RMMiscDippPrtz)
        Me.gbRckMtnMisc.Controls.Add(Me.lblMiscCndyBar)
        Me.gbRckMtnMisc.Controls.Add(Me.RMMiscCndyBar)
        Me.gbRckMtnMisc.Controls.Add(Me.lblMiscTrflBx)
        Me.gbRckMtnMisc.Controls.Add(Me.RMMiscTrflBx)
        Me.gbRckMtnMisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbRckMtnMisc.ForeColor = System.Drawing.Color.White
        Me.gbRckMtnMisc.Location = New System.Drawing.Point(11, 322)
        Me.gbRckMtnMisc.Name = "gbRckMtnMisc"
        Me.gbRckMtnMisc.Size = New System.Drawing.Size(271, 315)
        Me.gbRckMtnMisc.TabIndex = 1
        Me.gbRckMtnMisc.TabStop = False
        Me.gbRckMtnMisc.Text = "Misc."
        '
        'lblMiscLrgDogBone12
        '
        Me.lblMiscLrgDogBone12.AutoSize = True
        Me.lblMiscLrgDogBone12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMiscLrgDogBone12.Location = New System.Drawing.Point(111, 231)
        Me.lblMiscLrgDogBone12.Name = "lblMiscLrgDogBone12"
        Me.lblMiscLrgDogBone12.Size = New System.Drawing.Size(147, 13)
        Me.lblMiscLrgDogBone12.TabIndex = 105
        Me.lblMiscLrgDogBone12.Text = "Large Dog Bone - Dozen"
        '
        'RMMiscLrgDogBone12
        '
        Me.RMMiscLrgDogBone12.Location = New System.Drawing.Point(7, 228)
        Me.RMMiscLrgDogBone12.Name = "RMMiscLrgDogBone12"
        Me.RMMiscLrgDogBone12.Size = New System.Drawing.Size(100, 20)
        Me.RMMiscLrgDogBone12.TabIndex = 8
        '
        'lblMiscLrgDogBone
        '
        Me.lblMiscLrgDogBone.AutoSize = True
        Me.lblMiscLrgDogBone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMiscLrgDogBone.Location = New System.Drawing.Point(111, 205)
        Me.lblMiscLrgDogBone.Name = "lblMiscLrgDogBone"
        Me.lblMiscLrgDogBone.Size = New System.Drawing.Size(99, 13)
        Me.lblMiscLrgDogBone.TabIndex = 104
        Me.lblMiscLrgDogBone.Text = "Large Dog Bone"
        '
        'RMMiscLrgDogBone
        '
        Me.RMMiscLrgDogBone.Location = New System.Drawing.Point(7, 202)
        Me.RMMiscLrgDogBone.Name = "RMMiscLrgDogBone"
        Me.RMMiscLrgDogBone.Size = New System.Drawing.Size(100, 20)
        Me.RMMiscLrgDogBone.TabIndex = 7
        '
        'lblMiscSmlDogBone
        '
        Me.lblMiscSmlDogBone.AutoSize = True
        Me.lblMiscSmlDogBone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMiscSmlDogBone.Location = New System.Drawing.Point(111, 179)
        Me.lblMiscSmlDogBone.Name = "lblMiscSmlDogBone"
        Me.lblMiscSmlDogBone.Size = New System.Drawing.Size(97, 13)
        Me.lblMiscSmlDogBone.TabIndex = 103
        Me.lblMiscSmlDogBone.Text = "Small Dog Bone"
        '
        'RMMiscSmlDogBone
        '
        Me.RMMiscSmlDogBone.Location = New System.Drawing.Point(7, 176)
        Me.RMMiscSmlDogBone.Name = "RMMiscSmlDogBone"
        Me.RMMiscSmlDogBone.Size = New System.Drawing.Size(100, 20)
        Me.RMMiscSmlDogBone.TabIndex = 6
        '
        'GroupBox105
        '
        Me.GroupBox105.BackColor = System.Drawing.Color.Black
        Me.GroupBox105.Controls.Add(Me.rbRckMtnMiscTxN)
        Me.GroupBox105.Controls.Add(Me.rbRckMtnMiscTxY)
        Me.GroupBox105.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox105.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox105.Location = New System.Drawing.Point(3, 268)
        Me.GroupBox105.Name = "GroupBox105"
        Me.GroupBox105.Size = New System.Drawing.Size(265, 44)
        Me.GroupBox105.TabIndex = 99
        Me.GroupBox105.TabStop = False
        Me.GroupBox105.Text = "Can this group ever be taxed?"
        '
        'rbRckMtnMiscTxN
        '
        Me.rbRckMtnMiscTxN.AutoSize = True
        Me.rbRckMtnMiscTxN.Location = New System.Drawing.Point(45, 15)
        Me.rbRckMtnMiscTxN.Name = "rbRckMtnMiscTxN"
        Me.rbRckMtnMiscTxN.Size = New System.Drawing.Size(34, 17)
        Me.rbRckMtnMiscTxN.TabIndex = 1
        Me.rbRckMtnMiscTxN.TabStop = True
        Me.rbRckMtnMiscTxN.Text = "N"
        Me.rbRckMtnMiscTxN.UseVisualStyleBackColor = True
        '
        'rbRckMtnMiscTxY
        '
        Me.rbRckMtnMiscTxY.AutoSize = True
        Me.rbRckMtnMiscTxY.Location = New System.Drawing.Point(6, 15)
        Me.rbRckMtnMiscTxY.Name = "rbRckMtnMiscTxY"
        Me.rbRckMtnMiscTxY.Size = New System.Drawing.Size(33, 17)
        Me.rbRckMtnMiscTxY.TabIndex = 0
        Me.rbRckMtnMiscTxY.TabStop = True
        Me.rbRckMtnMiscTxY.Text = "Y"
    End Sub
End Class
