Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabPage1.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        Me.GroupBox39.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox41.SuspendLayout()
        Me.GroupBox42.SuspendLayout()
        Me.GroupBox43.SuspendLayout()
        Me.GroupBox44.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox45.SuspendLayout()
        Me.GroupBox46.SuspendLayout()
        Me.GroupBox47.SuspendLayout()
        Me.GroupBox48.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox49.SuspendLayout()
        Me.GroupBox50.SuspendLayout()
        Me.GroupBox51.SuspendLayout()
        Me.GroupBox52.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox53.SuspendLayout()
        Me.GroupBox54.SuspendLayout()
        Me.GroupBox55.SuspendLayout()
        Me.GroupBox56.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox57.SuspendLayout()
        Me.GroupBox58.SuspendLayout()
        Me.GroupBox59.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox60.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox61.SuspendLayout()
        Me.GroupBox62.SuspendLayout()
        Me.GroupBox63.SuspendLayout()
        Me.GroupBox64.SuspendLayout()
        Me.GroupBox65.SuspendLayout()
        Me.GroupBox66.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox67.SuspendLayout()
        Me.GroupBox68.SuspendLayout()
        Me.GroupBox69.SuspendLayout()
        Me.GroupBox70.SuspendLayout()
        Me.GroupBox71.SuspendLayout()
        Me.GroupBox72.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox73.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox74.SuspendLayout()
        Me.GroupBox75.SuspendLayout()
        Me.GroupBox76.SuspendLayout()
        Me.GroupBox77.SuspendLayout()
        Me.GroupBox78.SuspendLayout()
        Me.GroupBox79.SuspendLayout()
        Me.GroupBox80.SuspendLayout()
        Me.GroupBox81.SuspendLayout()
        Me.GroupBox82.SuspendLayout()
        Me.GroupBox83.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox84.SuspendLayout()
        Me.GroupBox85.SuspendLayout()
        Me.GroupBox86.SuspendLayout()
        Me.GroupBox87.SuspendLayout()
        Me.GroupBox88.SuspendLayout()
        Me.GroupBox89.SuspendLayout()
        Me.GroupBox90.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox91.SuspendLayout()
        Me.GroupBox92.SuspendLayout()
        Me.GroupBox93.SuspendLayout()
        Me.GroupBox94.SuspendLayout()
        Me.GroupBox95.SuspendLayout()
        Me.GroupBox96.SuspendLayout()
        Me.GroupBox104.SuspendLayout()
        Me.GroupBox106.SuspendLayout()
        Me.GroupBox108.SuspendLayout()
        Me.SuspendLayout()
        Me.tcMenuOptions.Controls.Add(Me.TabPage_IceCream)
        Me.tcMenuOptions.Controls.Add(Me.TabPage_Cakes)
        Me.tcMenuOptions.Controls.Add(Me.TabPage_Drinks)
        Me.tcMenuOptions.Controls.Add(Me.TabPage_Catering)
        Me.tcMenuOptions.Controls.Add(Me.TabPage_Other)
        Me.tcMenuOptions.Controls.Add(Me.TabPage_StoreCoupons)
        Me.tcMenuOptions.Controls.Add(Me.TabPage_Cereality)
        Me.tcMenuOptions.Controls.Add(Me.TabPage_SoupMan)
        Me.tcMenuOptions.Controls.Add(Me.TabPage_Blimpie)
        Me.tcMenuOptions.Controls.Add(Me.TabPage_RckyMntn)
        Me.tcMenuOptions.Controls.Add(Me.TabPage10)
        Me.tcMenuOptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcMenuOptions.Location = New System.Drawing.Point(6, 2)
        Me.tcMenuOptions.Name = "tcMenuOptions"
        Me.tcMenuOptions.SelectedIndex = 0
        Me.tcMenuOptions.Size = New System.Drawing.Size(830, 669)
        Me.tcMenuOptions.TabIndex = 0
        Me.tcMenuOptions.TabStop = False
        '
        'TabPage_IceCream
        '
        Me.TabPage_IceCream.BackgroundImage = CType(resources.GetObject("TabPage_IceCream.BackgroundImage"), System.Drawing.Image)
        Me.TabPage_IceCream.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage_IceCream.Controls.Add(Me.gbSundaes)
        Me.TabPage_IceCream.Controls.Add(Me.gbShakesSm)
        Me.TabPage_IceCream.Controls.Add(Me.pbIceCrmPrd)
        Me.TabPage_IceCream.Controls.Add(Me.gbIceCream)
        Me.TabPage_IceCream.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage_IceCream.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_IceCream.Name = "TabPage_IceCream"
        Me.TabPage_IceCream.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_IceCream.Size = New System.Drawing.Size(822, 643)
        Me.TabPage_IceCream.TabIndex = 0
        Me.TabPage_IceCream.Text = "Ice Cream Products"
        Me.TabPage_IceCream.UseVisualStyleBackColor = True
        '
        'gbSundaes
        '
        Me.gbSundaes.BackColor = System.Drawing.Color.Gray
        Me.gbSundaes.Controls.Add(Me.gbSunTx)
        Me.gbSundaes.Controls.Add(Me.lblSundae)
        Me.gbSundaes.Controls.Add(Me.Sundae)
        Me.gbSundaes.Controls.Add(Me.BANASPLT)
        Me.gbSundaes.Controls.Add(Me.lblBananaSplt)
        Me.gbSundaes.ForeColor = System.Drawing.Color.White
        Me.gbSundaes.Location = New System.Drawing.Point(557, 107)
        Me.gbSundaes.Name = "gbSundaes"
        Me.gbSundaes.Size = New System.Drawing.Size(247, 531)
        Me.gbSundaes.TabIndex = 2
        Me.gbSundaes.TabStop = False
        Me.gbSundaes.Text = "Sundaes"
        '
        'gbSunTx
        '
        Me.gbSunTx.BackColor = System.Drawing.Color.Black
        Me.gbSunTx.Controls.Add(Me.rbSUNTxN)
        Me.gbSunTx.Controls.Add(Me.rbSUNTxY)
        Me.gbSunTx.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.gbSunTx.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbSunTx.Location = New System.Drawing.Point(3, 484)
        Me.gbSunTx.Name = "gbSunTx"
        Me.gbSunTx.Size = New System.Drawing.Size(241, 44)
        Me.gbSunTx.TabIndex = 99
        Me.gbSunTx.TabStop = False
        Me.gbSunTx.Text = "Can this group ever be taxed?"
        '
        'rbSUNTxN
        '
        Me.rbSUNTxN.AutoSize = True
        Me.rbSUNTxN.Location = New System.Drawing.Point(45, 15)
        Me.rbSUNTxN.Name = "rbSUNTxN"
        Me.rbSUNTxN.Size = New System.Drawing.Size(34, 17)
        Me.rbSUNTxN.TabIndex = 1
        Me.rbSUNTxN.TabStop = True
        Me.rbSUNTxN.Text = "N"
        Me.rbSUNTxN.UseVisualStyleBackColor = True
        '
        'rbSUNTxY
        '
        Me.rbSUNTxY.AutoSize = True
        Me.rbSUNTxY.Location = New System.Drawing.Point(6, 15)
        Me.rbSUNTxY.Name = "rbSUNTxY"
        Me.rbSUNTxY.Size = New System.Drawing.Size(33, 17)
        Me.rbSUNTxY.TabIndex = 0
        Me.rbSUNTxY.TabStop = True
        Me.rbSUNTxY.Text = "Y"
        Me.rbSUNTxY.UseVisualStyleBackColor = True
        '
        'lblSundae
        '
        Me.lblSundae.AutoSize = True
        Me.lblSundae.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSundae.ForeColor = System.Drawing.Color.Yellow
        Me.lblSundae.Location = New System.Drawing.Point(6, 20)
        Me.lblSundae.Name = "lblSundae"
        Me.lblSundae.Size = New System.Drawing.Size(50, 13)
        Me.lblSundae.TabIndex = 0
        Me.lblSundae.Text = "Sundae"
        '
        'Sundae
        '
        Me.Sundae.Location = New System.Drawing.Point(9, 36)
        Me.Sundae.Name = "Sundae"
        Me.Sundae.Size = New System.Drawing.Size(100, 20)
        Me.Sundae.TabIndex = 0
        '
        'BANASPLT
        '
        Me.BANASPLT.Location = New System.Drawing.Point(9, 85)
        Me.BANASPLT.Name = "BANASPLT"
        Me.BANASPLT.Size = New System.Drawing.Size(100, 20)
        Me.BANASPLT.TabIndex = 1
        '
        'lblBananaSplt
        '
        Me.lblBananaSplt.AutoSize = True
        Me.lblBananaSplt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBananaSplt.ForeColor = System.Drawing.Color.Yellow
        Me.lblBananaSplt.Location = New System.Drawing.Point(7, 69)
        Me.lblBananaSplt.Name = "lblBananaSplt"
        Me.lblBananaSplt.Size = New System.Drawing.Size(79, 13)
        Me.lblBananaSplt.TabIndex = 0
        Me.lblBananaSplt.Text = "Banana Split"
        '
        'gbShakesSm
        '
        Me.gbShakesSm.BackColor = System.Drawing.Color.Gray
        Me.gbShakesSm.Controls.Add(Me.gbShSmTx)
        Me.gbShakesSm.Controls.Add(Me.NRGZsmgh)
        Me.gbShakesSm.Controls.Add(Me.lblNRGSmGHIt)
        Me.gbShakesSm.Controls.Add(Me.NRGZsmlk)
        Me.gbShakesSm.Controls.Add(Me.lblNRGSmLKIt)
        Me.gbShakesSm.Controls.Add(Me.lblNRGZSmth)
        Me.gbShakesSm.Controls.Add(Me.NRGZsmlv)
        Me.gbShakesSm.Controls.Add(Me.lblNRGSmLVIt)
        Me.gbShakesSm.Controls.Add(Me.lblShkAddtl)
        Me.gbShakesSm.Controls.Add(Me.boost)
        Me.gbShakesSm.Controls.Add(Me.lblAddtlBst)
        Me.gbShakesSm.Controls.Add(Me.CSCsmgh)
        Me.gbShakesSm.Controls.Add(Me.lblCSCSmGHIt)
        Me.gbShakesSm.Controls.Add(Me.shgh)
        Me.gbShakesSm.Controls.Add(Me.lblShkGHIt)
        Me.gbShakesSm.Controls.Add(Me.lblShakes)
        Me.gbShakesSm.Controls.Add(Me.shlv)
        Me.gbShakesSm.Controls.Add(Me.lblShkLVIt)
        Me.gbShakesSm.Controls.Add(Me.shlk)
        Me.gbShakesSm.Controls.Add(Me.lblShkLKIt)
        Me.gbShakesSm.Controls.Add(Me.CSCsmlk)
        Me.gbShakesSm.Controls.Add(Me.lblCSCSmLKIt)
        Me.gbShakesSm.Controls.Add(Me.lblCSCSmth)
        Me.gbShakesSm.Controls.Add(Me.CSCsmlv)
        Me.gbShakesSm.Controls.Add(Me.lblCSCSmLVIt)
        Me.gbShakesSm.ForeColor = System.Drawing.Color.White
        Me.gbShakesSm.Location = New System.Drawing.Point(281, 107)
        Me.gbShakesSm.Name = "gbShakesSm"
        Me.gbShakesSm.Size = New System.Drawing.Size(247, 531)
        Me.gbShakesSm.TabIndex = 1
        Me.gbShakesSm.TabStop = False
        Me.gbShakesSm.Text = "Shakes & Smoothies"
        '
        'gbShSmTx
        '
        Me.gbShSmTx.BackColor = System.Drawing.Color.Black
        Me.gbShSmTx.Controls.Add(Me.rbSHTxN)
        Me.gbShSmTx.Controls.Add(Me.rbSHTxY)
        Me.gbShSmTx.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.gbShSmTx.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbShSmTx.Location = New System.Drawing.Point(3, 484)
        Me.gbShSmTx.Name = "gbShSmTx"
        Me.gbShSmTx.Size = New System.Drawing.Size(241, 44)
        Me.gbShSmTx.TabIndex = 99
        Me.gbShSmTx.TabStop = False
        Me.gbShSmTx.Text = "Can this group ever be taxed?"
        '
        'rbSHTxN
        '
        Me.rbSHTxN.AutoSize = True
        Me.rbSHTxN.Location = New System.Drawing.Point(45, 15)
        Me.rbSHTxN.Name = "rbSHTxN"
        Me.rbSHTxN.Size = New System.Drawing.Size(34, 17)
        Me.rbSHTxN.TabIndex = 1
        Me.rbSHTxN.TabStop = True
        Me.rbSHTxN.Text = "N"
        Me.rbSHTxN.UseVisualStyleBackColor = True
        '
        'rbSHTxY
        '
        Me.rbSHTxY.AutoSize = True
        Me.rbSHTxY.Location = New System.Drawing.Point(6, 15)
        Me.rbSHTxY.Name = "rbSHTxY"
        Me.rbSHTxY.Size = New System.Drawing.Size(33, 17)
        Me.rbSHTxY.TabIndex = 0
        Me.rbSHTxY.TabStop = True
        Me.rbSHTxY.Text = "Y"
        Me.rbSHTxY.UseVisualStyleBackColor = True
        '
        'NRGZsmgh
        '
        Me.NRGZsmgh.Location = New System.Drawing.Point(6, 292)
        Me.NRGZsmgh.Name = "NRGZsmgh"
        Me.NRGZsmgh.Size = New System.Drawing.Size(100, 20)
        Me.NRGZsmgh.TabIndex = 8
        '
        'lblNRGSmGHIt
        '
        Me.lblNRGSmGHIt.AutoSize = True
        Me.lblNRGSmGHIt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNRGSmGHIt.Location = New System.Drawing.Point(112, 295)
        Me.lblNRGSmGHIt.Name = "lblNRGSmGHIt"
        Me.lblNRGSmGHIt.Size = New System.Drawing.Size(84, 13)
        Me.lblNRGSmGHIt.TabIndex = 28
        Me.lblNRGSmGHIt.Text = "Gotta Have It"
        '
        'NRGZsmlk
        '
        Me.NRGZsmlk.Location = New System.Drawing.Point(6, 240)
        Me.NRGZsmlk.Name = "NRGZsmlk"
        Me.NRGZsmlk.Size = New System.Drawing.Size(100, 20)
        Me.NRGZsmlk.TabIndex = 6
        '
        'lblNRGSmLKIt
        '
        Me.lblNRGSmLKIt.AutoSize = True
        Me.lblNRGSmLKIt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNRGSmLKIt.Location = New System.Drawing.Point(112, 243)
        Me.lblNRGSmLKIt.Name = "lblNRGSmLKIt"
        Me.lblNRGSmLKIt.Size = New System.Drawing.Size(43, 13)
        Me.lblNRGSmLKIt.TabIndex = 24
        Me.lblNRGSmLKIt.Text = "Like It"
        '
        'lblNRGZSmth
        '
        Me.lblNRGZSmth.AutoSize = True
        Me.lblNRGZSmth.ForeColor = System.Drawing.Color.Yellow
        Me.lblNRGZSmth.Location = New System.Drawing.Point(8, 224)
        Me.lblNRGZSmth.Name = "lblNRGZSmth"
        Me.lblNRGZSmth.Size = New System.Drawing.Size(116, 13)
        Me.lblNRGZSmth.TabIndex = 27
        Me.lblNRGZSmth.Text = "Lifestyle Smoothies"
        '
        'NRGZsmlv
        '
        Me.NRGZsmlv.Location = New System.Drawing.Point(6, 266)
        Me.NRGZsmlv.Name = "NRGZsmlv"
        Me.NRGZsmlv.Size = New System.Drawing.Size(100, 20)
        Me.NRGZsmlv.TabIndex = 7
        '
        'lblNRGSmLVIt
        '
        Me.lblNRGSmLVIt.AutoSize = True
        Me.lblNRGSmLVIt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNRGSmLVIt.Location = New System.Drawing.Point(112, 269)
        Me.lblNRGSmLVIt.Name = "lblNRGSmLVIt"
        Me.lblNRGSmLVIt.Size = New System.Drawing.Size(46, 13)
        Me.lblNRGSmLVIt.TabIndex = 23
        Me.lblNRGSmLVIt.Text = "Love it"
        '
        'lblShkAddtl
        '
        Me.lblShkAddtl.AutoSize = True
        Me.lblShkAddtl.ForeColor = System.Drawing.Color.Yellow
        Me.lblShkAddtl.Location = New System.Drawing.Point(8, 324)
        Me.lblShkAddtl.Name = "lblShkAddtl"
        Me.lblShkAddtl.Size = New System.Drawing.Size(63, 13)
        Me.lblShkAddtl.TabIndex = 22
        Me.lblShkAddtl.Text = "Additional"
        '
        'boost
        '
        Me.boost.Location = New System.Drawing.Point(7, 340)
        Me.boost.Name = "boost"
        Me.boost.Size = New System.Drawing.Size(100, 20)
        Me.boost.TabIndex = 9
        '
        'lblAddtlBst
        '
        Me.lblAddtlBst.AutoSize = True
        Me.lblAddtlBst.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddtlBst.Location = New System.Drawing.Point(113, 343)
        Me.lblAddtlBst.Name = "lblAddtlBst"
        Me.lblAddtlBst.Size = New System.Drawing.Size(39, 13)
        Me.lblAddtlBst.TabIndex = 20
        Me.lblAddtlBst.Text = "Boost"
        '
        'CSCsmgh
        '
        Me.CSCsmgh.Location = New System.Drawing.Point(4, 187)
        Me.CSCsmgh.Name = "CSCsmgh"
        Me.CSCsmgh.Size = New System.Drawing.Size(100, 20)
        Me.CSCsmgh.TabIndex = 5
        '
        'lblCSCSmGHIt
        '
        Me.lblCSCSmGHIt.AutoSize = True
        Me.lblCSCSmGHIt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCSCSmGHIt.Location = New System.Drawing.Point(110, 190)
        Me.lblCSCSmGHIt.Name = "lblCSCSmGHIt"
        Me.lblCSCSmGHIt.Size = New System.Drawing.Size(84, 13)
        Me.lblCSCSmGHIt.TabIndex = 13
        Me.lblCSCSmGHIt.Text = "Gotta Have It"
        '
        'shgh
        '
        Me.shgh.Location = New System.Drawing.Point(4, 87)
        Me.shgh.Name = "shgh"
        Me.shgh.Size = New System.Drawing.Size(100, 20)
        Me.shgh.TabIndex = 2
        '
        'lblShkGHIt
        '
        Me.lblShkGHIt.AutoSize = True
        Me.lblShkGHIt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShkGHIt.Location = New System.Drawing.Point(110, 90)
        Me.lblShkGHIt.Name = "lblShkGHIt"
        Me.lblShkGHIt.Size = New System.Drawing.Size(84, 13)
        Me.lblShkGHIt.TabIndex = 11
        Me.lblShkGHIt.Text = "Gotta Have It"
        '
        'lblShakes
        '
        Me.lblShakes.AutoSize = True
        Me.lblShakes.ForeColor = System.Drawing.Color.Yellow
        Me.lblShakes.Location = New System.Drawing.Point(6, 19)
        Me.lblShakes.Name = "lblShakes"
        Me.lblShakes.Size = New System.Drawing.Size(49, 13)
        Me.lblShakes.TabIndex = 0
        Me.lblShakes.Text = "Shakes"
        '
        'shlv
        '
        Me.shlv.Location = New System.Drawing.Point(5, 61)
        Me.shlv.Name = "shlv"
        Me.shlv.Size = New System.Drawing.Size(100, 20)
        Me.shlv.TabIndex = 1
        '
        'lblShkLVIt
        '
        Me.lblShkLVIt.AutoSize = True
        Me.lblShkLVIt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShkLVIt.Location = New System.Drawing.Point(111, 64)
        Me.lblShkLVIt.Name = "lblShkLVIt"
        Me.lblShkLVIt.Size = New System.Drawing.Size(47, 13)
        Me.lblShkLVIt.TabIndex = 0
        Me.lblShkLVIt.Text = "Love It"
        '
        'shlk
        '
        Me.shlk.Location = New System.Drawing.Point(5, 35)
        Me.shlk.Name = "shlk"
        Me.shlk.Size = New System.Drawing.Size(100, 20)
        Me.shlk.TabIndex = 0
        '
        'lblShkLKIt
        '
        Me.lblShkLKIt.AutoSize = True
        Me.lblShkLKIt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShkLKIt.Location = New System.Drawing.Point(111, 38)
        Me.lblShkLKIt.Name = "lblShkLKIt"
        Me.lblShkLKIt.Size = New System.Drawing.Size(43, 13)
        Me.lblShkLKIt.TabIndex = 0
        Me.lblShkLKIt.Text = "Like It"
        '
        'CSCsmlk
        '
        Me.CSCsmlk.Location = New System.Drawing.Point(4, 135)
        Me.CSCsmlk.Name = "CSCsmlk"
        Me.CSCsmlk.Size = New System.Drawing.Size(100, 20)
        Me.CSCsmlk.TabIndex = 3
        '
        'lblCSCSmLKIt
        '
        Me.lblCSCSmLKIt.AutoSize = True
        Me.lblCSCSmLKIt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCSCSmLKIt.Location = New System.Drawing.Point(110, 138)
        Me.lblCSCSmLKIt.Name = "lblCSCSmLKIt"
        Me.lblCSCSmLKIt.Size = New System.Drawing.Size(43, 13)
        Me.lblCSCSmLKIt.TabIndex = 0
        Me.lblCSCSmLKIt.Text = "Like It"
        '
        'lblCSCSmth
        '
        Me.lblCSCSmth.AutoSize = True
        Me.lblCSCSmth.ForeColor = System.Drawing.Color.Yellow
        Me.lblCSCSmth.Location = New System.Drawing.Point(6, 119)
        Me.lblCSCSmth.Name = "lblCSCSmth"
        Me.lblCSCSmth.Size = New System.Drawing.Size(109, 13)
        Me.lblCSCSmth.TabIndex = 10
        Me.lblCSCSmth.Text = "Sinless Smoothies"
        '
        'CSCsmlv
        '
        Me.CSCsmlv.Location = New System.Drawing.Point(4, 161)
        Me.CSCsmlv.Name = "CSCsmlv"
        Me.CSCsmlv.Size = New System.Drawing.Size(100, 20)
        Me.CSCsmlv.TabIndex = 4
        '
        'lblCSCSmLVIt
        '
        Me.lblCSCSmLVIt.AutoSize = True
        Me.lblCSCSmLVIt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCSCSmLVIt.Location = New System.Drawing.Point(110, 164)
        Me.lblCSCSmLVIt.Name = "lblCSCSmLVIt"
        Me.lblCSCSmLVIt.Size = New System.Drawing.Size(46, 13)
        Me.lblCSCSmLVIt.TabIndex = 0
        Me.lblCSCSmLVIt.Text = "Love it"
        '
        'pbIceCrmPrd
        '
        Me.pbIceCrmPrd.Image = CType(resources.GetObject("pbIceCrmPrd.Image"), System.Drawing.Image)
        Me.pbIceCrmPrd.Location = New System.Drawing.Point(6, 5)
        Me.pbIceCrmPrd.Name = "pbIceCrmPrd"
        Me.pbIceCrmPrd.Size = New System.Drawing.Size(798, 96)
        Me.pbIceCrmPrd.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbIceCrmPrd.TabIndex = 22
        Me.pbIceCrmPrd.TabStop = False
        '
        'gbIceCream
        '
        Me.gbIceCream.BackColor = System.Drawing.Color.Gray
        Me.gbIceCream.Controls.Add(Me.gbICTx)
        Me.gbIceCream.Controls.Add(Me.lblICSignature)
        Me.gbIceCream.Controls.Add(Me.lblICCreate)
        Me.gbIceCream.Controls.Add(Me.lblICPlain)
        Me.gbIceCream.Controls.Add(Me.lblICMixIns)
        Me.gbIceCream.Controls.Add(Me.mix)
        Me.gbIceCream.Controls.Add(Me.lblICSIGNGHIt)
        Me.gbIceCream.Controls.Add(Me.sggh)
        Me.gbIceCream.Controls.Add(Me.lblICSIGNLVIt)
        Me.gbIceCream.Controls.Add(Me.sglv)
        Me.gbIceCream.Controls.Add(Me.lblICSIGNLKIt)
        Me.gbIceCream.Controls.Add(Me.sglk)
        Me.gbIceCream.Controls.Add(Me.lblICSIGNKd)
        Me.gbIceCream.Controls.Add(Me.lblICCRTGHIt)
        Me.gbIceCream.Controls.Add(Me.sgkd)
        Me.gbIceCream.Controls.Add(Me.crgh)
        Me.gbIceCream.Controls.Add(Me.lblICCRTLVIt)
        Me.gbIceCream.Controls.Add(Me.crlv)
        Me.gbIceCream.Controls.Add(Me.lblICCRTLKIt)
        Me.gbIceCream.Controls.Add(Me.lblICPLNGHIt)
        Me.gbIceCream.Controls.Add(Me.crlk)
        Me.gbIceCream.Controls.Add(Me.ICGH)
        Me.gbIceCream.Controls.Add(Me.lblICCRTKd)
        Me.gbIceCream.Controls.Add(Me.lblICPlnLVIt)
        Me.gbIceCream.Controls.Add(Me.crkd)
        Me.gbIceCream.Controls.Add(Me.ICLV)
        Me.gbIceCream.Controls.Add(Me.lblICPlnLKIt)
        Me.gbIceCream.Controls.Add(Me.ICLK)
        Me.gbIceCream.Controls.Add(Me.lblICPlnKD)
        Me.gbIceCream.Controls.Add(Me.ICKD)
        Me.gbIceCream.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbIceCream.ForeColor = System.Drawing.Color.White
        Me.gbIceCream.Location = New System.Drawing.Point(6, 107)
        Me.gbIceCream.Name = "gbIceCream"
        Me.gbIceCream.Size = New System.Drawing.Size(247, 531)
        Me.gbIceCream.TabIndex = 0
        Me.gbIceCream.TabStop = False
        Me.gbIceCream.Text = "Ice Cream"
        '
        'gbICTx
        '
        Me.gbICTx.BackColor = System.Drawing.Color.Black
        Me.gbICTx.Controls.Add(Me.rbICTxN)
        Me.gbICTx.Controls.Add(Me.rbICTxY)
        Me.gbICTx.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.gbICTx.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbICTx.Location = New System.Drawing.Point(3, 484)
        Me.gbICTx.Name = "gbICTx"
        Me.gbICTx.Size = New System.Drawing.Size(241, 44)
        Me.gbICTx.TabIndex = 99
        Me.gbICTx.TabStop = False
        Me.gbICTx.Text = "Can this group ever be taxed?"
        '
        'rbICTxN
        '
        Me.rbICTxN.AutoSize = True
        Me.rbICTxN.Location = New System.Drawing.Point(45, 15)
        Me.rbICTxN.Name = "rbICTxN"
        Me.rbICTxN.Size = New System.Drawing.Size(34, 17)
        Me.rbICTxN.TabIndex = 1
        Me.rbICTxN.TabStop = True
        Me.rbICTxN.Text = "N"
        Me.rbICTxN.UseVisualStyleBackColor = True
        '
        'rbICTxY
        '
        Me.rbICTxY.AutoSize = True
        Me.rbICTxY.Location = New System.Drawing.Point(6, 15)
        Me.rbICTxY.Name = "rbICTxY"
        Me.rbICTxY.Size = New System.Drawing.Size(33, 17)
        Me.rbICTxY.TabIndex = 0
        Me.rbICTxY.TabStop = True
        Me.rbICTxY.Text = "Y"
        Me.rbICTxY.UseVisualStyleBackColor = True
        '
        'lblICSignature
        '
        Me.lblICSignature.AutoSize = True
        Me.lblICSignature.ForeColor = System.Drawing.Color.Yellow
        Me.lblICSignature.Location = New System.Drawing.Point(6, 282)
        Me.lblICSignature.Name = "lblICSignature"
        Me.lblICSignature.Size = New System.Drawing.Size(118, 13)
        Me.lblICSignature.TabIndex = 40
        Me.lblICSignature.Text = "Signature Creations"
        '
        'lblICCreate
        '
        Me.lblICCreate.AutoSize = True
        Me.lblICCreate.ForeColor = System.Drawing.Color.Yellow
        Me.lblICCreate.Location = New System.Drawing.Point(6, 149)
        Me.lblICCreate.Name = "lblICCreate"
        Me.lblICCreate.Size = New System.Drawing.Size(103, 13)
        Me.lblICCreate.TabIndex = 39
        Me.lblICCreate.Text = "Create Your Own"
        '
        'lblICPlain
        '
        Me.lblICPlain.AutoSize = True
        Me.lblICPlain.ForeColor = System.Drawing.Color.Yellow
        Me.lblICPlain.Location = New System.Drawing.Point(6, 16)
        Me.lblICPlain.Name = "lblICPlain"
        Me.lblICPlain.Size = New System.Drawing.Size(35, 13)
        Me.lblICPlain.TabIndex = 38
        Me.lblICPlain.Text = "Plain"
        '
        'lblICMixIns
        '
        Me.lblICMixIns.AutoSize = True
        Me.lblICMixIns.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblICMixIns.ForeColor = System.Drawing.Color.Yellow
        Me.lblICMixIns.Location = New System.Drawing.Point(6, 399)
        Me.lblICMixIns.Name = "lblICMixIns"
        Me.lblICMixIns.Size = New System.Drawing.Size(47, 13)
        Me.lblICMixIns.TabIndex = 0
        Me.lblICMixIns.Text = "Mix Ins"
        '
        'mix
        '
        Me.mix.Location = New System.Drawing.Point(6, 415)
        Me.mix.Name = "mix"
        Me.mix.Size = New System.Drawing.Size(100, 20)
        Me.mix.TabIndex = 12
        '
        'lblICSIGNGHIt
        '
        Me.lblICSIGNGHIt.AutoSize = True
        Me.lblICSIGNGHIt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblICSIGNGHIt.Location = New System.Drawing.Point(112, 379)
        Me.lblICSIGNGHIt.Name = "lblICSIGNGHIt"
        Me.lblICSIGNGHIt.Size = New System.Drawing.Size(84, 13)
        Me.lblICSIGNGHIt.TabIndex = 0
        Me.lblICSIGNGHIt.Text = "Gotta Have It"
        '
        'sggh
        '
        Me.sggh.Location = New System.Drawing.Point(6, 376)
        Me.sggh.Name = "sggh"
        Me.sggh.Size = New System.Drawing.Size(100, 20)
        Me.sggh.TabIndex = 11
        '
        'lblICSIGNLVIt
        '
        Me.lblICSIGNLVIt.AutoSize = True
        Me.lblICSIGNLVIt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblICSIGNLVIt.Location = New System.Drawing.Point(112, 353)
        Me.lblICSIGNLVIt.Name = "lblICSIGNLVIt"
        Me.lblICSIGNLVIt.Size = New System.Drawing.Size(47, 13)
        Me.lblICSIGNLVIt.TabIndex = 0
        Me.lblICSIGNLVIt.Text = "Love It"
        '
        'sglv
        '
        Me.sglv.Location = New System.Drawing.Point(6, 350)
        Me.sglv.Name = "sglv"
        Me.sglv.Size = New System.Drawing.Size(100, 20)
        Me.sglv.TabIndex = 10
        '
        'lblICSIGNLKIt
        '
        Me.lblICSIGNLKIt.AutoSize = True
        Me.lblICSIGNLKIt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblICSIGNLKIt.Location = New System.Drawing.Point(112, 327)
        Me.lblICSIGNLKIt.Name = "lblICSIGNLKIt"
        Me.lblICSIGNLKIt.Size = New System.Drawing.Size(43, 13)
        Me.lblICSIGNLKIt.TabIndex = 0
        Me.lblICSIGNLKIt.Text = "Like It"
        '
        'sglk
        '
        Me.sglk.Location = New System.Drawing.Point(6, 324)
        Me.sglk.Name = "sglk"
        Me.sglk.Size = New System.Drawing.Size(100, 20)
        Me.sglk.TabIndex = 9
        '
        'lblICSIGNKd
        '
        Me.lblICSIGNKd.AutoSize = True
        Me.lblICSIGNKd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblICSIGNKd.Location = New System.Drawing.Point(112, 301)
        Me.lblICSIGNKd.Name = "lblICSIGNKd"
        Me.lblICSIGNKd.Size = New System.Drawing.Size(31, 13)
        Me.lblICSIGNKd.TabIndex = 0
        Me.lblICSIGNKd.Text = "Kids"
        '
        'lblICCRTGHIt
        '
        Me.lblICCRTGHIt.AutoSize = True
        Me.lblICCRTGHIt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblICCRTGHIt.Location = New System.Drawing.Point(112, 246)
        Me.lblICCRTGHIt.Name = "lblICCRTGHIt"
        Me.lblICCRTGHIt.Size = New System.Drawing.Size(84, 13)
        Me.lblICCRTGHIt.TabIndex = 0
        Me.lblICCRTGHIt.Text = "Gotta Have It"
        '
        'sgkd
        '
        Me.sgkd.Location = New System.Drawing.Point(6, 298)
        Me.sgkd.Name = "sgkd"
        Me.sgkd.Size = New System.Drawing.Size(100, 20)
        Me.sgkd.TabIndex = 8
        '
        'crgh
        '
        Me.crgh.Location = New System.Drawing.Point(6, 243)
        Me.crgh.Name = "crgh"
        Me.crgh.Size = New System.Drawing.Size(100, 20)
        Me.crgh.TabIndex = 7
        '
        'lblICCRTLVIt
        '
        Me.lblICCRTLVIt.AutoSize = True
        Me.lblICCRTLVIt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblICCRTLVIt.Location = New System.Drawing.Point(112, 220)
        Me.lblICCRTLVIt.Name = "lblICCRTLVIt"
        Me.lblICCRTLVIt.Size = New System.Drawing.Size(47, 13)
        Me.lblICCRTLVIt.TabIndex = 0
        Me.lblICCRTLVIt.Text = "Love It"
        '
        'crlv
        '
        Me.crlv.Location = New System.Drawing.Point(6, 217)
        Me.crlv.Name = "crlv"
        Me.crlv.Size = New System.Drawing.Size(100, 20)
        Me.crlv.TabIndex = 6
        '
        'lblICCRTLKIt
        '
        Me.lblICCRTLKIt.AutoSize = True
        Me.lblICCRTLKIt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblICCRTLKIt.Location = New System.Drawing.Point(112, 194)
        Me.lblICCRTLKIt.Name = "lblICCRTLKIt"
        Me.lblICCRTLKIt.Size = New System.Drawing.Size(43, 13)
        Me.lblICCRTLKIt.TabIndex = 0
        Me.lblICCRTLKIt.Text = "Like It"
        '
        'lblICPLNGHIt
        '
        Me.lblICPLNGHIt.AutoSize = True
        Me.lblICPLNGHIt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblICPLNGHIt.ForeColor = System.Drawing.Color.White
        Me.lblICPLNGHIt.Location = New System.Drawing.Point(112, 113)
        Me.lblICPLNGHIt.Name = "lblICPLNGHIt"
        Me.lblICPLNGHIt.Size = New System.Drawing.Size(84, 13)
        Me.lblICPLNGHIt.TabIndex = 0
        Me.lblICPLNGHIt.Text = "Gotta Have It"
        '
        'crlk
        '
        Me.crlk.Location = New System.Drawing.Point(6, 191)
        Me.crlk.Name = "crlk"
        Me.crlk.Size = New System.Drawing.Size(100, 20)
        Me.crlk.TabIndex = 5
        '
        'ICGH
        '
        Me.ICGH.Location = New System.Drawing.Point(6, 110)
        Me.ICGH.Name = "ICGH"
        Me.ICGH.Size = New System.Drawing.Size(100, 20)
        Me.ICGH.TabIndex = 3
        '
        'lblICCRTKd
        '
        Me.lblICCRTKd.AutoSize = True
        Me.lblICCRTKd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblICCRTKd.Location = New System.Drawing.Point(112, 168)
        Me.lblICCRTKd.Name = "lblICCRTKd"
        Me.lblICCRTKd.Size = New System.Drawing.Size(31, 13)
        Me.lblICCRTKd.TabIndex = 0
        Me.lblICCRTKd.Text = "Kids"
        '
        'lblICPlnLVIt
        '
        Me.lblICPlnLVIt.AutoSize = True
        Me.lblICPlnLVIt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblICPlnLVIt.ForeColor = System.Drawing.Color.White
        Me.lblICPlnLVIt.Location = New System.Drawing.Point(112, 87)
        Me.lblICPlnLVIt.Name = "lblICPlnLVIt"
        Me.lblICPlnLVIt.Size = New System.Drawing.Size(47, 13)
        Me.lblICPlnLVIt.TabIndex = 0
        Me.lblICPlnLVIt.Text = "Love It"
        '
        'crkd
        '
        Me.crkd.Location = New System.Drawing.Point(6, 165)
        Me.crkd.Name = "crkd"
        Me.crkd.Size = New System.Drawing.Size(100, 20)
        Me.crkd.TabIndex = 4
        '
        'ICLV
        '
        Me.ICLV.Location = New System.Drawing.Point(6, 84)
        Me.ICLV.Name = "ICLV"
        Me.ICLV.Size = New System.Drawing.Size(100, 20)
        Me.ICLV.TabIndex = 2
        '
        'lblICPlnLKIt
        '
        Me.lblICPlnLKIt.AutoSize = True
        Me.lblICPlnLKIt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblICPlnLKIt.ForeColor = System.Drawing.Color.White
        Me.lblICPlnLKIt.Location = New System.Drawing.Point(112, 61)
        Me.lblICPlnLKIt.Name = "lblICPlnLKIt"
        Me.lblICPlnLKIt.Size = New System.Drawing.Size(43, 13)
        Me.lblICPlnLKIt.TabIndex = 0
        Me.lblICPlnLKIt.Text = "Like It"
        '
        'ICLK
        '
        Me.ICLK.Location = New System.Drawing.Point(6, 58)
        Me.ICLK.Name = "ICLK"
        Me.ICLK.Size = New System.Drawing.Size(100, 20)
        Me.ICLK.TabIndex = 1
        '
        'lblICPlnKD
        '
        Me.lblICPlnKD.AutoSize = True
        Me.lblICPlnKD.BackColor = System.Drawing.Color.Transparent
        Me.lblICPlnKD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblICPlnKD.ForeColor = System.Drawing.Color.White
        Me.lblICPlnKD.Location = New System.Drawing.Point(112, 35)
        Me.lblICPlnKD.Name = "lblICPlnKD"
        Me.lblICPlnKD.Size = New System.Drawing.Size(31, 13)
        Me.lblICPlnKD.TabIndex = 0
        Me.lblICPlnKD.Text = "Kids"
        '
        'ICKD
        '
        Me.ICKD.Location = New System.Drawing.Point(6, 32)
        Me.ICKD.Name = "ICKD"
        Me.ICKD.Size = New System.Drawing.Size(100, 20)
        Me.ICKD.TabIndex = 0
        '
        'TabPage_Cakes
        '
        Me.TabPage_Cakes.BackgroundImage = CType(resources.GetObject("TabPage_Cakes.BackgroundImage"), System.Drawing.Image)
        Me.TabPage_Cakes.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage_Cakes.Controls.Add(Me.gbPie)
        Me.TabPage_Cakes.Controls.Add(Me.gbCakeAddOn)
        Me.TabPage_Cakes.Controls.Add(Me.pbCakes)
        Me.TabPage_Cakes.Controls.Add(Me.gbCakes)
        Me.TabPage_Cakes.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_Cakes.Name = "TabPage_Cakes"
        Me.TabPage_Cakes.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Cakes.Size = New System.Drawing.Size(822, 643)
        Me.TabPage_Cakes.TabIndex = 1
        Me.TabPage_Cakes.Text = "Cakes"
        Me.TabPage_Cakes.UseVisualStyleBackColor = True
        '
        'gbPie
        '
        Me.gbPie.BackColor = System.Drawing.Color.Gray
        Me.gbPie.Controls.Add(Me.lblSpclPie)
        Me.gbPie.Controls.Add(Me.SpclPie)
        Me.gbPie.Controls.Add(Me.gbPieTx)
        Me.gbPie.Controls.Add(Me.lblPie)
        Me.gbPie.Controls.Add(Me.Pie)
        Me.gbPie.ForeColor = System.Drawing.Color.White
        Me.gbPie.Location = New System.Drawing.Point(557, 107)
        Me.gbPie.Name = "gbPie"
        Me.gbPie.Size = New System.Drawing.Size(247, 270)
        Me.gbPie.TabIndex = 1
        Me.gbPie.TabStop = False
        Me.gbPie.Text = "Pie"
        '
        'lblSpclPie
        '
        Me.lblSpclPie.AutoSize = True
        Me.lblSpclPie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpclPie.ForeColor = System.Drawing.Color.Gray
        Me.lblSpclPie.Location = New System.Drawing.Point(6, 65)
        Me.lblSpclPie.Name = "lblSpclPie"
        Me.lblSpclPie.Size = New System.Drawing.Size(115, 13)
        Me.lblSpclPie.TabIndex = 216
        Me.lblSpclPie.Text = "Special Pie - $9.99"
        '
        'SpclPie
        '
        Me.SpclPie.BackColor = System.Drawing.Color.Gray
        Me.SpclPie.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SpclPie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpclPie.ForeColor = System.Drawing.Color.Gray
        Me.SpclPie.Location = New System.Drawing.Point(9, 81)
        Me.SpclPie.Name = "SpclPie"
        Me.SpclPie.Size = New System.Drawing.Size(100, 13)
        Me.SpclPie.TabIndex = 1
        Me.SpclPie.TabStop = False
        '
        'gbPieTx
        '
        Me.gbPieTx.BackColor = System.Drawing.Color.Black
        Me.gbPieTx.Controls.Add(Me.rbPieTxN)
        Me.gbPieTx.Controls.Add(Me.rbPieTxY)
        Me.gbPieTx.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.gbPieTx.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbPieTx.Location = New System.Drawing.Point(3, 223)
        Me.gbPieTx.Name = "gbPieTx"
        Me.gbPieTx.Size = New System.Drawing.Size(241, 44)
        Me.gbPieTx.TabIndex = 99
        Me.gbPieTx.TabStop = False
        Me.gbPieTx.Text = "Can this group ever be taxed?"
        '
        'rbPieTxN
        '
        Me.rbPieTxN.AutoSize = True
        Me.rbPieTxN.Location = New System.Drawing.Point(45, 15)
        Me.rbPieTxN.Name = "rbPieTxN"
        Me.rbPieTxN.Size = New System.Drawing.Size(34, 17)
        Me.rbPieTxN.TabIndex = 1
        Me.rbPieTxN.TabStop = True
        Me.rbPieTxN.Text = "N"
        Me.rbPieTxN.UseVisualStyleBackColor = True
        '
        'rbPieTxY
        '
        Me.rbPieTxY.AutoSize = True
        Me.rbPieTxY.Location = New System.Drawing.Point(6, 15)
        Me.rbPieTxY.Name = "rbPieTxY"
        Me.rbPieTxY.Size = New System.Drawing.Size(33, 17)
        Me.rbPieTxY.TabIndex = 0
        Me.rbPieTxY.TabStop = True
        Me.rbPieTxY.Text = "Y"
        Me.rbPieTxY.UseVisualStyleBackColor = True
        '
        'lblPie
        '
        Me.lblPie.AutoSize = True
        Me.lblPie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPie.ForeColor = System.Drawing.Color.Yellow
        Me.lblPie.Location = New System.Drawing.Point(6, 20)
        Me.lblPie.Name = "lblPie"
        Me.lblPie.Size = New System.Drawing.Size(25, 13)
        Me.lblPie.TabIndex = 0
        Me.lblPie.Text = "Pie"
        '
        'Pie
        '
        Me.Pie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pie.Location = New System.Drawing.Point(9, 36)
        Me.Pie.Name = "Pie"
        Me.Pie.Size = New System.Drawing.Size(100, 20)
        Me.Pie.TabIndex = 0
        '
        'gbCakeAddOn
        '
        Me.gbCakeAddOn.BackColor = System.Drawing.Color.Gray
        Me.gbCakeAddOn.Controls.Add(Me.gbCakeAddTx)
        Me.gbCakeAddOn.Controls.Add(Me.lblToy)
        Me.gbCakeAddOn.Controls.Add(Me.Toys)
        Me.gbCakeAddOn.Controls.Add(Me.lblCandles)
        Me.gbCakeAddOn.Controls.Add(Me.Candles)
        Me.gbCakeAddOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbCakeAddOn.ForeColor = System.Drawing.Color.White
        Me.gbCakeAddOn.Location = New System.Drawing.Point(557, 383)
        Me.gbCakeAddOn.Name = "gbCakeAddOn"
        Me.gbCakeAddOn.Size = New System.Drawing.Size(247, 255)
        Me.gbCakeAddOn.TabIndex = 2
        Me.gbCakeAddOn.TabStop = False
        Me.gbCakeAddOn.Text = "Cake Add Ons"
        '
        'gbCakeAddTx
        '
        Me.gbCakeAddTx.BackColor = System.Drawing.Color.Black
        Me.gbCakeAddTx.Controls.Add(Me.rbCakeAddTxN)
        Me.gbCakeAddTx.Controls.Add(Me.rbCakeAddTxY)
        Me.gbCakeAddTx.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.gbCakeAddTx.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbCakeAddTx.Location = New System.Drawing.Point(3, 208)
        Me.gbCakeAddTx.Name = "gbCakeAddTx"
        Me.gbCakeAddTx.Size = New System.Drawing.Size(241, 44)
        Me.gbCakeAddTx.TabIndex = 99
        Me.gbCakeAddTx.TabStop = False
        Me.gbCakeAddTx.Text = "Can this group ever be taxed?"
        '
        'rbCakeAddTxN
        '
        Me.rbCakeAddTxN.AutoSize = True
        Me.rbCakeAddTxN.Location = New System.Drawing.Point(45, 15)
        Me.rbCakeAddTxN.Name = "rbCakeAddTxN"
        Me.rbCakeAddTxN.Size = New System.Drawing.Size(34, 17)
        Me.rbCakeAddTxN.TabIndex = 1
        Me.rbCakeAddTxN.TabStop = True
        Me.rbCakeAddTxN.Text = "N"
        Me.rbCakeAddTxN.UseVisualStyleBackColor = True
        '
        'rbCakeAddTxY
        '
        Me.rbCakeAddTxY.AutoSize = True
        Me.rbCakeAddTxY.Location = New System.Drawing.Point(6, 15)
        Me.rbCakeAddTxY.Name = "rbCakeAddTxY"
        Me.rbCakeAddTxY.Size = New System.Drawing.Size(33, 17)
        Me.rbCakeAddTxY.TabIndex = 0
        Me.rbCakeAddTxY.TabStop = True
        Me.rbCakeAddTxY.Text = "Y"
        Me.rbCakeAddTxY.UseVisualStyleBackColor = True
        '
        'lblToy
        '
        Me.lblToy.AutoSize = True
        Me.lblToy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblToy.ForeColor = System.Drawing.Color.Yellow
        Me.lblToy.Location = New System.Drawing.Point(6, 65)
        Me.lblToy.Name = "lblToy"
        Me.lblToy.Size = New System.Drawing.Size(34, 13)
        Me.lblToy.TabIndex = 44
        Me.lblToy.Text = "Toys"
        '
        'Toys
        '
        Me.Toys.Location = New System.Drawing.Point(6, 81)
        Me.Toys.Name = "Toys"
        Me.Toys.Size = New System.Drawing.Size(100, 20)
        Me.Toys.TabIndex = 1
        '
        'lblCandles
        '
        Me.lblCandles.AutoSize = True
        Me.lblCandles.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCandles.ForeColor = System.Drawing.Color.Yellow
        Me.lblCandles.Location = New System.Drawing.Point(6, 22)
        Me.lblCandles.Name = "lblCandles"
        Me.lblCandles.Size = New System.Drawing.Size(52, 13)
        Me.lblCandles.TabIndex = 42
        Me.lblCandles.Text = "Candles"
        '
        'Candles
        '
        Me.Candles.Location = New System.Drawing.Point(6, 39)
        Me.Candles.Name = "Candles"
        Me.Candles.Size = New System.Drawing.Size(100, 20)
        Me.Candles.TabIndex = 0
        '
        'pbCakes
        '
        Me.pbCakes.Image = CType(resources.GetObject("pbCakes.Image"), System.Drawing.Image)
        Me.pbCakes.Location = New System.Drawing.Point(6, 6)
        Me.pbCakes.Name = "pbCakes"
        Me.pbCakes.Size = New System.Drawing.Size(800, 96)
        Me.pbCakes.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbCakes.TabIndex = 23
        Me.pbCakes.TabStop = False
        '
        'gbCakes
        '
        Me.gbCakes.BackColor = System.Drawing.Color.Gray
        Me.gbCakes.Controls.Add(Me.Label389)
        Me.gbCakes.Controls.Add(Me.Label2)
        Me.gbCakes.Controls.Add(Me.lblThemeIssue)
        Me.gbCakes.Controls.Add(Me.gbCakesTx)
        Me.gbCakes.Controls.Add(Me.lblThmPet)
        Me.gbCakes.Controls.Add(Me.th_petite)
        Me.gbCakes.Controls.Add(Me.lblBDayPet)
        Me.gbCakes.Controls.Add(Me.br_petite)
        Me.gbCakes.Controls.Add(Me.lblBDayLgRc)
        Me.gbCakes.Controls.Add(Me.br_lrec)
        Me.gbCakes.Controls.Add(Me.lblBDaySmRd)
        Me.gbCakes.Controls.Add(Me.br_srnd)
        Me.gbCakes.Controls.Add(Me.lblCakesBirthday)
        Me.gbCakes.Controls.Add(Me.lblCakesTheme)
        Me.gbCakes.Controls.Add(Me.lblCakesCustom)
        Me.gbCakes.Controls.Add(Me.lblCakesSign)
        Me.gbCakes.Controls.Add(Me.Label108)
        Me.gbCakes.Controls.Add(Me.Tax_Cakes)
        Me.gbCakes.Controls.Add(Me.lblBDaySmRc)
        Me.gbCakes.Controls.Add(Me.lblThmLgRc)
        Me.gbCakes.Controls.Add(Me.br_srec)
        Me.gbCakes.Controls.Add(Me.lblCustLgRc)
        Me.gbCakes.Controls.Add(Me.lblBDayLgRd)
        Me.gbCakes.Controls.Add(Me.th_lrec)
        Me.gbCakes.Controls.Add(Me.br_lrnd)
        Me.gbCakes.Controls.Add(Me.lblSignLgRc)
        Me.gbCakes.Controls.Add(Me.lblThmSmRc)
        Me.gbCakes.Controls.Add(Me.cs_lrec)
        Me.gbCakes.Controls.Add(Me.th_srec)
        Me.gbCakes.Controls.Add(Me.sg_lrec)
        Me.gbCakes.Controls.Add(Me.lblThmLgRd)
        Me.gbCakes.Controls.Add(Me.lblCustSmRc)
        Me.gbCakes.Controls.Add(Me.th_lrnd)
        Me.gbCakes.Controls.Add(Me.lblSignSmRc)
        Me.gbCakes.Controls.Add(Me.lblThmSmRd)
        Me.gbCakes.Controls.Add(Me.cs_srec)
        Me.gbCakes.Controls.Add(Me.th_srnd)
        Me.gbCakes.Controls.Add(Me.sg_srec)
        Me.gbCakes.Controls.Add(Me.lblCustLgRd)
        Me.gbCakes.Controls.Add(Me.lblSignLgRd)
        Me.gbCakes.Controls.Add(Me.cs_lrnd)
        Me.gbCakes.Controls.Add(Me.sg_lrnd)
        Me.gbCakes.Controls.Add(Me.lblCustSmRd)
        Me.gbCakes.Controls.Add(Me.lblSignSmRd)
        Me.gbCakes.Controls.Add(Me.cs_srnd)
        Me.gbCakes.Controls.Add(Me.sg_srnd)
        Me.gbCakes.Controls.Add(Me.lblCustPet)
        Me.gbCakes.Controls.Add(Me.lblSignPet)
        Me.gbCakes.Controls.Add(Me.cs_pet)
        Me.gbCakes.Controls.Add(Me.sg_pet)
        Me.gbCakes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbCakes.ForeColor = System.Drawing.Color.White
        Me.gbCakes.Location = New System.Drawing.Point(6, 107)
    End Sub

End Class
