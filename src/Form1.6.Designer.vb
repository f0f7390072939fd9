Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'lblCatCakeSignLgRc
        '
        Me.lblCatCakeSignLgRc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCatCakeSignLgRc.Location = New System.Drawing.Point(111, 152)
        Me.lblCatCakeSignLgRc.Name = "lblCatCakeSignLgRc"
        Me.lblCatCakeSignLgRc.Size = New System.Drawing.Size(101, 13)
        Me.lblCatCakeSignLgRc.TabIndex = 10
        Me.lblCatCakeSignLgRc.Text = "Large Rectangle"
        '
        'ctr_sg_cake_lrec
        '
        Me.ctr_sg_cake_lrec.Location = New System.Drawing.Point(6, 149)
        Me.ctr_sg_cake_lrec.Name = "ctr_sg_cake_lrec"
        Me.ctr_sg_cake_lrec.Size = New System.Drawing.Size(100, 20)
        Me.ctr_sg_cake_lrec.TabIndex = 4
        '
        'lblCatCakeSignSmRc
        '
        Me.lblCatCakeSignSmRc.AutoSize = True
        Me.lblCatCakeSignSmRc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCatCakeSignSmRc.Location = New System.Drawing.Point(111, 126)
        Me.lblCatCakeSignSmRc.Name = "lblCatCakeSignSmRc"
        Me.lblCatCakeSignSmRc.Size = New System.Drawing.Size(99, 13)
        Me.lblCatCakeSignSmRc.TabIndex = 8
        Me.lblCatCakeSignSmRc.Text = "Small Rectangle"
        '
        'ctr_sg_cake_srec
        '
        Me.ctr_sg_cake_srec.Location = New System.Drawing.Point(6, 123)
        Me.ctr_sg_cake_srec.Name = "ctr_sg_cake_srec"
        Me.ctr_sg_cake_srec.Size = New System.Drawing.Size(100, 20)
        Me.ctr_sg_cake_srec.TabIndex = 3
        '
        'lblCatCakeSignLgRd
        '
        Me.lblCatCakeSignLgRd.AutoSize = True
        Me.lblCatCakeSignLgRd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCatCakeSignLgRd.Location = New System.Drawing.Point(110, 100)
        Me.lblCatCakeSignLgRd.Name = "lblCatCakeSignLgRd"
        Me.lblCatCakeSignLgRd.Size = New System.Drawing.Size(80, 13)
        Me.lblCatCakeSignLgRd.TabIndex = 6
        Me.lblCatCakeSignLgRd.Text = "Large Round"
        '
        'ctr_sg_cake_lrnd
        '
        Me.ctr_sg_cake_lrnd.Location = New System.Drawing.Point(6, 97)
        Me.ctr_sg_cake_lrnd.Name = "ctr_sg_cake_lrnd"
        Me.ctr_sg_cake_lrnd.Size = New System.Drawing.Size(100, 20)
        Me.ctr_sg_cake_lrnd.TabIndex = 2
        '
        'lblCatCakeSignSmRd
        '
        Me.lblCatCakeSignSmRd.AutoSize = True
        Me.lblCatCakeSignSmRd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCatCakeSignSmRd.Location = New System.Drawing.Point(110, 74)
        Me.lblCatCakeSignSmRd.Name = "lblCatCakeSignSmRd"
        Me.lblCatCakeSignSmRd.Size = New System.Drawing.Size(78, 13)
        Me.lblCatCakeSignSmRd.TabIndex = 4
        Me.lblCatCakeSignSmRd.Text = "Small Round"
        '
        'ctr_sg_cake_srnd
        '
        Me.ctr_sg_cake_srnd.Location = New System.Drawing.Point(6, 71)
        Me.ctr_sg_cake_srnd.Name = "ctr_sg_cake_srnd"
        Me.ctr_sg_cake_srnd.Size = New System.Drawing.Size(100, 20)
        Me.ctr_sg_cake_srnd.TabIndex = 1
        '
        'lblCatCakeSignPet
        '
        Me.lblCatCakeSignPet.AutoSize = True
        Me.lblCatCakeSignPet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCatCakeSignPet.ForeColor = System.Drawing.Color.Gray
        Me.lblCatCakeSignPet.Location = New System.Drawing.Point(111, 48)
        Me.lblCatCakeSignPet.Name = "lblCatCakeSignPet"
        Me.lblCatCakeSignPet.Size = New System.Drawing.Size(40, 13)
        Me.lblCatCakeSignPet.TabIndex = 1
        Me.lblCatCakeSignPet.Text = "Petite"
        '
        'ctr_sg_cake_pet
        '
        Me.ctr_sg_cake_pet.BackColor = System.Drawing.Color.Gray
        Me.ctr_sg_cake_pet.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ctr_sg_cake_pet.ForeColor = System.Drawing.Color.Gray
        Me.ctr_sg_cake_pet.Location = New System.Drawing.Point(6, 45)
        Me.ctr_sg_cake_pet.Name = "ctr_sg_cake_pet"
        Me.ctr_sg_cake_pet.Size = New System.Drawing.Size(100, 13)
        Me.ctr_sg_cake_pet.TabIndex = 0
        Me.ctr_sg_cake_pet.TabStop = False
        Me.ctr_sg_cake_pet.Text = "Not Available"
        '
        'gbCaterIC
        '
        Me.gbCaterIC.BackColor = System.Drawing.Color.Gray
        Me.gbCaterIC.Controls.Add(Me.lblCaterICCookie)
        Me.gbCaterIC.Controls.Add(Me.ctr_cookie)
        Me.gbCaterIC.Controls.Add(Me.lblCaterICCupCake)
        Me.gbCaterIC.Controls.Add(Me.ctr_cupcake)
        Me.gbCaterIC.Controls.Add(Me.gbCaterICTx)
        Me.gbCaterIC.Controls.Add(Me.lblCaterIC)
        Me.gbCaterIC.Controls.Add(Me.lblCaterICMxIn)
        Me.gbCaterIC.Controls.Add(Me.ctr_mix)
        Me.gbCaterIC.Controls.Add(Me.lblCaterICLgPn)
        Me.gbCaterIC.Controls.Add(Me.ctr_iclp)
        Me.gbCaterIC.Controls.Add(Me.lblCaterICSmPn)
        Me.gbCaterIC.Controls.Add(Me.ctr_icsp)
        Me.gbCaterIC.Controls.Add(Me.lblCaterICEvBdy)
        Me.gbCaterIC.Controls.Add(Me.ctr_iceb)
        Me.gbCaterIC.Controls.Add(Me.lblCaterICOurs)
        Me.gbCaterIC.Controls.Add(Me.ctr_icor)
        Me.gbCaterIC.Controls.Add(Me.lblCaterICMine)
        Me.gbCaterIC.Controls.Add(Me.ctr_icmn)
        Me.gbCaterIC.Controls.Add(Me.lblCaterICGHIt)
        Me.gbCaterIC.Controls.Add(Me.ctr_icgh)
        Me.gbCaterIC.Controls.Add(Me.lblCaterICLVIt)
        Me.gbCaterIC.Controls.Add(Me.ctr_iclv)
        Me.gbCaterIC.Controls.Add(Me.lblCaterICLKIt)
        Me.gbCaterIC.Controls.Add(Me.Ctr_iclk)
        Me.gbCaterIC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbCaterIC.ForeColor = System.Drawing.Color.White
        Me.gbCaterIC.Location = New System.Drawing.Point(281, 107)
        Me.gbCaterIC.Name = "gbCaterIC"
        Me.gbCaterIC.Size = New System.Drawing.Size(247, 530)
        Me.gbCaterIC.TabIndex = 1
        Me.gbCaterIC.TabStop = False
        Me.gbCaterIC.Text = "Catering - Ice Cream"
        '
        'lblCaterICCookie
        '
        Me.lblCaterICCookie.AutoSize = True
        Me.lblCaterICCookie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCaterICCookie.Location = New System.Drawing.Point(111, 328)
        Me.lblCaterICCookie.Name = "lblCaterICCookie"
        Me.lblCaterICCookie.Size = New System.Drawing.Size(52, 13)
        Me.lblCaterICCookie.TabIndex = 221
        Me.lblCaterICCookie.Text = "Cookies"
        '
        'ctr_cookie
        '
        Me.ctr_cookie.Location = New System.Drawing.Point(6, 325)
        Me.ctr_cookie.Name = "ctr_cookie"
        Me.ctr_cookie.Size = New System.Drawing.Size(100, 20)
        Me.ctr_cookie.TabIndex = 10
        '
        'lblCaterICCupCake
        '
        Me.lblCaterICCupCake.AutoSize = True
        Me.lblCaterICCupCake.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCaterICCupCake.Location = New System.Drawing.Point(111, 302)
        Me.lblCaterICCupCake.Name = "lblCaterICCupCake"
        Me.lblCaterICCupCake.Size = New System.Drawing.Size(63, 13)
        Me.lblCaterICCupCake.TabIndex = 219
        Me.lblCaterICCupCake.Text = "Cupcakes"
        '
        'ctr_cupcake
        '
        Me.ctr_cupcake.Location = New System.Drawing.Point(6, 299)
        Me.ctr_cupcake.Name = "ctr_cupcake"
        Me.ctr_cupcake.Size = New System.Drawing.Size(100, 20)
        Me.ctr_cupcake.TabIndex = 9
        '
        'gbCaterICTx
        '
        Me.gbCaterICTx.BackColor = System.Drawing.Color.Black
        Me.gbCaterICTx.Controls.Add(Me.rbCaterICTxN)
        Me.gbCaterICTx.Controls.Add(Me.rbCaterICTxY)
        Me.gbCaterICTx.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.gbCaterICTx.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbCaterICTx.Location = New System.Drawing.Point(3, 483)
        Me.gbCaterICTx.Name = "gbCaterICTx"
        Me.gbCaterICTx.Size = New System.Drawing.Size(241, 44)
        Me.gbCaterICTx.TabIndex = 99
        Me.gbCaterICTx.TabStop = False
        Me.gbCaterICTx.Text = "Can this group ever be taxed?"
        '
        'rbCaterICTxN
        '
        Me.rbCaterICTxN.AutoSize = True
        Me.rbCaterICTxN.Location = New System.Drawing.Point(45, 15)
        Me.rbCaterICTxN.Name = "rbCaterICTxN"
        Me.rbCaterICTxN.Size = New System.Drawing.Size(34, 17)
        Me.rbCaterICTxN.TabIndex = 1
        Me.rbCaterICTxN.TabStop = True
        Me.rbCaterICTxN.Text = "N"
        Me.rbCaterICTxN.UseVisualStyleBackColor = True
        '
        'rbCaterICTxY
        '
        Me.rbCaterICTxY.AutoSize = True
        Me.rbCaterICTxY.Location = New System.Drawing.Point(6, 15)
        Me.rbCaterICTxY.Name = "rbCaterICTxY"
        Me.rbCaterICTxY.Size = New System.Drawing.Size(33, 17)
        Me.rbCaterICTxY.TabIndex = 0
        Me.rbCaterICTxY.TabStop = True
        Me.rbCaterICTxY.Text = "Y"
        Me.rbCaterICTxY.UseVisualStyleBackColor = True
        '
        'lblCaterIC
        '
        Me.lblCaterIC.AutoSize = True
        Me.lblCaterIC.ForeColor = System.Drawing.Color.Yellow
        Me.lblCaterIC.Location = New System.Drawing.Point(6, 25)
        Me.lblCaterIC.Name = "lblCaterIC"
        Me.lblCaterIC.Size = New System.Drawing.Size(64, 13)
        Me.lblCaterIC.TabIndex = 42
        Me.lblCaterIC.Text = "Ice Cream"
        '
        'lblCaterICMxIn
        '
        Me.lblCaterICMxIn.AutoSize = True
        Me.lblCaterICMxIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCaterICMxIn.Location = New System.Drawing.Point(111, 275)
        Me.lblCaterICMxIn.Name = "lblCaterICMxIn"
        Me.lblCaterICMxIn.Size = New System.Drawing.Size(47, 13)
        Me.lblCaterICMxIn.TabIndex = 18
        Me.lblCaterICMxIn.Text = "Mix Ins"
        '
        'ctr_mix
        '
        Me.ctr_mix.Location = New System.Drawing.Point(6, 272)
        Me.ctr_mix.Name = "ctr_mix"
        Me.ctr_mix.Size = New System.Drawing.Size(100, 20)
        Me.ctr_mix.TabIndex = 8
        '
        'lblCaterICLgPn
        '
        Me.lblCaterICLgPn.AutoSize = True
        Me.lblCaterICLgPn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCaterICLgPn.Location = New System.Drawing.Point(112, 241)
        Me.lblCaterICLgPn.Name = "lblCaterICLgPn"
        Me.lblCaterICLgPn.Size = New System.Drawing.Size(65, 13)
        Me.lblCaterICLgPn.TabIndex = 16
        Me.lblCaterICLgPn.Text = "Large Pan"
        '
        'ctr_iclp
        '
        Me.ctr_iclp.Location = New System.Drawing.Point(6, 238)
        Me.ctr_iclp.Name = "ctr_iclp"
        Me.ctr_iclp.Size = New System.Drawing.Size(100, 20)
        Me.ctr_iclp.TabIndex = 7
        '
        'lblCaterICSmPn
        '
        Me.lblCaterICSmPn.AutoSize = True
        Me.lblCaterICSmPn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCaterICSmPn.Location = New System.Drawing.Point(112, 215)
        Me.lblCaterICSmPn.Name = "lblCaterICSmPn"
        Me.lblCaterICSmPn.Size = New System.Drawing.Size(63, 13)
        Me.lblCaterICSmPn.TabIndex = 14
        Me.lblCaterICSmPn.Text = "Small Pan"
        '
        'ctr_icsp
        '
        Me.ctr_icsp.Location = New System.Drawing.Point(6, 212)
        Me.ctr_icsp.Name = "ctr_icsp"
        Me.ctr_icsp.Size = New System.Drawing.Size(100, 20)
        Me.ctr_icsp.TabIndex = 6
        '
        'lblCaterICEvBdy
        '
        Me.lblCaterICEvBdy.AutoSize = True
        Me.lblCaterICEvBdy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCaterICEvBdy.ForeColor = System.Drawing.Color.Gray
        Me.lblCaterICEvBdy.Location = New System.Drawing.Point(111, 183)
        Me.lblCaterICEvBdy.Name = "lblCaterICEvBdy"
        Me.lblCaterICEvBdy.Size = New System.Drawing.Size(72, 13)
        Me.lblCaterICEvBdy.TabIndex = 12
        Me.lblCaterICEvBdy.Text = "Everybodys"
        '
        'ctr_iceb
        '
        Me.ctr_iceb.BackColor = System.Drawing.Color.Gray
        Me.ctr_iceb.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ctr_iceb.ForeColor = System.Drawing.Color.Gray
        Me.ctr_iceb.Location = New System.Drawing.Point(6, 180)
        Me.ctr_iceb.Name = "ctr_iceb"
        Me.ctr_iceb.Size = New System.Drawing.Size(100, 13)
        Me.ctr_iceb.TabIndex = 5
        Me.ctr_iceb.TabStop = False
        '
        'lblCaterICOurs
        '
        Me.lblCaterICOurs.AutoSize = True
        Me.lblCaterICOurs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCaterICOurs.ForeColor = System.Drawing.Color.Gray
        Me.lblCaterICOurs.Location = New System.Drawing.Point(112, 157)
        Me.lblCaterICOurs.Name = "lblCaterICOurs"
        Me.lblCaterICOurs.Size = New System.Drawing.Size(33, 13)
        Me.lblCaterICOurs.TabIndex = 10
        Me.lblCaterICOurs.Text = "Ours"
        '
        'ctr_icor
        '
        Me.ctr_icor.BackColor = System.Drawing.Color.Gray
        Me.ctr_icor.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ctr_icor.ForeColor = System.Drawing.Color.Gray
        Me.ctr_icor.Location = New System.Drawing.Point(6, 154)
        Me.ctr_icor.Name = "ctr_icor"
        Me.ctr_icor.Size = New System.Drawing.Size(100, 13)
        Me.ctr_icor.TabIndex = 4
        Me.ctr_icor.TabStop = False
        '
        'lblCaterICMine
        '
        Me.lblCaterICMine.AutoSize = True
        Me.lblCaterICMine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCaterICMine.ForeColor = System.Drawing.Color.Gray
        Me.lblCaterICMine.Location = New System.Drawing.Point(112, 131)
        Me.lblCaterICMine.Name = "lblCaterICMine"
        Me.lblCaterICMine.Size = New System.Drawing.Size(34, 13)
        Me.lblCaterICMine.TabIndex = 8
        Me.lblCaterICMine.Text = "Mine"
        '
        'ctr_icmn
        '
        Me.ctr_icmn.BackColor = System.Drawing.Color.Gray
        Me.ctr_icmn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ctr_icmn.ForeColor = System.Drawing.Color.Gray
        Me.ctr_icmn.Location = New System.Drawing.Point(6, 128)
        Me.ctr_icmn.Name = "ctr_icmn"
        Me.ctr_icmn.Size = New System.Drawing.Size(100, 13)
        Me.ctr_icmn.TabIndex = 3
        Me.ctr_icmn.TabStop = False
        '
        'lblCaterICGHIt
        '
        Me.lblCaterICGHIt.AutoSize = True
        Me.lblCaterICGHIt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCaterICGHIt.Location = New System.Drawing.Point(111, 100)
        Me.lblCaterICGHIt.Name = "lblCaterICGHIt"
        Me.lblCaterICGHIt.Size = New System.Drawing.Size(84, 13)
        Me.lblCaterICGHIt.TabIndex = 6
        Me.lblCaterICGHIt.Text = "Gotta Have It"
        '
        'ctr_icgh
        '
        Me.ctr_icgh.Location = New System.Drawing.Point(6, 97)
        Me.ctr_icgh.Name = "ctr_icgh"
        Me.ctr_icgh.Size = New System.Drawing.Size(100, 20)
        Me.ctr_icgh.TabIndex = 2
        '
        'lblCaterICLVIt
        '
        Me.lblCaterICLVIt.AutoSize = True
        Me.lblCaterICLVIt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCaterICLVIt.Location = New System.Drawing.Point(111, 74)
        Me.lblCaterICLVIt.Name = "lblCaterICLVIt"
        Me.lblCaterICLVIt.Size = New System.Drawing.Size(47, 13)
        Me.lblCaterICLVIt.TabIndex = 4
        Me.lblCaterICLVIt.Text = "Love It"
        '
        'ctr_iclv
        '
        Me.ctr_iclv.Location = New System.Drawing.Point(6, 71)
        Me.ctr_iclv.Name = "ctr_iclv"
        Me.ctr_iclv.Size = New System.Drawing.Size(100, 20)
        Me.ctr_iclv.TabIndex = 1
        '
        'lblCaterICLKIt
        '
        Me.lblCaterICLKIt.AutoSize = True
        Me.lblCaterICLKIt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCaterICLKIt.Location = New System.Drawing.Point(112, 48)
        Me.lblCaterICLKIt.Name = "lblCaterICLKIt"
        Me.lblCaterICLKIt.Size = New System.Drawing.Size(43, 13)
        Me.lblCaterICLKIt.TabIndex = 1
        Me.lblCaterICLKIt.Text = "Like It"
        '
        'Ctr_iclk
        '
        Me.Ctr_iclk.Location = New System.Drawing.Point(6, 45)
        Me.Ctr_iclk.Name = "Ctr_iclk"
        Me.Ctr_iclk.Size = New System.Drawing.Size(100, 20)
        Me.Ctr_iclk.TabIndex = 0
        '
        'TabPage_Other
        '
        Me.TabPage_Other.BackgroundImage = CType(resources.GetObject("TabPage_Other.BackgroundImage"), System.Drawing.Image)
        Me.TabPage_Other.Controls.Add(Me.gbOtherJellyBelly)
        Me.TabPage_Other.Controls.Add(Me.gbOtherOther)
        Me.TabPage_Other.Controls.Add(Me.pbOtherCSC)
        Me.TabPage_Other.Controls.Add(Me.gbOtherSoup)
        Me.TabPage_Other.Controls.Add(Me.gbOtherWaffle)
        Me.TabPage_Other.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_Other.Name = "TabPage_Other"
        Me.TabPage_Other.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Other.Size = New System.Drawing.Size(822, 643)
        Me.TabPage_Other.TabIndex = 5
        Me.TabPage_Other.Text = "Other GARVANEX"
        Me.TabPage_Other.UseVisualStyleBackColor = True
        '
        'gbOtherJellyBelly
        '
        Me.gbOtherJellyBelly.BackColor = System.Drawing.Color.Gray
        Me.gbOtherJellyBelly.Controls.Add(Me.lblOtherJellyBellyGiftSet)
        Me.gbOtherJellyBelly.Controls.Add(Me.JBGiftSet)
        Me.gbOtherJellyBelly.Controls.Add(Me.lblOtherJellyBellyDish)
        Me.gbOtherJellyBelly.Controls.Add(Me.JBDish)
        Me.gbOtherJellyBelly.Controls.Add(Me.lblOtherJellyBelly875Bag)
        Me.gbOtherJellyBelly.Controls.Add(Me.JBBag)
        Me.gbOtherJellyBelly.Controls.Add(Me.lblOtherJellyBellyGiftBox)
        Me.gbOtherJellyBelly.Controls.Add(Me.JBGiftBox)
        Me.gbOtherJellyBelly.Controls.Add(Me.lblOtherJellyBelly15Cone)
        Me.gbOtherJellyBelly.Controls.Add(Me.JBCone)
        Me.gbOtherJellyBelly.Controls.Add(Me.lblOtherJellyBellySours)
        Me.gbOtherJellyBelly.Controls.Add(Me.JBSours)
        Me.gbOtherJellyBelly.Controls.Add(Me.lblOtherJellyBelly35FruitBowl)
        Me.gbOtherJellyBelly.Controls.Add(Me.JBFrtBwl)
        Me.gbOtherJellyBelly.Controls.Add(Me.lblOtherJellyBelly35Flav)
        Me.gbOtherJellyBelly.Controls.Add(Me.JB20Flavors)
        Me.gbOtherJellyBelly.Controls.Add(Me.lblOtherJellyBelly31ParlorMix)
        Me.gbOtherJellyBelly.Controls.Add(Me.JBParlorMix)
        Me.gbOtherJellyBelly.Controls.Add(Me.GroupBox2)
        Me.gbOtherJellyBelly.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbOtherJellyBelly.ForeColor = System.Drawing.Color.White
        Me.gbOtherJellyBelly.Location = New System.Drawing.Point(557, 107)
        Me.gbOtherJellyBelly.Name = "gbOtherJellyBelly"
        Me.gbOtherJellyBelly.Size = New System.Drawing.Size(247, 530)
        Me.gbOtherJellyBelly.TabIndex = 3
        Me.gbOtherJellyBelly.TabStop = False
        Me.gbOtherJellyBelly.Text = "Jelly Belly"
        '
        'lblOtherJellyBellyGiftSet
        '
        Me.lblOtherJellyBellyGiftSet.AutoSize = True
        Me.lblOtherJellyBellyGiftSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherJellyBellyGiftSet.Location = New System.Drawing.Point(112, 152)
        Me.lblOtherJellyBellyGiftSet.Name = "lblOtherJellyBellyGiftSet"
        Me.lblOtherJellyBellyGiftSet.Size = New System.Drawing.Size(50, 13)
        Me.lblOtherJellyBellyGiftSet.TabIndex = 233
        Me.lblOtherJellyBellyGiftSet.Text = "Gift Set"
        '
        'JBGiftSet
        '
        Me.JBGiftSet.Location = New System.Drawing.Point(6, 149)
        Me.JBGiftSet.Name = "JBGiftSet"
        Me.JBGiftSet.Size = New System.Drawing.Size(100, 20)
        Me.JBGiftSet.TabIndex = 8
        '
        'lblOtherJellyBellyDish
        '
        Me.lblOtherJellyBellyDish.AutoSize = True
        Me.lblOtherJellyBellyDish.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherJellyBellyDish.Location = New System.Drawing.Point(112, 126)
        Me.lblOtherJellyBellyDish.Name = "lblOtherJellyBellyDish"
        Me.lblOtherJellyBellyDish.Size = New System.Drawing.Size(48, 13)
        Me.lblOtherJellyBellyDish.TabIndex = 231
        Me.lblOtherJellyBellyDish.Text = "IC Dish"
        '
        'JBDish
        '
        Me.JBDish.Location = New System.Drawing.Point(6, 123)
        Me.JBDish.Name = "JBDish"
        Me.JBDish.Size = New System.Drawing.Size(100, 20)
        Me.JBDish.TabIndex = 7
        '
        'lblOtherJellyBelly875Bag
        '
        Me.lblOtherJellyBelly875Bag.AutoSize = True
        Me.lblOtherJellyBelly875Bag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherJellyBelly875Bag.Location = New System.Drawing.Point(112, 100)
        Me.lblOtherJellyBelly875Bag.Name = "lblOtherJellyBelly875Bag"
        Me.lblOtherJellyBelly875Bag.Size = New System.Drawing.Size(75, 13)
        Me.lblOtherJellyBelly875Bag.TabIndex = 229
        Me.lblOtherJellyBelly875Bag.Text = "8.75 oz Bag"
        '
        'JBBag
        '
        Me.JBBag.Location = New System.Drawing.Point(6, 97)
        Me.JBBag.Name = "JBBag"
        Me.JBBag.Size = New System.Drawing.Size(100, 20)
        Me.JBBag.TabIndex = 6
        '
        'lblOtherJellyBellyGiftBox
        '
        Me.lblOtherJellyBellyGiftBox.AutoSize = True
        Me.lblOtherJellyBellyGiftBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherJellyBellyGiftBox.Location = New System.Drawing.Point(112, 74)
        Me.lblOtherJellyBellyGiftBox.Name = "lblOtherJellyBellyGiftBox"
        Me.lblOtherJellyBellyGiftBox.Size = New System.Drawing.Size(52, 13)
        Me.lblOtherJellyBellyGiftBox.TabIndex = 227
        Me.lblOtherJellyBellyGiftBox.Text = "Gift Box"
        '
        'JBGiftBox
        '
        Me.JBGiftBox.Location = New System.Drawing.Point(6, 71)
        Me.JBGiftBox.Name = "JBGiftBox"
        Me.JBGiftBox.Size = New System.Drawing.Size(100, 20)
        Me.JBGiftBox.TabIndex = 5
        '
        'lblOtherJellyBelly15Cone
        '
        Me.lblOtherJellyBelly15Cone.AutoSize = True
        Me.lblOtherJellyBelly15Cone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherJellyBelly15Cone.Location = New System.Drawing.Point(112, 48)
        Me.lblOtherJellyBelly15Cone.Name = "lblOtherJellyBelly15Cone"
        Me.lblOtherJellyBelly15Cone.Size = New System.Drawing.Size(87, 13)
        Me.lblOtherJellyBelly15Cone.TabIndex = 225
        Me.lblOtherJellyBelly15Cone.Text = "1.5oz IC Cone"
        '
        'JBCone
        '
        Me.JBCone.Location = New System.Drawing.Point(6, 45)
        Me.JBCone.Name = "JBCone"
        Me.JBCone.Size = New System.Drawing.Size(100, 20)
        Me.JBCone.TabIndex = 4
        '
        'lblOtherJellyBellySours
        '
        Me.lblOtherJellyBellySours.AutoSize = True
        Me.lblOtherJellyBellySours.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherJellyBellySours.ForeColor = System.Drawing.Color.Gray
        Me.lblOtherJellyBellySours.Location = New System.Drawing.Point(112, 309)
        Me.lblOtherJellyBellySours.Name = "lblOtherJellyBellySours"
        Me.lblOtherJellyBellySours.Size = New System.Drawing.Size(39, 13)
        Me.lblOtherJellyBellySours.TabIndex = 223
        Me.lblOtherJellyBellySours.Text = "Sours"
        '
        'JBSours
        '
        Me.JBSours.BackColor = System.Drawing.Color.Gray
        Me.JBSours.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.JBSours.ForeColor = System.Drawing.Color.Gray
        Me.JBSours.Location = New System.Drawing.Point(6, 306)
        Me.JBSours.Name = "JBSours"
        Me.JBSours.Size = New System.Drawing.Size(100, 13)
        Me.JBSours.TabIndex = 3
        Me.JBSours.TabStop = False
        '
        'lblOtherJellyBelly35FruitBowl
        '
        Me.lblOtherJellyBelly35FruitBowl.AutoSize = True
        Me.lblOtherJellyBelly35FruitBowl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherJellyBelly35FruitBowl.ForeColor = System.Drawing.Color.Gray
        Me.lblOtherJellyBelly35FruitBowl.Location = New System.Drawing.Point(112, 283)
        Me.lblOtherJellyBelly35FruitBowl.Name = "lblOtherJellyBelly35FruitBowl"
        Me.lblOtherJellyBelly35FruitBowl.Size = New System.Drawing.Size(63, 13)
        Me.lblOtherJellyBelly35FruitBowl.TabIndex = 221
        Me.lblOtherJellyBelly35FruitBowl.Text = "Fruit Bowl"
        '
        'JBFrtBwl
        '
        Me.JBFrtBwl.BackColor = System.Drawing.Color.Gray
        Me.JBFrtBwl.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.JBFrtBwl.ForeColor = System.Drawing.Color.Gray
        Me.JBFrtBwl.Location = New System.Drawing.Point(6, 280)
        Me.JBFrtBwl.Name = "JBFrtBwl"
        Me.JBFrtBwl.Size = New System.Drawing.Size(100, 13)
        Me.JBFrtBwl.TabIndex = 2
        Me.JBFrtBwl.TabStop = False
        '
        'lblOtherJellyBelly35Flav
        '
        Me.lblOtherJellyBelly35Flav.AutoSize = True
        Me.lblOtherJellyBelly35Flav.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherJellyBelly35Flav.ForeColor = System.Drawing.Color.Gray
        Me.lblOtherJellyBelly35Flav.Location = New System.Drawing.Point(112, 257)
        Me.lblOtherJellyBelly35Flav.Name = "lblOtherJellyBelly35Flav"
        Me.lblOtherJellyBelly35Flav.Size = New System.Drawing.Size(66, 13)
        Me.lblOtherJellyBelly35Flav.TabIndex = 219
        Me.lblOtherJellyBelly35Flav.Text = "20 Flavors"
        '
        'JB20Flavors
        '
        Me.JB20Flavors.BackColor = System.Drawing.Color.Gray
        Me.JB20Flavors.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.JB20Flavors.ForeColor = System.Drawing.Color.Gray
        Me.JB20Flavors.Location = New System.Drawing.Point(6, 254)
        Me.JB20Flavors.Name = "JB20Flavors"
        Me.JB20Flavors.Size = New System.Drawing.Size(100, 13)
        Me.JB20Flavors.TabIndex = 1
        Me.JB20Flavors.TabStop = False
        '
        'lblOtherJellyBelly31ParlorMix
        '
        Me.lblOtherJellyBelly31ParlorMix.AutoSize = True
        Me.lblOtherJellyBelly31ParlorMix.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherJellyBelly31ParlorMix.Location = New System.Drawing.Point(112, 22)
        Me.lblOtherJellyBelly31ParlorMix.Name = "lblOtherJellyBelly31ParlorMix"
        Me.lblOtherJellyBelly31ParlorMix.Size = New System.Drawing.Size(70, 13)
        Me.lblOtherJellyBelly31ParlorMix.TabIndex = 217
        Me.lblOtherJellyBelly31ParlorMix.Text = "3.5oz Bags"
        '
        'JBParlorMix
        '
        Me.JBParlorMix.Location = New System.Drawing.Point(6, 19)
        Me.JBParlorMix.Name = "JBParlorMix"
        Me.JBParlorMix.Size = New System.Drawing.Size(100, 20)
        Me.JBParlorMix.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Black
        Me.GroupBox2.Controls.Add(Me.rbOtherJellyBellyTxN)
        Me.GroupBox2.Controls.Add(Me.rbOtherJellyBellyTxY)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox2.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox2.Location = New System.Drawing.Point(3, 483)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(241, 44)
        Me.GroupBox2.TabIndex = 99
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Can this group ever be taxed?"
        '
        'rbOtherJellyBellyTxN
        '
        Me.rbOtherJellyBellyTxN.AutoSize = True
        Me.rbOtherJellyBellyTxN.Location = New System.Drawing.Point(45, 15)
        Me.rbOtherJellyBellyTxN.Name = "rbOtherJellyBellyTxN"
        Me.rbOtherJellyBellyTxN.Size = New System.Drawing.Size(34, 17)
        Me.rbOtherJellyBellyTxN.TabIndex = 1
        Me.rbOtherJellyBellyTxN.TabStop = True
        Me.rbOtherJellyBellyTxN.Text = "N"
        Me.rbOtherJellyBellyTxN.UseVisualStyleBackColor = True
        '
        'rbOtherJellyBellyTxY
        '
        Me.rbOtherJellyBellyTxY.AutoSize = True
        Me.rbOtherJellyBellyTxY.Location = New System.Drawing.Point(6, 15)
        Me.rbOtherJellyBellyTxY.Name = "rbOtherJellyBellyTxY"
        Me.rbOtherJellyBellyTxY.Size = New System.Drawing.Size(33, 17)
        Me.rbOtherJellyBellyTxY.TabIndex = 0
        Me.rbOtherJellyBellyTxY.TabStop = True
        Me.rbOtherJellyBellyTxY.Text = "Y"
        Me.rbOtherJellyBellyTxY.UseVisualStyleBackColor = True
        '
        'gbOtherOther
        '
        Me.gbOtherOther.BackColor = System.Drawing.Color.Gray
        Me.gbOtherOther.Controls.Add(Me.lblOtherOtherCookie4Pk)
        Me.gbOtherOther.Controls.Add(Me.othr_Cookie4Pk)
        Me.gbOtherOther.Controls.Add(Me.lblOtherOtherCupCake6Pk)
        Me.gbOtherOther.Controls.Add(Me.othr_Cupcake6pk)
        Me.gbOtherOther.Controls.Add(Me.lblOtherOtherCupCake1Pk)
        Me.gbOtherOther.Controls.Add(Me.othr_Cupcake1pk)
        Me.gbOtherOther.Controls.Add(Me.lblOtherOtherCookie1Pk)
        Me.gbOtherOther.Controls.Add(Me.othr_Cookie1Pk)
        Me.gbOtherOther.Controls.Add(Me.gbOtherOtherTx)
        Me.gbOtherOther.Controls.Add(Me.lblOtherOtherYog)
        Me.gbOtherOther.Controls.Add(Me.Othr_Yogurt)
        Me.gbOtherOther.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbOtherOther.ForeColor = System.Drawing.Color.White
        Me.gbOtherOther.Location = New System.Drawing.Point(6, 339)
        Me.gbOtherOther.Name = "gbOtherOther"
        Me.gbOtherOther.Size = New System.Drawing.Size(247, 298)
        Me.gbOtherOther.TabIndex = 1
        Me.gbOtherOther.TabStop = False
        Me.gbOtherOther.Text = "Other"
        '
        'lblOtherOtherCookie4Pk
        '
        Me.lblOtherOtherCookie4Pk.AutoSize = True
        Me.lblOtherOtherCookie4Pk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherOtherCookie4Pk.Location = New System.Drawing.Point(112, 126)
        Me.lblOtherOtherCookie4Pk.Name = "lblOtherOtherCookie4Pk"
        Me.lblOtherOtherCookie4Pk.Size = New System.Drawing.Size(89, 13)
        Me.lblOtherOtherCookie4Pk.TabIndex = 225
        Me.lblOtherOtherCookie4Pk.Text = "Cookies - 4 pk"
        '
        'othr_Cookie4Pk
        '
        Me.othr_Cookie4Pk.BackColor = System.Drawing.SystemColors.Window
        Me.othr_Cookie4Pk.Location = New System.Drawing.Point(6, 123)
        Me.othr_Cookie4Pk.Name = "othr_Cookie4Pk"
        Me.othr_Cookie4Pk.Size = New System.Drawing.Size(100, 20)
        Me.othr_Cookie4Pk.TabIndex = 4
        '
        'lblOtherOtherCupCake6Pk
        '
        Me.lblOtherOtherCupCake6Pk.AutoSize = True
        Me.lblOtherOtherCupCake6Pk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherOtherCupCake6Pk.Location = New System.Drawing.Point(112, 75)
        Me.lblOtherOtherCupCake6Pk.Name = "lblOtherOtherCupCake6Pk"
        Me.lblOtherOtherCupCake6Pk.Size = New System.Drawing.Size(100, 13)
        Me.lblOtherOtherCupCake6Pk.TabIndex = 223
        Me.lblOtherOtherCupCake6Pk.Text = "Cupcakes - 6 pk"
        '
        'othr_Cupcake6pk
        '
        Me.othr_Cupcake6pk.Location = New System.Drawing.Point(6, 71)
        Me.othr_Cupcake6pk.Name = "othr_Cupcake6pk"
        Me.othr_Cupcake6pk.Size = New System.Drawing.Size(100, 20)
        Me.othr_Cupcake6pk.TabIndex = 2
        '
        'lblOtherOtherCupCake1Pk
        '
        Me.lblOtherOtherCupCake1Pk.AutoSize = True
        Me.lblOtherOtherCupCake1Pk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherOtherCupCake1Pk.Location = New System.Drawing.Point(112, 49)
        Me.lblOtherOtherCupCake1Pk.Name = "lblOtherOtherCupCake1Pk"
        Me.lblOtherOtherCupCake1Pk.Size = New System.Drawing.Size(100, 13)
        Me.lblOtherOtherCupCake1Pk.TabIndex = 221
        Me.lblOtherOtherCupCake1Pk.Text = "Cupcakes - 1 pk"
        '
        'othr_Cupcake1pk
        '
        Me.othr_Cupcake1pk.Location = New System.Drawing.Point(6, 45)
        Me.othr_Cupcake1pk.Name = "othr_Cupcake1pk"
        Me.othr_Cupcake1pk.Size = New System.Drawing.Size(100, 20)
        Me.othr_Cupcake1pk.TabIndex = 1
        '
        'lblOtherOtherCookie1Pk
        '
        Me.lblOtherOtherCookie1Pk.AutoSize = True
        Me.lblOtherOtherCookie1Pk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherOtherCookie1Pk.Location = New System.Drawing.Point(112, 100)
        Me.lblOtherOtherCookie1Pk.Name = "lblOtherOtherCookie1Pk"
        Me.lblOtherOtherCookie1Pk.Size = New System.Drawing.Size(89, 13)
        Me.lblOtherOtherCookie1Pk.TabIndex = 219
        Me.lblOtherOtherCookie1Pk.Text = "Cookies - 1 pk"
        '
        'othr_Cookie1Pk
        '
        Me.othr_Cookie1Pk.BackColor = System.Drawing.SystemColors.Window
        Me.othr_Cookie1Pk.Location = New System.Drawing.Point(6, 97)
        Me.othr_Cookie1Pk.Name = "othr_Cookie1Pk"
        Me.othr_Cookie1Pk.Size = New System.Drawing.Size(100, 20)
        Me.othr_Cookie1Pk.TabIndex = 3
        '
        'gbOtherOtherTx
        '
        Me.gbOtherOtherTx.BackColor = System.Drawing.Color.Black
        Me.gbOtherOtherTx.Controls.Add(Me.rbOtherOtherTxN)
        Me.gbOtherOtherTx.Controls.Add(Me.rbOtherOtherTxY)
        Me.gbOtherOtherTx.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.gbOtherOtherTx.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbOtherOtherTx.Location = New System.Drawing.Point(3, 251)
        Me.gbOtherOtherTx.Name = "gbOtherOtherTx"
        Me.gbOtherOtherTx.Size = New System.Drawing.Size(241, 44)
        Me.gbOtherOtherTx.TabIndex = 99
        Me.gbOtherOtherTx.TabStop = False
        Me.gbOtherOtherTx.Text = "Can this group ever be taxed?"
        '
        'rbOtherOtherTxN
        '
        Me.rbOtherOtherTxN.AutoSize = True
        Me.rbOtherOtherTxN.Location = New System.Drawing.Point(45, 15)
        Me.rbOtherOtherTxN.Name = "rbOtherOtherTxN"
        Me.rbOtherOtherTxN.Size = New System.Drawing.Size(34, 17)
        Me.rbOtherOtherTxN.TabIndex = 1
        Me.rbOtherOtherTxN.TabStop = True
        Me.rbOtherOtherTxN.Text = "N"
        Me.rbOtherOtherTxN.UseVisualStyleBackColor = True
        '
        'rbOtherOtherTxY
        '
        Me.rbOtherOtherTxY.AutoSize = True
        Me.rbOtherOtherTxY.Location = New System.Drawing.Point(6, 15)
        Me.rbOtherOtherTxY.Name = "rbOtherOtherTxY"
        Me.rbOtherOtherTxY.Size = New System.Drawing.Size(33, 17)
        Me.rbOtherOtherTxY.TabIndex = 0
        Me.rbOtherOtherTxY.TabStop = True
        Me.rbOtherOtherTxY.Text = "Y"
        Me.rbOtherOtherTxY.UseVisualStyleBackColor = True
        '
        'lblOtherOtherYog
        '
        Me.lblOtherOtherYog.AutoSize = True
        Me.lblOtherOtherYog.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherOtherYog.Location = New System.Drawing.Point(112, 22)
        Me.lblOtherOtherYog.Name = "lblOtherOtherYog"
        Me.lblOtherOtherYog.Size = New System.Drawing.Size(114, 13)
        Me.lblOtherOtherYog.TabIndex = 1
        Me.lblOtherOtherYog.Text = "Yogurt - Open Item"
        '
        'Othr_Yogurt
        '
        Me.Othr_Yogurt.BackColor = System.Drawing.SystemColors.Window
        Me.Othr_Yogurt.Enabled = False
        Me.Othr_Yogurt.Location = New System.Drawing.Point(6, 19)
        Me.Othr_Yogurt.Name = "Othr_Yogurt"
        Me.Othr_Yogurt.Size = New System.Drawing.Size(100, 20)
        Me.Othr_Yogurt.TabIndex = 0
        Me.Othr_Yogurt.TabStop = False
        '
        'pbOtherCSC
        '
        Me.pbOtherCSC.Image = CType(resources.GetObject("pbOtherGARVANEX.Image"), System.Drawing.Image)
        Me.pbOtherCSC.Location = New System.Drawing.Point(6, 6)
        Me.pbOtherCSC.Name = "pbOtherGARVANEX"
        Me.pbOtherCSC.Size = New System.Drawing.Size(798, 96)
        Me.pbOtherCSC.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbOtherCSC.TabIndex = 23
        Me.pbOtherCSC.TabStop = False
        '
        'gbOtherSoup
        '
        Me.gbOtherSoup.BackColor = System.Drawing.Color.Gray
        Me.gbOtherSoup.Controls.Add(Me.gbOtherSoupTx)
        Me.gbOtherSoup.Controls.Add(Me.lblOtherSoupCupTopp)
        Me.gbOtherSoup.Controls.Add(Me.SoupTop)
        Me.gbOtherSoup.Controls.Add(Me.lblOtherSoupCupGln)
        Me.gbOtherSoup.Controls.Add(Me.SoupGal)
        Me.gbOtherSoup.Controls.Add(Me.lblOtherSoupQrt)
        Me.gbOtherSoup.Controls.Add(Me.SoupQrt)
        Me.gbOtherSoup.Controls.Add(Me.lblOtherSoupBwl)
        Me.gbOtherSoup.Controls.Add(Me.SoupBwl)
        Me.gbOtherSoup.Controls.Add(Me.lblOtherSoupCup)
        Me.gbOtherSoup.Controls.Add(Me.SoupCup)
        Me.gbOtherSoup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbOtherSoup.ForeColor = System.Drawing.Color.White
        Me.gbOtherSoup.Location = New System.Drawing.Point(281, 107)
        Me.gbOtherSoup.Name = "gbOtherSoup"
        Me.gbOtherSoup.Size = New System.Drawing.Size(247, 530)
        Me.gbOtherSoup.TabIndex = 2
        Me.gbOtherSoup.TabStop = False
        Me.gbOtherSoup.Text = "Soup"
        '
        'gbOtherSoupTx
        '
        Me.gbOtherSoupTx.BackColor = System.Drawing.Color.Black
        Me.gbOtherSoupTx.Controls.Add(Me.rbOtherSoupTxN)
        Me.gbOtherSoupTx.Controls.Add(Me.rbOtherSoupTxY)
        Me.gbOtherSoupTx.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.gbOtherSoupTx.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbOtherSoupTx.Location = New System.Drawing.Point(3, 483)
        Me.gbOtherSoupTx.Name = "gbOtherSoupTx"
        Me.gbOtherSoupTx.Size = New System.Drawing.Size(241, 44)
        Me.gbOtherSoupTx.TabIndex = 99
        Me.gbOtherSoupTx.TabStop = False
        Me.gbOtherSoupTx.Text = "Can this group ever be taxed?"
        '
        'rbOtherSoupTxN
        '
        Me.rbOtherSoupTxN.AutoSize = True
        Me.rbOtherSoupTxN.Location = New System.Drawing.Point(45, 15)
        Me.rbOtherSoupTxN.Name = "rbOtherSoupTxN"
        Me.rbOtherSoupTxN.Size = New System.Drawing.Size(34, 17)
        Me.rbOtherSoupTxN.TabIndex = 1
        Me.rbOtherSoupTxN.TabStop = True
        Me.rbOtherSoupTxN.Text = "N"
        Me.rbOtherSoupTxN.UseVisualStyleBackColor = True
        '
        'rbOtherSoupTxY
        '
        Me.rbOtherSoupTxY.AutoSize = True
        Me.rbOtherSoupTxY.Location = New System.Drawing.Point(6, 15)
        Me.rbOtherSoupTxY.Name = "rbOtherSoupTxY"
        Me.rbOtherSoupTxY.Size = New System.Drawing.Size(33, 17)
        Me.rbOtherSoupTxY.TabIndex = 0
        Me.rbOtherSoupTxY.TabStop = True
        Me.rbOtherSoupTxY.Text = "Y"
        Me.rbOtherSoupTxY.UseVisualStyleBackColor = True
        '
        'lblOtherSoupCupTopp
        '
        Me.lblOtherSoupCupTopp.AutoSize = True
        Me.lblOtherSoupCupTopp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherSoupCupTopp.Location = New System.Drawing.Point(112, 126)
        Me.lblOtherSoupCupTopp.Name = "lblOtherSoupCupTopp"
        Me.lblOtherSoupCupTopp.Size = New System.Drawing.Size(59, 13)
        Me.lblOtherSoupCupTopp.TabIndex = 10
        Me.lblOtherSoupCupTopp.Text = "Toppings"
        '
        'SoupTop
        '
        Me.SoupTop.Location = New System.Drawing.Point(6, 123)
        Me.SoupTop.Name = "SoupTop"
        Me.SoupTop.Size = New System.Drawing.Size(100, 20)
        Me.SoupTop.TabIndex = 4
        '
        'lblOtherSoupCupGln
        '
        Me.lblOtherSoupCupGln.AutoSize = True
        Me.lblOtherSoupCupGln.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherSoupCupGln.Location = New System.Drawing.Point(111, 100)
        Me.lblOtherSoupCupGln.Name = "lblOtherSoupCupGln"
        Me.lblOtherSoupCupGln.Size = New System.Drawing.Size(43, 13)
        Me.lblOtherSoupCupGln.TabIndex = 8
        Me.lblOtherSoupCupGln.Text = "Gallon"
        '
        'SoupGal
        '
        Me.SoupGal.Location = New System.Drawing.Point(6, 97)
        Me.SoupGal.Name = "SoupGal"
        Me.SoupGal.Size = New System.Drawing.Size(100, 20)
        Me.SoupGal.TabIndex = 3
        '
        'lblOtherSoupQrt
        '
        Me.lblOtherSoupQrt.AutoSize = True
        Me.lblOtherSoupQrt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherSoupQrt.Location = New System.Drawing.Point(112, 74)
        Me.lblOtherSoupQrt.Name = "lblOtherSoupQrt"
        Me.lblOtherSoupQrt.Size = New System.Drawing.Size(38, 13)
        Me.lblOtherSoupQrt.TabIndex = 6
        Me.lblOtherSoupQrt.Text = "Quart"
        '
        'SoupQrt
        '
        Me.SoupQrt.Location = New System.Drawing.Point(6, 71)
        Me.SoupQrt.Name = "SoupQrt"
        Me.SoupQrt.Size = New System.Drawing.Size(100, 20)
        Me.SoupQrt.TabIndex = 2
        '
        'lblOtherSoupBwl
        '
        Me.lblOtherSoupBwl.AutoSize = True
        Me.lblOtherSoupBwl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherSoupBwl.Location = New System.Drawing.Point(111, 48)
        Me.lblOtherSoupBwl.Name = "lblOtherSoupBwl"
        Me.lblOtherSoupBwl.Size = New System.Drawing.Size(34, 13)
        Me.lblOtherSoupBwl.TabIndex = 4
        Me.lblOtherSoupBwl.Text = "Bowl"
        '
        'SoupBwl
        '
        Me.SoupBwl.Location = New System.Drawing.Point(6, 45)
        Me.SoupBwl.Name = "SoupBwl"
        Me.SoupBwl.Size = New System.Drawing.Size(100, 20)
        Me.SoupBwl.TabIndex = 1
        '
        'lblOtherSoupCup
        '
        Me.lblOtherSoupCup.AutoSize = True
        Me.lblOtherSoupCup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherSoupCup.Location = New System.Drawing.Point(112, 22)
        Me.lblOtherSoupCup.Name = "lblOtherSoupCup"
        Me.lblOtherSoupCup.Size = New System.Drawing.Size(29, 13)
        Me.lblOtherSoupCup.TabIndex = 1
        Me.lblOtherSoupCup.Text = "Cup"
        '
        'SoupCup
        '
        Me.SoupCup.Location = New System.Drawing.Point(6, 19)
        Me.SoupCup.Name = "SoupCup"
        Me.SoupCup.Size = New System.Drawing.Size(100, 20)
        Me.SoupCup.TabIndex = 0
        '
        'gbOtherWaffle
        '
        Me.gbOtherWaffle.BackColor = System.Drawing.Color.Gray
        Me.gbOtherWaffle.Controls.Add(Me.gbOtherWaffleTx)
        Me.gbOtherWaffle.Controls.Add(Me.lblOtherWaffleKid)
        Me.gbOtherWaffle.Controls.Add(Me.KdWaf)
        Me.gbOtherWaffle.Controls.Add(Me.lblOtherWaffleDip)
        Me.gbOtherWaffle.Controls.Add(Me.DpWaf)
        Me.gbOtherWaffle.Controls.Add(Me.lblOtherWafflePln)
        Me.gbOtherWaffle.Controls.Add(Me.PlWaf)
        Me.gbOtherWaffle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbOtherWaffle.ForeColor = System.Drawing.Color.White
        Me.gbOtherWaffle.Location = New System.Drawing.Point(6, 107)
        Me.gbOtherWaffle.Name = "gbOtherWaffle"
        Me.gbOtherWaffle.Size = New System.Drawing.Size(247, 226)
        Me.gbOtherWaffle.TabIndex = 0
        Me.gbOtherWaffle.TabStop = False
        Me.gbOtherWaffle.Text = "Waffles"
        '
        'gbOtherWaffleTx
        '
        Me.gbOtherWaffleTx.BackColor = System.Drawing.Color.Black
        Me.gbOtherWaffleTx.Controls.Add(Me.rbOtherWaffleTxN)
        Me.gbOtherWaffleTx.Controls.Add(Me.rbOtherWaffleTxY)
        Me.gbOtherWaffleTx.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.gbOtherWaffleTx.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbOtherWaffleTx.Location = New System.Drawing.Point(3, 179)
        Me.gbOtherWaffleTx.Name = "gbOtherWaffleTx"
        Me.gbOtherWaffleTx.Size = New System.Drawing.Size(241, 44)
        Me.gbOtherWaffleTx.TabIndex = 99
        Me.gbOtherWaffleTx.TabStop = False
        Me.gbOtherWaffleTx.Text = "Can this group ever be taxed?"
        '
        'rbOtherWaffleTxN
        '
        Me.rbOtherWaffleTxN.AutoSize = True
        Me.rbOtherWaffleTxN.Location = New System.Drawing.Point(45, 15)
        Me.rbOtherWaffleTxN.Name = "rbOtherWaffleTxN"
        Me.rbOtherWaffleTxN.Size = New System.Drawing.Size(34, 17)
        Me.rbOtherWaffleTxN.TabIndex = 1
        Me.rbOtherWaffleTxN.TabStop = True
        Me.rbOtherWaffleTxN.Text = "N"
        Me.rbOtherWaffleTxN.UseVisualStyleBackColor = True
        '
        'rbOtherWaffleTxY
        '
        Me.rbOtherWaffleTxY.AutoSize = True
        Me.rbOtherWaffleTxY.Location = New System.Drawing.Point(6, 15)
        Me.rbOtherWaffleTxY.Name = "rbOtherWaffleTxY"
        Me.rbOtherWaffleTxY.Size = New System.Drawing.Size(33, 17)
        Me.rbOtherWaffleTxY.TabIndex = 0
        Me.rbOtherWaffleTxY.TabStop = True
        Me.rbOtherWaffleTxY.Text = "Y"
        Me.rbOtherWaffleTxY.UseVisualStyleBackColor = True
        '
        'lblOtherWaffleKid
        '
        Me.lblOtherWaffleKid.AutoSize = True
        Me.lblOtherWaffleKid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherWaffleKid.Location = New System.Drawing.Point(112, 74)
        Me.lblOtherWaffleKid.Name = "lblOtherWaffleKid"
        Me.lblOtherWaffleKid.Size = New System.Drawing.Size(25, 13)
        Me.lblOtherWaffleKid.TabIndex = 6
        Me.lblOtherWaffleKid.Text = "Kid"
        '
        'KdWaf
        '
        Me.KdWaf.Location = New System.Drawing.Point(6, 71)
        Me.KdWaf.Name = "KdWaf"
        Me.KdWaf.Size = New System.Drawing.Size(100, 20)
        Me.KdWaf.TabIndex = 2
        '
        'lblOtherWaffleDip
        '
        Me.lblOtherWaffleDip.AutoSize = True
        Me.lblOtherWaffleDip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherWaffleDip.Location = New System.Drawing.Point(111, 48)
        Me.lblOtherWaffleDip.Name = "lblOtherWaffleDip"
        Me.lblOtherWaffleDip.Size = New System.Drawing.Size(47, 13)
        Me.lblOtherWaffleDip.TabIndex = 4
        Me.lblOtherWaffleDip.Text = "Dipped"
        '
        'DpWaf
        '
        Me.DpWaf.Location = New System.Drawing.Point(6, 45)
        Me.DpWaf.Name = "DpWaf"
        Me.DpWaf.Size = New System.Drawing.Size(100, 20)
        Me.DpWaf.TabIndex = 1
        '
        'lblOtherWafflePln
        '
        Me.lblOtherWafflePln.AutoSize = True
        Me.lblOtherWafflePln.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherWafflePln.Location = New System.Drawing.Point(112, 22)
        Me.lblOtherWafflePln.Name = "lblOtherWafflePln"
        Me.lblOtherWafflePln.Size = New System.Drawing.Size(35, 13)
        Me.lblOtherWafflePln.TabIndex = 1
        Me.lblOtherWafflePln.Text = "Plain"
        '
        'PlWaf
        '
        Me.PlWaf.Location = New System.Drawing.Point(6, 19)
        Me.PlWaf.Name = "PlWaf"
        Me.PlWaf.Size = New System.Drawing.Size(100, 20)
        Me.PlWaf.TabIndex = 0
        '
        'TabPage_StoreCoupons
        '
        Me.TabPage_StoreCoupons.BackgroundImage = CType(resources.GetObject("TabPage_StoreCoupons.BackgroundImage"), System.Drawing.Image)

    End Sub

End Class
