Partial Class MBACalc
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'btnCurrentBondYield
        '
        Me.btnCurrentBondYield.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnCurrentBondYield.Location = New System.Drawing.Point(426, 467)
        Me.btnCurrentBondYield.Name = "btnCurrentBondYield"
        Me.btnCurrentBondYield.Size = New System.Drawing.Size(75, 23)
        Me.btnCurrentBondYield.TabIndex = 18
        Me.btnCurrentBondYield.Text = "Calculate"
        Me.btnCurrentBondYield.UseVisualStyleBackColor = False
        '
        'TextBox279
        '
        Me.TextBox279.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox279.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox279.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox279.Location = New System.Drawing.Point(11, 451)
        Me.TextBox279.Name = "TextBox279"
        Me.TextBox279.Size = New System.Drawing.Size(391, 13)
        Me.TextBox279.TabIndex = 2086
        Me.TextBox279.TabStop = False
        Me.TextBox279.Text = "Current Yield = Coupon Payment / Current Bond Price"
        '
        'btnBondAnnualInterest
        '
        Me.btnBondAnnualInterest.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnBondAnnualInterest.Location = New System.Drawing.Point(121, 212)
        Me.btnBondAnnualInterest.Name = "btnBondAnnualInterest"
        Me.btnBondAnnualInterest.Size = New System.Drawing.Size(75, 23)
        Me.btnBondAnnualInterest.TabIndex = 10
        Me.btnBondAnnualInterest.Text = "Open"
        Me.btnBondAnnualInterest.UseVisualStyleBackColor = False
        '
        'btnBondSemiAnnualInterest
        '
        Me.btnBondSemiAnnualInterest.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnBondSemiAnnualInterest.Location = New System.Drawing.Point(120, 260)
        Me.btnBondSemiAnnualInterest.Name = "btnBondSemiAnnualInterest"
        Me.btnBondSemiAnnualInterest.Size = New System.Drawing.Size(75, 23)
        Me.btnBondSemiAnnualInterest.TabIndex = 12
        Me.btnBondSemiAnnualInterest.Text = "Open"
        Me.btnBondSemiAnnualInterest.UseVisualStyleBackColor = False
        '
        'btnYTM
        '
        Me.btnYTM.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnYTM.Location = New System.Drawing.Point(120, 308)
        Me.btnYTM.Name = "btnYTM"
        Me.btnYTM.Size = New System.Drawing.Size(75, 23)
        Me.btnYTM.TabIndex = 14
        Me.btnYTM.Text = "Open"
        Me.btnYTM.UseVisualStyleBackColor = False
        '
        'TextBox252
        '
        Me.TextBox252.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox252.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox252.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox252.Location = New System.Drawing.Point(11, 289)
        Me.TextBox252.Name = "TextBox252"
        Me.TextBox252.Size = New System.Drawing.Size(370, 13)
        Me.TextBox252.TabIndex = 2082
        Me.TextBox252.TabStop = False
        Me.TextBox252.Text = "Bond Yield To Maturity Including Callable bonds "
        '
        'TextBox247
        '
        Me.TextBox247.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox247.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox247.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox247.Location = New System.Drawing.Point(11, 241)
        Me.TextBox247.Name = "TextBox247"
        Me.TextBox247.Size = New System.Drawing.Size(238, 13)
        Me.TextBox247.TabIndex = 2081
        Me.TextBox247.TabStop = False
        Me.TextBox247.Text = "Coupon Bond Value Semi Annual Coupon Face Value Of Bond"
        '
        'TextBox239
        '
        Me.TextBox239.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox239.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox239.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox239.Location = New System.Drawing.Point(11, 193)
        Me.TextBox239.Name = "TextBox239"
        Me.TextBox239.Size = New System.Drawing.Size(391, 13)
        Me.TextBox239.TabIndex = 2080
        Me.TextBox239.TabStop = False
        Me.TextBox239.Text = "Bond Value With Annual Coupon Payments"
        '
        'TextBox251
        '
        Me.TextBox251.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox251.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox251.Location = New System.Drawing.Point(517, 159)
        Me.TextBox251.Name = "TextBox251"
        Me.TextBox251.Size = New System.Drawing.Size(85, 13)
        Me.TextBox251.TabIndex = 2079
        Me.TextBox251.TabStop = False
        Me.TextBox251.Text = "Coupon Payment"
        '
        'TextBox249
        '
        Me.TextBox249.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox249.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox249.Location = New System.Drawing.Point(517, 477)
        Me.TextBox249.Name = "TextBox249"
        Me.TextBox249.Size = New System.Drawing.Size(85, 13)
        Me.TextBox249.TabIndex = 2077
        Me.TextBox249.TabStop = False
        Me.TextBox249.Text = "Current Yield"
        '
        'TextBox248
        '
        Me.TextBox248.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox248.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox248.Location = New System.Drawing.Point(11, 161)
        Me.TextBox248.Name = "TextBox248"
        Me.TextBox248.Size = New System.Drawing.Size(88, 13)
        Me.TextBox248.TabIndex = 2076
        Me.TextBox248.TabStop = False
        Me.TextBox248.Text = "Coupon Rate"
        '
        'txtBondValue3
        '
        Me.txtBondValue3.Location = New System.Drawing.Point(320, 154)
        Me.txtBondValue3.Name = "txtBondValue3"
        Me.txtBondValue3.Size = New System.Drawing.Size(82, 20)
        Me.txtBondValue3.TabIndex = 8
        '
        'txtCouponPayment
        '
        Me.txtCouponPayment.Location = New System.Drawing.Point(113, 470)
        Me.txtCouponPayment.Name = "txtCouponPayment"
        Me.txtCouponPayment.Size = New System.Drawing.Size(82, 20)
        Me.txtCouponPayment.TabIndex = 16
        '
        'txtCouponRate3
        '
        Me.txtCouponRate3.Location = New System.Drawing.Point(120, 154)
        Me.txtCouponRate3.Name = "txtCouponRate3"
        Me.txtCouponRate3.Size = New System.Drawing.Size(82, 20)
        Me.txtCouponRate3.TabIndex = 7
        '
        'TextBox210
        '
        Me.TextBox210.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox210.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox210.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox210.Location = New System.Drawing.Point(11, 135)
        Me.TextBox210.Name = "TextBox210"
        Me.TextBox210.Size = New System.Drawing.Size(580, 13)
        Me.TextBox210.TabIndex = 2071
        Me.TextBox210.TabStop = False
        Me.TextBox210.Text = "Coupon Payment = Coupon Rate x Face Value Of Bond"
        '
        'btnTXFreeEqvRate2
        '
        Me.btnTXFreeEqvRate2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnTXFreeEqvRate2.Location = New System.Drawing.Point(426, 85)
        Me.btnTXFreeEqvRate2.Name = "btnTXFreeEqvRate2"
        Me.btnTXFreeEqvRate2.Size = New System.Drawing.Size(75, 23)
        Me.btnTXFreeEqvRate2.TabIndex = 6
        Me.btnTXFreeEqvRate2.Text = "Calculate"
        Me.btnTXFreeEqvRate2.UseVisualStyleBackColor = False
        '
        'btnCouponPmt3
        '
        Me.btnCouponPmt3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnCouponPmt3.Location = New System.Drawing.Point(426, 152)
        Me.btnCouponPmt3.Name = "btnCouponPmt3"
        Me.btnCouponPmt3.Size = New System.Drawing.Size(75, 23)
        Me.btnCouponPmt3.TabIndex = 9
        Me.btnCouponPmt3.Text = "Calculate"
        Me.btnCouponPmt3.UseVisualStyleBackColor = False
        '
        'TextBox244
        '
        Me.TextBox244.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox244.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox244.Location = New System.Drawing.Point(517, 95)
        Me.TextBox244.Name = "TextBox244"
        Me.TextBox244.Size = New System.Drawing.Size(85, 13)
        Me.TextBox244.TabIndex = 2068
        Me.TextBox244.TabStop = False
        Me.TextBox244.Text = "Equivalent Yield"
        '
        'TextBox240
        '
        Me.TextBox240.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox240.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox240.Location = New System.Drawing.Point(216, 157)
        Me.TextBox240.Name = "TextBox240"
        Me.TextBox240.Size = New System.Drawing.Size(85, 13)
        Me.TextBox240.TabIndex = 2067
        Me.TextBox240.TabStop = False
        Me.TextBox240.Text = "Face Value Bond"
        '
        'TextBox223
        '
        Me.TextBox223.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox223.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox223.Location = New System.Drawing.Point(211, 92)
        Me.TextBox223.Name = "TextBox223"
        Me.TextBox223.Size = New System.Drawing.Size(104, 13)
        Me.TextBox223.TabIndex = 2066
        Me.TextBox223.TabStop = False
        Me.TextBox223.Text = "Income Tax Bracket"
        '
        'TextBox211
        '
        Me.TextBox211.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox211.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox211.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox211.Location = New System.Drawing.Point(11, 63)
        Me.TextBox211.Name = "TextBox211"
        Me.TextBox211.Size = New System.Drawing.Size(580, 13)
        Me.TextBox211.TabIndex = 2065
        Me.TextBox211.TabStop = False
        Me.TextBox211.Text = "Tax Free Equivalent Rate = Rate Of Return x  (1- Tax Bracket)"
        '
        'btnHelpBondAnnualInterest
        '
        Me.btnHelpBondAnnualInterest.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnHelpBondAnnualInterest.Location = New System.Drawing.Point(278, 212)
        Me.btnHelpBondAnnualInterest.Name = "btnHelpBondAnnualInterest"
        Me.btnHelpBondAnnualInterest.Size = New System.Drawing.Size(37, 23)
        Me.btnHelpBondAnnualInterest.TabIndex = 11
        Me.btnHelpBondAnnualInterest.Text = "Help"
        Me.btnHelpBondAnnualInterest.UseVisualStyleBackColor = False
        '
        'TextBox243
        '
        Me.TextBox243.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox243.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox243.Location = New System.Drawing.Point(11, 29)
        Me.TextBox243.Name = "TextBox243"
        Me.TextBox243.Size = New System.Drawing.Size(103, 13)
        Me.TextBox243.TabIndex = 2061
        Me.TextBox243.TabStop = False
        Me.TextBox243.Text = "Tax Free Rate Return"
        '
        'TextBox242
        '
        Me.TextBox242.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox242.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox242.Location = New System.Drawing.Point(211, 26)
        Me.TextBox242.Name = "TextBox242"
        Me.TextBox242.Size = New System.Drawing.Size(104, 13)
        Me.TextBox242.TabIndex = 2060
        Me.TextBox242.TabStop = False
        Me.TextBox242.Text = "Income Tax Bracket"
        '
        'TextBox241
        '
        Me.TextBox241.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox241.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox241.Location = New System.Drawing.Point(517, 25)
        Me.TextBox241.Name = "TextBox241"
        Me.TextBox241.Size = New System.Drawing.Size(85, 13)
        Me.TextBox241.TabIndex = 2059
        Me.TextBox241.TabStop = False
        Me.TextBox241.Text = "Equivalent Yield"
        '
        'lblTXEquivalent
        '
        Me.lblTXEquivalent.AutoSize = True
        Me.lblTXEquivalent.BackColor = System.Drawing.Color.White
        Me.lblTXEquivalent.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTXEquivalent.Location = New System.Drawing.Point(618, 28)
        Me.lblTXEquivalent.Name = "lblTXEquivalent"
        Me.lblTXEquivalent.Size = New System.Drawing.Size(51, 15)
        Me.lblTXEquivalent.TabIndex = 2057
        Me.lblTXEquivalent.Text = ".............."
        '
        'lblCurrentBondYield
        '
        Me.lblCurrentBondYield.AutoSize = True
        Me.lblCurrentBondYield.BackColor = System.Drawing.Color.White
        Me.lblCurrentBondYield.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCurrentBondYield.Location = New System.Drawing.Point(618, 475)
        Me.lblCurrentBondYield.Name = "lblCurrentBondYield"
        Me.lblCurrentBondYield.Size = New System.Drawing.Size(51, 15)
        Me.lblCurrentBondYield.TabIndex = 2055
        Me.lblCurrentBondYield.Text = ".............."
        '
        'lblCouponPmt3
        '
        Me.lblCouponPmt3.AutoSize = True
        Me.lblCouponPmt3.BackColor = System.Drawing.Color.White
        Me.lblCouponPmt3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCouponPmt3.Location = New System.Drawing.Point(618, 157)
        Me.lblCouponPmt3.Name = "lblCouponPmt3"
        Me.lblCouponPmt3.Size = New System.Drawing.Size(51, 15)
        Me.lblCouponPmt3.TabIndex = 2054
        Me.lblCouponPmt3.Text = ".............."
        '
        'txtROR2
        '
        Me.txtROR2.Location = New System.Drawing.Point(120, 88)
        Me.txtROR2.Name = "txtROR2"
        Me.txtROR2.Size = New System.Drawing.Size(82, 20)
        Me.txtROR2.TabIndex = 4
        '
        'txtTXbracket
        '
        Me.txtTXbracket.Location = New System.Drawing.Point(320, 22)
        Me.txtTXbracket.Name = "txtTXbracket"
        Me.txtTXbracket.Size = New System.Drawing.Size(82, 20)
        Me.txtTXbracket.TabIndex = 2
        '
        'txtTXbracket2
        '
        Me.txtTXbracket2.Location = New System.Drawing.Point(320, 85)
        Me.txtTXbracket2.Name = "txtTXbracket2"
        Me.txtTXbracket2.Size = New System.Drawing.Size(82, 20)
        Me.txtTXbracket2.TabIndex = 5
        '
        'txtBondValue
        '
        Me.txtBondValue.Location = New System.Drawing.Point(320, 470)
        Me.txtBondValue.Name = "txtBondValue"
        Me.txtBondValue.Size = New System.Drawing.Size(82, 20)
        Me.txtBondValue.TabIndex = 17
        '
        'btnBondTaxEquivalent
        '
        Me.btnBondTaxEquivalent.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnBondTaxEquivalent.Location = New System.Drawing.Point(633, 59)
        Me.btnBondTaxEquivalent.Name = "btnBondTaxEquivalent"
        Me.btnBondTaxEquivalent.Size = New System.Drawing.Size(25, 20)
        Me.btnBondTaxEquivalent.TabIndex = 2049
        Me.btnBondTaxEquivalent.Text = "?"
        Me.btnBondTaxEquivalent.UseVisualStyleBackColor = False
        '
        'TextBox224
        '
        Me.TextBox224.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox224.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox224.Location = New System.Drawing.Point(11, 95)
        Me.TextBox224.Name = "TextBox224"
        Me.TextBox224.Size = New System.Drawing.Size(88, 13)
        Me.TextBox224.TabIndex = 2023
        Me.TextBox224.TabStop = False
        Me.TextBox224.Text = "Rate Of Return"
        '
        'lblTXFreeEqvRate2
        '
        Me.lblTXFreeEqvRate2.AutoSize = True
        Me.lblTXFreeEqvRate2.BackColor = System.Drawing.Color.White
        Me.lblTXFreeEqvRate2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTXFreeEqvRate2.Location = New System.Drawing.Point(618, 90)
        Me.lblTXFreeEqvRate2.Name = "lblTXFreeEqvRate2"
        Me.lblTXFreeEqvRate2.Size = New System.Drawing.Size(51, 15)
        Me.lblTXFreeEqvRate2.TabIndex = 2016
        Me.lblTXFreeEqvRate2.Text = ".............."
        '
        'txtTFRAte
        '
        Me.txtTFRAte.Location = New System.Drawing.Point(120, 23)
        Me.txtTFRAte.Name = "txtTFRAte"
        Me.txtTFRAte.Size = New System.Drawing.Size(82, 20)
        Me.txtTFRAte.TabIndex = 1
        '
        'btnTXEquivalent
        '
        Me.btnTXEquivalent.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnTXEquivalent.Location = New System.Drawing.Point(426, 20)
        Me.btnTXEquivalent.Name = "btnTXEquivalent"
        Me.btnTXEquivalent.Size = New System.Drawing.Size(75, 23)
        Me.btnTXEquivalent.TabIndex = 3
        Me.btnTXEquivalent.Text = "Calculate"
        Me.btnTXEquivalent.UseVisualStyleBackColor = False
        '
        'TextBox219
        '
        Me.TextBox219.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox219.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox219.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox219.Location = New System.Drawing.Point(11, 6)
        Me.TextBox219.Name = "TextBox219"
        Me.TextBox219.Size = New System.Drawing.Size(670, 13)
        Me.TextBox219.TabIndex = 1156
        Me.TextBox219.TabStop = False
        Me.TextBox219.Text = "Taxable Equivalent Yield = Tax Free Rate Of Return / (1- Tax Bracket)"
        '
        'Profitability
        '
        Me.Profitability.BackColor = System.Drawing.Color.Linen
        Me.Profitability.Controls.Add(Me.txtEPSOutstandingShares5)
        Me.Profitability.Controls.Add(Me.TextBox110)
        Me.Profitability.Controls.Add(Me.TextBox102)
        Me.Profitability.Controls.Add(Me.TextBox106)
        Me.Profitability.Controls.Add(Me.TextBox109)
        Me.Profitability.Controls.Add(Me.txtROCESHEq4)
        Me.Profitability.Controls.Add(Me.btnROCE4)
        Me.Profitability.Controls.Add(Me.btnEarningsPerShare5)
        Me.Profitability.Controls.Add(Me.lblROCE4)
        Me.Profitability.Controls.Add(Me.lblEarningsPerShare5)
        Me.Profitability.Controls.Add(Me.txtROCENI4)
        Me.Profitability.Controls.Add(Me.txtRoceDiv4)
        Me.Profitability.Controls.Add(Me.txtEPSNI5)
        Me.Profitability.Controls.Add(Me.txtEPSDividend5)
        Me.Profitability.Controls.Add(Me.TextBox105)
        Me.Profitability.Controls.Add(Me.TextBox104)
        Me.Profitability.Controls.Add(Me.TextBox103)
        Me.Profitability.Controls.Add(Me.TextBox101)
        Me.Profitability.Controls.Add(Me.TextBox100)
        Me.Profitability.Controls.Add(Me.TextBox74)
        Me.Profitability.Controls.Add(Me.TextBox81)
        Me.Profitability.Controls.Add(Me.TextBox78)
        Me.Profitability.Controls.Add(Me.txtPMSales3)
        Me.Profitability.Controls.Add(Me.txtPMNetIncome3)
        Me.Profitability.Controls.Add(Me.txtPMIntExp3)
        Me.Profitability.Controls.Add(Me.TextBox72)
        Me.Profitability.Controls.Add(Me.txtSales2)
        Me.Profitability.Controls.Add(Me.txtCogsPro2)
        Me.Profitability.Controls.Add(Me.lblGrossMarginRatio2)
        Me.Profitability.Controls.Add(Me.lblProfitMarginRatio3)
        Me.Profitability.Controls.Add(Me.btnGrossMarginRatio2)
        Me.Profitability.Controls.Add(Me.btnProfitMarginRatio)
        Me.Profitability.Controls.Add(Me.TextBox99)
        Me.Profitability.Controls.Add(Me.TextBox98)
        Me.Profitability.Controls.Add(Me.TextBox92)
        Me.Profitability.Controls.Add(Me.TextBox80)
        Me.Profitability.Controls.Add(Me.TextBox79)
        Me.Profitability.Controls.Add(Me.TextBox76)
        Me.Profitability.Controls.Add(Me.TextBox77)
        Me.Profitability.Controls.Add(Me.txtAveAssets1)
        Me.Profitability.Controls.Add(Me.TextBox75)
        Me.Profitability.Controls.Add(Me.txtInterestExp1)
        Me.Profitability.Controls.Add(Me.TextBox73)
        Me.Profitability.Controls.Add(Me.lblROA1)
        Me.Profitability.Controls.Add(Me.btnROA1)
        Me.Profitability.Controls.Add(Me.txtNetIncome1)
        Me.Profitability.Controls.Add(Me.TextBox71)
        Me.Profitability.Controls.Add(Me.TextBox65)
        Me.Profitability.Location = New System.Drawing.Point(4, 22)
        Me.Profitability.Name = "Profitability"
        Me.Profitability.Padding = New System.Windows.Forms.Padding(3)
        Me.Profitability.Size = New System.Drawing.Size(723, 567)
        Me.Profitability.TabIndex = 6
        Me.Profitability.Text = "Profitability"
        '
        'txtEPSOutstandingShares5
        '
        Me.txtEPSOutstandingShares5.Location = New System.Drawing.Point(557, 410)
        Me.txtEPSOutstandingShares5.Name = "txtEPSOutstandingShares5"
        Me.txtEPSOutstandingShares5.Size = New System.Drawing.Size(82, 20)
        Me.txtEPSOutstandingShares5.TabIndex = 18
        '
        'TextBox110
        '
        Me.TextBox110.BackColor = System.Drawing.Color.Linen
        Me.TextBox110.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox110.Location = New System.Drawing.Point(408, 413)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(119, 13)
        Me.TextBox110.TabIndex = 1196
        Me.TextBox110.TabStop = False
        Me.TextBox110.Text = "Outstanding Shares"
        '
        'TextBox102
        '
        Me.TextBox102.BackColor = System.Drawing.Color.Linen
        Me.TextBox102.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox102.Location = New System.Drawing.Point(211, 413)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(75, 13)
        Me.TextBox102.TabIndex = 1195
        Me.TextBox102.TabStop = False
        Me.TextBox102.Text = "Dividends"
        '
        'TextBox106
        '
        Me.TextBox106.BackColor = System.Drawing.Color.Linen
        Me.TextBox106.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox106.Location = New System.Drawing.Point(13, 381)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(654, 13)
        Me.TextBox106.TabIndex = 1194
        Me.TextBox106.TabStop = False
        Me.TextBox106.Text = "Earnings Per Share Common Stock = Net Income - Dividends on Common Stock Declared " & _
            "/ Weighed Outstanding Shares Per Period"
        '
        'TextBox109
        '
        Me.TextBox109.BackColor = System.Drawing.Color.Linen
        Me.TextBox109.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox109.Location = New System.Drawing.Point(394, 305)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(136, 13)
        Me.TextBox109.TabIndex = 1193
        Me.TextBox109.TabStop = False
        Me.TextBox109.Text = "Average Shareholder  Equity"
        '
        'txtROCESHEq4
        '
        Me.txtROCESHEq4.Location = New System.Drawing.Point(557, 298)
        Me.txtROCESHEq4.Name = "txtROCESHEq4"
        Me.txtROCESHEq4.Size = New System.Drawing.Size(82, 20)
        Me.txtROCESHEq4.TabIndex = 14
        '
        'btnROCE4
        '
        Me.btnROCE4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnROCE4.Location = New System.Drawing.Point(408, 343)
        Me.btnROCE4.Name = "btnROCE4"
        Me.btnROCE4.Size = New System.Drawing.Size(75, 23)
        Me.btnROCE4.TabIndex = 15
        Me.btnROCE4.Text = "Calculate"
        Me.btnROCE4.UseVisualStyleBackColor = False
        '
        'btnEarningsPerShare5
        '
        Me.btnEarningsPerShare5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnEarningsPerShare5.Location = New System.Drawing.Point(408, 443)
        Me.btnEarningsPerShare5.Name = "btnEarningsPerShare5"
        Me.btnEarningsPerShare5.Size = New System.Drawing.Size(75, 23)
        Me.btnEarningsPerShare5.TabIndex = 19
        Me.btnEarningsPerShare5.Text = "Calculate"
        Me.btnEarningsPerShare5.UseVisualStyleBackColor = False
        '
        'lblROCE4
        '
        Me.lblROCE4.AutoSize = True
        Me.lblROCE4.BackColor = System.Drawing.Color.White
        Me.lblROCE4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblROCE4.Location = New System.Drawing.Point(588, 348)
        Me.lblROCE4.Name = "lblROCE4"
        Me.lblROCE4.Size = New System.Drawing.Size(51, 15)
        Me.lblROCE4.TabIndex = 1189
        Me.lblROCE4.Text = ".............."
        '
        'lblEarningsPerShare5
        '
        Me.lblEarningsPerShare5.AutoSize = True
        Me.lblEarningsPerShare5.BackColor = System.Drawing.Color.White
        Me.lblEarningsPerShare5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEarningsPerShare5.Location = New System.Drawing.Point(588, 448)
        Me.lblEarningsPerShare5.Name = "lblEarningsPerShare5"
        Me.lblEarningsPerShare5.Size = New System.Drawing.Size(51, 15)
        Me.lblEarningsPerShare5.TabIndex = 1188
        Me.lblEarningsPerShare5.Text = ".............."
        '
        'txtROCENI4
        '
        Me.txtROCENI4.Location = New System.Drawing.Point(100, 298)
        Me.txtROCENI4.Name = "txtROCENI4"
        Me.txtROCENI4.Size = New System.Drawing.Size(82, 20)
        Me.txtROCENI4.TabIndex = 12
        '
        'txtRoceDiv4
        '
        Me.txtRoceDiv4.Location = New System.Drawing.Point(292, 302)
        Me.txtRoceDiv4.Name = "txtRoceDiv4"
        Me.txtRoceDiv4.Size = New System.Drawing.Size(82, 20)
        Me.txtRoceDiv4.TabIndex = 13
        '
        'txtEPSNI5
        '
        Me.txtEPSNI5.Location = New System.Drawing.Point(100, 410)
        Me.txtEPSNI5.Name = "txtEPSNI5"
        Me.txtEPSNI5.Size = New System.Drawing.Size(82, 20)
        Me.txtEPSNI5.TabIndex = 16
        '
        'txtEPSDividend5
        '
        Me.txtEPSDividend5.Location = New System.Drawing.Point(292, 410)
        Me.txtEPSDividend5.Name = "txtEPSDividend5"
        Me.txtEPSDividend5.Size = New System.Drawing.Size(82, 20)
        Me.txtEPSDividend5.TabIndex = 17
        '
        'TextBox105
        '
        Me.TextBox105.BackColor = System.Drawing.Color.Linen
        Me.TextBox105.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox105.Location = New System.Drawing.Point(19, 305)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(75, 13)
        Me.TextBox105.TabIndex = 1181
        Me.TextBox105.TabStop = False
        Me.TextBox105.Text = "Net Income"
        '
        'TextBox104
        '
        Me.TextBox104.BackColor = System.Drawing.Color.Linen
        Me.TextBox104.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox104.Location = New System.Drawing.Point(19, 413)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(75, 13)
        Me.TextBox104.TabIndex = 1180
        Me.TextBox104.TabStop = False
        Me.TextBox104.Text = "Net Income"
        '
        'TextBox103
        '
        Me.TextBox103.BackColor = System.Drawing.Color.Linen
        Me.TextBox103.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox103.Location = New System.Drawing.Point(211, 305)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(75, 13)
        Me.TextBox103.TabIndex = 1179
        Me.TextBox103.TabStop = False
        Me.TextBox103.Text = "Dividends"
        '
        'TextBox101
        '
        Me.TextBox101.BackColor = System.Drawing.Color.Linen
        Me.TextBox101.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox101.Location = New System.Drawing.Point(507, 348)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(75, 13)
        Me.TextBox101.TabIndex = 1177
        Me.TextBox101.TabStop = False
        Me.TextBox101.Text = "ROCE %"
        '
        'TextBox100
        '
        Me.TextBox100.BackColor = System.Drawing.Color.Linen
        Me.TextBox100.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox100.Location = New System.Drawing.Point(489, 448)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(91, 13)
        Me.TextBox100.TabIndex = 1176
        Me.TextBox100.TabStop = False
        Me.TextBox100.Text = "Earnings Per Share"
        '
        'TextBox74
        '
        Me.TextBox74.BackColor = System.Drawing.Color.Linen
        Me.TextBox74.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox74.Location = New System.Drawing.Point(19, 276)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(702, 13)
        Me.TextBox74.TabIndex = 1175
        Me.TextBox74.TabStop = False
        Me.TextBox74.Text = "Rate of Return Common Shareholder Equity(ROCE) = Net Income - Dividends on Prefer" & _
            "red Stock / Average Common Shareholder Equity"
        '
        'TextBox81
        '
        Me.TextBox81.BackColor = System.Drawing.Color.Linen
        Me.TextBox81.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox81.Location = New System.Drawing.Point(425, 204)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(75, 13)
        Me.TextBox81.TabIndex = 1174
        Me.TextBox81.TabStop = False
        Me.TextBox81.Text = "Sales"
        '
        'TextBox78
        '
        Me.TextBox78.BackColor = System.Drawing.Color.Linen
        Me.TextBox78.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox78.Location = New System.Drawing.Point(197, 204)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(89, 13)
        Me.TextBox78.TabIndex = 1173
        Me.TextBox78.TabStop = False
        Me.TextBox78.Text = "Interest Expense"
        '
        'txtPMSales3
        '
        Me.txtPMSales3.Location = New System.Drawing.Point(557, 201)
        Me.txtPMSales3.Name = "txtPMSales3"
        Me.txtPMSales3.Size = New System.Drawing.Size(82, 20)
        Me.txtPMSales3.TabIndex = 10
        '
        'txtPMNetIncome3
        '
        Me.txtPMNetIncome3.Location = New System.Drawing.Point(100, 201)
        Me.txtPMNetIncome3.Name = "txtPMNetIncome3"
        Me.txtPMNetIncome3.Size = New System.Drawing.Size(82, 20)
        Me.txtPMNetIncome3.TabIndex = 8
        '
        'txtPMIntExp3
        '
        Me.txtPMIntExp3.Location = New System.Drawing.Point(292, 201)
        Me.txtPMIntExp3.Name = "txtPMIntExp3"
        Me.txtPMIntExp3.Size = New System.Drawing.Size(82, 20)
        Me.txtPMIntExp3.TabIndex = 9
        '
        'TextBox72
        '
        Me.TextBox72.BackColor = System.Drawing.Color.Linen
        Me.TextBox72.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox72.Location = New System.Drawing.Point(36, 175)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(530, 13)
        Me.TextBox72.TabIndex = 1169
        Me.TextBox72.TabStop = False
        Me.TextBox72.Text = "Profit Margin Ratio = Net Income + Interest Expense / Sales"
        '
        'txtSales2
        '
        Me.txtSales2.Location = New System.Drawing.Point(100, 128)
        Me.txtSales2.Name = "txtSales2"
        Me.txtSales2.Size = New System.Drawing.Size(82, 20)
        Me.txtSales2.TabIndex = 5
        '
        'txtCogsPro2
        '
        Me.txtCogsPro2.Location = New System.Drawing.Point(292, 128)
        Me.txtCogsPro2.Name = "txtCogsPro2"
        Me.txtCogsPro2.Size = New System.Drawing.Size(82, 20)
        Me.txtCogsPro2.TabIndex = 6
        '
        'lblGrossMarginRatio2
        '
        Me.lblGrossMarginRatio2.AutoSize = True
        Me.lblGrossMarginRatio2.BackColor = System.Drawing.Color.White
        Me.lblGrossMarginRatio2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGrossMarginRatio2.Location = New System.Drawing.Point(588, 135)
        Me.lblGrossMarginRatio2.Name = "lblGrossMarginRatio2"
        Me.lblGrossMarginRatio2.Size = New System.Drawing.Size(51, 15)
        Me.lblGrossMarginRatio2.TabIndex = 1166
        Me.lblGrossMarginRatio2.Text = ".............."
        '
        'lblProfitMarginRatio3
        '
        Me.lblProfitMarginRatio3.AutoSize = True
        Me.lblProfitMarginRatio3.BackColor = System.Drawing.Color.White
        Me.lblProfitMarginRatio3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfitMarginRatio3.Location = New System.Drawing.Point(588, 242)
        Me.lblProfitMarginRatio3.Name = "lblProfitMarginRatio3"
        Me.lblProfitMarginRatio3.Size = New System.Drawing.Size(51, 15)
        Me.lblProfitMarginRatio3.TabIndex = 1165
        Me.lblProfitMarginRatio3.Text = ".............."
        '
        'btnGrossMarginRatio2
        '
        Me.btnGrossMarginRatio2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnGrossMarginRatio2.Location = New System.Drawing.Point(408, 130)
        Me.btnGrossMarginRatio2.Name = "btnGrossMarginRatio2"
        Me.btnGrossMarginRatio2.Size = New System.Drawing.Size(75, 23)
        Me.btnGrossMarginRatio2.TabIndex = 7
        Me.btnGrossMarginRatio2.Text = "Calculate"
        Me.btnGrossMarginRatio2.UseVisualStyleBackColor = False
        '
        'btnProfitMarginRatio
        '
        Me.btnProfitMarginRatio.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnProfitMarginRatio.Location = New System.Drawing.Point(408, 232)
        Me.btnProfitMarginRatio.Name = "btnProfitMarginRatio"
        Me.btnProfitMarginRatio.Size = New System.Drawing.Size(75, 23)
        Me.btnProfitMarginRatio.TabIndex = 11
        Me.btnProfitMarginRatio.Text = "Calculate"
        Me.btnProfitMarginRatio.UseVisualStyleBackColor = False
        '
        'TextBox99
        '
        Me.TextBox99.BackColor = System.Drawing.Color.Linen
        Me.TextBox99.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox99.Location = New System.Drawing.Point(19, 128)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New System.Drawing.Size(75, 13)
        Me.TextBox99.TabIndex = 1160
        Me.TextBox99.TabStop = False
        Me.TextBox99.Text = "Sales"
        '
        'TextBox98
        '
        Me.TextBox98.BackColor = System.Drawing.Color.Linen
        Me.TextBox98.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox98.Location = New System.Drawing.Point(211, 135)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New System.Drawing.Size(75, 13)
        Me.TextBox98.TabIndex = 1159
        Me.TextBox98.TabStop = False
        Me.TextBox98.Text = "COGS"
        '
        'TextBox92
        '
        Me.TextBox92.BackColor = System.Drawing.Color.Linen
        Me.TextBox92.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox92.Location = New System.Drawing.Point(491, 135)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(93, 13)
        Me.TextBox92.TabIndex = 1158
        Me.TextBox92.TabStop = False
        Me.TextBox92.Text = "Gross Margin Ratio"
        '
        'TextBox80
        '
        Me.TextBox80.BackColor = System.Drawing.Color.Linen
        Me.TextBox80.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox80.Location = New System.Drawing.Point(19, 204)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(75, 13)
        Me.TextBox80.TabIndex = 1156
        Me.TextBox80.TabStop = False
        Me.TextBox80.Text = "Net Income"
        '
        'TextBox79
        '
        Me.TextBox79.BackColor = System.Drawing.Color.Linen
        Me.TextBox79.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox79.Location = New System.Drawing.Point(491, 242)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(91, 13)
        Me.TextBox79.TabIndex = 1155
        Me.TextBox79.TabStop = False
        Me.TextBox79.Text = "Profit Margin Ratio"
        '
        'TextBox76
        '
        Me.TextBox76.BackColor = System.Drawing.Color.Linen
        Me.TextBox76.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox76.Location = New System.Drawing.Point(36, 97)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(530, 13)
        Me.TextBox76.TabIndex = 1153
        Me.TextBox76.TabStop = False
        Me.TextBox76.Text = "Gross Margin Ratio = Sales - COGS ÷ Sales"
        '
        'TextBox77
        '
        Me.TextBox77.BackColor = System.Drawing.Color.Linen
        Me.TextBox77.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox77.Location = New System.Drawing.Point(408, 25)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(143, 13)
        Me.TextBox77.TabIndex = 1150
        Me.TextBox77.TabStop = False
        Me.TextBox77.Text = "Average Total Assets"
        '
        'txtAveAssets1
        '
        Me.txtAveAssets1.Location = New System.Drawing.Point(557, 25)
        Me.txtAveAssets1.Name = "txtAveAssets1"
        Me.txtAveAssets1.Size = New System.Drawing.Size(82, 20)
        Me.txtAveAssets1.TabIndex = 3
        '
        'TextBox75
        '
        Me.TextBox75.BackColor = System.Drawing.Color.Linen
        Me.TextBox75.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox75.Location = New System.Drawing.Point(507, 59)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(46, 13)
        Me.TextBox75.TabIndex = 1148
        Me.TextBox75.TabStop = False
        Me.TextBox75.Text = "ROA %"
        '
        'txtInterestExp1
        '
        Me.txtInterestExp1.Location = New System.Drawing.Point(313, 25)
        Me.txtInterestExp1.Name = "txtInterestExp1"
        Me.txtInterestExp1.Size = New System.Drawing.Size(82, 20)
        Me.txtInterestExp1.TabIndex = 2
        '
        'TextBox73
        '
        Me.TextBox73.BackColor = System.Drawing.Color.Linen
        Me.TextBox73.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox73.Location = New System.Drawing.Point(200, 25)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(89, 13)
        Me.TextBox73.TabIndex = 1146
        Me.TextBox73.TabStop = False
        Me.TextBox73.Text = "Interest Expense"
        '
        'lblROA1
        '
        Me.lblROA1.AutoSize = True
        Me.lblROA1.BackColor = System.Drawing.Color.White
        Me.lblROA1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblROA1.Location = New System.Drawing.Point(588, 62)
        Me.lblROA1.Name = "lblROA1"
        Me.lblROA1.Size = New System.Drawing.Size(51, 15)
        Me.lblROA1.TabIndex = 1145
        Me.lblROA1.Text = ".............."
        '
        'btnROA1
        '
        Me.btnROA1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnROA1.Location = New System.Drawing.Point(408, 54)
        Me.btnROA1.Name = "btnROA1"
        Me.btnROA1.Size = New System.Drawing.Size(75, 23)
        Me.btnROA1.TabIndex = 4
        Me.btnROA1.Text = "Calculate"
        Me.btnROA1.UseVisualStyleBackColor = False
        '
        'txtNetIncome1
        '
        Me.txtNetIncome1.Location = New System.Drawing.Point(100, 25)
        Me.txtNetIncome1.Name = "txtNetIncome1"
        Me.txtNetIncome1.Size = New System.Drawing.Size(82, 20)
        Me.txtNetIncome1.TabIndex = 1
        '
        'TextBox71
        '
        Me.TextBox71.BackColor = System.Drawing.Color.Linen
        Me.TextBox71.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox71.Location = New System.Drawing.Point(19, 25)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(75, 13)
        Me.TextBox71.TabIndex = 1136
        Me.TextBox71.TabStop = False
        Me.TextBox71.Text = "Net Income"
        '
        'TextBox65
        '
        Me.TextBox65.BackColor = System.Drawing.Color.Linen
        Me.TextBox65.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox65.Location = New System.Drawing.Point(19, 6)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(530, 13)
        Me.TextBox65.TabIndex = 1130
        Me.TextBox65.TabStop = False
        Me.TextBox65.Text = "Rate of Return on Assets = Net Income + Interest Expense ÷ Average Total Assets d" & _
            "uring the Period"
        '
        'Efficiency
        '
        Me.Efficiency.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Efficiency.Controls.Add(Me.TextBox97)
        Me.Efficiency.Controls.Add(Me.TextBox96)
        Me.Efficiency.Controls.Add(Me.TextBox95)
        Me.Efficiency.Controls.Add(Me.TextBox94)
        Me.Efficiency.Controls.Add(Me.TextBox93)
        Me.Efficiency.Controls.Add(Me.txtAccRevTurn1)
        Me.Efficiency.Controls.Add(Me.btnInventoryTurnover2)
        Me.Efficiency.Controls.Add(Me.btnlblAveAP3)
        Me.Efficiency.Controls.Add(Me.btnDaysOutstanding)
        Me.Efficiency.Controls.Add(Me.btnInventoryHeldRatio5)
        Me.Efficiency.Controls.Add(Me.btnDaysAccountsPayableOutstanding6)
        Me.Efficiency.Controls.Add(Me.TextBox91)
        Me.Efficiency.Controls.Add(Me.TextBox90)
        Me.Efficiency.Controls.Add(Me.TextBox89)
        Me.Efficiency.Controls.Add(Me.TextBox88)
        Me.Efficiency.Controls.Add(Me.TextBox87)
        Me.Efficiency.Controls.Add(Me.TextBox86)
        Me.Efficiency.Controls.Add(Me.TextBox85)
        Me.Efficiency.Controls.Add(Me.TextBox84)
        Me.Efficiency.Controls.Add(Me.TextBox83)
        Me.Efficiency.Controls.Add(Me.TextBox82)
        Me.Efficiency.Controls.Add(Me.txtAR1)
        Me.Efficiency.Controls.Add(Me.txt3656)
        Me.Efficiency.Controls.Add(Me.txtAPTurnover6)
        Me.Efficiency.Controls.Add(Me.txt3655)
        Me.Efficiency.Controls.Add(Me.txtInventoryRatio5)
        Me.Efficiency.Controls.Add(Me.txtART4)
        Me.Efficiency.Controls.Add(Me.txtPurch3)
        Me.Efficiency.Controls.Add(Me.txtAp3)
        Me.Efficiency.Controls.Add(Me.txtAveIn2)
        Me.Efficiency.Controls.Add(Me.txt3654)
        Me.Efficiency.Controls.Add(Me.txtCogs2)
        Me.Efficiency.Controls.Add(Me.txtSales1)
        Me.Efficiency.Controls.Add(Me.TextBox70)
        Me.Efficiency.Controls.Add(Me.TextBox69)
        Me.Efficiency.Controls.Add(Me.TextBox68)
        Me.Efficiency.Controls.Add(Me.TextBox67)
        Me.Efficiency.Controls.Add(Me.TextBox66)
        Me.Efficiency.Controls.Add(Me.TextBox64)
        Me.Efficiency.Controls.Add(Me.lblDaysAccountsPayableOutstanding6)
        Me.Efficiency.Controls.Add(Me.lblInventoryHeldRatio5)
        Me.Efficiency.Controls.Add(Me.Label8)
        Me.Efficiency.Controls.Add(Me.lblDaysOutstanding)
        Me.Efficiency.Controls.Add(Me.lblInTurn2)
        Me.Efficiency.Controls.Add(Me.lblAveAP3)
        Me.Efficiency.Controls.Add(Me.lblAccRevTurn1)
        Me.Efficiency.Controls.Add(Me.TextBox63)
        Me.Efficiency.Controls.Add(Me.txtAcctRec1)
        Me.Efficiency.Controls.Add(Me.btnAccountsReceivableTurnover1)
        Me.Efficiency.Controls.Add(Me.TextBox61)
        Me.Efficiency.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Efficiency.Location = New System.Drawing.Point(4, 22)
        Me.Efficiency.Name = "Efficiency"
        Me.Efficiency.Padding = New System.Windows.Forms.Padding(3)
        Me.Efficiency.Size = New System.Drawing.Size(723, 567)
        Me.Efficiency.TabIndex = 7
        Me.Efficiency.Text = "Efficiency"
        '
        'TextBox97
        '
        Me.TextBox97.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox97.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox97.Location = New System.Drawing.Point(479, 371)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New System.Drawing.Size(113, 13)
        Me.TextBox97.TabIndex = 1172
        Me.TextBox97.TabStop = False
        Me.TextBox97.Text = "Days A/P Outstanding"
        '
        'TextBox96
        '
        Me.TextBox96.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox96.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox96.Location = New System.Drawing.Point(479, 311)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(100, 13)
        Me.TextBox96.TabIndex = 1171
        Me.TextBox96.TabStop = False
        Me.TextBox96.Text = "Days Inventory Held"
        '
        'TextBox95
        '
        Me.TextBox95.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox95.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox95.Location = New System.Drawing.Point(479, 239)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New System.Drawing.Size(113, 13)
        Me.TextBox95.TabIndex = 1170
        Me.TextBox95.TabStop = False
        Me.TextBox95.Text = "Day A/R Outstanding"
        '
        'TextBox94
        '
        Me.TextBox94.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox94.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox94.Location = New System.Drawing.Point(492, 188)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(95, 13)
        Me.TextBox94.TabIndex = 1169
        Me.TextBox94.TabStop = False
        Me.TextBox94.Text = "A / P Turnover"
        '
        'TextBox93
        '
        Me.TextBox93.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox93.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox93.Location = New System.Drawing.Point(487, 133)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(100, 13)
        Me.TextBox93.TabIndex = 1168
        Me.TextBox93.TabStop = False
        Me.TextBox93.Text = "Inventory Turnover"
        '
        'txtAccRevTurn1
        '
        Me.txtAccRevTurn1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtAccRevTurn1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAccRevTurn1.Location = New System.Drawing.Point(492, 77)
        Me.txtAccRevTurn1.Name = "txtAccRevTurn1"
        Me.txtAccRevTurn1.Size = New System.Drawing.Size(100, 13)
        Me.txtAccRevTurn1.TabIndex = 1167
        Me.txtAccRevTurn1.TabStop = False
        Me.txtAccRevTurn1.Text = "A / R Turnover"
        '
        'btnInventoryTurnover2
        '
        Me.btnInventoryTurnover2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnInventoryTurnover2.Location = New System.Drawing.Point(393, 122)
        Me.btnInventoryTurnover2.Name = "btnInventoryTurnover2"
        Me.btnInventoryTurnover2.Size = New System.Drawing.Size(75, 23)
        Me.btnInventoryTurnover2.TabIndex = 6
        Me.btnInventoryTurnover2.Text = "Calculate"
        Me.btnInventoryTurnover2.UseVisualStyleBackColor = False
        '
        'btnlblAveAP3
        '
        Me.btnlblAveAP3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnlblAveAP3.Location = New System.Drawing.Point(393, 180)
        Me.btnlblAveAP3.Name = "btnlblAveAP3"
        Me.btnlblAveAP3.Size = New System.Drawing.Size(75, 23)
        Me.btnlblAveAP3.TabIndex = 9
        Me.btnlblAveAP3.Text = "Calculate"
        Me.btnlblAveAP3.UseVisualStyleBackColor = False
        '
        'btnDaysOutstanding
        '
        Me.btnDaysOutstanding.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnDaysOutstanding.Location = New System.Drawing.Point(393, 234)
        Me.btnDaysOutstanding.Name = "btnDaysOutstanding"
        Me.btnDaysOutstanding.Size = New System.Drawing.Size(75, 23)
        Me.btnDaysOutstanding.TabIndex = 11
        Me.btnDaysOutstanding.Text = "Calculate"
        Me.btnDaysOutstanding.UseVisualStyleBackColor = False
        '
        'btnInventoryHeldRatio5
        '
        Me.btnInventoryHeldRatio5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnInventoryHeldRatio5.Location = New System.Drawing.Point(393, 308)
        Me.btnInventoryHeldRatio5.Name = "btnInventoryHeldRatio5"
        Me.btnInventoryHeldRatio5.Size = New System.Drawing.Size(75, 23)
        Me.btnInventoryHeldRatio5.TabIndex = 13
        Me.btnInventoryHeldRatio5.Text = "Calculate"
        Me.btnInventoryHeldRatio5.UseVisualStyleBackColor = False
        '
        'btnDaysAccountsPayableOutstanding6
        '
        Me.btnDaysAccountsPayableOutstanding6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnDaysAccountsPayableOutstanding6.Location = New System.Drawing.Point(393, 365)
        Me.btnDaysAccountsPayableOutstanding6.Name = "btnDaysAccountsPayableOutstanding6"
        Me.btnDaysAccountsPayableOutstanding6.Size = New System.Drawing.Size(75, 23)
        Me.btnDaysAccountsPayableOutstanding6.TabIndex = 15
        Me.btnDaysAccountsPayableOutstanding6.Text = "Calculate"
        Me.btnDaysAccountsPayableOutstanding6.UseVisualStyleBackColor = False
        '
        'TextBox91
        '
        Me.TextBox91.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox91.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox91.Location = New System.Drawing.Point(6, 128)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(34, 13)
        Me.TextBox91.TabIndex = 1161
        Me.TextBox91.TabStop = False
        Me.TextBox91.Text = "COGS"
        '
        'TextBox90
        '
        Me.TextBox90.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox90.BorderStyle = System.Windows.Forms.BorderStyle.None
    End Sub
End Class
