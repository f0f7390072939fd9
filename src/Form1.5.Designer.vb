Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'rbCldBevCarbBtlY
        '
        Me.rbCldBevCarbBtlY.Name = "rbCldBevCarbBtlY"
        Me.rbCldBevCarbBtlY.Size = New System.Drawing.Size(33, 17)
        Me.rbCldBevCarbBtlY.TabIndex = 0
        Me.rbCldBevCarbBtlY.TabStop = True
        Me.rbCldBevCarbBtlY.Text = "Y"
        Me.rbCldBevCarbBtlY.UseVisualStyleBackColor = True
        '
        'gbCldBevSodaBtl
        '
        Me.gbCldBevSodaBtl.BackColor = System.Drawing.Color.Black
        Me.gbCldBevSodaBtl.Controls.Add(Me.rbCldBevSodaBtlN)
        Me.gbCldBevSodaBtl.Controls.Add(Me.rbCldBevSodaBtlY)
        Me.gbCldBevSodaBtl.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbCldBevSodaBtl.Location = New System.Drawing.Point(307, 74)
        Me.gbCldBevSodaBtl.Name = "gbCldBevSodaBtl"
        Me.gbCldBevSodaBtl.Size = New System.Drawing.Size(101, 38)
        Me.gbCldBevSodaBtl.TabIndex = 10
        Me.gbCldBevSodaBtl.TabStop = False
        Me.gbCldBevSodaBtl.Text = "Bottle Deposit"
        '
        'rbCldBevSodaBtlN
        '
        Me.rbCldBevSodaBtlN.AutoSize = True
        Me.rbCldBevSodaBtlN.Location = New System.Drawing.Point(45, 15)
        Me.rbCldBevSodaBtlN.Name = "rbCldBevSodaBtlN"
        Me.rbCldBevSodaBtlN.Size = New System.Drawing.Size(34, 17)
        Me.rbCldBevSodaBtlN.TabIndex = 1
        Me.rbCldBevSodaBtlN.TabStop = True
        Me.rbCldBevSodaBtlN.Text = "N"
        Me.rbCldBevSodaBtlN.UseVisualStyleBackColor = True
        '
        'rbCldBevSodaBtlY
        '
        Me.rbCldBevSodaBtlY.AutoSize = True
        Me.rbCldBevSodaBtlY.Location = New System.Drawing.Point(6, 15)
        Me.rbCldBevSodaBtlY.Name = "rbCldBevSodaBtlY"
        Me.rbCldBevSodaBtlY.Size = New System.Drawing.Size(33, 17)
        Me.rbCldBevSodaBtlY.TabIndex = 0
        Me.rbCldBevSodaBtlY.TabStop = True
        Me.rbCldBevSodaBtlY.Text = "Y"
        Me.rbCldBevSodaBtlY.UseVisualStyleBackColor = True
        '
        'gbCldBevTeaBtl
        '
        Me.gbCldBevTeaBtl.BackColor = System.Drawing.Color.Black
        Me.gbCldBevTeaBtl.Controls.Add(Me.rbCldBevTeaBtlN)
        Me.gbCldBevTeaBtl.Controls.Add(Me.rbCldBevTeaBtlY)
        Me.gbCldBevTeaBtl.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbCldBevTeaBtl.Location = New System.Drawing.Point(307, 118)
        Me.gbCldBevTeaBtl.Name = "gbCldBevTeaBtl"
        Me.gbCldBevTeaBtl.Size = New System.Drawing.Size(101, 38)
        Me.gbCldBevTeaBtl.TabIndex = 12
        Me.gbCldBevTeaBtl.TabStop = False
        Me.gbCldBevTeaBtl.Text = "Bottle Deposit"
        '
        'rbCldBevTeaBtlN
        '
        Me.rbCldBevTeaBtlN.AutoSize = True
        Me.rbCldBevTeaBtlN.Location = New System.Drawing.Point(45, 15)
        Me.rbCldBevTeaBtlN.Name = "rbCldBevTeaBtlN"
        Me.rbCldBevTeaBtlN.Size = New System.Drawing.Size(34, 17)
        Me.rbCldBevTeaBtlN.TabIndex = 1
        Me.rbCldBevTeaBtlN.TabStop = True
        Me.rbCldBevTeaBtlN.Text = "N"
        Me.rbCldBevTeaBtlN.UseVisualStyleBackColor = True
        '
        'rbCldBevTeaBtlY
        '
        Me.rbCldBevTeaBtlY.AutoSize = True
        Me.rbCldBevTeaBtlY.Location = New System.Drawing.Point(6, 15)
        Me.rbCldBevTeaBtlY.Name = "rbCldBevTeaBtlY"
        Me.rbCldBevTeaBtlY.Size = New System.Drawing.Size(33, 17)
        Me.rbCldBevTeaBtlY.TabIndex = 0
        Me.rbCldBevTeaBtlY.TabStop = True
        Me.rbCldBevTeaBtlY.Text = "Y"
        Me.rbCldBevTeaBtlY.UseVisualStyleBackColor = True
        '
        'gbCldBevOptTx
        '
        Me.gbCldBevOptTx.BackColor = System.Drawing.Color.Black
        Me.gbCldBevOptTx.Controls.Add(Me.rbCldBevOptTxN)
        Me.gbCldBevOptTx.Controls.Add(Me.rbCldBevOptTxY)
        Me.gbCldBevOptTx.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbCldBevOptTx.Location = New System.Drawing.Point(217, 250)
        Me.gbCldBevOptTx.Name = "gbCldBevOptTx"
        Me.gbCldBevOptTx.Size = New System.Drawing.Size(84, 38)
        Me.gbCldBevOptTx.TabIndex = 17
        Me.gbCldBevOptTx.TabStop = False
        Me.gbCldBevOptTx.Text = "Taxed?"
        '
        'rbCldBevOptTxN
        '
        Me.rbCldBevOptTxN.AutoSize = True
        Me.rbCldBevOptTxN.BackColor = System.Drawing.Color.Black
        Me.rbCldBevOptTxN.Location = New System.Drawing.Point(45, 15)
        Me.rbCldBevOptTxN.Name = "rbCldBevOptTxN"
        Me.rbCldBevOptTxN.Size = New System.Drawing.Size(34, 17)
        Me.rbCldBevOptTxN.TabIndex = 1
        Me.rbCldBevOptTxN.TabStop = True
        Me.rbCldBevOptTxN.Text = "N"
        Me.rbCldBevOptTxN.UseVisualStyleBackColor = False
        '
        'rbCldBevOptTxY
        '
        Me.rbCldBevOptTxY.AutoSize = True
        Me.rbCldBevOptTxY.Location = New System.Drawing.Point(6, 15)
        Me.rbCldBevOptTxY.Name = "rbCldBevOptTxY"
        Me.rbCldBevOptTxY.Size = New System.Drawing.Size(33, 17)
        Me.rbCldBevOptTxY.TabIndex = 0
        Me.rbCldBevOptTxY.TabStop = True
        Me.rbCldBevOptTxY.Text = "Y"
        Me.rbCldBevOptTxY.UseVisualStyleBackColor = True
        '
        'gbCldBevTeaTx
        '
        Me.gbCldBevTeaTx.BackColor = System.Drawing.Color.Black
        Me.gbCldBevTeaTx.Controls.Add(Me.rbCldBevTeaTxN)
        Me.gbCldBevTeaTx.Controls.Add(Me.rbCldBevTeaTxY)
        Me.gbCldBevTeaTx.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbCldBevTeaTx.Location = New System.Drawing.Point(217, 118)
        Me.gbCldBevTeaTx.Name = "gbCldBevTeaTx"
        Me.gbCldBevTeaTx.Size = New System.Drawing.Size(84, 38)
        Me.gbCldBevTeaTx.TabIndex = 11
        Me.gbCldBevTeaTx.TabStop = False
        Me.gbCldBevTeaTx.Text = "Taxed?"
        '
        'rbCldBevTeaTxN
        '
        Me.rbCldBevTeaTxN.AutoSize = True
        Me.rbCldBevTeaTxN.Location = New System.Drawing.Point(45, 15)
        Me.rbCldBevTeaTxN.Name = "rbCldBevTeaTxN"
        Me.rbCldBevTeaTxN.Size = New System.Drawing.Size(34, 17)
        Me.rbCldBevTeaTxN.TabIndex = 1
        Me.rbCldBevTeaTxN.TabStop = True
        Me.rbCldBevTeaTxN.Text = "N"
        Me.rbCldBevTeaTxN.UseVisualStyleBackColor = True
        '
        'rbCldBevTeaTxY
        '
        Me.rbCldBevTeaTxY.AutoSize = True
        Me.rbCldBevTeaTxY.Location = New System.Drawing.Point(6, 15)
        Me.rbCldBevTeaTxY.Name = "rbCldBevTeaTxY"
        Me.rbCldBevTeaTxY.Size = New System.Drawing.Size(33, 17)
        Me.rbCldBevTeaTxY.TabIndex = 0
        Me.rbCldBevTeaTxY.TabStop = True
        Me.rbCldBevTeaTxY.Text = "Y"
        Me.rbCldBevTeaTxY.UseVisualStyleBackColor = True
        '
        'gbCldBevCarbTx
        '
        Me.gbCldBevCarbTx.BackColor = System.Drawing.Color.Black
        Me.gbCldBevCarbTx.Controls.Add(Me.rbCldBevCarbTxN)
        Me.gbCldBevCarbTx.Controls.Add(Me.rbCldBevCarbTxY)
        Me.gbCldBevCarbTx.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbCldBevCarbTx.Location = New System.Drawing.Point(217, 206)
        Me.gbCldBevCarbTx.Name = "gbCldBevCarbTx"
        Me.gbCldBevCarbTx.Size = New System.Drawing.Size(84, 38)
        Me.gbCldBevCarbTx.TabIndex = 15
        Me.gbCldBevCarbTx.TabStop = False
        Me.gbCldBevCarbTx.Text = "Taxed?"
        '
        'rbCldBevCarbTxN
        '
        Me.rbCldBevCarbTxN.AutoSize = True
        Me.rbCldBevCarbTxN.BackColor = System.Drawing.Color.Black
        Me.rbCldBevCarbTxN.Location = New System.Drawing.Point(45, 15)
        Me.rbCldBevCarbTxN.Name = "rbCldBevCarbTxN"
        Me.rbCldBevCarbTxN.Size = New System.Drawing.Size(34, 17)
        Me.rbCldBevCarbTxN.TabIndex = 1
        Me.rbCldBevCarbTxN.TabStop = True
        Me.rbCldBevCarbTxN.Text = "N"
        Me.rbCldBevCarbTxN.UseVisualStyleBackColor = False
        '
        'rbCldBevCarbTxY
        '
        Me.rbCldBevCarbTxY.AutoSize = True
        Me.rbCldBevCarbTxY.Location = New System.Drawing.Point(6, 15)
        Me.rbCldBevCarbTxY.Name = "rbCldBevCarbTxY"
        Me.rbCldBevCarbTxY.Size = New System.Drawing.Size(33, 17)
        Me.rbCldBevCarbTxY.TabIndex = 0
        Me.rbCldBevCarbTxY.TabStop = True
        Me.rbCldBevCarbTxY.Text = "Y"
        Me.rbCldBevCarbTxY.UseVisualStyleBackColor = True
        '
        'gbCldBevSodaTx
        '
        Me.gbCldBevSodaTx.BackColor = System.Drawing.Color.Black
        Me.gbCldBevSodaTx.Controls.Add(Me.rbCldBevSodaTxN)
        Me.gbCldBevSodaTx.Controls.Add(Me.rbCldBevSodaTxY)
        Me.gbCldBevSodaTx.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbCldBevSodaTx.Location = New System.Drawing.Point(217, 74)
        Me.gbCldBevSodaTx.Name = "gbCldBevSodaTx"
        Me.gbCldBevSodaTx.Size = New System.Drawing.Size(84, 38)
        Me.gbCldBevSodaTx.TabIndex = 9
        Me.gbCldBevSodaTx.TabStop = False
        Me.gbCldBevSodaTx.Text = "Taxed?"
        '
        'rbCldBevSodaTxN
        '
        Me.rbCldBevSodaTxN.AutoSize = True
        Me.rbCldBevSodaTxN.Location = New System.Drawing.Point(45, 15)
        Me.rbCldBevSodaTxN.Name = "rbCldBevSodaTxN"
        Me.rbCldBevSodaTxN.Size = New System.Drawing.Size(34, 17)
        Me.rbCldBevSodaTxN.TabIndex = 1
        Me.rbCldBevSodaTxN.TabStop = True
        Me.rbCldBevSodaTxN.Text = "N"
        Me.rbCldBevSodaTxN.UseVisualStyleBackColor = True
        '
        'rbCldBevSodaTxY
        '
        Me.rbCldBevSodaTxY.AutoSize = True
        Me.rbCldBevSodaTxY.Location = New System.Drawing.Point(6, 15)
        Me.rbCldBevSodaTxY.Name = "rbCldBevSodaTxY"
        Me.rbCldBevSodaTxY.Size = New System.Drawing.Size(33, 17)
        Me.rbCldBevSodaTxY.TabIndex = 0
        Me.rbCldBevSodaTxY.TabStop = True
        Me.rbCldBevSodaTxY.Text = "Y"
        Me.rbCldBevSodaTxY.UseVisualStyleBackColor = True
        '
        'gbCldBevNCarbTx
        '
        Me.gbCldBevNCarbTx.BackColor = System.Drawing.Color.Black
        Me.gbCldBevNCarbTx.Controls.Add(Me.rbCldBevNCarbTxN)
        Me.gbCldBevNCarbTx.Controls.Add(Me.rbCldBevNCarbTxY)
        Me.gbCldBevNCarbTx.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbCldBevNCarbTx.Location = New System.Drawing.Point(217, 162)
        Me.gbCldBevNCarbTx.Name = "gbCldBevNCarbTx"
        Me.gbCldBevNCarbTx.Size = New System.Drawing.Size(84, 38)
        Me.gbCldBevNCarbTx.TabIndex = 13
        Me.gbCldBevNCarbTx.TabStop = False
        Me.gbCldBevNCarbTx.Text = "Taxed?"
        '
        'rbCldBevNCarbTxN
        '
        Me.rbCldBevNCarbTxN.AutoSize = True
        Me.rbCldBevNCarbTxN.Location = New System.Drawing.Point(45, 15)
        Me.rbCldBevNCarbTxN.Name = "rbCldBevNCarbTxN"
        Me.rbCldBevNCarbTxN.Size = New System.Drawing.Size(34, 17)
        Me.rbCldBevNCarbTxN.TabIndex = 1
        Me.rbCldBevNCarbTxN.TabStop = True
        Me.rbCldBevNCarbTxN.Text = "N"
        Me.rbCldBevNCarbTxN.UseVisualStyleBackColor = True
        '
        'rbCldBevNCarbTxY
        '
        Me.rbCldBevNCarbTxY.AutoSize = True
        Me.rbCldBevNCarbTxY.Location = New System.Drawing.Point(6, 15)
        Me.rbCldBevNCarbTxY.Name = "rbCldBevNCarbTxY"
        Me.rbCldBevNCarbTxY.Size = New System.Drawing.Size(33, 17)
        Me.rbCldBevNCarbTxY.TabIndex = 0
        Me.rbCldBevNCarbTxY.TabStop = True
        Me.rbCldBevNCarbTxY.Text = "Y"
        Me.rbCldBevNCarbTxY.UseVisualStyleBackColor = True
        '
        'gbCldBevWtrBtl
        '
        Me.gbCldBevWtrBtl.BackColor = System.Drawing.Color.Black
        Me.gbCldBevWtrBtl.Controls.Add(Me.rbCldBevWtrBtlN)
        Me.gbCldBevWtrBtl.Controls.Add(Me.rbCldBevWtrBtlY)
        Me.gbCldBevWtrBtl.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbCldBevWtrBtl.Location = New System.Drawing.Point(307, 30)
        Me.gbCldBevWtrBtl.Name = "gbCldBevWtrBtl"
        Me.gbCldBevWtrBtl.Size = New System.Drawing.Size(101, 38)
        Me.gbCldBevWtrBtl.TabIndex = 8
        Me.gbCldBevWtrBtl.TabStop = False
        Me.gbCldBevWtrBtl.Text = "Bottle Deposit"
        '
        'rbCldBevWtrBtlN
        '
        Me.rbCldBevWtrBtlN.AutoSize = True
        Me.rbCldBevWtrBtlN.Location = New System.Drawing.Point(45, 15)
        Me.rbCldBevWtrBtlN.Name = "rbCldBevWtrBtlN"
        Me.rbCldBevWtrBtlN.Size = New System.Drawing.Size(34, 17)
        Me.rbCldBevWtrBtlN.TabIndex = 1
        Me.rbCldBevWtrBtlN.TabStop = True
        Me.rbCldBevWtrBtlN.Text = "N"
        Me.rbCldBevWtrBtlN.UseVisualStyleBackColor = True
        '
        'rbCldBevWtrBtlY
        '
        Me.rbCldBevWtrBtlY.AutoSize = True
        Me.rbCldBevWtrBtlY.Location = New System.Drawing.Point(6, 15)
        Me.rbCldBevWtrBtlY.Name = "rbCldBevWtrBtlY"
        Me.rbCldBevWtrBtlY.Size = New System.Drawing.Size(33, 17)
        Me.rbCldBevWtrBtlY.TabIndex = 0
        Me.rbCldBevWtrBtlY.TabStop = True
        Me.rbCldBevWtrBtlY.Text = "Y"
        Me.rbCldBevWtrBtlY.UseVisualStyleBackColor = True
        '
        'gbCldBevWtrTx
        '
        Me.gbCldBevWtrTx.BackColor = System.Drawing.Color.Black
        Me.gbCldBevWtrTx.Controls.Add(Me.rbCldBevWtrTxN)
        Me.gbCldBevWtrTx.Controls.Add(Me.rbCldBevWtrTxY)
        Me.gbCldBevWtrTx.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbCldBevWtrTx.Location = New System.Drawing.Point(217, 30)
        Me.gbCldBevWtrTx.Name = "gbCldBevWtrTx"
        Me.gbCldBevWtrTx.Size = New System.Drawing.Size(84, 38)
        Me.gbCldBevWtrTx.TabIndex = 7
        Me.gbCldBevWtrTx.TabStop = False
        Me.gbCldBevWtrTx.Text = "Taxed?"
        '
        'rbCldBevWtrTxN
        '
        Me.rbCldBevWtrTxN.AutoSize = True
        Me.rbCldBevWtrTxN.Location = New System.Drawing.Point(45, 15)
        Me.rbCldBevWtrTxN.Name = "rbCldBevWtrTxN"
        Me.rbCldBevWtrTxN.Size = New System.Drawing.Size(34, 17)
        Me.rbCldBevWtrTxN.TabIndex = 1
        Me.rbCldBevWtrTxN.TabStop = True
        Me.rbCldBevWtrTxN.Text = "N"
        Me.rbCldBevWtrTxN.UseVisualStyleBackColor = True
        '
        'rbCldBevWtrTxY
        '
        Me.rbCldBevWtrTxY.AutoSize = True
        Me.rbCldBevWtrTxY.Location = New System.Drawing.Point(6, 15)
        Me.rbCldBevWtrTxY.Name = "rbCldBevWtrTxY"
        Me.rbCldBevWtrTxY.Size = New System.Drawing.Size(33, 17)
        Me.rbCldBevWtrTxY.TabIndex = 0
        Me.rbCldBevWtrTxY.TabStop = True
        Me.rbCldBevWtrTxY.Text = "Y"
        Me.rbCldBevWtrTxY.UseVisualStyleBackColor = True
        '
        'lblCldBevBtlDep
        '
        Me.lblCldBevBtlDep.AutoSize = True
        Me.lblCldBevBtlDep.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCldBevBtlDep.ForeColor = System.Drawing.Color.Yellow
        Me.lblCldBevBtlDep.Location = New System.Drawing.Point(18, 317)
        Me.lblCldBevBtlDep.Name = "lblCldBevBtlDep"
        Me.lblCldBevBtlDep.Size = New System.Drawing.Size(87, 13)
        Me.lblCldBevBtlDep.TabIndex = 31
        Me.lblCldBevBtlDep.Text = "Bottle Deposit"
        '
        'BtlDeposit
        '
        Me.BtlDeposit.Location = New System.Drawing.Point(111, 310)
        Me.BtlDeposit.Name = "BtlDeposit"
        Me.BtlDeposit.Size = New System.Drawing.Size(100, 20)
        Me.BtlDeposit.TabIndex = 6
        '
        'lblCldBevPrice
        '
        Me.lblCldBevPrice.AutoSize = True
        Me.lblCldBevPrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCldBevPrice.Location = New System.Drawing.Point(138, 30)
        Me.lblCldBevPrice.Name = "lblCldBevPrice"
        Me.lblCldBevPrice.Size = New System.Drawing.Size(36, 13)
        Me.lblCldBevPrice.TabIndex = 25
        Me.lblCldBevPrice.Text = "Price"
        '
        'lblCldBevOptnl
        '
        Me.lblCldBevOptnl.AutoSize = True
        Me.lblCldBevOptnl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCldBevOptnl.ForeColor = System.Drawing.Color.Yellow
        Me.lblCldBevOptnl.Location = New System.Drawing.Point(51, 271)
        Me.lblCldBevOptnl.Name = "lblCldBevOptnl"
        Me.lblCldBevOptnl.Size = New System.Drawing.Size(54, 13)
        Me.lblCldBevOptnl.TabIndex = 12
        Me.lblCldBevOptnl.Text = "Optional"
        '
        'opt
        '
        Me.opt.Location = New System.Drawing.Point(111, 264)
        Me.opt.Name = "opt"
        Me.opt.Size = New System.Drawing.Size(100, 20)
        Me.opt.TabIndex = 5
        '
        'lblCldBevCarb
        '
        Me.lblCldBevCarb.AutoSize = True
        Me.lblCldBevCarb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCldBevCarb.ForeColor = System.Drawing.Color.Yellow
        Me.lblCldBevCarb.Location = New System.Drawing.Point(33, 222)
        Me.lblCldBevCarb.Name = "lblCldBevCarb"
        Me.lblCldBevCarb.Size = New System.Drawing.Size(72, 13)
        Me.lblCldBevCarb.TabIndex = 10
        Me.lblCldBevCarb.Text = "Carbonated"
        '
        'carb
        '
        Me.carb.Location = New System.Drawing.Point(111, 216)
        Me.carb.Name = "carb"
        Me.carb.Size = New System.Drawing.Size(100, 20)
        Me.carb.TabIndex = 4
        '
        'lblCldBevNCarb
        '
        Me.lblCldBevNCarb.AutoSize = True
        Me.lblCldBevNCarb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCldBevNCarb.ForeColor = System.Drawing.Color.Yellow
        Me.lblCldBevNCarb.Location = New System.Drawing.Point(6, 176)
        Me.lblCldBevNCarb.Name = "lblCldBevNCarb"
        Me.lblCldBevNCarb.Size = New System.Drawing.Size(99, 13)
        Me.lblCldBevNCarb.TabIndex = 8
        Me.lblCldBevNCarb.Text = "Non-Carbonated"
        '
        'ncarb
        '
        Me.ncarb.Location = New System.Drawing.Point(111, 171)
        Me.ncarb.Name = "ncarb"
        Me.ncarb.Size = New System.Drawing.Size(100, 20)
        Me.ncarb.TabIndex = 3
        '
        'lblCldBevTea
        '
        Me.lblCldBevTea.AutoSize = True
        Me.lblCldBevTea.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCldBevTea.ForeColor = System.Drawing.Color.Yellow
        Me.lblCldBevTea.Location = New System.Drawing.Point(12, 130)
        Me.lblCldBevTea.Name = "lblCldBevTea"
        Me.lblCldBevTea.Size = New System.Drawing.Size(93, 13)
        Me.lblCldBevTea.TabIndex = 6
        Me.lblCldBevTea.Text = "Tea/Lemonade"
        '
        'tea
        '
        Me.tea.Location = New System.Drawing.Point(111, 126)
        Me.tea.Name = "tea"
        Me.tea.Size = New System.Drawing.Size(100, 20)
        Me.tea.TabIndex = 2
        '
        'lblCldBevSoda
        '
        Me.lblCldBevSoda.AutoSize = True
        Me.lblCldBevSoda.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCldBevSoda.ForeColor = System.Drawing.Color.Yellow
        Me.lblCldBevSoda.Location = New System.Drawing.Point(69, 89)
        Me.lblCldBevSoda.Name = "lblCldBevSoda"
        Me.lblCldBevSoda.Size = New System.Drawing.Size(36, 13)
        Me.lblCldBevSoda.TabIndex = 4
        Me.lblCldBevSoda.Text = "Soda"
        '
        'soda
        '
        Me.soda.Location = New System.Drawing.Point(111, 86)
        Me.soda.Name = "soda"
        Me.soda.Size = New System.Drawing.Size(100, 20)
        Me.soda.TabIndex = 1
        '
        'lblCldBevWtr
        '
        Me.lblCldBevWtr.AutoSize = True
        Me.lblCldBevWtr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCldBevWtr.ForeColor = System.Drawing.Color.Yellow
        Me.lblCldBevWtr.Location = New System.Drawing.Point(64, 49)
        Me.lblCldBevWtr.Name = "lblCldBevWtr"
        Me.lblCldBevWtr.Size = New System.Drawing.Size(41, 13)
        Me.lblCldBevWtr.TabIndex = 1
        Me.lblCldBevWtr.Text = "Water"
        '
        'water
        '
        Me.water.Location = New System.Drawing.Point(111, 47)
        Me.water.Name = "water"
        Me.water.Size = New System.Drawing.Size(100, 20)
        Me.water.TabIndex = 0
        '
        'TabPage_Catering
        '
        Me.TabPage_Catering.BackgroundImage = CType(resources.GetObject("TabPage_Catering.BackgroundImage"), System.Drawing.Image)
        Me.TabPage_Catering.Controls.Add(Me.gbCSAtHome)
        Me.TabPage_Catering.Controls.Add(Me.gbToGoIC)
        Me.TabPage_Catering.Controls.Add(Me.pbToGo)
        Me.TabPage_Catering.Controls.Add(Me.gbCaterCake)
        Me.TabPage_Catering.Controls.Add(Me.gbCaterIC)
        Me.TabPage_Catering.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_Catering.Name = "TabPage_Catering"
        Me.TabPage_Catering.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Catering.Size = New System.Drawing.Size(822, 643)
        Me.TabPage_Catering.TabIndex = 4
        Me.TabPage_Catering.Text = "To Go"
        Me.TabPage_Catering.UseVisualStyleBackColor = True
        '
        'gbCSAtHome
        '
        Me.gbCSAtHome.BackColor = System.Drawing.Color.Gray
        Me.gbCSAtHome.Controls.Add(Me.gbCSAtHomeTx)
        Me.gbCSAtHome.Controls.Add(Me.ctr_gg32)
        Me.gbCSAtHome.Controls.Add(Me.ctr_gg04)
        Me.gbCSAtHome.Controls.Add(Me.lblCSatHome32oz)
        Me.gbCSAtHome.Controls.Add(Me.lblCSatHome4oz)
        Me.gbCSAtHome.Controls.Add(Me.ctr_gg08)
        Me.gbCSAtHome.Controls.Add(Me.lblCSatHome8oz)
        Me.gbCSAtHome.ForeColor = System.Drawing.Color.White
        Me.gbCSAtHome.Location = New System.Drawing.Point(557, 490)
        Me.gbCSAtHome.Name = "gbCSAtHome"
        Me.gbCSAtHome.Size = New System.Drawing.Size(247, 145)
        Me.gbCSAtHome.TabIndex = 3
        Me.gbCSAtHome.TabStop = False
        Me.gbCSAtHome.Text = "Frostline at Home"
        '
        'gbCSAtHomeTx
        '
        Me.gbCSAtHomeTx.BackColor = System.Drawing.Color.Black
        Me.gbCSAtHomeTx.Controls.Add(Me.rbCSAtHomeTxN)
        Me.gbCSAtHomeTx.Controls.Add(Me.rbCSAtHomeTxY)
        Me.gbCSAtHomeTx.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.gbCSAtHomeTx.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbCSAtHomeTx.Location = New System.Drawing.Point(3, 98)
        Me.gbCSAtHomeTx.Name = "gbCSAtHomeTx"
        Me.gbCSAtHomeTx.Size = New System.Drawing.Size(241, 44)
        Me.gbCSAtHomeTx.TabIndex = 99
        Me.gbCSAtHomeTx.TabStop = False
        Me.gbCSAtHomeTx.Text = "Can this group ever be taxed?"
        '
        'rbCSAtHomeTxN
        '
        Me.rbCSAtHomeTxN.AutoSize = True
        Me.rbCSAtHomeTxN.Location = New System.Drawing.Point(45, 15)
        Me.rbCSAtHomeTxN.Name = "rbCSAtHomeTxN"
        Me.rbCSAtHomeTxN.Size = New System.Drawing.Size(34, 17)
        Me.rbCSAtHomeTxN.TabIndex = 1
        Me.rbCSAtHomeTxN.TabStop = True
        Me.rbCSAtHomeTxN.Text = "N"
        Me.rbCSAtHomeTxN.UseVisualStyleBackColor = True
        '
        'rbCSAtHomeTxY
        '
        Me.rbCSAtHomeTxY.AutoSize = True
        Me.rbCSAtHomeTxY.Location = New System.Drawing.Point(6, 15)
        Me.rbCSAtHomeTxY.Name = "rbCSAtHomeTxY"
        Me.rbCSAtHomeTxY.Size = New System.Drawing.Size(33, 17)
        Me.rbCSAtHomeTxY.TabIndex = 0
        Me.rbCSAtHomeTxY.TabStop = True
        Me.rbCSAtHomeTxY.Text = "Y"
        Me.rbCSAtHomeTxY.UseVisualStyleBackColor = True
        '
        'ctr_gg32
        '
        Me.ctr_gg32.Location = New System.Drawing.Point(4, 71)
        Me.ctr_gg32.Name = "ctr_gg32"
        Me.ctr_gg32.Size = New System.Drawing.Size(100, 20)
        Me.ctr_gg32.TabIndex = 2
        '
        'ctr_gg04
        '
        Me.ctr_gg04.Location = New System.Drawing.Point(4, 19)
        Me.ctr_gg04.Name = "ctr_gg04"
        Me.ctr_gg04.Size = New System.Drawing.Size(100, 20)
        Me.ctr_gg04.TabIndex = 0
        '
        'lblCSatHome32oz
        '
        Me.lblCSatHome32oz.AutoSize = True
        Me.lblCSatHome32oz.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCSatHome32oz.Location = New System.Drawing.Point(110, 74)
        Me.lblCSatHome32oz.Name = "lblCSatHome32oz"
        Me.lblCSatHome32oz.Size = New System.Drawing.Size(62, 13)
        Me.lblCSatHome32oz.TabIndex = 45
        Me.lblCSatHome32oz.Text = "32 Ounce"
        '
        'lblCSatHome4oz
        '
        Me.lblCSatHome4oz.AutoSize = True
        Me.lblCSatHome4oz.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCSatHome4oz.Location = New System.Drawing.Point(110, 22)
        Me.lblCSatHome4oz.Name = "lblCSatHome4oz"
        Me.lblCSatHome4oz.Size = New System.Drawing.Size(55, 13)
        Me.lblCSatHome4oz.TabIndex = 20
        Me.lblCSatHome4oz.Text = "4 Ounce"
        '
        'ctr_gg08
        '
        Me.ctr_gg08.Location = New System.Drawing.Point(4, 45)
        Me.ctr_gg08.Name = "ctr_gg08"
        Me.ctr_gg08.Size = New System.Drawing.Size(100, 20)
        Me.ctr_gg08.TabIndex = 1
        '
        'lblCSatHome8oz
        '
        Me.lblCSatHome8oz.AutoSize = True
        Me.lblCSatHome8oz.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCSatHome8oz.Location = New System.Drawing.Point(110, 48)
        Me.lblCSatHome8oz.Name = "lblCSatHome8oz"
        Me.lblCSatHome8oz.Size = New System.Drawing.Size(55, 13)
        Me.lblCSatHome8oz.TabIndex = 22
        Me.lblCSatHome8oz.Text = "8 Ounce"
        '
        'gbToGoIC
        '
        Me.gbToGoIC.BackColor = System.Drawing.Color.Gray
        Me.gbToGoIC.Controls.Add(Me.gbToGoICTx)
        Me.gbToGoIC.Controls.Add(Me.lblToGoClCt)
        Me.gbToGoIC.Controls.Add(Me.lblToGoClCtGHIt)
        Me.gbToGoIC.Controls.Add(Me.ctr_ccgh)
        Me.gbToGoIC.Controls.Add(Me.lblToGoClCtLVIt)
        Me.gbToGoIC.Controls.Add(Me.ctr_cclv)
        Me.gbToGoIC.Controls.Add(Me.lblToGoClCtLKIt)
        Me.gbToGoIC.Controls.Add(Me.ctr_cclk)
        Me.gbToGoIC.Controls.Add(Me.lblToGoClCtKd)
        Me.gbToGoIC.Controls.Add(Me.ctr_cckd)
        Me.gbToGoIC.Controls.Add(Me.lblToGoSign)
        Me.gbToGoIC.Controls.Add(Me.lblToGoSignEvBdy)
        Me.gbToGoIC.Controls.Add(Me.sgeb)
        Me.gbToGoIC.Controls.Add(Me.lblToGoSignOurs)
        Me.gbToGoIC.Controls.Add(Me.sgor)
        Me.gbToGoIC.Controls.Add(Me.lblToGoSignMine)
        Me.gbToGoIC.Controls.Add(Me.sgmn)
        Me.gbToGoIC.Controls.Add(Me.lblToGoCreate)
        Me.gbToGoIC.Controls.Add(Me.lblToGoPlain)
        Me.gbToGoIC.Controls.Add(Me.lblToGoCreateEvBdy)
        Me.gbToGoIC.Controls.Add(Me.creb)
        Me.gbToGoIC.Controls.Add(Me.lblToGoCreateOurs)
        Me.gbToGoIC.Controls.Add(Me.cror)
        Me.gbToGoIC.Controls.Add(Me.lblToGoCreateMine)
        Me.gbToGoIC.Controls.Add(Me.crmn)
        Me.gbToGoIC.Controls.Add(Me.lblToGoPlainEvBdy)
        Me.gbToGoIC.Controls.Add(Me.ICEB)
        Me.gbToGoIC.Controls.Add(Me.lblToGoPlainOurs)
        Me.gbToGoIC.Controls.Add(Me.ICOR)
        Me.gbToGoIC.Controls.Add(Me.lblToGoPlainMine)
        Me.gbToGoIC.Controls.Add(Me.ICMN)
        Me.gbToGoIC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbToGoIC.ForeColor = System.Drawing.Color.White
        Me.gbToGoIC.Location = New System.Drawing.Point(6, 107)
        Me.gbToGoIC.Name = "gbToGoIC"
        Me.gbToGoIC.Size = New System.Drawing.Size(247, 531)
        Me.gbToGoIC.TabIndex = 0
        Me.gbToGoIC.TabStop = False
        Me.gbToGoIC.Text = "ToGo - Ice Cream"
        '
        'gbToGoICTx
        '
        Me.gbToGoICTx.BackColor = System.Drawing.Color.Black
        Me.gbToGoICTx.Controls.Add(Me.rbToGoICTxN)
        Me.gbToGoICTx.Controls.Add(Me.rbToGoICTxY)
        Me.gbToGoICTx.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.gbToGoICTx.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbToGoICTx.Location = New System.Drawing.Point(3, 484)
        Me.gbToGoICTx.Name = "gbToGoICTx"
        Me.gbToGoICTx.Size = New System.Drawing.Size(241, 44)
        Me.gbToGoICTx.TabIndex = 99
        Me.gbToGoICTx.TabStop = False
        Me.gbToGoICTx.Text = "Can this group ever be taxed?"
        '
        'rbToGoICTxN
        '
        Me.rbToGoICTxN.AutoSize = True
        Me.rbToGoICTxN.Location = New System.Drawing.Point(45, 15)
        Me.rbToGoICTxN.Name = "rbToGoICTxN"
        Me.rbToGoICTxN.Size = New System.Drawing.Size(34, 17)
        Me.rbToGoICTxN.TabIndex = 1
        Me.rbToGoICTxN.TabStop = True
        Me.rbToGoICTxN.Text = "N"
        Me.rbToGoICTxN.UseVisualStyleBackColor = True
        '
        'rbToGoICTxY
        '
        Me.rbToGoICTxY.AutoSize = True
        Me.rbToGoICTxY.Location = New System.Drawing.Point(6, 15)
        Me.rbToGoICTxY.Name = "rbToGoICTxY"
        Me.rbToGoICTxY.Size = New System.Drawing.Size(33, 17)
        Me.rbToGoICTxY.TabIndex = 0
        Me.rbToGoICTxY.TabStop = True
        Me.rbToGoICTxY.Text = "Y"
        Me.rbToGoICTxY.UseVisualStyleBackColor = True
        '
        'lblToGoClCt
        '
        Me.lblToGoClCt.AutoSize = True
        Me.lblToGoClCt.ForeColor = System.Drawing.Color.Yellow
        Me.lblToGoClCt.Location = New System.Drawing.Point(6, 338)
        Me.lblToGoClCt.Name = "lblToGoClCt"
        Me.lblToGoClCt.Size = New System.Drawing.Size(59, 13)
        Me.lblToGoClCt.TabIndex = 41
        Me.lblToGoClCt.Text = "Cool Cart"
        '
        'lblToGoClCtGHIt
        '
        Me.lblToGoClCtGHIt.AutoSize = True
        Me.lblToGoClCtGHIt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblToGoClCtGHIt.Location = New System.Drawing.Point(112, 438)
        Me.lblToGoClCtGHIt.Name = "lblToGoClCtGHIt"
        Me.lblToGoClCtGHIt.Size = New System.Drawing.Size(84, 13)
        Me.lblToGoClCtGHIt.TabIndex = 40
        Me.lblToGoClCtGHIt.Text = "Gotta Have It"
        '
        'ctr_ccgh
        '
        Me.ctr_ccgh.Location = New System.Drawing.Point(6, 435)
        Me.ctr_ccgh.Name = "ctr_ccgh"
        Me.ctr_ccgh.Size = New System.Drawing.Size(100, 20)
        Me.ctr_ccgh.TabIndex = 12
        '
        'lblToGoClCtLVIt
        '
        Me.lblToGoClCtLVIt.AutoSize = True
        Me.lblToGoClCtLVIt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblToGoClCtLVIt.Location = New System.Drawing.Point(112, 412)
        Me.lblToGoClCtLVIt.Name = "lblToGoClCtLVIt"
        Me.lblToGoClCtLVIt.Size = New System.Drawing.Size(47, 13)
        Me.lblToGoClCtLVIt.TabIndex = 38
        Me.lblToGoClCtLVIt.Text = "Love It"
        '
        'ctr_cclv
        '
        Me.ctr_cclv.Location = New System.Drawing.Point(6, 409)
        Me.ctr_cclv.Name = "ctr_cclv"
        Me.ctr_cclv.Size = New System.Drawing.Size(100, 20)
        Me.ctr_cclv.TabIndex = 11
        '
        'lblToGoClCtLKIt
        '
        Me.lblToGoClCtLKIt.AutoSize = True
        Me.lblToGoClCtLKIt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblToGoClCtLKIt.Location = New System.Drawing.Point(112, 386)
        Me.lblToGoClCtLKIt.Name = "lblToGoClCtLKIt"
        Me.lblToGoClCtLKIt.Size = New System.Drawing.Size(43, 13)
        Me.lblToGoClCtLKIt.TabIndex = 36
        Me.lblToGoClCtLKIt.Text = "Like It"
        '
        'ctr_cclk
        '
        Me.ctr_cclk.Location = New System.Drawing.Point(6, 383)
        Me.ctr_cclk.Name = "ctr_cclk"
        Me.ctr_cclk.Size = New System.Drawing.Size(100, 20)
        Me.ctr_cclk.TabIndex = 10
        '
        'lblToGoClCtKd
        '
        Me.lblToGoClCtKd.AutoSize = True
        Me.lblToGoClCtKd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblToGoClCtKd.Location = New System.Drawing.Point(112, 360)
        Me.lblToGoClCtKd.Name = "lblToGoClCtKd"
        Me.lblToGoClCtKd.Size = New System.Drawing.Size(31, 13)
        Me.lblToGoClCtKd.TabIndex = 34
        Me.lblToGoClCtKd.Text = "Kids"
        '
        'ctr_cckd
        '
        Me.ctr_cckd.Location = New System.Drawing.Point(6, 357)
        Me.ctr_cckd.Name = "ctr_cckd"
        Me.ctr_cckd.Size = New System.Drawing.Size(100, 20)
        Me.ctr_cckd.TabIndex = 9
        '
        'lblToGoSign
        '
        Me.lblToGoSign.AutoSize = True
        Me.lblToGoSign.ForeColor = System.Drawing.Color.Yellow
        Me.lblToGoSign.Location = New System.Drawing.Point(6, 240)
        Me.lblToGoSign.Name = "lblToGoSign"
        Me.lblToGoSign.Size = New System.Drawing.Size(219, 13)
        Me.lblToGoSign.TabIndex = 32
        Me.lblToGoSign.Text = "Signature Creations - Drive Thru Only"
        '
        'lblToGoSignEvBdy
        '
        Me.lblToGoSignEvBdy.AutoSize = True
        Me.lblToGoSignEvBdy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblToGoSignEvBdy.Location = New System.Drawing.Point(112, 311)
        Me.lblToGoSignEvBdy.Name = "lblToGoSignEvBdy"
        Me.lblToGoSignEvBdy.Size = New System.Drawing.Size(72, 13)
        Me.lblToGoSignEvBdy.TabIndex = 28
        Me.lblToGoSignEvBdy.Text = "Everybodys"
        '
        'sgeb
        '
        Me.sgeb.Location = New System.Drawing.Point(6, 308)
        Me.sgeb.Name = "sgeb"
        Me.sgeb.Size = New System.Drawing.Size(100, 20)
        Me.sgeb.TabIndex = 8
        '
        'lblToGoSignOurs
        '
        Me.lblToGoSignOurs.AutoSize = True
        Me.lblToGoSignOurs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblToGoSignOurs.Location = New System.Drawing.Point(112, 285)
        Me.lblToGoSignOurs.Name = "lblToGoSignOurs"
        Me.lblToGoSignOurs.Size = New System.Drawing.Size(33, 13)
        Me.lblToGoSignOurs.TabIndex = 26
        Me.lblToGoSignOurs.Text = "Ours"
        '
        'sgor
        '
        Me.sgor.Location = New System.Drawing.Point(6, 282)
        Me.sgor.Name = "sgor"
        Me.sgor.Size = New System.Drawing.Size(100, 20)
        Me.sgor.TabIndex = 7
        '
        'lblToGoSignMine
        '
        Me.lblToGoSignMine.AutoSize = True
        Me.lblToGoSignMine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblToGoSignMine.Location = New System.Drawing.Point(112, 259)
        Me.lblToGoSignMine.Name = "lblToGoSignMine"
        Me.lblToGoSignMine.Size = New System.Drawing.Size(34, 13)
        Me.lblToGoSignMine.TabIndex = 27
        Me.lblToGoSignMine.Text = "Mine"
        '
        'sgmn
        '
        Me.sgmn.Location = New System.Drawing.Point(6, 256)
        Me.sgmn.Name = "sgmn"
        Me.sgmn.Size = New System.Drawing.Size(100, 20)
        Me.sgmn.TabIndex = 6
        '
        'lblToGoCreate
        '
        Me.lblToGoCreate.AutoSize = True
        Me.lblToGoCreate.ForeColor = System.Drawing.Color.Yellow
        Me.lblToGoCreate.Location = New System.Drawing.Point(6, 136)
        Me.lblToGoCreate.Name = "lblToGoCreate"
        Me.lblToGoCreate.Size = New System.Drawing.Size(195, 13)
        Me.lblToGoCreate.TabIndex = 25
        Me.lblToGoCreate.Text = "Create Your Own - Same as Plain"
        '
        'lblToGoPlain
        '
        Me.lblToGoPlain.AutoSize = True
        Me.lblToGoPlain.ForeColor = System.Drawing.Color.Yellow
        Me.lblToGoPlain.Location = New System.Drawing.Point(6, 25)
        Me.lblToGoPlain.Name = "lblToGoPlain"
        Me.lblToGoPlain.Size = New System.Drawing.Size(35, 13)
        Me.lblToGoPlain.TabIndex = 24
        Me.lblToGoPlain.Text = "Plain"
        '
        'lblToGoCreateEvBdy
        '
        Me.lblToGoCreateEvBdy.AutoSize = True
        Me.lblToGoCreateEvBdy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblToGoCreateEvBdy.Location = New System.Drawing.Point(112, 207)
        Me.lblToGoCreateEvBdy.Name = "lblToGoCreateEvBdy"
        Me.lblToGoCreateEvBdy.Size = New System.Drawing.Size(72, 13)
        Me.lblToGoCreateEvBdy.TabIndex = 15
        Me.lblToGoCreateEvBdy.Text = "Everybodys"
        '
        'creb
        '
        Me.creb.Location = New System.Drawing.Point(6, 204)
        Me.creb.Name = "creb"
        Me.creb.Size = New System.Drawing.Size(100, 20)
        Me.creb.TabIndex = 5
        Me.creb.TabStop = False
        '
        'lblToGoCreateOurs
        '
        Me.lblToGoCreateOurs.AutoSize = True
        Me.lblToGoCreateOurs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblToGoCreateOurs.Location = New System.Drawing.Point(112, 181)
        Me.lblToGoCreateOurs.Name = "lblToGoCreateOurs"
        Me.lblToGoCreateOurs.Size = New System.Drawing.Size(33, 13)
        Me.lblToGoCreateOurs.TabIndex = 13
        Me.lblToGoCreateOurs.Text = "Ours"
        '
        'cror
        '
        Me.cror.Location = New System.Drawing.Point(6, 178)
        Me.cror.Name = "cror"
        Me.cror.Size = New System.Drawing.Size(100, 20)
        Me.cror.TabIndex = 4
        Me.cror.TabStop = False
        '
        'lblToGoCreateMine
        '
        Me.lblToGoCreateMine.AutoSize = True
        Me.lblToGoCreateMine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblToGoCreateMine.Location = New System.Drawing.Point(112, 155)
        Me.lblToGoCreateMine.Name = "lblToGoCreateMine"
        Me.lblToGoCreateMine.Size = New System.Drawing.Size(34, 13)
        Me.lblToGoCreateMine.TabIndex = 14
        Me.lblToGoCreateMine.Text = "Mine"
        '
        'crmn
        '
        Me.crmn.Location = New System.Drawing.Point(6, 152)
        Me.crmn.Name = "crmn"
        Me.crmn.Size = New System.Drawing.Size(100, 20)
        Me.crmn.TabIndex = 3
        Me.crmn.TabStop = False
        '
        'lblToGoPlainEvBdy
        '
        Me.lblToGoPlainEvBdy.AutoSize = True
        Me.lblToGoPlainEvBdy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblToGoPlainEvBdy.Location = New System.Drawing.Point(112, 100)
        Me.lblToGoPlainEvBdy.Name = "lblToGoPlainEvBdy"
        Me.lblToGoPlainEvBdy.Size = New System.Drawing.Size(72, 13)
        Me.lblToGoPlainEvBdy.TabIndex = 9
        Me.lblToGoPlainEvBdy.Text = "Everybodys"
        '
        'ICEB
        '
        Me.ICEB.Location = New System.Drawing.Point(6, 97)
        Me.ICEB.Name = "ICEB"
        Me.ICEB.Size = New System.Drawing.Size(100, 20)
        Me.ICEB.TabIndex = 2
        '
        'lblToGoPlainOurs
        '
        Me.lblToGoPlainOurs.AutoSize = True
        Me.lblToGoPlainOurs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblToGoPlainOurs.Location = New System.Drawing.Point(112, 74)
        Me.lblToGoPlainOurs.Name = "lblToGoPlainOurs"
        Me.lblToGoPlainOurs.Size = New System.Drawing.Size(33, 13)
        Me.lblToGoPlainOurs.TabIndex = 7
        Me.lblToGoPlainOurs.Text = "Ours"
        '
        'ICOR
        '
        Me.ICOR.Location = New System.Drawing.Point(6, 71)
        Me.ICOR.Name = "ICOR"
        Me.ICOR.Size = New System.Drawing.Size(100, 20)
        Me.ICOR.TabIndex = 1
        '
        'lblToGoPlainMine
        '
        Me.lblToGoPlainMine.AutoSize = True
        Me.lblToGoPlainMine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblToGoPlainMine.Location = New System.Drawing.Point(112, 48)
        Me.lblToGoPlainMine.Name = "lblToGoPlainMine"
        Me.lblToGoPlainMine.Size = New System.Drawing.Size(34, 13)
        Me.lblToGoPlainMine.TabIndex = 8
        Me.lblToGoPlainMine.Text = "Mine"
        '
        'ICMN
        '
        Me.ICMN.Location = New System.Drawing.Point(6, 45)
        Me.ICMN.Name = "ICMN"
        Me.ICMN.Size = New System.Drawing.Size(100, 20)
        Me.ICMN.TabIndex = 0
        '
        'pbToGo
        '
        Me.pbToGo.Image = CType(resources.GetObject("pbToGo.Image"), System.Drawing.Image)
        Me.pbToGo.Location = New System.Drawing.Point(6, 6)
        Me.pbToGo.Name = "pbToGo"
        Me.pbToGo.Size = New System.Drawing.Size(804, 96)
        Me.pbToGo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbToGo.TabIndex = 27
        Me.pbToGo.TabStop = False
        '
        'gbCaterCake
        '
        Me.gbCaterCake.BackColor = System.Drawing.Color.Gray
        Me.gbCaterCake.Controls.Add(Me.gbCaterCakeTx)
        Me.gbCaterCake.Controls.Add(Me.lblCatCakeAdd)
        Me.gbCaterCake.Controls.Add(Me.lblCatCakeCust)
        Me.gbCaterCake.Controls.Add(Me.lblCatCakeSign)
        Me.gbCaterCake.Controls.Add(Me.lblCatCakeCustLgRc)
        Me.gbCaterCake.Controls.Add(Me.ctr_cs_cake_lrec)
        Me.gbCaterCake.Controls.Add(Me.lblCatCakeCustSmRc)
        Me.gbCaterCake.Controls.Add(Me.ctr_cs_cake_srec)
        Me.gbCaterCake.Controls.Add(Me.lblCatCakeCustLgRd)
        Me.gbCaterCake.Controls.Add(Me.ctr_cs_cake_lrnd)
        Me.gbCaterCake.Controls.Add(Me.lblCatCakeCustSmRd)
        Me.gbCaterCake.Controls.Add(Me.ctr_cs_cake_srnd)
        Me.gbCaterCake.Controls.Add(Me.lblCatCakeSignLgRc)
        Me.gbCaterCake.Controls.Add(Me.ctr_sg_cake_lrec)
        Me.gbCaterCake.Controls.Add(Me.lblCatCakeSignSmRc)
        Me.gbCaterCake.Controls.Add(Me.ctr_sg_cake_srec)
        Me.gbCaterCake.Controls.Add(Me.lblCatCakeSignLgRd)
        Me.gbCaterCake.Controls.Add(Me.ctr_sg_cake_lrnd)
        Me.gbCaterCake.Controls.Add(Me.lblCatCakeSignSmRd)
        Me.gbCaterCake.Controls.Add(Me.ctr_sg_cake_srnd)
        Me.gbCaterCake.Controls.Add(Me.lblCatCakeSignPet)
        Me.gbCaterCake.Controls.Add(Me.ctr_sg_cake_pet)
        Me.gbCaterCake.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbCaterCake.ForeColor = System.Drawing.Color.White
        Me.gbCaterCake.Location = New System.Drawing.Point(557, 107)
        Me.gbCaterCake.Name = "gbCaterCake"
        Me.gbCaterCake.Size = New System.Drawing.Size(247, 378)
        Me.gbCaterCake.TabIndex = 2
        Me.gbCaterCake.TabStop = False
        Me.gbCaterCake.Text = "Catering - Cakes"
        '
        'gbCaterCakeTx
        '
        Me.gbCaterCakeTx.BackColor = System.Drawing.Color.Black
        Me.gbCaterCakeTx.Controls.Add(Me.rbCaterCakeTxN)
        Me.gbCaterCakeTx.Controls.Add(Me.rbCaterCakeTxY)
        Me.gbCaterCakeTx.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.gbCaterCakeTx.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.gbCaterCakeTx.Location = New System.Drawing.Point(3, 331)
        Me.gbCaterCakeTx.Name = "gbCaterCakeTx"
        Me.gbCaterCakeTx.Size = New System.Drawing.Size(241, 44)
        Me.gbCaterCakeTx.TabIndex = 99
        Me.gbCaterCakeTx.TabStop = False
        Me.gbCaterCakeTx.Text = "Can this group ever be taxed?"
        '
        'rbCaterCakeTxN
        '
        Me.rbCaterCakeTxN.AutoSize = True
        Me.rbCaterCakeTxN.Location = New System.Drawing.Point(45, 15)
        Me.rbCaterCakeTxN.Name = "rbCaterCakeTxN"
        Me.rbCaterCakeTxN.Size = New System.Drawing.Size(34, 17)
        Me.rbCaterCakeTxN.TabIndex = 1
        Me.rbCaterCakeTxN.TabStop = True
        Me.rbCaterCakeTxN.Text = "N"
        Me.rbCaterCakeTxN.UseVisualStyleBackColor = True
        '
        'rbCaterCakeTxY
        '
        Me.rbCaterCakeTxY.AutoSize = True
        Me.rbCaterCakeTxY.Location = New System.Drawing.Point(6, 15)
        Me.rbCaterCakeTxY.Name = "rbCaterCakeTxY"
        Me.rbCaterCakeTxY.Size = New System.Drawing.Size(33, 17)
        Me.rbCaterCakeTxY.TabIndex = 0
        Me.rbCaterCakeTxY.TabStop = True
        Me.rbCaterCakeTxY.Text = "Y"
        Me.rbCaterCakeTxY.UseVisualStyleBackColor = True
        '
        'lblCatCakeAdd
        '
        Me.lblCatCakeAdd.AutoSize = True
        Me.lblCatCakeAdd.ForeColor = System.Drawing.Color.Gray
        Me.lblCatCakeAdd.Location = New System.Drawing.Point(6, 292)
        Me.lblCatCakeAdd.Name = "lblCatCakeAdd"
        Me.lblCatCakeAdd.Size = New System.Drawing.Size(47, 13)
        Me.lblCatCakeAdd.TabIndex = 25
        Me.lblCatCakeAdd.Text = "Add on"
        '
        'lblCatCakeCust
        '
        Me.lblCatCakeCust.AutoSize = True
        Me.lblCatCakeCust.ForeColor = System.Drawing.Color.Yellow
        Me.lblCatCakeCust.Location = New System.Drawing.Point(6, 172)
        Me.lblCatCakeCust.Name = "lblCatCakeCust"
        Me.lblCatCakeCust.Size = New System.Drawing.Size(48, 13)
        Me.lblCatCakeCust.TabIndex = 24
        Me.lblCatCakeCust.Text = "Custom"
        '
        'lblCatCakeSign
        '
        Me.lblCatCakeSign.AutoSize = True
        Me.lblCatCakeSign.ForeColor = System.Drawing.Color.Yellow
        Me.lblCatCakeSign.Location = New System.Drawing.Point(6, 25)
        Me.lblCatCakeSign.Name = "lblCatCakeSign"
        Me.lblCatCakeSign.Size = New System.Drawing.Size(61, 13)
        Me.lblCatCakeSign.TabIndex = 23
        Me.lblCatCakeSign.Text = "Signature"
        '
        'lblCatCakeCustLgRc
        '
        Me.lblCatCakeCustLgRc.AutoSize = True
        Me.lblCatCakeCustLgRc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCatCakeCustLgRc.Location = New System.Drawing.Point(111, 269)
        Me.lblCatCakeCustLgRc.Name = "lblCatCakeCustLgRc"
        Me.lblCatCakeCustLgRc.Size = New System.Drawing.Size(101, 13)
        Me.lblCatCakeCustLgRc.TabIndex = 18
        Me.lblCatCakeCustLgRc.Text = "Large Rectangle"
        '
        'ctr_cs_cake_lrec
        '
        Me.ctr_cs_cake_lrec.Location = New System.Drawing.Point(6, 266)
        Me.ctr_cs_cake_lrec.Name = "ctr_cs_cake_lrec"
        Me.ctr_cs_cake_lrec.Size = New System.Drawing.Size(100, 20)
        Me.ctr_cs_cake_lrec.TabIndex = 8
        '
        'lblCatCakeCustSmRc
        '
        Me.lblCatCakeCustSmRc.AutoSize = True
        Me.lblCatCakeCustSmRc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCatCakeCustSmRc.Location = New System.Drawing.Point(110, 243)
        Me.lblCatCakeCustSmRc.Name = "lblCatCakeCustSmRc"
        Me.lblCatCakeCustSmRc.Size = New System.Drawing.Size(99, 13)
        Me.lblCatCakeCustSmRc.TabIndex = 16
        Me.lblCatCakeCustSmRc.Text = "Small Rectangle"
        '
        'ctr_cs_cake_srec
        '
        Me.ctr_cs_cake_srec.Location = New System.Drawing.Point(6, 240)
        Me.ctr_cs_cake_srec.Name = "ctr_cs_cake_srec"
        Me.ctr_cs_cake_srec.Size = New System.Drawing.Size(100, 20)
        Me.ctr_cs_cake_srec.TabIndex = 7
        '
        'lblCatCakeCustLgRd
        '
        Me.lblCatCakeCustLgRd.AutoSize = True
        Me.lblCatCakeCustLgRd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCatCakeCustLgRd.Location = New System.Drawing.Point(110, 217)
        Me.lblCatCakeCustLgRd.Name = "lblCatCakeCustLgRd"
        Me.lblCatCakeCustLgRd.Size = New System.Drawing.Size(80, 13)
        Me.lblCatCakeCustLgRd.TabIndex = 14
        Me.lblCatCakeCustLgRd.Text = "Large Round"
        '
        'ctr_cs_cake_lrnd
        '
        Me.ctr_cs_cake_lrnd.Location = New System.Drawing.Point(6, 214)
        Me.ctr_cs_cake_lrnd.Name = "ctr_cs_cake_lrnd"
        Me.ctr_cs_cake_lrnd.Size = New System.Drawing.Size(100, 20)
        Me.ctr_cs_cake_lrnd.TabIndex = 6
        '
        'lblCatCakeCustSmRd
        '
        Me.lblCatCakeCustSmRd.AutoSize = True
        Me.lblCatCakeCustSmRd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCatCakeCustSmRd.Location = New System.Drawing.Point(110, 191)
        Me.lblCatCakeCustSmRd.Name = "lblCatCakeCustSmRd"
        Me.lblCatCakeCustSmRd.Size = New System.Drawing.Size(78, 13)
        Me.lblCatCakeCustSmRd.TabIndex = 12
        Me.lblCatCakeCustSmRd.Text = "Small Round"
        '
        'ctr_cs_cake_srnd
        '
        Me.ctr_cs_cake_srnd.Location = New System.Drawing.Point(6, 188)
        Me.ctr_cs_cake_srnd.Name = "ctr_cs_cake_srnd"
        Me.ctr_cs_cake_srnd.Size = New System.Drawing.Size(100, 20)
        Me.ctr_cs_cake_srnd.TabIndex = 5
        '
        'lblCatCakeSignLgRc
        '
        Me.lblCatCakeSignLgRc.AutoSize = True
    End Sub

End Class
