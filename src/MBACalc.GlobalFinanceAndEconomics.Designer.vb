Partial Class MBACalc
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.btnOptionGreeks.Location = New System.Drawing.Point(57, 293)
        Me.btnOptionGreeks.Name = "btnOptionGreeks"
        Me.btnOptionGreeks.Size = New System.Drawing.Size(124, 23)
        Me.btnOptionGreeks.TabIndex = 16
        Me.btnOptionGreeks.Text = "Greeks"
        Me.btnOptionGreeks.UseVisualStyleBackColor = False
        '
        'TextBox302
        '
        Me.TextBox302.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox302.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox302.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox302.Location = New System.Drawing.Point(73, 427)
        Me.TextBox302.Name = "TextBox302"
        Me.TextBox302.Size = New System.Drawing.Size(108, 13)
        Me.TextBox302.TabIndex = 2117
        Me.TextBox302.TabStop = False
        Me.TextBox302.Text = "Binomial Pricing"
        '
        'btnOptionsBinomialPricingCRR
        '
        Me.btnOptionsBinomialPricingCRR.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnOptionsBinomialPricingCRR.Location = New System.Drawing.Point(57, 465)
        Me.btnOptionsBinomialPricingCRR.Name = "btnOptionsBinomialPricingCRR"
        Me.btnOptionsBinomialPricingCRR.Size = New System.Drawing.Size(124, 23)
        Me.btnOptionsBinomialPricingCRR.TabIndex = 21
        Me.btnOptionsBinomialPricingCRR.Text = "Binomial Pricing"
        Me.btnOptionsBinomialPricingCRR.UseVisualStyleBackColor = False
        '
        'btnPutCallArbRules
        '
        Me.btnPutCallArbRules.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnPutCallArbRules.Location = New System.Drawing.Point(284, 76)
        Me.btnPutCallArbRules.Name = "btnPutCallArbRules"
        Me.btnPutCallArbRules.Size = New System.Drawing.Size(124, 23)
        Me.btnPutCallArbRules.TabIndex = 6
        Me.btnPutCallArbRules.Text = "Put Call Arbitrage & Rules"
        Me.btnPutCallArbRules.UseVisualStyleBackColor = False
        '
        'btnOptionsCalc2
        '
        Me.btnOptionsCalc2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnOptionsCalc2.Location = New System.Drawing.Point(481, 226)
        Me.btnOptionsCalc2.Name = "btnOptionsCalc2"
        Me.btnOptionsCalc2.Size = New System.Drawing.Size(124, 23)
        Me.btnOptionsCalc2.TabIndex = 14
        Me.btnOptionsCalc2.Text = "Put Call Parity"
        Me.btnOptionsCalc2.UseVisualStyleBackColor = False
        '
        'btnOptionsCalc
        '
        Me.btnOptionsCalc.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnOptionsCalc.Location = New System.Drawing.Point(284, 226)
        Me.btnOptionsCalc.Name = "btnOptionsCalc"
        Me.btnOptionsCalc.Size = New System.Drawing.Size(124, 23)
        Me.btnOptionsCalc.TabIndex = 13
        Me.btnOptionsCalc.Text = "Option Strategies"
        Me.btnOptionsCalc.UseVisualStyleBackColor = False
        '
        'TextBox303
        '
        Me.TextBox303.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox303.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox303.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox303.Location = New System.Drawing.Point(500, 207)
        Me.TextBox303.Name = "TextBox303"
        Me.TextBox303.Size = New System.Drawing.Size(153, 13)
        Me.TextBox303.TabIndex = 2112
        Me.TextBox303.TabStop = False
        Me.TextBox303.Text = "Put Call Parity"
        '
        'txtOptionsCalc
        '
        Me.txtOptionsCalc.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtOptionsCalc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOptionsCalc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOptionsCalc.Location = New System.Drawing.Point(297, 207)
        Me.txtOptionsCalc.Name = "txtOptionsCalc"
        Me.txtOptionsCalc.Size = New System.Drawing.Size(116, 13)
        Me.txtOptionsCalc.TabIndex = 2111
        Me.txtOptionsCalc.TabStop = False
        Me.txtOptionsCalc.Text = "Option Stategies"
        '
        'btnOptionsPayoutMatrix
        '
        Me.btnOptionsPayoutMatrix.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnOptionsPayoutMatrix.Location = New System.Drawing.Point(529, 25)
        Me.btnOptionsPayoutMatrix.Name = "btnOptionsPayoutMatrix"
        Me.btnOptionsPayoutMatrix.Size = New System.Drawing.Size(124, 23)
        Me.btnOptionsPayoutMatrix.TabIndex = 4
        Me.btnOptionsPayoutMatrix.Text = "Option Payout Matrix"
        Me.btnOptionsPayoutMatrix.UseVisualStyleBackColor = False
        '
        'TextBox288
        '
        Me.TextBox288.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox288.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox288.Location = New System.Drawing.Point(529, 156)
        Me.TextBox288.Name = "TextBox288"
        Me.TextBox288.Size = New System.Drawing.Size(63, 13)
        Me.TextBox288.TabIndex = 2109
        Me.TextBox288.TabStop = False
        Me.TextBox288.Text = "Bond Value"
        '
        'brnPutCallParity
        '
        Me.brnPutCallParity.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.brnPutCallParity.Location = New System.Drawing.Point(34, 226)
        Me.brnPutCallParity.Name = "brnPutCallParity"
        Me.brnPutCallParity.Size = New System.Drawing.Size(176, 23)
        Me.brnPutCallParity.TabIndex = 12
        Me.brnPutCallParity.Text = "Volatility-BSOPM-Put Call Parity"
        Me.brnPutCallParity.UseVisualStyleBackColor = False
        '
        'TextBox246
        '
        Me.TextBox246.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox246.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox246.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox246.Location = New System.Drawing.Point(37, 207)
        Me.TextBox246.Name = "TextBox246"
        Me.TextBox246.Size = New System.Drawing.Size(173, 13)
        Me.TextBox246.TabIndex = 2107
        Me.TextBox246.TabStop = False
        Me.TextBox246.Text = "Black Scholes Option Pricing "
        '
        'txtRFOptions2
        '
        Me.txtRFOptions2.Location = New System.Drawing.Point(255, 153)
        Me.txtRFOptions2.Name = "txtRFOptions2"
        Me.txtRFOptions2.Size = New System.Drawing.Size(82, 20)
        Me.txtRFOptions2.TabIndex = 9
        '
        'txtYearsOption2
        '
        Me.txtYearsOption2.Location = New System.Drawing.Point(391, 153)
        Me.txtYearsOption2.Name = "txtYearsOption2"
        Me.txtYearsOption2.Size = New System.Drawing.Size(40, 20)
        Me.txtYearsOption2.TabIndex = 10
        '
        'TextBox286
        '
        Me.TextBox286.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox286.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox286.Location = New System.Drawing.Point(343, 160)
        Me.TextBox286.Name = "TextBox286"
        Me.TextBox286.Size = New System.Drawing.Size(31, 13)
        Me.TextBox286.TabIndex = 2103
        Me.TextBox286.TabStop = False
        Me.TextBox286.Text = "Years"
        '
        'TextBox284
        '
        Me.TextBox284.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox284.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox284.Location = New System.Drawing.Point(177, 160)
        Me.TextBox284.Name = "TextBox284"
        Me.TextBox284.Size = New System.Drawing.Size(87, 13)
        Me.TextBox284.TabIndex = 2101
        Me.TextBox284.TabStop = False
        Me.TextBox284.Text = "Risk Free Rate "
        '
        'btnStockBond
        '
        Me.btnStockBond.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnStockBond.Location = New System.Drawing.Point(177, 25)
        Me.btnStockBond.Name = "btnStockBond"
        Me.btnStockBond.Size = New System.Drawing.Size(124, 23)
        Me.btnStockBond.TabIndex = 2
        Me.btnStockBond.Text = "Options Stategies"
        Me.btnStockBond.UseVisualStyleBackColor = False
        '
        'btnPutCallParity
        '
        Me.btnPutCallParity.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnPutCallParity.Location = New System.Drawing.Point(343, 25)
        Me.btnPutCallParity.Name = "btnPutCallParity"
        Me.btnPutCallParity.Size = New System.Drawing.Size(124, 23)
        Me.btnPutCallParity.TabIndex = 3
        Me.btnPutCallParity.Text = "Put Call Parity"
        Me.btnPutCallParity.UseVisualStyleBackColor = False
        '
        'btnStrategiesCharts
        '
        Me.btnStrategiesCharts.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnStrategiesCharts.Location = New System.Drawing.Point(6, 25)
        Me.btnStrategiesCharts.Name = "btnStrategiesCharts"
        Me.btnStrategiesCharts.Size = New System.Drawing.Size(124, 23)
        Me.btnStrategiesCharts.TabIndex = 1
        Me.btnStrategiesCharts.Text = "Call and Put Options"
        Me.btnStrategiesCharts.UseVisualStyleBackColor = False
        '
        'TextBox283
        '
        Me.TextBox283.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox283.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox283.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox283.Location = New System.Drawing.Point(6, 6)
        Me.TextBox283.Name = "TextBox283"
        Me.TextBox283.Size = New System.Drawing.Size(670, 13)
        Me.TextBox283.TabIndex = 2089
        Me.TextBox283.TabStop = False
        Me.TextBox283.Text = "Help Documents"
        '
        'btnBondEquivalent2
        '
        Me.btnBondEquivalent2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnBondEquivalent2.Location = New System.Drawing.Point(448, 150)
        Me.btnBondEquivalent2.Name = "btnBondEquivalent2"
        Me.btnBondEquivalent2.Size = New System.Drawing.Size(75, 23)
        Me.btnBondEquivalent2.TabIndex = 11
        Me.btnBondEquivalent2.Text = "Calculate"
        Me.btnBondEquivalent2.UseVisualStyleBackColor = False
        '
        'lblBondValue2
        '
        Me.lblBondValue2.AutoSize = True
        Me.lblBondValue2.BackColor = System.Drawing.Color.White
        Me.lblBondValue2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBondValue2.Location = New System.Drawing.Point(611, 153)
        Me.lblBondValue2.Name = "lblBondValue2"
        Me.lblBondValue2.Size = New System.Drawing.Size(51, 15)
        Me.lblBondValue2.TabIndex = 2087
        Me.lblBondValue2.Text = ".............."
        '
        'TextBox282
        '
        Me.TextBox282.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox282.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox282.Location = New System.Drawing.Point(8, 160)
        Me.TextBox282.Name = "TextBox282"
        Me.TextBox282.Size = New System.Drawing.Size(65, 13)
        Me.TextBox282.TabIndex = 2062
        Me.TextBox282.TabStop = False
        Me.TextBox282.Text = "Strike Price"
        '
        'TextBox250
        '
        Me.TextBox250.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox250.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox250.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox250.Location = New System.Drawing.Point(6, 131)
        Me.TextBox250.Name = "TextBox250"
        Me.TextBox250.Size = New System.Drawing.Size(670, 13)
        Me.TextBox250.TabIndex = 2054
        Me.TextBox250.TabStop = False
        Me.TextBox250.Text = "Bond Equivalent = Strike Price/(1 + Risk Free Rate)^years"
        '
        'txtStrike2
        '
        Me.txtStrike2.Location = New System.Drawing.Point(79, 153)
        Me.txtStrike2.Name = "txtStrike2"
        Me.txtStrike2.Size = New System.Drawing.Size(82, 20)
        Me.txtStrike2.TabIndex = 8
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.TabPage1.Controls.Add(Me.btnCommodityMarginHelp)
        Me.TabPage1.Controls.Add(Me.BtnFisherEffectHelp)
        Me.TabPage1.Controls.Add(Me.btnForwarForward)
        Me.TabPage1.Controls.Add(Me.btnForwardForwardFRA)
        Me.TabPage1.Controls.Add(Me.TextBox294)
        Me.TabPage1.Controls.Add(Me.btnGarmanKohlhagenCalcHelp)
        Me.TabPage1.Controls.Add(Me.btnGarmanKohlhagencalc)
        Me.TabPage1.Controls.Add(Me.btnCurrencyRateCalcMSN)
        Me.TabPage1.Controls.Add(Me.TextBox287)
        Me.TabPage1.Controls.Add(Me.btnOptionsTransactions)
        Me.TabPage1.Controls.Add(Me.TextBox292)
        Me.TabPage1.Controls.Add(Me.TextBox291)
        Me.TabPage1.Controls.Add(Me.btnFisherEffect)
        Me.TabPage1.Controls.Add(Me.TextBox290)
        Me.TabPage1.Controls.Add(Me.btnSpotMaketCalcHelp)
        Me.TabPage1.Controls.Add(Me.btnSpotMaketCalc)
        Me.TabPage1.Controls.Add(Me.TextBox289)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(723, 567)
        Me.TabPage1.TabIndex = 12
        Me.TabPage1.Text = "Global Finance"
        '
        'btnCommodityMarginHelp
        '
        Me.btnCommodityMarginHelp.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnCommodityMarginHelp.Location = New System.Drawing.Point(299, 312)
        Me.btnCommodityMarginHelp.Name = "btnCommodityMarginHelp"
        Me.btnCommodityMarginHelp.Size = New System.Drawing.Size(37, 23)
        Me.btnCommodityMarginHelp.TabIndex = 7
        Me.btnCommodityMarginHelp.Text = "Help"
        Me.btnCommodityMarginHelp.UseVisualStyleBackColor = False
        '
        'BtnFisherEffectHelp
        '
        Me.BtnFisherEffectHelp.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnFisherEffectHelp.Location = New System.Drawing.Point(284, 132)
        Me.BtnFisherEffectHelp.Name = "BtnFisherEffectHelp"
        Me.BtnFisherEffectHelp.Size = New System.Drawing.Size(77, 23)
        Me.BtnFisherEffectHelp.TabIndex = 4
        Me.BtnFisherEffectHelp.Text = "Fisher Effect"
        Me.BtnFisherEffectHelp.UseVisualStyleBackColor = False
        '
        'btnForwarForward
        '
        Me.btnForwarForward.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnForwarForward.Location = New System.Drawing.Point(299, 461)
        Me.btnForwarForward.Name = "btnForwarForward"
        Me.btnForwarForward.Size = New System.Drawing.Size(37, 23)
        Me.btnForwarForward.TabIndex = 11
        Me.btnForwarForward.Text = "Help"
        Me.btnForwarForward.UseVisualStyleBackColor = False
        '
        'btnForwardForwardFRA
        '
        Me.btnForwardForwardFRA.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnForwardForwardFRA.Location = New System.Drawing.Point(85, 461)
        Me.btnForwardForwardFRA.Name = "btnForwardForwardFRA"
        Me.btnForwardForwardFRA.Size = New System.Drawing.Size(75, 23)
        Me.btnForwardForwardFRA.TabIndex = 10
        Me.btnForwardForwardFRA.Text = "Open"
        Me.btnForwardForwardFRA.UseVisualStyleBackColor = False
        '
        'TextBox294
        '
        Me.TextBox294.BackColor = System.Drawing.Color.CornflowerBlue
        Me.TextBox294.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox294.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox294.Location = New System.Drawing.Point(8, 433)
        Me.TextBox294.Name = "TextBox294"
        Me.TextBox294.Size = New System.Drawing.Size(670, 13)
        Me.TextBox294.TabIndex = 2117
        Me.TextBox294.TabStop = False
        Me.TextBox294.Text = " Forward Forward & Forward Rate Agreements (FRA)"
        '
        'btnGarmanKohlhagenCalcHelp
        '
        Me.btnGarmanKohlhagenCalcHelp.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnGarmanKohlhagenCalcHelp.Location = New System.Drawing.Point(299, 392)
        Me.btnGarmanKohlhagenCalcHelp.Name = "btnGarmanKohlhagenCalcHelp"
        Me.btnGarmanKohlhagenCalcHelp.Size = New System.Drawing.Size(37, 23)
        Me.btnGarmanKohlhagenCalcHelp.TabIndex = 9
        Me.btnGarmanKohlhagenCalcHelp.Text = "Help"
        Me.btnGarmanKohlhagenCalcHelp.UseVisualStyleBackColor = False
        '
        'btnGarmanKohlhagencalc
        '
        Me.btnGarmanKohlhagencalc.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnGarmanKohlhagencalc.Location = New System.Drawing.Point(85, 392)
        Me.btnGarmanKohlhagencalc.Name = "btnGarmanKohlhagencalc"
        Me.btnGarmanKohlhagencalc.Size = New System.Drawing.Size(75, 23)
        Me.btnGarmanKohlhagencalc.TabIndex = 8
        Me.btnGarmanKohlhagencalc.Text = "Open"
        Me.btnGarmanKohlhagencalc.UseVisualStyleBackColor = False
        '
        'btnCurrencyRateCalcMSN
        '
        Me.btnCurrencyRateCalcMSN.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnCurrencyRateCalcMSN.Location = New System.Drawing.Point(85, 231)
        Me.btnCurrencyRateCalcMSN.Name = "btnCurrencyRateCalcMSN"
        Me.btnCurrencyRateCalcMSN.Size = New System.Drawing.Size(75, 23)
        Me.btnCurrencyRateCalcMSN.TabIndex = 5
        Me.btnCurrencyRateCalcMSN.Text = "Open"
        Me.btnCurrencyRateCalcMSN.UseVisualStyleBackColor = False
        '
        'TextBox287
        '
        Me.TextBox287.BackColor = System.Drawing.Color.CornflowerBlue
        Me.TextBox287.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox287.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox287.Location = New System.Drawing.Point(11, 195)
        Me.TextBox287.Name = "TextBox287"
        Me.TextBox287.Size = New System.Drawing.Size(670, 13)
        Me.TextBox287.TabIndex = 2113
        Me.TextBox287.TabStop = False
        Me.TextBox287.Text = "Calculating Interest Rate Parity and Arbitrage"
        '
        'btnOptionsTransactions
        '
        Me.btnOptionsTransactions.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnOptionsTransactions.Location = New System.Drawing.Point(85, 312)
        Me.btnOptionsTransactions.Name = "btnOptionsTransactions"
        Me.btnOptionsTransactions.Size = New System.Drawing.Size(75, 23)
        Me.btnOptionsTransactions.TabIndex = 6
        Me.btnOptionsTransactions.Text = "Open"
        Me.btnOptionsTransactions.UseVisualStyleBackColor = False
        '
        'TextBox292
        '
        Me.TextBox292.BackColor = System.Drawing.Color.CornflowerBlue
        Me.TextBox292.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox292.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox292.Location = New System.Drawing.Point(11, 350)
        Me.TextBox292.Name = "TextBox292"
        Me.TextBox292.Size = New System.Drawing.Size(670, 13)
        Me.TextBox292.TabIndex = 2111
        Me.TextBox292.TabStop = False
        Me.TextBox292.Text = " Garman Kohlhagen Call Options Calculator"
        '
        'TextBox291
        '
        Me.TextBox291.BackColor = System.Drawing.Color.CornflowerBlue
        Me.TextBox291.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox291.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox291.Location = New System.Drawing.Point(11, 279)
        Me.TextBox291.Name = "TextBox291"
        Me.TextBox291.Size = New System.Drawing.Size(670, 13)
        Me.TextBox291.TabIndex = 2108
        Me.TextBox291.TabStop = False
        Me.TextBox291.Text = "Options Transaction Spreadsheet - Details daily transactions "
        '
        'btnFisherEffect
        '
        Me.btnFisherEffect.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnFisherEffect.Location = New System.Drawing.Point(85, 132)
        Me.btnFisherEffect.Name = "btnFisherEffect"
        Me.btnFisherEffect.Size = New System.Drawing.Size(75, 23)
        Me.btnFisherEffect.TabIndex = 3
        Me.btnFisherEffect.Text = "Open"
        Me.btnFisherEffect.UseVisualStyleBackColor = False
        '
        'TextBox290
        '
        Me.TextBox290.BackColor = System.Drawing.Color.CornflowerBlue
        Me.TextBox290.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox290.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox290.Location = New System.Drawing.Point(11, 98)
        Me.TextBox290.Name = "TextBox290"
        Me.TextBox290.Size = New System.Drawing.Size(564, 13)
        Me.TextBox290.TabIndex = 2105
        Me.TextBox290.TabStop = False
        Me.TextBox290.Text = " Purchasing Power Parity - Fisher Effect - International Fisher Effect "
        '
        'btnSpotMaketCalcHelp
        '
        Me.btnSpotMaketCalcHelp.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnSpotMaketCalcHelp.Location = New System.Drawing.Point(299, 41)
        Me.btnSpotMaketCalcHelp.Name = "btnSpotMaketCalcHelp"
        Me.btnSpotMaketCalcHelp.Size = New System.Drawing.Size(37, 23)
        Me.btnSpotMaketCalcHelp.TabIndex = 2
        Me.btnSpotMaketCalcHelp.Text = "Help"
        Me.btnSpotMaketCalcHelp.UseVisualStyleBackColor = False
        '
        'btnSpotMaketCalc
        '
        Me.btnSpotMaketCalc.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnSpotMaketCalc.Location = New System.Drawing.Point(85, 41)
        Me.btnSpotMaketCalc.Name = "btnSpotMaketCalc"
        Me.btnSpotMaketCalc.Size = New System.Drawing.Size(75, 23)
        Me.btnSpotMaketCalc.TabIndex = 1
        Me.btnSpotMaketCalc.Text = "Open"
        Me.btnSpotMaketCalc.UseVisualStyleBackColor = False
        '
        'TextBox289
        '
        Me.TextBox289.BackColor = System.Drawing.Color.CornflowerBlue
        Me.TextBox289.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox289.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox289.Location = New System.Drawing.Point(11, 22)
        Me.TextBox289.Name = "TextBox289"
        Me.TextBox289.Size = New System.Drawing.Size(564, 13)
        Me.TextBox289.TabIndex = 2055
        Me.TextBox289.TabStop = False
        Me.TextBox289.Text = "Spot Market Calculator For Currency Exchange"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.MistyRose
        Me.TabPage2.Controls.Add(Me.TextBox24)
        Me.TabPage2.Controls.Add(Me.brnPriceDescrimination)
        Me.TabPage2.Controls.Add(Me.btnEconomicsProfitCalc)
        Me.TabPage2.Controls.Add(Me.btnEconomicsLerner)
        Me.TabPage2.Controls.Add(Me.TextBox301)
        Me.TabPage2.Controls.Add(Me.TextBox300)
        Me.TabPage2.Controls.Add(Me.btnEconomicsFormula)
        Me.TabPage2.Controls.Add(Me.TextBox299)
        Me.TabPage2.Controls.Add(Me.btnEconomicsMonopolyPricing)
        Me.TabPage2.Controls.Add(Me.btnEconomicsBECalc)
        Me.TabPage2.Controls.Add(Me.btnEconomicsEOLCalc)
        Me.TabPage2.Controls.Add(Me.TextBox298)
        Me.TabPage2.Controls.Add(Me.TextBox297)
        Me.TabPage2.Controls.Add(Me.TextBox296)
        Me.TabPage2.Controls.Add(Me.btnEconomicsQBE)
        Me.TabPage2.Controls.Add(Me.TextBox295)
        Me.TabPage2.Controls.Add(Me.btnPriceElasticity)
        Me.TabPage2.Controls.Add(Me.btnPriceElasticityHelp)
        Me.TabPage2.Controls.Add(Me.btnEconomicsQbeDolHelp)
        Me.TabPage2.Controls.Add(Me.btnEconomicsSpreadsheetACMC)
        Me.TabPage2.Controls.Add(Me.TextBox293)
        Me.TabPage2.Controls.Add(Me.btnEconomicsTotalCost)
        Me.TabPage2.Controls.Add(Me.TextBox285)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(723, 567)
        Me.TabPage2.TabIndex = 13
        Me.TabPage2.Text = "Economics"
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.Color.MistyRose
        Me.TextBox24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(437, 330)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(258, 13)
        Me.TextBox24.TabIndex = 2129
        Me.TextBox24.TabStop = False
        Me.TextBox24.Text = "Price Descrimination"
        '
        'brnPriceDescrimination
        '
        Me.brnPriceDescrimination.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.brnPriceDescrimination.Location = New System.Drawing.Point(450, 358)
        Me.brnPriceDescrimination.Name = "brnPriceDescrimination"
        Me.brnPriceDescrimination.Size = New System.Drawing.Size(75, 23)
        Me.brnPriceDescrimination.TabIndex = 10
        Me.brnPriceDescrimination.Text = "Open"
        Me.brnPriceDescrimination.UseVisualStyleBackColor = False
        '
        'btnEconomicsProfitCalc
        '
        Me.btnEconomicsProfitCalc.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnEconomicsProfitCalc.Location = New System.Drawing.Point(45, 501)
        Me.btnEconomicsProfitCalc.Name = "btnEconomicsProfitCalc"
        Me.btnEconomicsProfitCalc.Size = New System.Drawing.Size(75, 23)
        Me.btnEconomicsProfitCalc.TabIndex = 12
        Me.btnEconomicsProfitCalc.Text = "Open"
        Me.btnEconomicsProfitCalc.UseVisualStyleBackColor = False
        '
        'btnEconomicsLerner
        '
        Me.btnEconomicsLerner.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnEconomicsLerner.Location = New System.Drawing.Point(45, 425)
        Me.btnEconomicsLerner.Name = "btnEconomicsLerner"
        Me.btnEconomicsLerner.Size = New System.Drawing.Size(75, 23)
        Me.btnEconomicsLerner.TabIndex = 11
        Me.btnEconomicsLerner.Text = "Open"
        Me.btnEconomicsLerner.UseVisualStyleBackColor = False
        '
        'TextBox301
        '
        Me.TextBox301.BackColor = System.Drawing.Color.MistyRose
        Me.TextBox301.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox301.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox301.Location = New System.Drawing.Point(9, 464)
        Me.TextBox301.Name = "TextBox301"
        Me.TextBox301.Size = New System.Drawing.Size(258, 13)
        Me.TextBox301.TabIndex = 2125
        Me.TextBox301.TabStop = False
        Me.TextBox301.Text = "Profit Calculator with Elasticity of Demand"
        '
        'TextBox300
        '
        Me.TextBox300.BackColor = System.Drawing.Color.MistyRose
        Me.TextBox300.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox300.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox300.Location = New System.Drawing.Point(8, 397)
        Me.TextBox300.Name = "TextBox300"
        Me.TextBox300.Size = New System.Drawing.Size(312, 13)
        Me.TextBox300.TabIndex = 2124
        Me.TextBox300.TabStop = False
        Me.TextBox300.Text = " Lerner Index Monopoly Pricing"
        '
        'btnEconomicsFormula
        '
        Me.btnEconomicsFormula.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnEconomicsFormula.Location = New System.Drawing.Point(605, 31)
        Me.btnEconomicsFormula.Name = "btnEconomicsFormula"
        Me.btnEconomicsFormula.Size = New System.Drawing.Size(75, 23)
        Me.btnEconomicsFormula.TabIndex = 2123
        Me.btnEconomicsFormula.Text = "Formulas"
        Me.btnEconomicsFormula.UseVisualStyleBackColor = False
        '
        'TextBox299
        '
        Me.TextBox299.BackColor = System.Drawing.Color.MistyRose
        Me.TextBox299.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox299.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox299.Location = New System.Drawing.Point(9, 330)
        Me.TextBox299.Name = "TextBox299"
        Me.TextBox299.Size = New System.Drawing.Size(192, 13)
        Me.TextBox299.TabIndex = 2120
        Me.TextBox299.TabStop = False
        Me.TextBox299.Text = "Pricing Power"
        '
        'btnEconomicsMonopolyPricing
        '
        Me.btnEconomicsMonopolyPricing.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnEconomicsMonopolyPricing.Location = New System.Drawing.Point(45, 349)
        Me.btnEconomicsMonopolyPricing.Name = "btnEconomicsMonopolyPricing"
        Me.btnEconomicsMonopolyPricing.Size = New System.Drawing.Size(75, 23)
        Me.btnEconomicsMonopolyPricing.TabIndex = 9
        Me.btnEconomicsMonopolyPricing.Text = "Open"
        Me.btnEconomicsMonopolyPricing.UseVisualStyleBackColor = False
        '
        'btnEconomicsBECalc
        '
        Me.btnEconomicsBECalc.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnEconomicsBECalc.Location = New System.Drawing.Point(45, 289)
        Me.btnEconomicsBECalc.Name = "btnEconomicsBECalc"
        Me.btnEconomicsBECalc.Size = New System.Drawing.Size(75, 23)
        Me.btnEconomicsBECalc.TabIndex = 7
        Me.btnEconomicsBECalc.Text = "Open"
        Me.btnEconomicsBECalc.UseVisualStyleBackColor = False
        '
        'btnEconomicsEOLCalc
        '
        Me.btnEconomicsEOLCalc.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnEconomicsEOLCalc.Location = New System.Drawing.Point(450, 289)
        Me.btnEconomicsEOLCalc.Name = "btnEconomicsEOLCalc"
        Me.btnEconomicsEOLCalc.Size = New System.Drawing.Size(75, 23)
        Me.btnEconomicsEOLCalc.TabIndex = 8
        Me.btnEconomicsEOLCalc.Text = "Open"
        Me.btnEconomicsEOLCalc.UseVisualStyleBackColor = False
        '
        'TextBox298
        '
        Me.TextBox298.BackColor = System.Drawing.Color.MistyRose
        Me.TextBox298.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox298.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox298.Location = New System.Drawing.Point(379, 270)
        Me.TextBox298.Name = "TextBox298"
        Me.TextBox298.Size = New System.Drawing.Size(258, 13)
        Me.TextBox298.TabIndex = 2116
        Me.TextBox298.TabStop = False
        Me.TextBox298.Text = "Degree Operating Leverage Calculator"
        '
        'TextBox297
        '
        Me.TextBox297.BackColor = System.Drawing.Color.MistyRose
        Me.TextBox297.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox297.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox297.Location = New System.Drawing.Point(8, 263)
        Me.TextBox297.Name = "TextBox297"
        Me.TextBox297.Size = New System.Drawing.Size(564, 13)
        Me.TextBox297.TabIndex = 2115
        Me.TextBox297.TabStop = False
        Me.TextBox297.Text = "Break Even Calculator"
        '
        'TextBox296
        '
        Me.TextBox296.BackColor = System.Drawing.Color.MistyRose
        Me.TextBox296.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox296.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox296.Location = New System.Drawing.Point(8, 193)
        Me.TextBox296.Name = "TextBox296"
        Me.TextBox296.Size = New System.Drawing.Size(564, 13)
        Me.TextBox296.TabIndex = 2114
        Me.TextBox296.TabStop = False
        Me.TextBox296.Text = "Break Even Analysis - Degree Operating Leverage"
        '
        'btnEconomicsQBE
        '
        Me.btnEconomicsQBE.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnEconomicsQBE.Location = New System.Drawing.Point(45, 225)
        Me.btnEconomicsQBE.Name = "btnEconomicsQBE"
        Me.btnEconomicsQBE.Size = New System.Drawing.Size(75, 23)
        Me.btnEconomicsQBE.TabIndex = 5
        Me.btnEconomicsQBE.Text = "Open"
        Me.btnEconomicsQBE.UseVisualStyleBackColor = False
        '
        'TextBox295
        '
        Me.TextBox295.BackColor = System.Drawing.Color.MistyRose
        Me.TextBox295.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox295.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox295.Location = New System.Drawing.Point(8, 129)
        Me.TextBox295.Name = "TextBox295"
        Me.TextBox295.Size = New System.Drawing.Size(564, 13)
        Me.TextBox295.TabIndex = 2112
        Me.TextBox295.TabStop = False
        Me.TextBox295.Text = "Spreadsheet Compute AC MC TVC TFC - Income Statement"
        '
        'btnPriceElasticity
        '
        Me.btnPriceElasticity.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnPriceElasticity.Location = New System.Drawing.Point(45, 88)
        Me.btnPriceElasticity.Name = "btnPriceElasticity"
        Me.btnPriceElasticity.Size = New System.Drawing.Size(75, 23)
        Me.btnPriceElasticity.TabIndex = 2
        Me.btnPriceElasticity.Text = "Open"
        Me.btnPriceElasticity.UseVisualStyleBackColor = False
        '
        'btnPriceElasticityHelp
        '
        Me.btnPriceElasticityHelp.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnPriceElasticityHelp.Location = New System.Drawing.Point(240, 88)
        Me.btnPriceElasticityHelp.Name = "btnPriceElasticityHelp"
        Me.btnPriceElasticityHelp.Size = New System.Drawing.Size(37, 23)
        Me.btnPriceElasticityHelp.TabIndex = 3
        Me.btnPriceElasticityHelp.Text = "Help"
        Me.btnPriceElasticityHelp.UseVisualStyleBackColor = False
        '
        'btnEconomicsQbeDolHelp
        '
        Me.btnEconomicsQbeDolHelp.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnEconomicsQbeDolHelp.Location = New System.Drawing.Point(240, 225)
        Me.btnEconomicsQbeDolHelp.Name = "btnEconomicsQbeDolHelp"
        Me.btnEconomicsQbeDolHelp.Size = New System.Drawing.Size(37, 23)
        Me.btnEconomicsQbeDolHelp.TabIndex = 6
        Me.btnEconomicsQbeDolHelp.Text = "Help"
        Me.btnEconomicsQbeDolHelp.UseVisualStyleBackColor = False
        '
        'btnEconomicsSpreadsheetACMC
        '
        Me.btnEconomicsSpreadsheetACMC.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnEconomicsSpreadsheetACMC.Location = New System.Drawing.Point(45, 148)
        Me.btnEconomicsSpreadsheetACMC.Name = "btnEconomicsSpreadsheetACMC"
        Me.btnEconomicsSpreadsheetACMC.Size = New System.Drawing.Size(75, 23)
        Me.btnEconomicsSpreadsheetACMC.TabIndex = 4
        Me.btnEconomicsSpreadsheetACMC.Text = "Open"
        Me.btnEconomicsSpreadsheetACMC.UseVisualStyleBackColor = False
        '
        'TextBox293
        '
        Me.TextBox293.BackColor = System.Drawing.Color.MistyRose
        Me.TextBox293.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox293.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox293.Location = New System.Drawing.Point(8, 69)
        Me.TextBox293.Name = "TextBox293"
        Me.TextBox293.Size = New System.Drawing.Size(564, 13)
        Me.TextBox293.TabIndex = 2106
        Me.TextBox293.TabStop = False
        Me.TextBox293.Text = "Price Elasticity Demand Calculator"
        '
        'btnEconomicsTotalCost
        '
        Me.btnEconomicsTotalCost.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnEconomicsTotalCost.Location = New System.Drawing.Point(45, 40)
        Me.btnEconomicsTotalCost.Name = "btnEconomicsTotalCost"
        Me.btnEconomicsTotalCost.Size = New System.Drawing.Size(75, 23)
        Me.btnEconomicsTotalCost.TabIndex = 1
        Me.btnEconomicsTotalCost.Text = "Open"
        Me.btnEconomicsTotalCost.UseVisualStyleBackColor = False
        '
        'TextBox285
        '
        Me.TextBox285.BackColor = System.Drawing.Color.MistyRose
        Me.TextBox285.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox285.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox285.Location = New System.Drawing.Point(8, 21)
        Me.TextBox285.Name = "TextBox285"
        Me.TextBox285.Size = New System.Drawing.Size(564, 13)
        Me.TextBox285.TabIndex = 2056
        Me.TextBox285.TabStop = False
        Me.TextBox285.Text = "Total Cost - Average Cost - Margin Cost - Exit Rule"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Honeydew
        Me.TabPage3.Controls.Add(Me.btnWACCChangeValue)
        Me.TabPage3.Controls.Add(Me.TextBox316)
        Me.TabPage3.Controls.Add(Me.TextBox315)
        Me.TabPage3.Controls.Add(Me.TextBox245)
        Me.TabPage3.Controls.Add(Me.btnWACCChangeRatio)
        Me.TabPage3.Controls.Add(Me.TextBox238)
        Me.TabPage3.Controls.Add(Me.btnApvValueDebtPaidOff)
        Me.TabPage3.Controls.Add(Me.TextBox206)
        Me.TabPage3.Controls.Add(Me.TextBox205)
        Me.TabPage3.Controls.Add(Me.btnApvRatioDebtPaid)
        Me.TabPage3.Controls.Add(Me.TextBox204)
        Me.TabPage3.Controls.Add(Me.TextBox203)
        Me.TabPage3.Controls.Add(Me.TextBox202)
        Me.TabPage3.Controls.Add(Me.TextBox201)
        Me.TabPage3.Controls.Add(Me.TextBox197)
        Me.TabPage3.Controls.Add(Me.btnApvValuePerpetualDebt)
        Me.TabPage3.Controls.Add(Me.btnApvRatioPerpetualDebt)
        Me.TabPage3.Controls.Add(Me.TextBox31)
        Me.TabPage3.Controls.Add(Me.TextBox30)
        Me.TabPage3.Controls.Add(Me.TextBox25)
        Me.TabPage3.Controls.Add(Me.btnWACCConstantValuation)
        Me.TabPage3.Controls.Add(Me.btnIrrValuation)
        Me.TabPage3.Controls.Add(Me.btnNPVValuation)
        Me.TabPage3.Controls.Add(Me.btnIdenticalTwinsValuation)
        Me.TabPage3.Controls.Add(Me.btnOpsMgmtDecTree)
        Me.TabPage3.Controls.Add(Me.TextBox314)
        Me.TabPage3.Controls.Add(Me.TextBox313)
        Me.TabPage3.Controls.Add(Me.TextBox312)
        Me.TabPage3.Controls.Add(Me.TextBox311)
        Me.TabPage3.Controls.Add(Me.TextBox310)
        Me.TabPage3.Controls.Add(Me.btnProjectionsValuation)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(723, 567)
        Me.TabPage3.TabIndex = 14
        Me.TabPage3.Text = "Valuation"
        '
        'btnWACCChangeValue
        '
        Me.btnWACCChangeValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnWACCChangeValue.Location = New System.Drawing.Point(455, 293)
        Me.btnWACCChangeValue.Name = "btnWACCChangeValue"
        Me.btnWACCChangeValue.Size = New System.Drawing.Size(75, 23)
        Me.btnWACCChangeValue.TabIndex = 8
        Me.btnWACCChangeValue.Text = "Open"
        Me.btnWACCChangeValue.UseVisualStyleBackColor = False
        '
        'TextBox316
        '
        Me.TextBox316.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox316.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox316.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox316.Location = New System.Drawing.Point(416, 259)
        Me.TextBox316.Name = "TextBox316"
        Me.TextBox316.Size = New System.Drawing.Size(201, 13)
        Me.TextBox316.TabIndex = 2137
        Me.TextBox316.TabStop = False
        Me.TextBox316.Text = "Debt Equity Values are known"
        '
        'TextBox315
        '
        Me.TextBox315.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox315.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox315.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox315.Location = New System.Drawing.Point(357, 240)
        Me.TextBox315.Name = "TextBox315"
        Me.TextBox315.Size = New System.Drawing.Size(286, 13)
        Me.TextBox315.TabIndex = 2136
        Me.TextBox315.TabStop = False
        Me.TextBox315.Text = "Weighed Average Cost of Capital - Changing Debt"
        '
        'TextBox245
        '
        Me.TextBox245.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox245.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox245.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox245.Location = New System.Drawing.Point(32, 259)
        Me.TextBox245.Name = "TextBox245"
        Me.TextBox245.Size = New System.Drawing.Size(201, 13)
        Me.TextBox245.TabIndex = 2135
        Me.TextBox245.TabStop = False
        Me.TextBox245.Text = "Debt Equity Ratios are known"
        '
        'btnWACCChangeRatio
        '
        Me.btnWACCChangeRatio.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnWACCChangeRatio.Location = New System.Drawing.Point(68, 293)
        Me.btnWACCChangeRatio.Name = "btnWACCChangeRatio"
        Me.btnWACCChangeRatio.Size = New System.Drawing.Size(75, 23)
        Me.btnWACCChangeRatio.TabIndex = 7
        Me.btnWACCChangeRatio.Text = "Open"
        Me.btnWACCChangeRatio.UseVisualStyleBackColor = False
        '
        'TextBox238
        '
        Me.TextBox238.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox238.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox238.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox238.Location = New System.Drawing.Point(8, 240)
        Me.TextBox238.Name = "TextBox238"
        Me.TextBox238.Size = New System.Drawing.Size(286, 13)
        Me.TextBox238.TabIndex = 2133
        Me.TextBox238.TabStop = False
        Me.TextBox238.Text = "Weighed Average Cost of Capital - Changing Debt"
        '
        'btnApvValueDebtPaidOff
        '
        Me.btnApvValueDebtPaidOff.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnApvValueDebtPaidOff.Location = New System.Drawing.Point(455, 502)
        Me.btnApvValueDebtPaidOff.Name = "btnApvValueDebtPaidOff"
        Me.btnApvValueDebtPaidOff.Size = New System.Drawing.Size(75, 23)
        Me.btnApvValueDebtPaidOff.TabIndex = 12
        Me.btnApvValueDebtPaidOff.Text = "Open"
        Me.btnApvValueDebtPaidOff.UseVisualStyleBackColor = False
        '
        'TextBox206
        '
        Me.TextBox206.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox206.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox206.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox206.Location = New System.Drawing.Point(416, 468)
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.Size = New System.Drawing.Size(201, 13)
        Me.TextBox206.TabIndex = 2131
        Me.TextBox206.TabStop = False
        Me.TextBox206.Text = "Debt Equity Values are known"
        '
        'TextBox205
        '
        Me.TextBox205.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox205.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox205.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox205.Location = New System.Drawing.Point(377, 449)
        Me.TextBox205.Name = "TextBox205"
        Me.TextBox205.Size = New System.Drawing.Size(309, 13)
        Me.TextBox205.TabIndex = 2130
        Me.TextBox205.TabStop = False
        Me.TextBox205.Text = "Adjusted Present Value - Debt is Paid Off"
        '
        'btnApvRatioDebtPaid
        '
        Me.btnApvRatioDebtPaid.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnApvRatioDebtPaid.Location = New System.Drawing.Point(455, 403)
        Me.btnApvRatioDebtPaid.Name = "btnApvRatioDebtPaid"
        Me.btnApvRatioDebtPaid.Size = New System.Drawing.Size(75, 23)
        Me.btnApvRatioDebtPaid.TabIndex = 10
        Me.btnApvRatioDebtPaid.Text = "Open"
        Me.btnApvRatioDebtPaid.UseVisualStyleBackColor = False
        '
        'TextBox204
        '
        Me.TextBox204.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox204.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox204.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox204.Location = New System.Drawing.Point(398, 365)
        Me.TextBox204.Name = "TextBox204"
        Me.TextBox204.Size = New System.Drawing.Size(201, 13)
        Me.TextBox204.TabIndex = 2128
        Me.TextBox204.TabStop = False
        Me.TextBox204.Text = "Debt Equity Ratios are known"
        '
        'TextBox203
        '
        Me.TextBox203.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox203.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox203.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox203.Location = New System.Drawing.Point(377, 346)
        Me.TextBox203.Name = "TextBox203"
        Me.TextBox203.Size = New System.Drawing.Size(240, 13)
        Me.TextBox203.TabIndex = 2127
        Me.TextBox203.TabStop = False
        Me.TextBox203.Text = "Adjusted Present Value - Debt is Paid Off "
        '
        'TextBox202
        '
        Me.TextBox202.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox202.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox202.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox202.Location = New System.Drawing.Point(17, 35)
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.Size = New System.Drawing.Size(199, 13)
        Me.TextBox202.TabIndex = 2126
        Me.TextBox202.TabStop = False
        Me.TextBox202.Text = "when the discount rate is known."
        '
        'TextBox201
        '
        Me.TextBox201.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox201.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox201.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox201.Location = New System.Drawing.Point(32, 468)
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.Size = New System.Drawing.Size(201, 13)
        Me.TextBox201.TabIndex = 2125
        Me.TextBox201.TabStop = False
        Me.TextBox201.Text = "Debt Equity Values are known"
        '
        'TextBox197
        '
        Me.TextBox197.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox197.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox197.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox197.Location = New System.Drawing.Point(32, 365)
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.Size = New System.Drawing.Size(201, 13)
        Me.TextBox197.TabIndex = 2124
        Me.TextBox197.TabStop = False
        Me.TextBox197.Text = "Debt Equity Ratios are known"
        '
        'btnApvValuePerpetualDebt
        '
        Me.btnApvValuePerpetualDebt.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnApvValuePerpetualDebt.Location = New System.Drawing.Point(59, 502)
        Me.btnApvValuePerpetualDebt.Name = "btnApvValuePerpetualDebt"
        Me.btnApvValuePerpetualDebt.Size = New System.Drawing.Size(75, 23)
        Me.btnApvValuePerpetualDebt.TabIndex = 11
        Me.btnApvValuePerpetualDebt.Text = "Open"
        Me.btnApvValuePerpetualDebt.UseVisualStyleBackColor = False
        '
        'btnApvRatioPerpetualDebt
        '
        Me.btnApvRatioPerpetualDebt.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnApvRatioPerpetualDebt.Location = New System.Drawing.Point(68, 403)
        Me.btnApvRatioPerpetualDebt.Name = "btnApvRatioPerpetualDebt"
        Me.btnApvRatioPerpetualDebt.Size = New System.Drawing.Size(75, 23)
        Me.btnApvRatioPerpetualDebt.TabIndex = 9
        Me.btnApvRatioPerpetualDebt.Text = "Open"
        Me.btnApvRatioPerpetualDebt.UseVisualStyleBackColor = False
        '
        'TextBox31
        '
        Me.TextBox31.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox31.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox31.Location = New System.Drawing.Point(17, 449)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(309, 13)
        Me.TextBox31.TabIndex = 2121
        Me.TextBox31.TabStop = False
        Me.TextBox31.Text = "Adjusted Present Value - Perpetual Debt"
        '
        'TextBox30
        '
        Me.TextBox30.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox30.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox30.Location = New System.Drawing.Point(17, 346)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(240, 13)
        Me.TextBox30.TabIndex = 2119
        Me.TextBox30.TabStop = False
        Me.TextBox30.Text = "Adjusted Present Value - Perpetual Debt "
        '
        'TextBox25
        '
        Me.TextBox25.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.Location = New System.Drawing.Point(17, 156)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(286, 13)
        Me.TextBox25.TabIndex = 2117
        Me.TextBox25.TabStop = False
        Me.TextBox25.Text = "Weighed Average Cost of Capital - Constant Debt"
        '
        'btnWACCConstantValuation
        '
        Me.btnWACCConstantValuation.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnWACCConstantValuation.Location = New System.Drawing.Point(68, 186)
        Me.btnWACCConstantValuation.Name = "btnWACCConstantValuation"
        Me.btnWACCConstantValuation.Size = New System.Drawing.Size(75, 23)
        Me.btnWACCConstantValuation.TabIndex = 5
        Me.btnWACCConstantValuation.Text = "Open"
    End Sub
End Class
