Partial Class MBACalc
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        Me.TextBox149.Text = "Straight Line Depreciation  in Year = 1  ÷ year (amount)"
        '
        'TextBox148
        '
        Me.TextBox148.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox148.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox148.Location = New System.Drawing.Point(11, 148)
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New System.Drawing.Size(670, 13)
        Me.TextBox148.TabIndex = 1134
        Me.TextBox148.TabStop = False
        Me.TextBox148.Text = " - Capital Expenditures - Change in New Working Capital"
        '
        'TextBox143
        '
        Me.TextBox143.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox143.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox143.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox143.Location = New System.Drawing.Point(6, 17)
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.Size = New System.Drawing.Size(670, 13)
        Me.TextBox143.TabIndex = 1133
        Me.TextBox143.TabStop = False
        Me.TextBox143.Text = "Net Working Capital = Inventory + Acct Receibable + Other Current Assets(less cas" & _
            "h)"
        '
        'TextBox139
        '
        Me.TextBox139.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox139.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox139.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox139.Location = New System.Drawing.Point(11, 429)
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.Size = New System.Drawing.Size(670, 13)
        Me.TextBox139.TabIndex = 1132
        Me.TextBox139.TabStop = False
        Me.TextBox139.Text = "Tax Shield = Depreciation x Tax Rate"
        '
        'TextBox122
        '
        Me.TextBox122.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox122.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox122.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox122.Location = New System.Drawing.Point(11, 129)
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New System.Drawing.Size(670, 13)
        Me.TextBox122.TabIndex = 1131
        Me.TextBox122.TabStop = False
        Me.TextBox122.Text = "Free Cash Flow = (EBIT *(1- Tax Rate) + Depreciation & Non Cash Charges "
        '
        'Finance3
        '
        Me.Finance3.BackColor = System.Drawing.Color.PowderBlue
        Me.Finance3.Controls.Add(Me.brnDividendCoverHelp)
        Me.Finance3.Controls.Add(Me.TextBox325)
        Me.Finance3.Controls.Add(Me.btnDividendCover)
        Me.Finance3.Controls.Add(Me.lblDividendCover)
        Me.Finance3.Controls.Add(Me.TextBox331)
        Me.Finance3.Controls.Add(Me.btnDividenPayoutRatio)
        Me.Finance3.Controls.Add(Me.lblPayoutRatio)
        Me.Finance3.Controls.Add(Me.txtAnnualDividend)
        Me.Finance3.Controls.Add(Me.txtEarningsPerShare)
        Me.Finance3.Controls.Add(Me.txtDividendCoverDPS)
        Me.Finance3.Controls.Add(Me.txtDividendCoverEPS)
        Me.Finance3.Controls.Add(Me.TextBox326)
        Me.Finance3.Controls.Add(Me.TextBox324)
        Me.Finance3.Controls.Add(Me.TextBox323)
        Me.Finance3.Controls.Add(Me.TextBox322)
        Me.Finance3.Controls.Add(Me.TextBox321)
        Me.Finance3.Controls.Add(Me.TextBox320)
        Me.Finance3.Controls.Add(Me.TextBox191)
        Me.Finance3.Controls.Add(Me.TextBox237)
        Me.Finance3.Controls.Add(Me.TextBox236)
        Me.Finance3.Controls.Add(Me.TextBox231)
        Me.Finance3.Controls.Add(Me.lblRateOFReturn4)
        Me.Finance3.Controls.Add(Me.Label6)
        Me.Finance3.Controls.Add(Me.Help)
        Me.Finance3.Controls.Add(Me.TextBox150)
        Me.Finance3.Controls.Add(Me.lblTerminalValue3)
        Me.Finance3.Controls.Add(Me.TextBox193)
        Me.Finance3.Controls.Add(Me.TextBox192)
        Me.Finance3.Controls.Add(Me.txtRnominalDiscount2)
        Me.Finance3.Controls.Add(Me.TextBox215)
        Me.Finance3.Controls.Add(Me.TextBox214)
        Me.Finance3.Controls.Add(Me.TextBox213)
        Me.Finance3.Controls.Add(Me.txtBMarket4)
        Me.Finance3.Controls.Add(Me.txtDiv4)
        Me.Finance3.Controls.Add(Me.txtYearTerminated3)
        Me.Finance3.Controls.Add(Me.TextBox207)
        Me.Finance3.Controls.Add(Me.btnRateOFReturn4)
        Me.Finance3.Controls.Add(Me.btnRealDiscountRate2)
        Me.Finance3.Controls.Add(Me.btnTerminalValue3)
        Me.Finance3.Controls.Add(Me.TextBox200)
        Me.Finance3.Controls.Add(Me.TextBox199)
        Me.Finance3.Controls.Add(Me.TextBox198)
        Me.Finance3.Controls.Add(Me.txtRnominal2)
        Me.Finance3.Controls.Add(Me.txtRinflation2)
        Me.Finance3.Controls.Add(Me.txtTV3)
        Me.Finance3.Controls.Add(Me.txtDiscountRate3)
        Me.Finance3.Controls.Add(Me.txtCMarket4)
        Me.Finance3.Location = New System.Drawing.Point(4, 22)
        Me.Finance3.Name = "Finance3"
        Me.Finance3.Padding = New System.Windows.Forms.Padding(3)
        Me.Finance3.Size = New System.Drawing.Size(723, 567)
        Me.Finance3.TabIndex = 5
        Me.Finance3.Text = "Finance 3"
        '
        'brnDividendCoverHelp
        '
        Me.brnDividendCoverHelp.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.brnDividendCoverHelp.Location = New System.Drawing.Point(451, 335)
        Me.brnDividendCoverHelp.Name = "brnDividendCoverHelp"
        Me.brnDividendCoverHelp.Size = New System.Drawing.Size(25, 20)
        Me.brnDividendCoverHelp.TabIndex = 2050
        Me.brnDividendCoverHelp.Text = "?"
        Me.brnDividendCoverHelp.UseVisualStyleBackColor = False
        '
        'TextBox325
        '
        Me.TextBox325.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox325.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox325.Location = New System.Drawing.Point(11, 372)
        Me.TextBox325.Name = "TextBox325"
        Me.TextBox325.Size = New System.Drawing.Size(93, 13)
        Me.TextBox325.TabIndex = 2031
        Me.TextBox325.TabStop = False
        Me.TextBox325.Text = "Earnings Per Share"
        '
        'btnDividendCover
        '
        Me.btnDividendCover.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnDividendCover.Location = New System.Drawing.Point(501, 371)
        Me.btnDividendCover.Name = "btnDividendCover"
        Me.btnDividendCover.Size = New System.Drawing.Size(75, 23)
        Me.btnDividendCover.TabIndex = 13
        Me.btnDividendCover.Text = "Calculate"
        Me.btnDividendCover.UseVisualStyleBackColor = False
        '
        'lblDividendCover
        '
        Me.lblDividendCover.AutoSize = True
        Me.lblDividendCover.BackColor = System.Drawing.Color.White
        Me.lblDividendCover.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDividendCover.Location = New System.Drawing.Point(599, 374)
        Me.lblDividendCover.Name = "lblDividendCover"
        Me.lblDividendCover.Size = New System.Drawing.Size(51, 15)
        Me.lblDividendCover.TabIndex = 2029
        Me.lblDividendCover.Text = ".............."
        '
        'TextBox331
        '
        Me.TextBox331.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox331.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox331.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox331.Location = New System.Drawing.Point(8, 342)
        Me.TextBox331.Name = "TextBox331"
        Me.TextBox331.Size = New System.Drawing.Size(670, 13)
        Me.TextBox331.TabIndex = 2028
        Me.TextBox331.TabStop = False
        Me.TextBox331.Text = "Dividend cover = earnings per share / dividend per share "
        '
        'btnDividenPayoutRatio
        '
        Me.btnDividenPayoutRatio.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnDividenPayoutRatio.Location = New System.Drawing.Point(501, 283)
        Me.btnDividenPayoutRatio.Name = "btnDividenPayoutRatio"
        Me.btnDividenPayoutRatio.Size = New System.Drawing.Size(75, 23)
        Me.btnDividenPayoutRatio.TabIndex = 10
        Me.btnDividenPayoutRatio.Text = "Calculate"
        Me.btnDividenPayoutRatio.UseVisualStyleBackColor = False
        '
        'lblPayoutRatio
        '
        Me.lblPayoutRatio.AutoSize = True
        Me.lblPayoutRatio.BackColor = System.Drawing.Color.White
        Me.lblPayoutRatio.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPayoutRatio.Location = New System.Drawing.Point(599, 288)
        Me.lblPayoutRatio.Name = "lblPayoutRatio"
        Me.lblPayoutRatio.Size = New System.Drawing.Size(51, 15)
        Me.lblPayoutRatio.TabIndex = 2026
        Me.lblPayoutRatio.Text = ".............."
        '
        'txtAnnualDividend
        '
        Me.txtAnnualDividend.Location = New System.Drawing.Point(127, 285)
        Me.txtAnnualDividend.Name = "txtAnnualDividend"
        Me.txtAnnualDividend.Size = New System.Drawing.Size(82, 20)
        Me.txtAnnualDividend.TabIndex = 8
        '
        'txtEarningsPerShare
        '
        Me.txtEarningsPerShare.Location = New System.Drawing.Point(333, 285)
        Me.txtEarningsPerShare.Name = "txtEarningsPerShare"
        Me.txtEarningsPerShare.Size = New System.Drawing.Size(82, 20)
        Me.txtEarningsPerShare.TabIndex = 9
        '
        'txtDividendCoverDPS
        '
        Me.txtDividendCoverDPS.Location = New System.Drawing.Point(333, 372)
        Me.txtDividendCoverDPS.Name = "txtDividendCoverDPS"
        Me.txtDividendCoverDPS.Size = New System.Drawing.Size(82, 20)
        Me.txtDividendCoverDPS.TabIndex = 12
        '
        'txtDividendCoverEPS
        '
        Me.txtDividendCoverEPS.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDividendCoverEPS.Location = New System.Drawing.Point(127, 369)
        Me.txtDividendCoverEPS.Name = "txtDividendCoverEPS"
        Me.txtDividendCoverEPS.Size = New System.Drawing.Size(82, 20)
        Me.txtDividendCoverEPS.TabIndex = 11
        '
        'TextBox326
        '
        Me.TextBox326.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox326.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox326.Location = New System.Drawing.Point(226, 290)
        Me.TextBox326.Name = "TextBox326"
        Me.TextBox326.Size = New System.Drawing.Size(93, 13)
        Me.TextBox326.TabIndex = 2019
        Me.TextBox326.TabStop = False
        Me.TextBox326.Text = "Earnings Per Share"
        '
        'TextBox324
        '
        Me.TextBox324.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox324.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox324.Location = New System.Drawing.Point(427, 290)
        Me.TextBox324.Name = "TextBox324"
        Me.TextBox324.Size = New System.Drawing.Size(68, 13)
        Me.TextBox324.TabIndex = 2017
        Me.TextBox324.TabStop = False
        Me.TextBox324.Text = "Payout Ratio"
        '
        'TextBox323
        '
        Me.TextBox323.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox323.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox323.Location = New System.Drawing.Point(226, 376)
        Me.TextBox323.Name = "TextBox323"
        Me.TextBox323.Size = New System.Drawing.Size(92, 13)
        Me.TextBox323.TabIndex = 2016
        Me.TextBox323.TabStop = False
        Me.TextBox323.Text = "Dividend Per Share"
        '
        'TextBox322
        '
        Me.TextBox322.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox322.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox322.Location = New System.Drawing.Point(421, 376)
        Me.TextBox322.Name = "TextBox322"
        Me.TextBox322.Size = New System.Drawing.Size(74, 13)
        Me.TextBox322.TabIndex = 2015
        Me.TextBox322.TabStop = False
        Me.TextBox322.Text = "Dividend Cover"
        '
        'TextBox321
        '
        Me.TextBox321.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox321.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox321.Location = New System.Drawing.Point(11, 288)
        Me.TextBox321.Name = "TextBox321"
        Me.TextBox321.Size = New System.Drawing.Size(94, 13)
        Me.TextBox321.TabIndex = 2014
        Me.TextBox321.TabStop = False
        Me.TextBox321.Text = "Annual Dividend"
        '
        'TextBox320
        '
        Me.TextBox320.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox320.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox320.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox320.Location = New System.Drawing.Point(11, 259)
        Me.TextBox320.Name = "TextBox320"
        Me.TextBox320.Size = New System.Drawing.Size(670, 13)
        Me.TextBox320.TabIndex = 2013
        Me.TextBox320.TabStop = False
        Me.TextBox320.Text = "Payout ratio = annual dividend / earnings per share "
        '
        'TextBox191
        '
        Me.TextBox191.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox191.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox191.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox191.Location = New System.Drawing.Point(8, 123)
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.Size = New System.Drawing.Size(255, 13)
        Me.TextBox191.TabIndex = 2012
        Me.TextBox191.TabStop = False
        Me.TextBox191.Text = "Terminal Value Spreadsheet Spreadsheet"
        '
        'TextBox237
        '
        Me.TextBox237.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox237.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox237.Location = New System.Drawing.Point(427, 455)
        Me.TextBox237.Name = "TextBox237"
        Me.TextBox237.Size = New System.Drawing.Size(119, 13)
        Me.TextBox237.TabIndex = 2011
        Me.TextBox237.TabStop = False
        Me.TextBox237.Text = "Beginning Market Value"
        '
        'TextBox236
        '
        Me.TextBox236.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox236.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox236.Location = New System.Drawing.Point(176, 458)
        Me.TextBox236.Name = "TextBox236"
        Me.TextBox236.Size = New System.Drawing.Size(115, 13)
        Me.TextBox236.TabIndex = 2010
        Me.TextBox236.TabStop = False
        Me.TextBox236.Text = "Current Market Value"
        '
        'TextBox231
        '
        Me.TextBox231.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox231.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox231.Location = New System.Drawing.Point(8, 458)
        Me.TextBox231.Name = "TextBox231"
        Me.TextBox231.Size = New System.Drawing.Size(52, 13)
        Me.TextBox231.TabIndex = 2009
        Me.TextBox231.TabStop = False
        Me.TextBox231.Text = "Dividend"
        '
        'lblRateOFReturn4
        '
        Me.lblRateOFReturn4.AutoSize = True
        Me.lblRateOFReturn4.BackColor = System.Drawing.Color.White
        Me.lblRateOFReturn4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRateOFReturn4.Location = New System.Drawing.Point(543, 500)
        Me.lblRateOFReturn4.Name = "lblRateOFReturn4"
        Me.lblRateOFReturn4.Size = New System.Drawing.Size(51, 15)
        Me.lblRateOFReturn4.TabIndex = 2008
        Me.lblRateOFReturn4.Text = ".............."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Location = New System.Drawing.Point(599, 216)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 15)
        Me.Label6.TabIndex = 2007
        Me.Label6.Text = ".............."
        '
        'Help
        '
        Me.Help.BackColor = System.Drawing.Color.Gainsboro
        Me.Help.Location = New System.Drawing.Point(260, 123)
        Me.Help.Name = "Help"
        Me.Help.Size = New System.Drawing.Size(54, 21)
        Me.Help.TabIndex = 2005
        Me.Help.Text = "Open"
        Me.Help.UseVisualStyleBackColor = False
        '
        'TextBox150
        '
        Me.TextBox150.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox150.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox150.Location = New System.Drawing.Point(333, 60)
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New System.Drawing.Size(74, 13)
        Me.TextBox150.TabIndex = 2004
        Me.TextBox150.TabStop = False
        Me.TextBox150.Text = "Starts"
        '
        'lblTerminalValue3
        '
        Me.lblTerminalValue3.AutoSize = True
        Me.lblTerminalValue3.BackColor = System.Drawing.Color.White
        Me.lblTerminalValue3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTerminalValue3.Location = New System.Drawing.Point(599, 79)
        Me.lblTerminalValue3.Name = "lblTerminalValue3"
        Me.lblTerminalValue3.Size = New System.Drawing.Size(51, 15)
        Me.lblTerminalValue3.TabIndex = 2003
        Me.lblTerminalValue3.Text = ".............."
        '
        'TextBox193
        '
        Me.TextBox193.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox193.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox193.Location = New System.Drawing.Point(176, 218)
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.Size = New System.Drawing.Size(64, 13)
        Me.TextBox193.TabIndex = 1171
        Me.TextBox193.TabStop = False
        Me.TextBox193.Text = "R inflation"
        '
        'TextBox192
        '
        Me.TextBox192.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox192.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox192.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox192.Location = New System.Drawing.Point(11, 179)
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.Size = New System.Drawing.Size(670, 13)
        Me.TextBox192.TabIndex = 1170
        Me.TextBox192.TabStop = False
        Me.TextBox192.Text = "Real Discount Rate= (1 +nominal discount rate)/(1+ inflation rate) -1"
        '
        'txtRnominalDiscount2
        '
        Me.txtRnominalDiscount2.BackColor = System.Drawing.Color.PowderBlue
        Me.txtRnominalDiscount2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRnominalDiscount2.Location = New System.Drawing.Point(11, 216)
        Me.txtRnominalDiscount2.Name = "txtRnominalDiscount2"
        Me.txtRnominalDiscount2.Size = New System.Drawing.Size(56, 13)
        Me.txtRnominalDiscount2.TabIndex = 1169
        Me.txtRnominalDiscount2.TabStop = False
        Me.txtRnominalDiscount2.Text = "R nominal "
        '
        'TextBox215
        '
        Me.TextBox215.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox215.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox215.Location = New System.Drawing.Point(475, 218)
        Me.TextBox215.Name = "TextBox215"
        Me.TextBox215.Size = New System.Drawing.Size(101, 13)
        Me.TextBox215.TabIndex = 1167
        Me.TextBox215.TabStop = False
        Me.TextBox215.Text = "Real Discount Rate"
        '
        'TextBox214
        '
        Me.TextBox214.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox214.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox214.Location = New System.Drawing.Point(6, 77)
        Me.TextBox214.Name = "TextBox214"
        Me.TextBox214.Size = New System.Drawing.Size(75, 13)
        Me.TextBox214.TabIndex = 1166
        Me.TextBox214.TabStop = False
        Me.TextBox214.Text = "Terminal Value"
        '
        'TextBox213
        '
        Me.TextBox213.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox213.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox213.Location = New System.Drawing.Point(189, 77)
        Me.TextBox213.Name = "TextBox213"
        Me.TextBox213.Size = New System.Drawing.Size(74, 13)
        Me.TextBox213.TabIndex = 1165
        Me.TextBox213.TabStop = False
        Me.TextBox213.Text = "Discount Rate"
        '
        'txtBMarket4
        '
        Me.txtBMarket4.Location = New System.Drawing.Point(596, 455)
        Me.txtBMarket4.Name = "txtBMarket4"
        Me.txtBMarket4.Size = New System.Drawing.Size(82, 20)
        Me.txtBMarket4.TabIndex = 16
        '
        'txtDiv4
        '
        Me.txtDiv4.Location = New System.Drawing.Point(73, 452)
        Me.txtDiv4.Name = "txtDiv4"
        Me.txtDiv4.Size = New System.Drawing.Size(82, 20)
        Me.txtDiv4.TabIndex = 14
        '
        'txtYearTerminated3
        '
        Me.txtYearTerminated3.Location = New System.Drawing.Point(427, 74)
        Me.txtYearTerminated3.Name = "txtYearTerminated3"
        Me.txtYearTerminated3.Size = New System.Drawing.Size(33, 20)
        Me.txtYearTerminated3.TabIndex = 3
        '
        'TextBox207
        '
        Me.TextBox207.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox207.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox207.Location = New System.Drawing.Point(333, 79)
        Me.TextBox207.Name = "TextBox207"
        Me.TextBox207.Size = New System.Drawing.Size(85, 13)
        Me.TextBox207.TabIndex = 1155
        Me.TextBox207.TabStop = False
        Me.TextBox207.Text = "Year Perpetuity "
        '
        'btnRateOFReturn4
        '
        Me.btnRateOFReturn4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnRateOFReturn4.Location = New System.Drawing.Point(427, 492)
        Me.btnRateOFReturn4.Name = "btnRateOFReturn4"
        Me.btnRateOFReturn4.Size = New System.Drawing.Size(75, 23)
        Me.btnRateOFReturn4.TabIndex = 17
        Me.btnRateOFReturn4.Text = "Calculate"
        Me.btnRateOFReturn4.UseVisualStyleBackColor = False
        '
        'btnRealDiscountRate2
        '
        Me.btnRealDiscountRate2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnRealDiscountRate2.Location = New System.Drawing.Point(375, 208)
        Me.btnRealDiscountRate2.Name = "btnRealDiscountRate2"
        Me.btnRealDiscountRate2.Size = New System.Drawing.Size(75, 23)
        Me.btnRealDiscountRate2.TabIndex = 7
        Me.btnRealDiscountRate2.Text = "Calculate"
        Me.btnRealDiscountRate2.UseVisualStyleBackColor = False
        '
        'btnTerminalValue3
        '
        Me.btnTerminalValue3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnTerminalValue3.Location = New System.Drawing.Point(501, 74)
        Me.btnTerminalValue3.Name = "btnTerminalValue3"
        Me.btnTerminalValue3.Size = New System.Drawing.Size(75, 23)
        Me.btnTerminalValue3.TabIndex = 4
        Me.btnTerminalValue3.Text = "Calculate"
        Me.btnTerminalValue3.UseVisualStyleBackColor = False
        '
        'TextBox200
        '
        Me.TextBox200.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox200.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox200.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox200.Location = New System.Drawing.Point(8, 22)
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.Size = New System.Drawing.Size(670, 13)
        Me.TextBox200.TabIndex = 1140
        Me.TextBox200.TabStop = False
        Me.TextBox200.Text = "PV Terminal Value =  PvTv = TV/(1+ r)^t-1"
        '
        'TextBox199
        '
        Me.TextBox199.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox199.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox199.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox199.Location = New System.Drawing.Point(8, 433)
        Me.TextBox199.Name = "TextBox199"
        Me.TextBox199.Size = New System.Drawing.Size(670, 13)
        Me.TextBox199.TabIndex = 1139
        Me.TextBox199.TabStop = False
        Me.TextBox199.Text = "Rate of Return Stock = Dividend + Change Market Value / Begining Market Value"
        '
        'TextBox198
        '
        Me.TextBox198.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox198.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox198.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox198.Location = New System.Drawing.Point(6, 41)
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.Size = New System.Drawing.Size(504, 13)
        Me.TextBox198.TabIndex = 1138
        Me.TextBox198.TabStop = False
        Me.TextBox198.Text = "Terminal Value is calculated as a Perpetuity or Growing Perpetuity"
        '
        'txtRnominal2
        '
        Me.txtRnominal2.Location = New System.Drawing.Point(73, 213)
        Me.txtRnominal2.Name = "txtRnominal2"
        Me.txtRnominal2.Size = New System.Drawing.Size(82, 20)
        Me.txtRnominal2.TabIndex = 5
        '
        'txtRinflation2
        '
        Me.txtRinflation2.Location = New System.Drawing.Point(260, 213)
        Me.txtRinflation2.Name = "txtRinflation2"
        Me.txtRinflation2.Size = New System.Drawing.Size(82, 20)
        Me.txtRinflation2.TabIndex = 6
        '
        'txtTV3
        '
        Me.txtTV3.Location = New System.Drawing.Point(91, 70)
        Me.txtTV3.Name = "txtTV3"
        Me.txtTV3.Size = New System.Drawing.Size(82, 20)
        Me.txtTV3.TabIndex = 1
        '
        'txtDiscountRate3
        '
        Me.txtDiscountRate3.Location = New System.Drawing.Point(269, 72)
        Me.txtDiscountRate3.Name = "txtDiscountRate3"
        Me.txtDiscountRate3.Size = New System.Drawing.Size(38, 20)
        Me.txtDiscountRate3.TabIndex = 2
        '
        'txtCMarket4
        '
        Me.txtCMarket4.Location = New System.Drawing.Point(304, 452)
        Me.txtCMarket4.Name = "txtCMarket4"
        Me.txtCMarket4.Size = New System.Drawing.Size(82, 20)
        Me.txtCMarket4.TabIndex = 15
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.Bisque
        Me.TabPage8.Controls.Add(Me.btnPortfolioRegressionAnalysis)
        Me.TabPage8.Controls.Add(Me.TextBox306)
        Me.TabPage8.Controls.Add(Me.btnHelpRegression)
        Me.TabPage8.Controls.Add(Me.btnHelpJensen)
        Me.TabPage8.Controls.Add(Me.btnBetaSDRegression)
        Me.TabPage8.Controls.Add(Me.TextBox227)
        Me.TabPage8.Controls.Add(Me.TextBox218)
        Me.TabPage8.Controls.Add(Me.TextBox235)
        Me.TabPage8.Controls.Add(Me.lblExpectedRate2)
        Me.TabPage8.Controls.Add(Me.TextBox234)
        Me.TabPage8.Controls.Add(Me.TextBox233)
        Me.TabPage8.Controls.Add(Me.btnExpectedRate2)
        Me.TabPage8.Controls.Add(Me.TextBox230)
        Me.TabPage8.Controls.Add(Me.TextBox209)
        Me.TabPage8.Controls.Add(Me.TextBox232)
        Me.TabPage8.Controls.Add(Me.txtSDp)
        Me.TabPage8.Controls.Add(Me.txtRf2)
        Me.TabPage8.Controls.Add(Me.txtRm2)
        Me.TabPage8.Controls.Add(Me.txtBeta2)
        Me.TabPage8.Controls.Add(Me.TextBox229)
        Me.TabPage8.Controls.Add(Me.TextBox228)
        Me.TabPage8.Controls.Add(Me.TextBox226)
        Me.TabPage8.Controls.Add(Me.TextBox225)
        Me.TabPage8.Controls.Add(Me.TextBox222)
        Me.TabPage8.Controls.Add(Me.TextBox221)
        Me.TabPage8.Controls.Add(Me.TextBox220)
        Me.TabPage8.Controls.Add(Me.txtRf1)
        Me.TabPage8.Controls.Add(Me.txtSDi)
        Me.TabPage8.Controls.Add(Me.txtERi1)
        Me.TabPage8.Controls.Add(Me.lblPortfolioReturn1)
        Me.TabPage8.Controls.Add(Me.TextBox50)
        Me.TabPage8.Controls.Add(Me.btnJensenSharpe)
        Me.TabPage8.Controls.Add(Me.btnPortfolioReturn)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(723, 567)
        Me.TabPage8.TabIndex = 9
        Me.TabPage8.Text = "Portfolio Analysis"
        '
        'btnPortfolioRegressionAnalysis
        '
        Me.btnPortfolioRegressionAnalysis.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnPortfolioRegressionAnalysis.Location = New System.Drawing.Point(291, 369)
        Me.btnPortfolioRegressionAnalysis.Name = "btnPortfolioRegressionAnalysis"
        Me.btnPortfolioRegressionAnalysis.Size = New System.Drawing.Size(75, 23)
        Me.btnPortfolioRegressionAnalysis.TabIndex = 14
        Me.btnPortfolioRegressionAnalysis.Text = "Open"
        Me.btnPortfolioRegressionAnalysis.UseVisualStyleBackColor = False
        '
        'TextBox306
        '
        Me.TextBox306.BackColor = System.Drawing.Color.Bisque
        Me.TextBox306.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox306.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox306.Location = New System.Drawing.Point(11, 350)
        Me.TextBox306.Name = "TextBox306"
        Me.TextBox306.Size = New System.Drawing.Size(355, 13)
        Me.TextBox306.TabIndex = 2050
        Me.TextBox306.TabStop = False
        Me.TextBox306.Text = "Regression Analysis Spreadsheet"
        '
        'btnHelpRegression
        '
        Me.btnHelpRegression.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnHelpRegression.Location = New System.Drawing.Point(448, 304)
        Me.btnHelpRegression.Name = "btnHelpRegression"
        Me.btnHelpRegression.Size = New System.Drawing.Size(46, 23)
        Me.btnHelpRegression.TabIndex = 13
        Me.btnHelpRegression.Text = "Help"
        Me.btnHelpRegression.UseVisualStyleBackColor = False
        '
        'btnHelpJensen
        '
        Me.btnHelpJensen.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnHelpJensen.Location = New System.Drawing.Point(448, 252)
        Me.btnHelpJensen.Name = "btnHelpJensen"
        Me.btnHelpJensen.Size = New System.Drawing.Size(46, 23)
        Me.btnHelpJensen.TabIndex = 11
        Me.btnHelpJensen.Text = " Help"
        Me.btnHelpJensen.UseVisualStyleBackColor = False
        '
        'btnBetaSDRegression
        '
        Me.btnBetaSDRegression.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnBetaSDRegression.Location = New System.Drawing.Point(291, 304)
        Me.btnBetaSDRegression.Name = "btnBetaSDRegression"
        Me.btnBetaSDRegression.Size = New System.Drawing.Size(75, 23)
        Me.btnBetaSDRegression.TabIndex = 12
        Me.btnBetaSDRegression.Text = "Open"
        Me.btnBetaSDRegression.UseVisualStyleBackColor = False
        '
        'TextBox227
        '
        Me.TextBox227.BackColor = System.Drawing.Color.Bisque
        Me.TextBox227.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox227.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox227.Location = New System.Drawing.Point(11, 285)
        Me.TextBox227.Name = "TextBox227"
        Me.TextBox227.Size = New System.Drawing.Size(355, 13)
        Me.TextBox227.TabIndex = 2043
        Me.TextBox227.TabStop = False
        Me.TextBox227.Text = "Beta Standard Deviation Regression Analysis Spreadsheet"
        '
        'TextBox218
        '
        Me.TextBox218.BackColor = System.Drawing.Color.Bisque
        Me.TextBox218.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox218.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox218.Location = New System.Drawing.Point(11, 235)
        Me.TextBox218.Name = "TextBox218"
        Me.TextBox218.Size = New System.Drawing.Size(274, 13)
        Me.TextBox218.TabIndex = 2041
        Me.TextBox218.TabStop = False
        Me.TextBox218.Text = "Jensen Alpha and Sharpe Ration Spreadsheet"
        '
        'TextBox235
        '
        Me.TextBox235.BackColor = System.Drawing.Color.Bisque
        Me.TextBox235.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox235.Location = New System.Drawing.Point(387, 196)
        Me.TextBox235.Name = "TextBox235"
        Me.TextBox235.Size = New System.Drawing.Size(173, 13)
        Me.TextBox235.TabIndex = 2040
        Me.TextBox235.TabStop = False
        Me.TextBox235.Text = "E(Ri) Expected Portfolio Return %"
        '
        'lblExpectedRate2
        '
        Me.lblExpectedRate2.AutoSize = True
        Me.lblExpectedRate2.BackColor = System.Drawing.Color.White
        Me.lblExpectedRate2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblExpectedRate2.Location = New System.Drawing.Point(588, 196)
        Me.lblExpectedRate2.Name = "lblExpectedRate2"
        Me.lblExpectedRate2.Size = New System.Drawing.Size(51, 15)
        Me.lblExpectedRate2.TabIndex = 2039
        Me.lblExpectedRate2.Text = ".............."
        '
        'TextBox234
        '
        Me.TextBox234.BackColor = System.Drawing.Color.Bisque
        Me.TextBox234.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox234.Location = New System.Drawing.Point(159, 168)
        Me.TextBox234.Name = "TextBox234"
        Me.TextBox234.Size = New System.Drawing.Size(35, 13)
        Me.TextBox234.TabIndex = 2037
        Me.TextBox234.TabStop = False
        Me.TextBox234.Text = "E(Rm)"
        '
        'TextBox233
        '
        Me.TextBox233.BackColor = System.Drawing.Color.Bisque
        Me.TextBox233.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox233.Location = New System.Drawing.Point(7, 172)
        Me.TextBox233.Name = "TextBox233"
        Me.TextBox233.Size = New System.Drawing.Size(35, 13)
        Me.TextBox233.TabIndex = 2036
        Me.TextBox233.TabStop = False
        Me.TextBox233.Text = "Rf"
        '
        'btnExpectedRate2
        '
        Me.btnExpectedRate2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnExpectedRate2.Location = New System.Drawing.Point(291, 188)
        Me.btnExpectedRate2.Name = "btnExpectedRate2"
        Me.btnExpectedRate2.Size = New System.Drawing.Size(75, 23)
        Me.btnExpectedRate2.TabIndex = 9
        Me.btnExpectedRate2.Text = "Calculate"
        Me.btnExpectedRate2.UseVisualStyleBackColor = False
        '
        'TextBox230
        '
        Me.TextBox230.BackColor = System.Drawing.Color.Bisque
        Me.TextBox230.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox230.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox230.Location = New System.Drawing.Point(41, 137)
        Me.TextBox230.Name = "TextBox230"
        Me.TextBox230.Size = New System.Drawing.Size(519, 13)
        Me.TextBox230.TabIndex = 2033
        Me.TextBox230.TabStop = False
        Me.TextBox230.Text = "E(Ri)=Expected Return Asset -  Rf=Risk Free Rate - E(Rm)=Average Return on the Ma" & _
            "rket"
        '
        'TextBox209
        '
        Me.TextBox209.BackColor = System.Drawing.Color.Bisque
        Me.TextBox209.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox209.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox209.Location = New System.Drawing.Point(11, 118)
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.Size = New System.Drawing.Size(670, 13)
        Me.TextBox209.TabIndex = 2032
        Me.TextBox209.TabStop = False
        Me.TextBox209.Text = "E(Ri) Return Asset=E(Ri)=Rf+Beta((E(Rm)-Rf)        Security Market Line"
        '
        'TextBox232
        '
        Me.TextBox232.BackColor = System.Drawing.Color.Bisque
        Me.TextBox232.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox232.Location = New System.Drawing.Point(495, 67)
        Me.TextBox232.Name = "TextBox232"
        Me.TextBox232.Size = New System.Drawing.Size(35, 13)
        Me.TextBox232.TabIndex = 2031
        Me.TextBox232.TabStop = False
        Me.TextBox232.Text = "sdp"
        '
        'txtSDp
        '
        Me.txtSDp.Location = New System.Drawing.Point(557, 60)
        Me.txtSDp.Name = "txtSDp"
        Me.txtSDp.Size = New System.Drawing.Size(82, 20)
        Me.txtSDp.TabIndex = 4
        '
        'txtRf2
        '
        Me.txtRf2.Location = New System.Drawing.Point(54, 165)
        Me.txtRf2.Name = "txtRf2"
        Me.txtRf2.Size = New System.Drawing.Size(82, 20)
        Me.txtRf2.TabIndex = 6
        '
        'txtRm2
        '
        Me.txtRm2.Location = New System.Drawing.Point(200, 162)
        Me.txtRm2.Name = "txtRm2"
        Me.txtRm2.Size = New System.Drawing.Size(82, 20)
        Me.txtRm2.TabIndex = 7
        '
        'txtBeta2
        '
        Me.txtBeta2.Location = New System.Drawing.Point(448, 162)
        Me.txtBeta2.Name = "txtBeta2"
        Me.txtBeta2.Size = New System.Drawing.Size(82, 20)
        Me.txtBeta2.TabIndex = 8
        '
        'TextBox229
        '
        Me.TextBox229.BackColor = System.Drawing.Color.Bisque
        Me.TextBox229.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox229.Location = New System.Drawing.Point(331, 67)
        Me.TextBox229.Name = "TextBox229"
        Me.TextBox229.Size = New System.Drawing.Size(35, 13)
        Me.TextBox229.TabIndex = 2025
        Me.TextBox229.TabStop = False
        Me.TextBox229.Text = "sdi"
        '
        'TextBox228
        '
        Me.TextBox228.BackColor = System.Drawing.Color.Bisque
        Me.TextBox228.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox228.Location = New System.Drawing.Point(159, 67)
        Me.TextBox228.Name = "TextBox228"
        Me.TextBox228.Size = New System.Drawing.Size(35, 13)
        Me.TextBox228.TabIndex = 2024
        Me.TextBox228.TabStop = False
        Me.TextBox228.Text = "E(Ri)"
        '
        'TextBox226
        '
        Me.TextBox226.BackColor = System.Drawing.Color.Bisque
        Me.TextBox226.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox226.Location = New System.Drawing.Point(327, 165)
        Me.TextBox226.Name = "TextBox226"
        Me.TextBox226.Size = New System.Drawing.Size(59, 13)
        Me.TextBox226.TabIndex = 2022
        Me.TextBox226.TabStop = False
        Me.TextBox226.Text = "Beta"
        '
        'TextBox225
        '
        Me.TextBox225.BackColor = System.Drawing.Color.Bisque
        Me.TextBox225.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox225.Location = New System.Drawing.Point(7, 67)
        Me.TextBox225.Name = "TextBox225"
        Me.TextBox225.Size = New System.Drawing.Size(35, 13)
        Me.TextBox225.TabIndex = 2021
        Me.TextBox225.TabStop = False
        Me.TextBox225.Text = "Rf"
        '
        'TextBox222
        '
        Me.TextBox222.BackColor = System.Drawing.Color.Bisque
        Me.TextBox222.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox222.Location = New System.Drawing.Point(399, 94)
        Me.TextBox222.Name = "TextBox222"
        Me.TextBox222.Size = New System.Drawing.Size(173, 13)
        Me.TextBox222.TabIndex = 2019
        Me.TextBox222.TabStop = False
        Me.TextBox222.Text = "E(Rp) Expected Portfolio Return %"
        '
        'TextBox221
        '
        Me.TextBox221.BackColor = System.Drawing.Color.Bisque
        Me.TextBox221.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox221.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox221.Location = New System.Drawing.Point(41, 40)
        Me.TextBox221.Name = "TextBox221"
        Me.TextBox221.Size = New System.Drawing.Size(443, 13)
        Me.TextBox221.TabIndex = 2018
        Me.TextBox221.TabStop = False
        Me.TextBox221.Text = "sdi = Standard Deviation Asset  - sdp = Standard Deviation Portfolio"
        '
        'TextBox220
        '
        Me.TextBox220.BackColor = System.Drawing.Color.Bisque
        Me.TextBox220.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox220.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox220.Location = New System.Drawing.Point(41, 25)
        Me.TextBox220.Name = "TextBox220"
        Me.TextBox220.Size = New System.Drawing.Size(519, 13)
        Me.TextBox220.TabIndex = 2017
        Me.TextBox220.TabStop = False
        Me.TextBox220.Text = "E(Rp)=Expected Return Portfolio -  Rf=Risk Free Rate - E(Ri)=Expected Return on As" & _
            "set"
        '
        'txtRf1
        '
        Me.txtRf1.Location = New System.Drawing.Point(54, 63)
        Me.txtRf1.Name = "txtRf1"
        Me.txtRf1.Size = New System.Drawing.Size(82, 20)
        Me.txtRf1.TabIndex = 1
        '
        'txtSDi
        '
        Me.txtSDi.Location = New System.Drawing.Point(388, 63)
        Me.txtSDi.Name = "txtSDi"
        Me.txtSDi.Size = New System.Drawing.Size(82, 20)
        Me.txtSDi.TabIndex = 3
        '
        'txtERi1
        '
        Me.txtERi1.Location = New System.Drawing.Point(228, 63)
        Me.txtERi1.Name = "txtERi1"
        Me.txtERi1.Size = New System.Drawing.Size(82, 20)
        Me.txtERi1.TabIndex = 2
        '
        'lblPortfolioReturn1
        '
        Me.lblPortfolioReturn1.AutoSize = True
        Me.lblPortfolioReturn1.BackColor = System.Drawing.Color.White
        Me.lblPortfolioReturn1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPortfolioReturn1.Location = New System.Drawing.Point(588, 92)
        Me.lblPortfolioReturn1.Name = "lblPortfolioReturn1"
        Me.lblPortfolioReturn1.Size = New System.Drawing.Size(51, 15)
        Me.lblPortfolioReturn1.TabIndex = 2013
        Me.lblPortfolioReturn1.Text = ".............."
        '
        'TextBox50
        '
        Me.TextBox50.BackColor = System.Drawing.Color.Bisque
        Me.TextBox50.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox50.Location = New System.Drawing.Point(7, 6)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(670, 13)
        Me.TextBox50.TabIndex = 1155
        Me.TextBox50.TabStop = False
        Me.TextBox50.Text = "Return Portfolio=E(Rp)=Rf+((E(Ri)-Rf)/SDi)sdp     Capital Allocation Line   CML"
        '
        'btnJensenSharpe
        '
        Me.btnJensenSharpe.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnJensenSharpe.Location = New System.Drawing.Point(291, 252)
        Me.btnJensenSharpe.Name = "btnJensenSharpe"
        Me.btnJensenSharpe.Size = New System.Drawing.Size(75, 23)
        Me.btnJensenSharpe.TabIndex = 10
        Me.btnJensenSharpe.Text = "Open"
        Me.btnJensenSharpe.UseVisualStyleBackColor = False
        '
        'btnPortfolioReturn
        '
        Me.btnPortfolioReturn.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnPortfolioReturn.Location = New System.Drawing.Point(307, 89)
        Me.btnPortfolioReturn.Name = "btnPortfolioReturn"
        Me.btnPortfolioReturn.Size = New System.Drawing.Size(75, 23)
        Me.btnPortfolioReturn.TabIndex = 5
        Me.btnPortfolioReturn.Text = "Calculate"
        Me.btnPortfolioReturn.UseVisualStyleBackColor = False
        '
        'Bonds
        '
        Me.Bonds.BackColor = System.Drawing.SystemColors.Info
        Me.Bonds.Controls.Add(Me.TextBox305)
        Me.Bonds.Controls.Add(Me.btnBondTreasury)
        Me.Bonds.Controls.Add(Me.btnGoalseek)
        Me.Bonds.Controls.Add(Me.TextBox179)
        Me.Bonds.Controls.Add(Me.TextBox281)
        Me.Bonds.Controls.Add(Me.TextBox280)
        Me.Bonds.Controls.Add(Me.btnCurrentBondYield)
        Me.Bonds.Controls.Add(Me.TextBox279)
        Me.Bonds.Controls.Add(Me.btnBondAnnualInterest)
        Me.Bonds.Controls.Add(Me.btnBondSemiAnnualInterest)
        Me.Bonds.Controls.Add(Me.btnYTM)
        Me.Bonds.Controls.Add(Me.TextBox252)
        Me.Bonds.Controls.Add(Me.TextBox247)
        Me.Bonds.Controls.Add(Me.TextBox239)
        Me.Bonds.Controls.Add(Me.TextBox251)
        Me.Bonds.Controls.Add(Me.TextBox249)
        Me.Bonds.Controls.Add(Me.TextBox248)
        Me.Bonds.Controls.Add(Me.txtBondValue3)
        Me.Bonds.Controls.Add(Me.txtCouponPayment)
        Me.Bonds.Controls.Add(Me.txtCouponRate3)
        Me.Bonds.Controls.Add(Me.TextBox210)
        Me.Bonds.Controls.Add(Me.btnTXFreeEqvRate2)
        Me.Bonds.Controls.Add(Me.btnCouponPmt3)
        Me.Bonds.Controls.Add(Me.TextBox244)
        Me.Bonds.Controls.Add(Me.TextBox240)
        Me.Bonds.Controls.Add(Me.TextBox223)
        Me.Bonds.Controls.Add(Me.TextBox211)
        Me.Bonds.Controls.Add(Me.btnHelpBondAnnualInterest)
        Me.Bonds.Controls.Add(Me.TextBox243)
        Me.Bonds.Controls.Add(Me.TextBox242)
        Me.Bonds.Controls.Add(Me.TextBox241)
        Me.Bonds.Controls.Add(Me.lblTXEquivalent)
        Me.Bonds.Controls.Add(Me.lblCurrentBondYield)
        Me.Bonds.Controls.Add(Me.lblCouponPmt3)
        Me.Bonds.Controls.Add(Me.txtROR2)
        Me.Bonds.Controls.Add(Me.txtTXbracket)
        Me.Bonds.Controls.Add(Me.txtTXbracket2)
        Me.Bonds.Controls.Add(Me.txtBondValue)
        Me.Bonds.Controls.Add(Me.btnBondTaxEquivalent)
        Me.Bonds.Controls.Add(Me.TextBox224)
        Me.Bonds.Controls.Add(Me.lblTXFreeEqvRate2)
        Me.Bonds.Controls.Add(Me.txtTFRAte)
        Me.Bonds.Controls.Add(Me.btnTXEquivalent)
        Me.Bonds.Controls.Add(Me.TextBox219)
        Me.Bonds.Location = New System.Drawing.Point(4, 22)
        Me.Bonds.Name = "Bonds"
        Me.Bonds.Padding = New System.Windows.Forms.Padding(3)
        Me.Bonds.Size = New System.Drawing.Size(723, 567)
        Me.Bonds.TabIndex = 10
        Me.Bonds.Text = "Bonds"
        '
        'TextBox305
        '
        Me.TextBox305.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox305.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox305.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox305.Location = New System.Drawing.Point(11, 394)
        Me.TextBox305.Name = "TextBox305"
        Me.TextBox305.Size = New System.Drawing.Size(238, 13)
        Me.TextBox305.TabIndex = 2098
        Me.TextBox305.TabStop = False
        Me.TextBox305.Text = "Treasury Bond Value Short Term "
        '
        'btnBondTreasury
        '
        Me.btnBondTreasury.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnBondTreasury.Location = New System.Drawing.Point(120, 413)
        Me.btnBondTreasury.Name = "btnBondTreasury"
        Me.btnBondTreasury.Size = New System.Drawing.Size(75, 23)
        Me.btnBondTreasury.TabIndex = 15
        Me.btnBondTreasury.Text = "Open"
        Me.btnBondTreasury.UseVisualStyleBackColor = False
        '
        'btnGoalseek
        '
        Me.btnGoalseek.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnGoalseek.Location = New System.Drawing.Point(120, 365)
        Me.btnGoalseek.Name = "btnGoalseek"
        Me.btnGoalseek.Size = New System.Drawing.Size(75, 23)
        Me.btnGoalseek.TabIndex = 2096
        Me.btnGoalseek.Text = "Open"
        Me.btnGoalseek.UseVisualStyleBackColor = False
        '
        'TextBox179
        '
        Me.TextBox179.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox179.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox179.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox179.Location = New System.Drawing.Point(11, 337)
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New System.Drawing.Size(370, 13)
        Me.TextBox179.TabIndex = 2090
        Me.TextBox179.TabStop = False
        Me.TextBox179.Text = "Internal Rate of Return and Goal Seek"
        '
        'TextBox281
        '
        Me.TextBox281.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox281.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox281.Location = New System.Drawing.Point(11, 470)
        Me.TextBox281.Name = "TextBox281"
        Me.TextBox281.Size = New System.Drawing.Size(88, 13)
        Me.TextBox281.TabIndex = 2089
        Me.TextBox281.TabStop = False
        Me.TextBox281.Text = "Coupon Payment"
        '
        'TextBox280
        '
        Me.TextBox280.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox280.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox280.Location = New System.Drawing.Point(211, 477)
        Me.TextBox280.Name = "TextBox280"
        Me.TextBox280.Size = New System.Drawing.Size(99, 13)
        Me.TextBox280.TabIndex = 2088
        Me.TextBox280.TabStop = False
        Me.TextBox280.Text = "Current Bond Value"

    End Sub

End Class
