Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Me.rbRckMtnMiscTxY.UseVisualStyleBackColor = True
        '
        'lblMiscDippOrngPeel
        '
        Me.lblMiscDippOrngPeel.AutoSize = True
        Me.lblMiscDippOrngPeel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMiscDippOrngPeel.Location = New System.Drawing.Point(111, 152)
        Me.lblMiscDippOrngPeel.Name = "lblMiscDippOrngPeel"
        Me.lblMiscDippOrngPeel.Size = New System.Drawing.Size(121, 13)
        Me.lblMiscDippOrngPeel.TabIndex = 49
        Me.lblMiscDippOrngPeel.Text = "Dipped Orange Peel"
        '
        'Label490
        '
        Me.Label490.AutoSize = True
        Me.Label490.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label490.Location = New System.Drawing.Point(112, 152)
        Me.Label490.Name = "Label490"
        Me.Label490.Size = New System.Drawing.Size(0, 13)
        Me.Label490.TabIndex = 48
        '
        'RMMiscDippOrngPeel
        '
        Me.RMMiscDippOrngPeel.Location = New System.Drawing.Point(7, 149)
        Me.RMMiscDippOrngPeel.Name = "RMMiscDippOrngPeel"
        Me.RMMiscDippOrngPeel.Size = New System.Drawing.Size(100, 20)
        Me.RMMiscDippOrngPeel.TabIndex = 5
        '
        'lblMiscDippOreo
        '
        Me.lblMiscDippOreo.AutoSize = True
        Me.lblMiscDippOreo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMiscDippOreo.Location = New System.Drawing.Point(111, 126)
        Me.lblMiscDippOreo.Name = "lblMiscDippOreo"
        Me.lblMiscDippOreo.Size = New System.Drawing.Size(78, 13)
        Me.lblMiscDippOreo.TabIndex = 10
        Me.lblMiscDippOreo.Text = "Dipped Oreo"
        '
        'RMMiscDippOreo
        '
        Me.RMMiscDippOreo.Location = New System.Drawing.Point(7, 123)
        Me.RMMiscDippOreo.Name = "RMMiscDippOreo"
        Me.RMMiscDippOreo.Size = New System.Drawing.Size(100, 20)
        Me.RMMiscDippOreo.TabIndex = 4
        '
        'lblMiscDippGrhmCkr
        '
        Me.lblMiscDippGrhmCkr.AutoSize = True
        Me.lblMiscDippGrhmCkr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMiscDippGrhmCkr.Location = New System.Drawing.Point(111, 100)
        Me.lblMiscDippGrhmCkr.Name = "lblMiscDippGrhmCkr"
        Me.lblMiscDippGrhmCkr.Size = New System.Drawing.Size(121, 13)
        Me.lblMiscDippGrhmCkr.TabIndex = 8
        Me.lblMiscDippGrhmCkr.Text = "Dip Graham Cracker"
        '
        'RMMiscDippGrhmCkr
        '
        Me.RMMiscDippGrhmCkr.Location = New System.Drawing.Point(7, 97)
        Me.RMMiscDippGrhmCkr.Name = "RMMiscDippGrhmCkr"
        Me.RMMiscDippGrhmCkr.Size = New System.Drawing.Size(100, 20)
        Me.RMMiscDippGrhmCkr.TabIndex = 3
        '
        'lblMiscDippPrtz
        '
        Me.lblMiscDippPrtz.AutoSize = True
        Me.lblMiscDippPrtz.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMiscDippPrtz.Location = New System.Drawing.Point(111, 74)
        Me.lblMiscDippPrtz.Name = "lblMiscDippPrtz"
        Me.lblMiscDippPrtz.Size = New System.Drawing.Size(90, 13)
        Me.lblMiscDippPrtz.TabIndex = 6
        Me.lblMiscDippPrtz.Text = "Dipped Pretzel"
        '
        'RMMiscDippPrtz
        '
        Me.RMMiscDippPrtz.Location = New System.Drawing.Point(7, 71)
        Me.RMMiscDippPrtz.Name = "RMMiscDippPrtz"
        Me.RMMiscDippPrtz.Size = New System.Drawing.Size(100, 20)
        Me.RMMiscDippPrtz.TabIndex = 2
        '
        'lblMiscCndyBar
        '
        Me.lblMiscCndyBar.AutoSize = True
        Me.lblMiscCndyBar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMiscCndyBar.Location = New System.Drawing.Point(111, 48)
        Me.lblMiscCndyBar.Name = "lblMiscCndyBar"
        Me.lblMiscCndyBar.Size = New System.Drawing.Size(65, 13)
        Me.lblMiscCndyBar.TabIndex = 4
        Me.lblMiscCndyBar.Text = "Candy Bar"
        '
        'RMMiscCndyBar
        '
        Me.RMMiscCndyBar.Location = New System.Drawing.Point(7, 45)
        Me.RMMiscCndyBar.Name = "RMMiscCndyBar"
        Me.RMMiscCndyBar.Size = New System.Drawing.Size(100, 20)
        Me.RMMiscCndyBar.TabIndex = 1
        '
        'lblMiscTrflBx
        '
        Me.lblMiscTrflBx.AutoSize = True
        Me.lblMiscTrflBx.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMiscTrflBx.Location = New System.Drawing.Point(111, 22)
        Me.lblMiscTrflBx.Name = "lblMiscTrflBx"
        Me.lblMiscTrflBx.Size = New System.Drawing.Size(69, 13)
        Me.lblMiscTrflBx.TabIndex = 1
        Me.lblMiscTrflBx.Text = "Truffle Box"
        '
        'RMMiscTrflBx
        '
        Me.RMMiscTrflBx.Location = New System.Drawing.Point(7, 19)
        Me.RMMiscTrflBx.Name = "RMMiscTrflBx"
        Me.RMMiscTrflBx.Size = New System.Drawing.Size(100, 20)
        Me.RMMiscTrflBx.TabIndex = 0
        '
        'gbRckMtnRetail
        '
        Me.gbRckMtnRetail.BackColor = System.Drawing.Color.Gray
        Me.gbRckMtnRetail.Controls.Add(Me.lblRetailWhtRbbn)
        Me.gbRckMtnRetail.Controls.Add(Me.RMRetailWhtRbbn)
        Me.gbRckMtnRetail.Controls.Add(Me.lblRetailMplPcnLgs)
        Me.gbRckMtnRetail.Controls.Add(Me.RMRetailMplPcnLgs)
        Me.gbRckMtnRetail.Controls.Add(Me.lblRetailHrdCndy)
        Me.gbRckMtnRetail.Controls.Add(Me.RMRetailHrdCndy)
        Me.gbRckMtnRetail.Controls.Add(Me.lblRetailLqrcRed)
        Me.gbRckMtnRetail.Controls.Add(Me.RMRetailLqrcRed)
        Me.gbRckMtnRetail.Controls.Add(Me.lblRetailLqrcBlk)
        Me.gbRckMtnRetail.Controls.Add(Me.RMRetailLqrcBlk)
        Me.gbRckMtnRetail.Controls.Add(Me.lblRetailPntBrtl)
        Me.gbRckMtnRetail.Controls.Add(Me.RMRetailPntBrtl)
        Me.gbRckMtnRetail.Controls.Add(Me.lblRetailWhtHystk)
        Me.gbRckMtnRetail.Controls.Add(Me.RMRetailWhtHystk)
        Me.gbRckMtnRetail.Controls.Add(Me.lblRetailEsprBns)
        Me.gbRckMtnRetail.Controls.Add(Me.RMRetailEsprBns)
        Me.gbRckMtnRetail.Controls.Add(Me.lblRetailRckyPop)
        Me.gbRckMtnRetail.Controls.Add(Me.RMRetailRckyPop)
        Me.gbRckMtnRetail.Controls.Add(Me.lblRetailPcnBears)
        Me.gbRckMtnRetail.Controls.Add(Me.RMRetailPcnBears)
        Me.gbRckMtnRetail.Controls.Add(Me.lblRetailNonPrls)
        Me.gbRckMtnRetail.Controls.Add(Me.RMRetailNonPrls)
        Me.gbRckMtnRetail.Controls.Add(Me.lblRetailMtnMltBalls)
        Me.gbRckMtnRetail.Controls.Add(Me.RMRetailMtnMltBalls)
        Me.gbRckMtnRetail.Controls.Add(Me.lblRetailGummBears)
        Me.gbRckMtnRetail.Controls.Add(Me.RMRetailGummBears)
        Me.gbRckMtnRetail.Controls.Add(Me.lblRetailEngToff)
        Me.gbRckMtnRetail.Controls.Add(Me.RMRetailEngToff)
        Me.gbRckMtnRetail.Controls.Add(Me.lblRetailCrmls)
        Me.gbRckMtnRetail.Controls.Add(Me.RMRetailCrmls)
        Me.gbRckMtnRetail.Controls.Add(Me.lblRetailMiniTrflBox)
        Me.gbRckMtnRetail.Controls.Add(Me.RMRetailMiniTrflBox)
        Me.gbRckMtnRetail.Controls.Add(Me.lblRetailCndyBrAsrt)
        Me.gbRckMtnRetail.Controls.Add(Me.RMRetailCndyBrAsrt)
        Me.gbRckMtnRetail.Controls.Add(Me.lblRetailNSAGftBx)
        Me.gbRckMtnRetail.Controls.Add(Me.RMRetailNSAGftAsrt)
        Me.gbRckMtnRetail.Controls.Add(Me.lblRetailChryCrdAsrt)
        Me.gbRckMtnRetail.Controls.Add(Me.RMRetailChryCrdAsrt)
        Me.gbRckMtnRetail.Controls.Add(Me.lblRetailCrmlBxAsrt)
        Me.gbRckMtnRetail.Controls.Add(Me.RMRetailCrmlBxAsrt)
        Me.gbRckMtnRetail.Controls.Add(Me.lblRetailRMMintBox)
        Me.gbRckMtnRetail.Controls.Add(Me.RMRetailRMMintBox)
        Me.gbRckMtnRetail.Controls.Add(Me.lblRetailEngToffBox)
        Me.gbRckMtnRetail.Controls.Add(Me.RMRetailEngToffBox)
        Me.gbRckMtnRetail.Controls.Add(Me.gbRckMtnRetailTx)
        Me.gbRckMtnRetail.Controls.Add(Me.lblRetailTrflBox)
        Me.gbRckMtnRetail.Controls.Add(Me.Label519)
        Me.gbRckMtnRetail.Controls.Add(Me.RMRetailTrflBox)
        Me.gbRckMtnRetail.Controls.Add(Me.lblRetail4PcAsrt)
        Me.gbRckMtnRetail.Controls.Add(Me.Label521)
        Me.gbRckMtnRetail.Controls.Add(Me.RMRetail4PcAsrt)
        Me.gbRckMtnRetail.Controls.Add(Me.lblRetailSftCntrGft)
        Me.gbRckMtnRetail.Controls.Add(Me.Label523)
        Me.gbRckMtnRetail.Controls.Add(Me.RMRetailSftCntrGft)
        Me.gbRckMtnRetail.Controls.Add(Me.lblRetailLgNutCrml)
        Me.gbRckMtnRetail.Controls.Add(Me.RMRetailLgNutCrml)
        Me.gbRckMtnRetail.Controls.Add(Me.lblRetailLgGftAsrt)
        Me.gbRckMtnRetail.Controls.Add(Me.RMRetailLgGftAsrt)
        Me.gbRckMtnRetail.Controls.Add(Me.lblRetailGftAsrtDrk)
        Me.gbRckMtnRetail.Controls.Add(Me.RMRetailGftAsrtDrk)
        Me.gbRckMtnRetail.Controls.Add(Me.lblRetailGftAsrt)
        Me.gbRckMtnRetail.Controls.Add(Me.RMRetailGftAsrt)
        Me.gbRckMtnRetail.Controls.Add(Me.lblRetailSmGftAsrt)
        Me.gbRckMtnRetail.Controls.Add(Me.RMRetailSmGftAsrt)
        Me.gbRckMtnRetail.Controls.Add(Me.Label529)
        Me.gbRckMtnRetail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbRckMtnRetail.ForeColor = System.Drawing.Color.White
        Me.gbRckMtnRetail.Location = New System.Drawing.Point(301, 114)
        Me.gbRckMtnRetail.Name = "gbRckMtnRetail"
        Me.gbRckMtnRetail.Size = New System.Drawing.Size(515, 523)
        Me.gbRckMtnRetail.TabIndex = 2
        Me.gbRckMtnRetail.TabStop = False
        Me.gbRckMtnRetail.Text = "Retail"
        '
        'lblRetailWhtRbbn
        '
        Me.lblRetailWhtRbbn.AutoSize = True
        Me.lblRetailWhtRbbn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetailWhtRbbn.Location = New System.Drawing.Point(374, 258)
        Me.lblRetailWhtRbbn.Name = "lblRetailWhtRbbn"
        Me.lblRetailWhtRbbn.Size = New System.Drawing.Size(84, 13)
        Me.lblRetailWhtRbbn.TabIndex = 146
        Me.lblRetailWhtRbbn.Text = "White Ribbon"
        '
        'RMRetailWhtRbbn
        '
        Me.RMRetailWhtRbbn.Location = New System.Drawing.Point(270, 255)
        Me.RMRetailWhtRbbn.Name = "RMRetailWhtRbbn"
        Me.RMRetailWhtRbbn.Size = New System.Drawing.Size(100, 20)
        Me.RMRetailWhtRbbn.TabIndex = 24
        '
        'lblRetailMplPcnLgs
        '
        Me.lblRetailMplPcnLgs.AutoSize = True
        Me.lblRetailMplPcnLgs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetailMplPcnLgs.Location = New System.Drawing.Point(374, 388)
        Me.lblRetailMplPcnLgs.Name = "lblRetailMplPcnLgs"
        Me.lblRetailMplPcnLgs.Size = New System.Drawing.Size(112, 13)
        Me.lblRetailMplPcnLgs.TabIndex = 144
        Me.lblRetailMplPcnLgs.Text = "Maple Pecan Logs"
        '
        'RMRetailMplPcnLgs
        '
        Me.RMRetailMplPcnLgs.Location = New System.Drawing.Point(270, 385)
        Me.RMRetailMplPcnLgs.Name = "RMRetailMplPcnLgs"
        Me.RMRetailMplPcnLgs.Size = New System.Drawing.Size(100, 20)
        Me.RMRetailMplPcnLgs.TabIndex = 29
        '
        'lblRetailHrdCndy
        '
        Me.lblRetailHrdCndy.AutoSize = True
        Me.lblRetailHrdCndy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetailHrdCndy.Location = New System.Drawing.Point(374, 362)
        Me.lblRetailHrdCndy.Name = "lblRetailHrdCndy"
        Me.lblRetailHrdCndy.Size = New System.Drawing.Size(73, 13)
        Me.lblRetailHrdCndy.TabIndex = 143
        Me.lblRetailHrdCndy.Text = "Hard Candy"
        '
        'RMRetailHrdCndy
        '
        Me.RMRetailHrdCndy.Location = New System.Drawing.Point(270, 359)
        Me.RMRetailHrdCndy.Name = "RMRetailHrdCndy"
        Me.RMRetailHrdCndy.Size = New System.Drawing.Size(100, 20)
        Me.RMRetailHrdCndy.TabIndex = 28
        '
        'lblRetailLqrcRed
        '
        Me.lblRetailLqrcRed.AutoSize = True
        Me.lblRetailLqrcRed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetailLqrcRed.Location = New System.Drawing.Point(374, 336)
        Me.lblRetailLqrcRed.Name = "lblRetailLqrcRed"
        Me.lblRetailLqrcRed.Size = New System.Drawing.Size(94, 13)
        Me.lblRetailLqrcRed.TabIndex = 142
        Me.lblRetailLqrcRed.Text = "Liquorice - Red"
        '
        'RMRetailLqrcRed
        '
        Me.RMRetailLqrcRed.Location = New System.Drawing.Point(270, 333)
        Me.RMRetailLqrcRed.Name = "RMRetailLqrcRed"
        Me.RMRetailLqrcRed.Size = New System.Drawing.Size(100, 20)
        Me.RMRetailLqrcRed.TabIndex = 27
        '
        'lblRetailLqrcBlk
        '
        Me.lblRetailLqrcBlk.AutoSize = True
        Me.lblRetailLqrcBlk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetailLqrcBlk.Location = New System.Drawing.Point(374, 310)
        Me.lblRetailLqrcBlk.Name = "lblRetailLqrcBlk"
        Me.lblRetailLqrcBlk.Size = New System.Drawing.Size(103, 13)
        Me.lblRetailLqrcBlk.TabIndex = 139
        Me.lblRetailLqrcBlk.Text = "Liquorice - Black"
        '
        'RMRetailLqrcBlk
        '
        Me.RMRetailLqrcBlk.Location = New System.Drawing.Point(270, 307)
        Me.RMRetailLqrcBlk.Name = "RMRetailLqrcBlk"
        Me.RMRetailLqrcBlk.Size = New System.Drawing.Size(100, 20)
        Me.RMRetailLqrcBlk.TabIndex = 26
        '
        'lblRetailPntBrtl
        '
        Me.lblRetailPntBrtl.AutoSize = True
        Me.lblRetailPntBrtl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetailPntBrtl.Location = New System.Drawing.Point(374, 284)
        Me.lblRetailPntBrtl.Name = "lblRetailPntBrtl"
        Me.lblRetailPntBrtl.Size = New System.Drawing.Size(84, 13)
        Me.lblRetailPntBrtl.TabIndex = 137
        Me.lblRetailPntBrtl.Text = "Peanut Brittle"
        '
        'RMRetailPntBrtl
        '
        Me.RMRetailPntBrtl.Location = New System.Drawing.Point(270, 281)
        Me.RMRetailPntBrtl.Name = "RMRetailPntBrtl"
        Me.RMRetailPntBrtl.Size = New System.Drawing.Size(100, 20)
        Me.RMRetailPntBrtl.TabIndex = 25
        '
        'lblRetailWhtHystk
        '
        Me.lblRetailWhtHystk.AutoSize = True
        Me.lblRetailWhtHystk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetailWhtHystk.Location = New System.Drawing.Point(374, 232)
        Me.lblRetailWhtHystk.Name = "lblRetailWhtHystk"
        Me.lblRetailWhtHystk.Size = New System.Drawing.Size(103, 13)
        Me.lblRetailWhtHystk.TabIndex = 131
        Me.lblRetailWhtHystk.Text = "White Haystacks"
        '
        'RMRetailWhtHystk
        '
        Me.RMRetailWhtHystk.Location = New System.Drawing.Point(270, 229)
        Me.RMRetailWhtHystk.Name = "RMRetailWhtHystk"
        Me.RMRetailWhtHystk.Size = New System.Drawing.Size(100, 20)
        Me.RMRetailWhtHystk.TabIndex = 23
        '
        'lblRetailEsprBns
        '
        Me.lblRetailEsprBns.AutoSize = True
        Me.lblRetailEsprBns.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetailEsprBns.Location = New System.Drawing.Point(374, 50)
        Me.lblRetailEsprBns.Name = "lblRetailEsprBns"
        Me.lblRetailEsprBns.Size = New System.Drawing.Size(97, 13)
        Me.lblRetailEsprBns.TabIndex = 130
        Me.lblRetailEsprBns.Text = "Espresso Beans"
        '
        'RMRetailEsprBns
        '
        Me.RMRetailEsprBns.Location = New System.Drawing.Point(270, 47)
        Me.RMRetailEsprBns.Name = "RMRetailEsprBns"
        Me.RMRetailEsprBns.Size = New System.Drawing.Size(100, 20)
        Me.RMRetailEsprBns.TabIndex = 16
        '
        'lblRetailRckyPop
        '
        Me.lblRetailRckyPop.AutoSize = True
        Me.lblRetailRckyPop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetailRckyPop.Location = New System.Drawing.Point(374, 206)
        Me.lblRetailRckyPop.Name = "lblRetailRckyPop"
        Me.lblRetailRckyPop.Size = New System.Drawing.Size(69, 13)
        Me.lblRetailRckyPop.TabIndex = 129
        Me.lblRetailRckyPop.Text = "Rocky Pop"
        '
        'RMRetailRckyPop
        '
        Me.RMRetailRckyPop.Location = New System.Drawing.Point(270, 203)
        Me.RMRetailRckyPop.Name = "RMRetailRckyPop"
        Me.RMRetailRckyPop.Size = New System.Drawing.Size(100, 20)
        Me.RMRetailRckyPop.TabIndex = 22
        '
        'lblRetailPcnBears
        '
        Me.lblRetailPcnBears.AutoSize = True
        Me.lblRetailPcnBears.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetailPcnBears.Location = New System.Drawing.Point(374, 180)
        Me.lblRetailPcnBears.Name = "lblRetailPcnBears"
        Me.lblRetailPcnBears.Size = New System.Drawing.Size(79, 13)
        Me.lblRetailPcnBears.TabIndex = 128
        Me.lblRetailPcnBears.Text = "Pecan Bears"
        '
        'RMRetailPcnBears
        '
        Me.RMRetailPcnBears.Location = New System.Drawing.Point(270, 177)
        Me.RMRetailPcnBears.Name = "RMRetailPcnBears"
        Me.RMRetailPcnBears.Size = New System.Drawing.Size(100, 20)
        Me.RMRetailPcnBears.TabIndex = 21
        '
        'lblRetailNonPrls
        '
        Me.lblRetailNonPrls.AutoSize = True
        Me.lblRetailNonPrls.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetailNonPrls.Location = New System.Drawing.Point(374, 154)
        Me.lblRetailNonPrls.Name = "lblRetailNonPrls"
        Me.lblRetailNonPrls.Size = New System.Drawing.Size(72, 13)
        Me.lblRetailNonPrls.TabIndex = 127
        Me.lblRetailNonPrls.Text = "Non-Pareils"
        '
        'RMRetailNonPrls
        '
        Me.RMRetailNonPrls.Location = New System.Drawing.Point(270, 151)
        Me.RMRetailNonPrls.Name = "RMRetailNonPrls"
        Me.RMRetailNonPrls.Size = New System.Drawing.Size(100, 20)
        Me.RMRetailNonPrls.TabIndex = 20
        '
        'lblRetailMtnMltBalls
        '
        Me.lblRetailMtnMltBalls.AutoSize = True
        Me.lblRetailMtnMltBalls.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetailMtnMltBalls.Location = New System.Drawing.Point(374, 128)
        Me.lblRetailMtnMltBalls.Name = "lblRetailMtnMltBalls"
        Me.lblRetailMtnMltBalls.Size = New System.Drawing.Size(118, 13)
        Me.lblRetailMtnMltBalls.TabIndex = 126
        Me.lblRetailMtnMltBalls.Text = "Mountain Malt Balls"
        '
        'RMRetailMtnMltBalls
        '
        Me.RMRetailMtnMltBalls.Location = New System.Drawing.Point(270, 125)
        Me.RMRetailMtnMltBalls.Name = "RMRetailMtnMltBalls"
        Me.RMRetailMtnMltBalls.Size = New System.Drawing.Size(100, 20)
        Me.RMRetailMtnMltBalls.TabIndex = 19
        '
        'lblRetailGummBears
        '
        Me.lblRetailGummBears.AutoSize = True
        Me.lblRetailGummBears.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetailGummBears.Location = New System.Drawing.Point(374, 102)
        Me.lblRetailGummBears.Name = "lblRetailGummBears"
        Me.lblRetailGummBears.Size = New System.Drawing.Size(80, 13)
        Me.lblRetailGummBears.TabIndex = 123
        Me.lblRetailGummBears.Text = "Gummi Bears"
        '
        'RMRetailGummBears
        '
        Me.RMRetailGummBears.Location = New System.Drawing.Point(270, 99)
        Me.RMRetailGummBears.Name = "RMRetailGummBears"
        Me.RMRetailGummBears.Size = New System.Drawing.Size(100, 20)
        Me.RMRetailGummBears.TabIndex = 18
        '
        'lblRetailEngToff
        '
        Me.lblRetailEngToff.AutoSize = True
        Me.lblRetailEngToff.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetailEngToff.Location = New System.Drawing.Point(374, 76)
        Me.lblRetailEngToff.Name = "lblRetailEngToff"
        Me.lblRetailEngToff.Size = New System.Drawing.Size(89, 13)
        Me.lblRetailEngToff.TabIndex = 121
        Me.lblRetailEngToff.Text = "English Toffee"
        '
        'RMRetailEngToff
        '
        Me.RMRetailEngToff.Location = New System.Drawing.Point(270, 73)
        Me.RMRetailEngToff.Name = "RMRetailEngToff"
        Me.RMRetailEngToff.Size = New System.Drawing.Size(100, 20)
        Me.RMRetailEngToff.TabIndex = 17
        '
        'lblRetailCrmls
        '
        Me.lblRetailCrmls.AutoSize = True
        Me.lblRetailCrmls.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetailCrmls.Location = New System.Drawing.Point(374, 24)
        Me.lblRetailCrmls.Name = "lblRetailCrmls"
        Me.lblRetailCrmls.Size = New System.Drawing.Size(58, 13)
        Me.lblRetailCrmls.TabIndex = 115
        Me.lblRetailCrmls.Text = "Caramels"
        '
        'RMRetailCrmls
        '
        Me.RMRetailCrmls.Location = New System.Drawing.Point(270, 21)
        Me.RMRetailCrmls.Name = "RMRetailCrmls"
        Me.RMRetailCrmls.Size = New System.Drawing.Size(100, 20)
        Me.RMRetailCrmls.TabIndex = 15
        '
        'lblRetailMiniTrflBox
        '
        Me.lblRetailMiniTrflBox.AutoSize = True
        Me.lblRetailMiniTrflBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetailMiniTrflBox.Location = New System.Drawing.Point(112, 231)
        Me.lblRetailMiniTrflBox.Name = "lblRetailMiniTrflBox"
        Me.lblRetailMiniTrflBox.Size = New System.Drawing.Size(140, 13)
        Me.lblRetailMiniTrflBox.TabIndex = 114
        Me.lblRetailMiniTrflBox.Text = "Mini Truffle Box (round)"
        '
        'RMRetailMiniTrflBox
        '
        Me.RMRetailMiniTrflBox.Location = New System.Drawing.Point(8, 228)
        Me.RMRetailMiniTrflBox.Name = "RMRetailMiniTrflBox"
        Me.RMRetailMiniTrflBox.Size = New System.Drawing.Size(100, 20)
        Me.RMRetailMiniTrflBox.TabIndex = 8
        '
        'lblRetailCndyBrAsrt
        '
        Me.lblRetailCndyBrAsrt.AutoSize = True
        Me.lblRetailCndyBrAsrt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetailCndyBrAsrt.Location = New System.Drawing.Point(112, 387)
        Me.lblRetailCndyBrAsrt.Name = "lblRetailCndyBrAsrt"
        Me.lblRetailCndyBrAsrt.Size = New System.Drawing.Size(131, 13)
        Me.lblRetailCndyBrAsrt.TabIndex = 113
        Me.lblRetailCndyBrAsrt.Text = "Candy Bar Assortment"
        '
        'RMRetailCndyBrAsrt
        '
        Me.RMRetailCndyBrAsrt.Location = New System.Drawing.Point(8, 384)
        Me.RMRetailCndyBrAsrt.Name = "RMRetailCndyBrAsrt"
        Me.RMRetailCndyBrAsrt.Size = New System.Drawing.Size(100, 20)
        Me.RMRetailCndyBrAsrt.TabIndex = 14
        '
        'lblRetailNSAGftBx
        '
        Me.lblRetailNSAGftBx.AutoSize = True
        Me.lblRetailNSAGftBx.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetailNSAGftBx.Location = New System.Drawing.Point(112, 361)
        Me.lblRetailNSAGftBx.Name = "lblRetailNSAGftBx"
        Me.lblRetailNSAGftBx.Size = New System.Drawing.Size(147, 13)
        Me.lblRetailNSAGftBx.TabIndex = 112
        Me.lblRetailNSAGftBx.Text = "NSA Gift Box Assortment"
        '
        'RMRetailNSAGftAsrt
        '
        Me.RMRetailNSAGftAsrt.Location = New System.Drawing.Point(8, 358)
        Me.RMRetailNSAGftAsrt.Name = "RMRetailNSAGftAsrt"
        Me.RMRetailNSAGftAsrt.Size = New System.Drawing.Size(100, 20)
        Me.RMRetailNSAGftAsrt.TabIndex = 13
        '
        'lblRetailChryCrdAsrt
        '
        Me.lblRetailChryCrdAsrt.AutoSize = True
        Me.lblRetailChryCrdAsrt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetailChryCrdAsrt.Location = New System.Drawing.Point(112, 335)
        Me.lblRetailChryCrdAsrt.Name = "lblRetailChryCrdAsrt"
        Me.lblRetailChryCrdAsrt.Size = New System.Drawing.Size(152, 13)
        Me.lblRetailChryCrdAsrt.TabIndex = 111
        Me.lblRetailChryCrdAsrt.Text = "Cherry Cordial Assortment"
        '
        'RMRetailChryCrdAsrt
        '
        Me.RMRetailChryCrdAsrt.Location = New System.Drawing.Point(8, 332)
        Me.RMRetailChryCrdAsrt.Name = "RMRetailChryCrdAsrt"
        Me.RMRetailChryCrdAsrt.Size = New System.Drawing.Size(100, 20)
        Me.RMRetailChryCrdAsrt.TabIndex = 12
        '
        'lblRetailCrmlBxAsrt
        '
        Me.lblRetailCrmlBxAsrt.AutoSize = True
        Me.lblRetailCrmlBxAsrt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetailCrmlBxAsrt.Location = New System.Drawing.Point(112, 309)
        Me.lblRetailCrmlBxAsrt.Name = "lblRetailCrmlBxAsrt"
        Me.lblRetailCrmlBxAsrt.Size = New System.Drawing.Size(143, 13)
        Me.lblRetailCrmlBxAsrt.TabIndex = 110
        Me.lblRetailCrmlBxAsrt.Text = "Caramel Box Assortment"
        '
        'RMRetailCrmlBxAsrt
        '
        Me.RMRetailCrmlBxAsrt.Location = New System.Drawing.Point(8, 306)
        Me.RMRetailCrmlBxAsrt.Name = "RMRetailCrmlBxAsrt"
        Me.RMRetailCrmlBxAsrt.Size = New System.Drawing.Size(100, 20)
        Me.RMRetailCrmlBxAsrt.TabIndex = 11
        '
        'lblRetailRMMintBox
        '
        Me.lblRetailRMMintBox.AutoSize = True
        Me.lblRetailRMMintBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetailRMMintBox.Location = New System.Drawing.Point(112, 283)
        Me.lblRetailRMMintBox.Name = "lblRetailRMMintBox"
        Me.lblRetailRMMintBox.Size = New System.Drawing.Size(152, 13)
        Me.lblRetailRMMintBox.TabIndex = 107
        Me.lblRetailRMMintBox.Text = "Rocky Mountain Mint Box"
        '
        'RMRetailRMMintBox
        '
        Me.RMRetailRMMintBox.Location = New System.Drawing.Point(8, 280)
        Me.RMRetailRMMintBox.Name = "RMRetailRMMintBox"
        Me.RMRetailRMMintBox.Size = New System.Drawing.Size(100, 20)
        Me.RMRetailRMMintBox.TabIndex = 10
        '
        'lblRetailEngToffBox
        '
        Me.lblRetailEngToffBox.AutoSize = True
        Me.lblRetailEngToffBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetailEngToffBox.Location = New System.Drawing.Point(112, 257)
        Me.lblRetailEngToffBox.Name = "lblRetailEngToffBox"
        Me.lblRetailEngToffBox.Size = New System.Drawing.Size(114, 13)
        Me.lblRetailEngToffBox.TabIndex = 105
        Me.lblRetailEngToffBox.Text = "English Toffee Box"
        '
        'RMRetailEngToffBox
        '
        Me.RMRetailEngToffBox.Location = New System.Drawing.Point(8, 254)
        Me.RMRetailEngToffBox.Name = "RMRetailEngToffBox"
        Me.RMRetailEngToffBox.Size = New System.Drawing.Size(100, 20)
        Me.RMRetailEngToffBox.TabIndex = 9
        '
        'gbRckMtnRetailTx
        '
        Me.gbRckMtnRetailTx.BackColor = System.Drawing.Color.Black
        Me.gbRckMtnRetailTx.Controls.Add(Me.rbRckMtnRetailTxN)
        Me.gbRckMtnRetailTx.Controls.Add(Me.rbRckMtnRetailTxY)
        Me.gbRckMtnRetailTx.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.gbRckMtnRetailTx.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbRckMtnRetailTx.Location = New System.Drawing.Point(3, 476)
        Me.gbRckMtnRetailTx.Name = "gbRckMtnRetailTx"
        Me.gbRckMtnRetailTx.Size = New System.Drawing.Size(509, 44)
        Me.gbRckMtnRetailTx.TabIndex = 99
        Me.gbRckMtnRetailTx.TabStop = False
        Me.gbRckMtnRetailTx.Text = "Can this group ever be taxed?"
        '
        'rbRckMtnRetailTxN
        '
        Me.rbRckMtnRetailTxN.AutoSize = True
        Me.rbRckMtnRetailTxN.Location = New System.Drawing.Point(45, 15)
        Me.rbRckMtnRetailTxN.Name = "rbRckMtnRetailTxN"
        Me.rbRckMtnRetailTxN.Size = New System.Drawing.Size(34, 17)
        Me.rbRckMtnRetailTxN.TabIndex = 1
        Me.rbRckMtnRetailTxN.TabStop = True
        Me.rbRckMtnRetailTxN.Text = "N"
        Me.rbRckMtnRetailTxN.UseVisualStyleBackColor = True
        '
        'rbRckMtnRetailTxY
        '
        Me.rbRckMtnRetailTxY.AutoSize = True
        Me.rbRckMtnRetailTxY.Location = New System.Drawing.Point(6, 15)
        Me.rbRckMtnRetailTxY.Name = "rbRckMtnRetailTxY"
        Me.rbRckMtnRetailTxY.Size = New System.Drawing.Size(33, 17)
        Me.rbRckMtnRetailTxY.TabIndex = 0
        Me.rbRckMtnRetailTxY.TabStop = True
        Me.rbRckMtnRetailTxY.Text = "Y"
        Me.rbRckMtnRetailTxY.UseVisualStyleBackColor = True
        '
        'lblRetailTrflBox
        '
        Me.lblRetailTrflBox.AutoSize = True
        Me.lblRetailTrflBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetailTrflBox.Location = New System.Drawing.Point(111, 204)
        Me.lblRetailTrflBox.Name = "lblRetailTrflBox"
        Me.lblRetailTrflBox.Size = New System.Drawing.Size(69, 13)
        Me.lblRetailTrflBox.TabIndex = 57
        Me.lblRetailTrflBox.Text = "Truffle Box"
        '
        'Label519
        '
        Me.Label519.AutoSize = True
        Me.Label519.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label519.Location = New System.Drawing.Point(111, 204)
        Me.Label519.Name = "Label519"
        Me.Label519.Size = New System.Drawing.Size(0, 13)
        Me.Label519.TabIndex = 56
        '
        'RMRetailTrflBox
        '
        Me.RMRetailTrflBox.Location = New System.Drawing.Point(7, 201)
        Me.RMRetailTrflBox.Name = "RMRetailTrflBox"
        Me.RMRetailTrflBox.Size = New System.Drawing.Size(100, 20)
        Me.RMRetailTrflBox.TabIndex = 7
        '
        'lblRetail4PcAsrt
        '
        Me.lblRetail4PcAsrt.AutoSize = True
        Me.lblRetail4PcAsrt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetail4PcAsrt.Location = New System.Drawing.Point(111, 22)
        Me.lblRetail4PcAsrt.Name = "lblRetail4PcAsrt"
        Me.lblRetail4PcAsrt.Size = New System.Drawing.Size(116, 13)
        Me.lblRetail4PcAsrt.TabIndex = 54
        Me.lblRetail4PcAsrt.Text = "4 Piece Assortment"
        '
        'Label521
        '
        Me.Label521.AutoSize = True
        Me.Label521.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label521.Location = New System.Drawing.Point(113, 22)
        Me.Label521.Name = "Label521"
        Me.Label521.Size = New System.Drawing.Size(0, 13)
        Me.Label521.TabIndex = 53
        '
        'RMRetail4PcAsrt
        '
        Me.RMRetail4PcAsrt.Location = New System.Drawing.Point(7, 19)
        Me.RMRetail4PcAsrt.Name = "RMRetail4PcAsrt"
        Me.RMRetail4PcAsrt.Size = New System.Drawing.Size(100, 20)
        Me.RMRetail4PcAsrt.TabIndex = 0
        '
        'lblRetailSftCntrGft
        '
        Me.lblRetailSftCntrGft.AutoSize = True
        Me.lblRetailSftCntrGft.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetailSftCntrGft.Location = New System.Drawing.Point(111, 178)
        Me.lblRetailSftCntrGft.Name = "lblRetailSftCntrGft"
        Me.lblRetailSftCntrGft.Size = New System.Drawing.Size(101, 13)
        Me.lblRetailSftCntrGft.TabIndex = 44
        Me.lblRetailSftCntrGft.Text = "Soft Centers Gift"
        '
        'Label523
        '
        Me.Label523.AutoSize = True
        Me.Label523.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label523.Location = New System.Drawing.Point(111, 178)
        Me.Label523.Name = "Label523"
        Me.Label523.Size = New System.Drawing.Size(0, 13)
        Me.Label523.TabIndex = 43
        '
        'RMRetailSftCntrGft
        '
        Me.RMRetailSftCntrGft.Location = New System.Drawing.Point(7, 175)
        Me.RMRetailSftCntrGft.Name = "RMRetailSftCntrGft"
        Me.RMRetailSftCntrGft.Size = New System.Drawing.Size(100, 20)
        Me.RMRetailSftCntrGft.TabIndex = 6
        '
        'lblRetailLgNutCrml
        '
        Me.lblRetailLgNutCrml.AutoSize = True
        Me.lblRetailLgNutCrml.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetailLgNutCrml.Location = New System.Drawing.Point(111, 152)
        Me.lblRetailLgNutCrml.Name = "lblRetailLgNutCrml"
        Me.lblRetailLgNutCrml.Size = New System.Drawing.Size(146, 13)
        Me.lblRetailLgNutCrml.TabIndex = 41
        Me.lblRetailLgNutCrml.Text = "Large Nut / Caramel Gift"
        '
        'RMRetailLgNutCrml
        '
        Me.RMRetailLgNutCrml.Location = New System.Drawing.Point(7, 149)
        Me.RMRetailLgNutCrml.Name = "RMRetailLgNutCrml"
        Me.RMRetailLgNutCrml.Size = New System.Drawing.Size(100, 20)
        Me.RMRetailLgNutCrml.TabIndex = 5
        '
        'lblRetailLgGftAsrt
        '
        Me.lblRetailLgGftAsrt.AutoSize = True
        Me.lblRetailLgGftAsrt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetailLgGftAsrt.Location = New System.Drawing.Point(111, 126)
        Me.lblRetailLgGftAsrt.Name = "lblRetailLgGftAsrt"
        Me.lblRetailLgGftAsrt.Size = New System.Drawing.Size(129, 13)
        Me.lblRetailLgGftAsrt.TabIndex = 10
        Me.lblRetailLgGftAsrt.Text = "Large Gift Assortment"
        '
        'RMRetailLgGftAsrt
        '
        Me.RMRetailLgGftAsrt.Location = New System.Drawing.Point(7, 123)
        Me.RMRetailLgGftAsrt.Name = "RMRetailLgGftAsrt"
        Me.RMRetailLgGftAsrt.Size = New System.Drawing.Size(100, 20)
        Me.RMRetailLgGftAsrt.TabIndex = 4
        '
        'lblRetailGftAsrtDrk
        '
        Me.lblRetailGftAsrtDrk.AutoSize = True
        Me.lblRetailGftAsrtDrk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetailGftAsrtDrk.Location = New System.Drawing.Point(111, 100)
        Me.lblRetailGftAsrtDrk.Name = "lblRetailGftAsrtDrk"
        Me.lblRetailGftAsrtDrk.Size = New System.Drawing.Size(132, 13)
        Me.lblRetailGftAsrtDrk.TabIndex = 8
        Me.lblRetailGftAsrtDrk.Text = "Gift Assortment (Dark)"
        '
        'RMRetailGftAsrtDrk
        '
        Me.RMRetailGftAsrtDrk.Location = New System.Drawing.Point(7, 97)
        Me.RMRetailGftAsrtDrk.Name = "RMRetailGftAsrtDrk"
        Me.RMRetailGftAsrtDrk.Size = New System.Drawing.Size(100, 20)
        Me.RMRetailGftAsrtDrk.TabIndex = 3
        '
        'lblRetailGftAsrt
        '
        Me.lblRetailGftAsrt.AutoSize = True
        Me.lblRetailGftAsrt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetailGftAsrt.Location = New System.Drawing.Point(111, 74)
        Me.lblRetailGftAsrt.Name = "lblRetailGftAsrt"
        Me.lblRetailGftAsrt.Size = New System.Drawing.Size(93, 13)
        Me.lblRetailGftAsrt.TabIndex = 6
        Me.lblRetailGftAsrt.Text = "Gift Assortment"
        '
        'RMRetailGftAsrt
        '
        Me.RMRetailGftAsrt.Location = New System.Drawing.Point(7, 71)
        Me.RMRetailGftAsrt.Name = "RMRetailGftAsrt"
        Me.RMRetailGftAsrt.Size = New System.Drawing.Size(100, 20)
        Me.RMRetailGftAsrt.TabIndex = 2
        '
        'lblRetailSmGftAsrt
        '
        Me.lblRetailSmGftAsrt.AutoSize = True
        Me.lblRetailSmGftAsrt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetailSmGftAsrt.Location = New System.Drawing.Point(111, 48)
        Me.lblRetailSmGftAsrt.Name = "lblRetailSmGftAsrt"
        Me.lblRetailSmGftAsrt.Size = New System.Drawing.Size(127, 13)
        Me.lblRetailSmGftAsrt.TabIndex = 4
        Me.lblRetailSmGftAsrt.Text = "Small Gift Assortment"
        '
        'RMRetailSmGftAsrt
        '
        Me.RMRetailSmGftAsrt.Location = New System.Drawing.Point(7, 45)
        Me.RMRetailSmGftAsrt.Name = "RMRetailSmGftAsrt"
        Me.RMRetailSmGftAsrt.Size = New System.Drawing.Size(100, 20)
        Me.RMRetailSmGftAsrt.TabIndex = 1
        '
        'Label529
        '
        Me.Label529.AutoSize = True
        Me.Label529.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label529.Location = New System.Drawing.Point(111, 22)
        Me.Label529.Name = "Label529"
        Me.Label529.Size = New System.Drawing.Size(0, 13)
        Me.Label529.TabIndex = 1
        '
        'gbRckMtnApples
        '
        Me.gbRckMtnApples.BackColor = System.Drawing.Color.Gray
        Me.gbRckMtnApples.Controls.Add(Me.gbRckMtnAppleTx)
        Me.gbRckMtnApples.Controls.Add(Me.Label530)
        Me.gbRckMtnApples.Controls.Add(Me.Label531)
        Me.gbRckMtnApples.Controls.Add(Me.lblAppleSpclAppl)
        Me.gbRckMtnApples.Controls.Add(Me.RMAppleSpclAppl)
        Me.gbRckMtnApples.Controls.Add(Me.lblApple2TpAppl)
        Me.gbRckMtnApples.Controls.Add(Me.RMApple2TpAppl)
        Me.gbRckMtnApples.Controls.Add(Me.lblApple1TpAppl)
        Me.gbRckMtnApples.Controls.Add(Me.RMApple1TpAppl)
        Me.gbRckMtnApples.Controls.Add(Me.lblApplePlnAppl)
        Me.gbRckMtnApples.Controls.Add(Me.RMApplePlnAppl)
        Me.gbRckMtnApples.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbRckMtnApples.ForeColor = System.Drawing.Color.White
        Me.gbRckMtnApples.Location = New System.Drawing.Point(11, 114)
        Me.gbRckMtnApples.Name = "gbRckMtnApples"
        Me.gbRckMtnApples.Size = New System.Drawing.Size(274, 192)
        Me.gbRckMtnApples.TabIndex = 0
        Me.gbRckMtnApples.TabStop = False
        Me.gbRckMtnApples.Text = "Apples"
        '
        'gbRckMtnAppleTx
        '
        Me.gbRckMtnAppleTx.BackColor = System.Drawing.Color.Black
        Me.gbRckMtnAppleTx.Controls.Add(Me.rbRckMtnAppleTxN)
        Me.gbRckMtnAppleTx.Controls.Add(Me.rbRckMtnAppleTxY)
        Me.gbRckMtnAppleTx.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.gbRckMtnAppleTx.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbRckMtnAppleTx.Location = New System.Drawing.Point(3, 145)
        Me.gbRckMtnAppleTx.Name = "gbRckMtnAppleTx"
        Me.gbRckMtnAppleTx.Size = New System.Drawing.Size(268, 44)
        Me.gbRckMtnAppleTx.TabIndex = 99
        Me.gbRckMtnAppleTx.TabStop = False
        Me.gbRckMtnAppleTx.Text = "Can this group ever be taxed?"
        '
        'rbRckMtnAppleTxN
        '
        Me.rbRckMtnAppleTxN.AutoSize = True
        Me.rbRckMtnAppleTxN.Location = New System.Drawing.Point(45, 15)
        Me.rbRckMtnAppleTxN.Name = "rbRckMtnAppleTxN"
        Me.rbRckMtnAppleTxN.Size = New System.Drawing.Size(34, 17)
        Me.rbRckMtnAppleTxN.TabIndex = 1
        Me.rbRckMtnAppleTxN.TabStop = True
        Me.rbRckMtnAppleTxN.Text = "N"
        Me.rbRckMtnAppleTxN.UseVisualStyleBackColor = True
        '
        'rbRckMtnAppleTxY
        '
        Me.rbRckMtnAppleTxY.AutoSize = True
        Me.rbRckMtnAppleTxY.Location = New System.Drawing.Point(6, 15)
        Me.rbRckMtnAppleTxY.Name = "rbRckMtnAppleTxY"
        Me.rbRckMtnAppleTxY.Size = New System.Drawing.Size(33, 17)
        Me.rbRckMtnAppleTxY.TabIndex = 0
        Me.rbRckMtnAppleTxY.TabStop = True
        Me.rbRckMtnAppleTxY.Text = "Y"
        Me.rbRckMtnAppleTxY.UseVisualStyleBackColor = True
        '
        'Label530
        '
        Me.Label530.AutoSize = True
        Me.Label530.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label530.Location = New System.Drawing.Point(111, 204)
        Me.Label530.Name = "Label530"
        Me.Label530.Size = New System.Drawing.Size(0, 13)
        Me.Label530.TabIndex = 46
        '
        'Label531
        '
        Me.Label531.AutoSize = True
        Me.Label531.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label531.Location = New System.Drawing.Point(111, 178)
        Me.Label531.Name = "Label531"
        Me.Label531.Size = New System.Drawing.Size(0, 13)
        Me.Label531.TabIndex = 43
        '
        'lblAppleSpclAppl
        '
        Me.lblAppleSpclAppl.AutoSize = True
        Me.lblAppleSpclAppl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAppleSpclAppl.Location = New System.Drawing.Point(111, 100)
        Me.lblAppleSpclAppl.Name = "lblAppleSpclAppl"
        Me.lblAppleSpclAppl.Size = New System.Drawing.Size(95, 13)
        Me.lblAppleSpclAppl.TabIndex = 8
        Me.lblAppleSpclAppl.Text = "Specialty Apple"
        '
        'RMAppleSpclAppl
        '
        Me.RMAppleSpclAppl.Location = New System.Drawing.Point(7, 97)
        Me.RMAppleSpclAppl.Name = "RMAppleSpclAppl"
        Me.RMAppleSpclAppl.Size = New System.Drawing.Size(100, 20)
        Me.RMAppleSpclAppl.TabIndex = 3
        '
        'lblApple2TpAppl
        '
        Me.lblApple2TpAppl.AutoSize = True
        Me.lblApple2TpAppl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblApple2TpAppl.Location = New System.Drawing.Point(111, 74)
        Me.lblApple2TpAppl.Name = "lblApple2TpAppl"
        Me.lblApple2TpAppl.Size = New System.Drawing.Size(100, 13)
        Me.lblApple2TpAppl.TabIndex = 6
        Me.lblApple2TpAppl.Text = "2 Topping Apple"
        '
        'RMApple2TpAppl
        '
        Me.RMApple2TpAppl.Location = New System.Drawing.Point(7, 71)
        Me.RMApple2TpAppl.Name = "RMApple2TpAppl"
        Me.RMApple2TpAppl.Size = New System.Drawing.Size(100, 20)
        Me.RMApple2TpAppl.TabIndex = 2
        '
        'lblApple1TpAppl
        '
        Me.lblApple1TpAppl.AutoSize = True
        Me.lblApple1TpAppl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblApple1TpAppl.Location = New System.Drawing.Point(111, 48)
        Me.lblApple1TpAppl.Name = "lblApple1TpAppl"
        Me.lblApple1TpAppl.Size = New System.Drawing.Size(100, 13)
        Me.lblApple1TpAppl.TabIndex = 4
        Me.lblApple1TpAppl.Text = "1 Topping Apple"
        '
        'RMApple1TpAppl
        '
        Me.RMApple1TpAppl.Location = New System.Drawing.Point(7, 45)
        Me.RMApple1TpAppl.Name = "RMApple1TpAppl"
        Me.RMApple1TpAppl.Size = New System.Drawing.Size(100, 20)
        Me.RMApple1TpAppl.TabIndex = 1
        '
        'lblApplePlnAppl
        '
        Me.lblApplePlnAppl.AutoSize = True
        Me.lblApplePlnAppl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblApplePlnAppl.Location = New System.Drawing.Point(111, 22)
        Me.lblApplePlnAppl.Name = "lblApplePlnAppl"
        Me.lblApplePlnAppl.Size = New System.Drawing.Size(71, 13)
        Me.lblApplePlnAppl.TabIndex = 1
        Me.lblApplePlnAppl.Text = "Plain Apple"
        '
        'RMApplePlnAppl
        '
        Me.RMApplePlnAppl.Location = New System.Drawing.Point(7, 19)
        Me.RMApplePlnAppl.Name = "RMApplePlnAppl"
        Me.RMApplePlnAppl.Size = New System.Drawing.Size(100, 20)
        Me.RMApplePlnAppl.TabIndex = 0
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(111, 48)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(79, 13)
        Me.Label23.TabIndex = 4
        Me.Label23.Text = "Banana Split"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(5, 45)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 3
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(6, 216)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Update"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(112, 22)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(50, 13)
        Me.Label24.TabIndex = 1
        Me.Label24.Text = "Sundae"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(6, 19)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(100, 20)
        Me.TextBox3.TabIndex = 0
        '
        'Button_Exit
        '
        Me.Button_Exit.BackColor = System.Drawing.Color.DarkRed
        Me.Button_Exit.Font = New System.Drawing.Font("Gill Sans Ultra Bold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Exit.ForeColor = System.Drawing.Color.White
        Me.Button_Exit.Location = New System.Drawing.Point(6, 673)
        Me.Button_Exit.Name = "Button_Exit"
        Me.Button_Exit.Size = New System.Drawing.Size(649, 45)
        Me.Button_Exit.TabIndex = 0
        Me.Button_Exit.TabStop = False
        Me.Button_Exit.Text = "E x i t   P r o g r a m"
        Me.Button_Exit.UseVisualStyleBackColor = False
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.Location = New System.Drawing.Point(659, 690)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(109, 13)
        Me.Label167.TabIndex = 45
        Me.Label167.Text = "Version {0}.{1:00}"
        '
        'btExit
        '
        Me.btExit.BackColor = System.Drawing.Color.Transparent
        Me.btExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btExit.FlatAppearance.BorderSize = 0
        Me.btExit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btExit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btExit.ForeColor = System.Drawing.Color.Transparent
        Me.btExit.Location = New System.Drawing.Point(741, 673)
        Me.btExit.Name = "btExit"
        Me.btExit.Size = New System.Drawing.Size(95, 45)
        Me.btExit.TabIndex = 0
        Me.btExit.TabStop = False
        Me.btExit.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.btExit.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.PictureBox2)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(810, 103)
        Me.GroupBox1.TabIndex = 105
        Me.GroupBox1.TabStop = False
    End Sub

End Class
