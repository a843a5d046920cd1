Partial Class MBACalc
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'lblAnnuityAmount6
        '
        Me.lblAnnuityAmount6.BackColor = System.Drawing.Color.White
        Me.lblAnnuityAmount6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnnuityAmount6.Location = New System.Drawing.Point(602, 305)
        Me.lblAnnuityAmount6.Name = "lblAnnuityAmount6"
        Me.lblAnnuityAmount6.Size = New System.Drawing.Size(51, 15)
        Me.lblAnnuityAmount6.TabIndex = 1197
        Me.lblAnnuityAmount6.Text = ".............."
        '
        'txtYears5
        '
        Me.txtYears5.Location = New System.Drawing.Point(349, 237)
        Me.txtYears5.Name = "txtYears5"
        Me.txtYears5.Size = New System.Drawing.Size(61, 20)
        Me.txtYears5.TabIndex = 17
        '
        'txtPV6
        '
        Me.txtPV6.Location = New System.Drawing.Point(47, 302)
        Me.txtPV6.Name = "txtPV6"
        Me.txtPV6.Size = New System.Drawing.Size(82, 20)
        Me.txtPV6.TabIndex = 19
        '
        'txtRate6
        '
        Me.txtRate6.Location = New System.Drawing.Point(216, 302)
        Me.txtRate6.Name = "txtRate6"
        Me.txtRate6.Size = New System.Drawing.Size(74, 20)
        Me.txtRate6.TabIndex = 20
        '
        'TextBox137
        '
        Me.TextBox137.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox137.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox137.Location = New System.Drawing.Point(306, 240)
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New System.Drawing.Size(37, 13)
        Me.TextBox137.TabIndex = 1192
        Me.TextBox137.TabStop = False
        Me.TextBox137.Text = "Years"
        '
        'TextBox136
        '
        Me.TextBox136.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox136.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox136.Location = New System.Drawing.Point(304, 305)
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New System.Drawing.Size(37, 13)
        Me.TextBox136.TabIndex = 1191
        Me.TextBox136.TabStop = False
        Me.TextBox136.Text = "Years"
        '
        'TextBox135
        '
        Me.TextBox135.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox135.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox135.Location = New System.Drawing.Point(521, 237)
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New System.Drawing.Size(56, 13)
        Me.TextBox135.TabIndex = 1190
        Me.TextBox135.TabStop = False
        Me.TextBox135.Text = "Annuity PV"
        '
        'TextBox134
        '
        Me.TextBox134.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox134.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox134.Location = New System.Drawing.Point(135, 305)
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New System.Drawing.Size(75, 13)
        Me.TextBox134.TabIndex = 1189
        Me.TextBox134.TabStop = False
        Me.TextBox134.Text = "Discount Rate"
        '
        'TextBox133
        '
        Me.TextBox133.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox133.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox133.Location = New System.Drawing.Point(135, 240)
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New System.Drawing.Size(75, 13)
        Me.TextBox133.TabIndex = 1188
        Me.TextBox133.TabStop = False
        Me.TextBox133.Text = "Discount Rate"
        '
        'TextBox132
        '
        Me.TextBox132.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox132.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox132.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox132.Location = New System.Drawing.Point(6, 215)
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New System.Drawing.Size(671, 13)
        Me.TextBox132.TabIndex = 1187
        Me.TextBox132.TabStop = False
        Me.TextBox132.Text = "Present Value Annuity =  C{[1 ÷ r] - [1 ÷ r (1 + r) t]}        (C-Amount , R=Rate)"
        '
        'TextBox113
        '
        Me.TextBox113.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox113.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox113.Location = New System.Drawing.Point(508, 415)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New System.Drawing.Size(88, 13)
        Me.TextBox113.TabIndex = 1185
        Me.TextBox113.TabStop = False
        Me.TextBox113.Text = "Net Present Value"
        '
        'TextBox112
        '
        Me.TextBox112.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox112.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox112.Location = New System.Drawing.Point(3, 240)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(38, 13)
        Me.TextBox112.TabIndex = 1184
        Me.TextBox112.TabStop = False
        Me.TextBox112.Text = "Amount"
        '
        'btnPVAnnuity5
        '
        Me.btnPVAnnuity5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnPVAnnuity5.Location = New System.Drawing.Point(423, 234)
        Me.btnPVAnnuity5.Name = "btnPVAnnuity5"
        Me.btnPVAnnuity5.Size = New System.Drawing.Size(75, 23)
        Me.btnPVAnnuity5.TabIndex = 18
        Me.btnPVAnnuity5.Text = "Calculate"
        Me.btnPVAnnuity5.UseVisualStyleBackColor = False
        '
        'btnAmount4
        '
        Me.btnAmount4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAmount4.Location = New System.Drawing.Point(423, 178)
        Me.btnAmount4.Name = "btnAmount4"
        Me.btnAmount4.Size = New System.Drawing.Size(75, 23)
        Me.btnAmount4.TabIndex = 14
        Me.btnAmount4.Text = "Calculate"
        Me.btnAmount4.UseVisualStyleBackColor = False
        '
        'lblAmount4
        '
        Me.lblAmount4.AutoSize = True
        Me.lblAmount4.BackColor = System.Drawing.Color.White
        Me.lblAmount4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAmount4.Location = New System.Drawing.Point(602, 183)
        Me.lblAmount4.Name = "lblAmount4"
        Me.lblAmount4.Size = New System.Drawing.Size(51, 15)
        Me.lblAmount4.TabIndex = 1180
        Me.lblAmount4.Text = ".............."
        '
        'TextBox116
        '
        Me.TextBox116.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox116.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox116.Location = New System.Drawing.Point(135, 188)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New System.Drawing.Size(75, 13)
        Me.TextBox116.TabIndex = 1179
        Me.TextBox116.TabStop = False
        Me.TextBox116.Text = "Discount Rate"
        '
        'TextBox115
        '
        Me.TextBox115.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox115.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox115.Location = New System.Drawing.Point(531, 185)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New System.Drawing.Size(52, 13)
        Me.TextBox115.TabIndex = 1178
        Me.TextBox115.TabStop = False
        Me.TextBox115.Text = "Amount"
        '
        'lblPerpetuity3
        '
        Me.lblPerpetuity3.AutoSize = True
        Me.lblPerpetuity3.BackColor = System.Drawing.Color.White
        Me.lblPerpetuity3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPerpetuity3.Location = New System.Drawing.Point(602, 135)
        Me.lblPerpetuity3.Name = "lblPerpetuity3"
        Me.lblPerpetuity3.Size = New System.Drawing.Size(51, 15)
        Me.lblPerpetuity3.TabIndex = 1177
        Me.lblPerpetuity3.Text = ".............."
        '
        'TextBox129
        '
        Me.TextBox129.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox129.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox129.Location = New System.Drawing.Point(531, 137)
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New System.Drawing.Size(65, 13)
        Me.TextBox129.TabIndex = 1176
        Me.TextBox129.TabStop = False
        Me.TextBox129.Text = "Perpetuity"
        '
        'btnlblPerpetuity3
        '
        Me.btnlblPerpetuity3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnlblPerpetuity3.Location = New System.Drawing.Point(423, 130)
        Me.btnlblPerpetuity3.Name = "btnlblPerpetuity3"
        Me.btnlblPerpetuity3.Size = New System.Drawing.Size(75, 23)
        Me.btnlblPerpetuity3.TabIndex = 11
        Me.btnlblPerpetuity3.Text = "Calculate"
        Me.btnlblPerpetuity3.UseVisualStyleBackColor = False
        '
        'TextBox128
        '
        Me.TextBox128.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox128.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox128.Location = New System.Drawing.Point(156, 139)
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New System.Drawing.Size(75, 13)
        Me.TextBox128.TabIndex = 1174
        Me.TextBox128.TabStop = False
        Me.TextBox128.Text = "Discount Rate"
        '
        'TextBox127
        '
        Me.TextBox127.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox127.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox127.Location = New System.Drawing.Point(6, 139)
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New System.Drawing.Size(52, 13)
        Me.TextBox127.TabIndex = 1173
        Me.TextBox127.TabStop = False
        Me.TextBox127.Text = "Amount"
        '
        'TextBox126
        '
        Me.TextBox126.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox126.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox126.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox126.Location = New System.Drawing.Point(6, 111)
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New System.Drawing.Size(671, 13)
        Me.TextBox126.TabIndex = 1172
        Me.TextBox126.TabStop = False
        Me.TextBox126.Text = "Present Value Perpetuity of $1 Per Year = Amount  ÷ Rate"
        '
        'TextBox123
        '
        Me.TextBox123.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox123.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox123.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox123.Location = New System.Drawing.Point(6, 163)
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New System.Drawing.Size(667, 13)
        Me.TextBox123.TabIndex = 1171
        Me.TextBox123.TabStop = False
        Me.TextBox123.Text = "Amount Received of $1 Per Year = PV x Rate (Perpetuity)"
        '
        'TextBox119
        '
        Me.TextBox119.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox119.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox119.Location = New System.Drawing.Point(566, 24)
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New System.Drawing.Size(30, 13)
        Me.TextBox119.TabIndex = 1170
        Me.TextBox119.TabStop = False
        Me.TextBox119.Text = "PV"
        '
        'TextBox117
        '
        Me.TextBox117.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox117.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox117.Location = New System.Drawing.Point(566, 77)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New System.Drawing.Size(30, 13)
        Me.TextBox117.TabIndex = 1169
        Me.TextBox117.TabStop = False
        Me.TextBox117.Text = "FV"
        '
        'lblFutureValue2
        '
        Me.lblFutureValue2.AutoSize = True
        Me.lblFutureValue2.BackColor = System.Drawing.Color.White
        Me.lblFutureValue2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFutureValue2.Location = New System.Drawing.Point(602, 77)
        Me.lblFutureValue2.Name = "lblFutureValue2"
        Me.lblFutureValue2.Size = New System.Drawing.Size(51, 15)
        Me.lblFutureValue2.TabIndex = 1168
        Me.lblFutureValue2.Text = ".............."
        '
        'TextBox124
        '
        Me.TextBox124.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox124.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox124.Location = New System.Drawing.Point(135, 81)
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New System.Drawing.Size(75, 13)
        Me.TextBox124.TabIndex = 1167
        Me.TextBox124.TabStop = False
        Me.TextBox124.Text = "Discount Rate"
        '
        'txtAmount2
        '
        Me.txtAmount2.Location = New System.Drawing.Point(47, 76)
        Me.txtAmount2.Name = "txtAmount2"
        Me.txtAmount2.Size = New System.Drawing.Size(82, 20)
        Me.txtAmount2.TabIndex = 5
        '
        'TextBox121
        '
        Me.TextBox121.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox121.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox121.Location = New System.Drawing.Point(3, 82)
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New System.Drawing.Size(55, 13)
        Me.TextBox121.TabIndex = 1165
        Me.TextBox121.TabStop = False
        Me.TextBox121.Text = "Amount"
        '
        'TextBox114
        '
        Me.TextBox114.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox114.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox114.Location = New System.Drawing.Point(318, 77)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New System.Drawing.Size(37, 13)
        Me.TextBox114.TabIndex = 1164
        Me.TextBox114.TabStop = False
        Me.TextBox114.Text = "Years"
        '
        'TextBox111
        '
        Me.TextBox111.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox111.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox111.Location = New System.Drawing.Point(6, 58)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(667, 13)
        Me.TextBox111.TabIndex = 1163
        Me.TextBox111.TabStop = False
        Me.TextBox111.Text = "Future Value Single Cash Flow  = Amount x (1+ rate)^years"
        '
        'txt1111
        '
        Me.txt1111.BackColor = System.Drawing.Color.PowderBlue
        Me.txt1111.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt1111.Location = New System.Drawing.Point(318, 24)
        Me.txt1111.Name = "txt1111"
        Me.txt1111.Size = New System.Drawing.Size(37, 13)
        Me.txt1111.TabIndex = 1162
        Me.txt1111.TabStop = False
        Me.txt1111.Text = "Years"
        '
        'TextBox125
        '
        Me.TextBox125.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox125.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox125.Location = New System.Drawing.Point(135, 27)
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New System.Drawing.Size(75, 13)
        Me.TextBox125.TabIndex = 1161
        Me.TextBox125.TabStop = False
        Me.TextBox125.Text = "Discount Rate"
        '
        'txtDiscountRate1
        '
        Me.txtDiscountRate1.Location = New System.Drawing.Point(216, 21)
        Me.txtDiscountRate1.Name = "txtDiscountRate1"
        Me.txtDiscountRate1.Size = New System.Drawing.Size(82, 20)
        Me.txtDiscountRate1.TabIndex = 2
        '
        'txtAmount5
        '
        Me.txtAmount5.Location = New System.Drawing.Point(47, 237)
        Me.txtAmount5.Name = "txtAmount5"
        Me.txtAmount5.Size = New System.Drawing.Size(82, 20)
        Me.txtAmount5.TabIndex = 15
        '
        'txtYear2
        '
        Me.txtYear2.Location = New System.Drawing.Point(361, 70)
        Me.txtYear2.Name = "txtYear2"
        Me.txtYear2.Size = New System.Drawing.Size(82, 20)
        Me.txtYear2.TabIndex = 7
        '
        'txtRate5
        '
        Me.txtRate5.Location = New System.Drawing.Point(216, 237)
        Me.txtRate5.Name = "txtRate5"
        Me.txtRate5.Size = New System.Drawing.Size(82, 20)
        Me.txtRate5.TabIndex = 16
        '
        'txtIncreaseRate2
        '
        Me.txtIncreaseRate2.Location = New System.Drawing.Point(216, 72)
        Me.txtIncreaseRate2.Name = "txtIncreaseRate2"
        Me.txtIncreaseRate2.Size = New System.Drawing.Size(82, 20)
        Me.txtIncreaseRate2.TabIndex = 6
        '
        'txtAmount3
        '
        Me.txtAmount3.Location = New System.Drawing.Point(64, 132)
        Me.txtAmount3.Name = "txtAmount3"
        Me.txtAmount3.Size = New System.Drawing.Size(82, 20)
        Me.txtAmount3.TabIndex = 9
        '
        'txtRate3
        '
        Me.txtRate3.Location = New System.Drawing.Point(237, 130)
        Me.txtRate3.Name = "txtRate3"
        Me.txtRate3.Size = New System.Drawing.Size(82, 20)
        Me.txtRate3.TabIndex = 10
        '
        'txtYear1
        '
        Me.txtYear1.Location = New System.Drawing.Point(361, 20)
        Me.txtYear1.Name = "txtYear1"
        Me.txtYear1.Size = New System.Drawing.Size(82, 20)
        Me.txtYear1.TabIndex = 3
        '
        'txtPV4
        '
        Me.txtPV4.Location = New System.Drawing.Point(47, 185)
        Me.txtPV4.Name = "txtPV4"
        Me.txtPV4.Size = New System.Drawing.Size(82, 20)
        Me.txtPV4.TabIndex = 12
        '
        'txtRate4
        '
        Me.txtRate4.Location = New System.Drawing.Point(216, 178)
        Me.txtRate4.Name = "txtRate4"
        Me.txtRate4.Size = New System.Drawing.Size(82, 20)
        Me.txtRate4.TabIndex = 13
        '
        'txtAmount1
        '
        Me.txtAmount1.Location = New System.Drawing.Point(47, 24)
        Me.txtAmount1.Name = "txtAmount1"
        Me.txtAmount1.Size = New System.Drawing.Size(82, 20)
        Me.txtAmount1.TabIndex = 1
        '
        'lblPresentValue1
        '
        Me.lblPresentValue1.AutoSize = True
        Me.lblPresentValue1.BackColor = System.Drawing.Color.White
        Me.lblPresentValue1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPresentValue1.Location = New System.Drawing.Point(602, 25)
        Me.lblPresentValue1.Name = "lblPresentValue1"
        Me.lblPresentValue1.Size = New System.Drawing.Size(51, 15)
        Me.lblPresentValue1.TabIndex = 1146
        Me.lblPresentValue1.Text = ".............."
        '
        'btnPresentValue1
        '
        Me.btnPresentValue1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnPresentValue1.Location = New System.Drawing.Point(461, 18)
        Me.btnPresentValue1.Name = "btnPresentValue1"
        Me.btnPresentValue1.Size = New System.Drawing.Size(75, 23)
        Me.btnPresentValue1.TabIndex = 4
        Me.btnPresentValue1.Text = "Calculate"
        Me.btnPresentValue1.UseVisualStyleBackColor = False
        '
        'TextBox108
        '
        Me.TextBox108.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox108.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox108.Location = New System.Drawing.Point(3, 28)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(75, 13)
        Me.TextBox108.TabIndex = 1137
        Me.TextBox108.TabStop = False
        Me.TextBox108.Text = "Amount"
        '
        'btnFutureValue2
        '
        Me.btnFutureValue2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnFutureValue2.Location = New System.Drawing.Point(461, 72)
        Me.btnFutureValue2.Name = "btnFutureValue2"
        Me.btnFutureValue2.Size = New System.Drawing.Size(75, 23)
        Me.btnFutureValue2.TabIndex = 8
        Me.btnFutureValue2.Text = "Calculate"
        Me.btnFutureValue2.UseVisualStyleBackColor = False
        '
        'TextBox107
        '
        Me.TextBox107.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox107.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox107.Location = New System.Drawing.Point(3, 3)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(670, 13)
        Me.TextBox107.TabIndex = 1130
        Me.TextBox107.TabStop = False
        Me.TextBox107.Text = "Present Value Single Cash Flow  = Amount  ÷ (1+ rate)^years"
        '
        'Finance2
        '
        Me.Finance2.BackColor = System.Drawing.Color.PowderBlue
        Me.Finance2.Controls.Add(Me.lblFreeCashFLow2)
        Me.Finance2.Controls.Add(Me.lblOperatingCashFlow3)
        Me.Finance2.Controls.Add(Me.lblNWC1)
        Me.Finance2.Controls.Add(Me.TextBox216)
        Me.Finance2.Controls.Add(Me.lblTaxShield6)
        Me.Finance2.Controls.Add(Me.txtTaxRate6)
        Me.Finance2.Controls.Add(Me.lblDepreciatedAmount5)
        Me.Finance2.Controls.Add(Me.txtExpAmt5)
        Me.Finance2.Controls.Add(Me.txtYear5)
        Me.Finance2.Controls.Add(Me.txtDepreciation6)
        Me.Finance2.Controls.Add(Me.TextBox217)
        Me.Finance2.Controls.Add(Me.txtExpenseAmount5)
        Me.Finance2.Controls.Add(Me.TextBox212)
        Me.Finance2.Controls.Add(Me.TextBox208)
        Me.Finance2.Controls.Add(Me.TextBox190)
        Me.Finance2.Controls.Add(Me.btnTaxShield6)
        Me.Finance2.Controls.Add(Me.btnDepreciatedAmount5)
        Me.Finance2.Controls.Add(Me.TextBox178)
        Me.Finance2.Controls.Add(Me.btnOperatingCashFlow3)
        Me.Finance2.Controls.Add(Me.txtTax3)
        Me.Finance2.Controls.Add(Me.txtDepreciation3)
        Me.Finance2.Controls.Add(Me.txtInvestments3)
        Me.Finance2.Controls.Add(Me.txtRevenue3)
        Me.Finance2.Controls.Add(Me.txtExpense3)
        Me.Finance2.Controls.Add(Me.TextBox176)
        Me.Finance2.Controls.Add(Me.TextBox175)
        Me.Finance2.Controls.Add(Me.TextBox153)
        Me.Finance2.Controls.Add(Me.txtChangCashFlow2)
        Me.Finance2.Controls.Add(Me.TextBox189)
        Me.Finance2.Controls.Add(Me.TextBox187)
        Me.Finance2.Controls.Add(Me.TextBox188)
        Me.Finance2.Controls.Add(Me.TextBox186)
        Me.Finance2.Controls.Add(Me.TextBox184)
        Me.Finance2.Controls.Add(Me.TextBox183)
        Me.Finance2.Controls.Add(Me.TextBox182)
        Me.Finance2.Controls.Add(Me.TextBox181)
        Me.Finance2.Controls.Add(Me.btnFreeCashFlow)
        Me.Finance2.Controls.Add(Me.txtCapEx2)
        Me.Finance2.Controls.Add(Me.txtNonCash2)
        Me.Finance2.Controls.Add(Me.txtDepreciation2)
        Me.Finance2.Controls.Add(Me.txtTaXRate3)
        Me.Finance2.Controls.Add(Me.txtEBIT22)
        Me.Finance2.Controls.Add(Me.TextBox177)
        Me.Finance2.Controls.Add(Me.btnNWC1)
        Me.Finance2.Controls.Add(Me.txtAcctsRec1)
        Me.Finance2.Controls.Add(Me.txtOAssets1)
        Me.Finance2.Controls.Add(Me.txtAcctsPayable1)
        Me.Finance2.Controls.Add(Me.txtOCLiabilities1)
        Me.Finance2.Controls.Add(Me.txtInventory1)
        Me.Finance2.Controls.Add(Me.TextBox173)
        Me.Finance2.Controls.Add(Me.TextBox172)
        Me.Finance2.Controls.Add(Me.TextBox171)
        Me.Finance2.Controls.Add(Me.TextBox170)
        Me.Finance2.Controls.Add(Me.TextBox169)
        Me.Finance2.Controls.Add(Me.TextBox161)
        Me.Finance2.Controls.Add(Me.TextBox160)
        Me.Finance2.Controls.Add(Me.TextBox158)
        Me.Finance2.Controls.Add(Me.TextBox157)
        Me.Finance2.Controls.Add(Me.txtOtherAssets1)
        Me.Finance2.Controls.Add(Me.TextBox152)
        Me.Finance2.Controls.Add(Me.TextBox151)
        Me.Finance2.Controls.Add(Me.TextBox149)
        Me.Finance2.Controls.Add(Me.TextBox148)
        Me.Finance2.Controls.Add(Me.TextBox143)
        Me.Finance2.Controls.Add(Me.TextBox139)
        Me.Finance2.Controls.Add(Me.TextBox122)
        Me.Finance2.Location = New System.Drawing.Point(4, 22)
        Me.Finance2.Name = "Finance2"
        Me.Finance2.Padding = New System.Windows.Forms.Padding(3)
        Me.Finance2.Size = New System.Drawing.Size(723, 567)
        Me.Finance2.TabIndex = 8
        Me.Finance2.Text = "Finance 2"
        '
        'lblFreeCashFLow2
        '
        Me.lblFreeCashFLow2.AutoSize = True
        Me.lblFreeCashFLow2.BackColor = System.Drawing.Color.White
        Me.lblFreeCashFLow2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFreeCashFLow2.Location = New System.Drawing.Point(585, 162)
        Me.lblFreeCashFLow2.Name = "lblFreeCashFLow2"
        Me.lblFreeCashFLow2.Size = New System.Drawing.Size(51, 15)
        Me.lblFreeCashFLow2.TabIndex = 2009
        Me.lblFreeCashFLow2.Text = ".............."
        '
        'lblOperatingCashFlow3
        '
        Me.lblOperatingCashFlow3.AutoSize = True
        Me.lblOperatingCashFlow3.BackColor = System.Drawing.Color.White
        Me.lblOperatingCashFlow3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOperatingCashFlow3.Location = New System.Drawing.Point(585, 266)
        Me.lblOperatingCashFlow3.Name = "lblOperatingCashFlow3"
        Me.lblOperatingCashFlow3.Size = New System.Drawing.Size(51, 15)
        Me.lblOperatingCashFlow3.TabIndex = 2008
        Me.lblOperatingCashFlow3.Text = ".............."
        '
        'lblNWC1
        '
        Me.lblNWC1.AutoSize = True
        Me.lblNWC1.BackColor = System.Drawing.Color.White
        Me.lblNWC1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNWC1.Location = New System.Drawing.Point(585, 65)
        Me.lblNWC1.Name = "lblNWC1"
        Me.lblNWC1.Size = New System.Drawing.Size(51, 15)
        Me.lblNWC1.TabIndex = 2007
        Me.lblNWC1.Text = ".............."
        '
        'TextBox216
        '
        Me.TextBox216.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox216.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox216.Location = New System.Drawing.Point(462, 470)
        Me.TextBox216.Name = "TextBox216"
        Me.TextBox216.Size = New System.Drawing.Size(110, 13)
        Me.TextBox216.TabIndex = 2006
        Me.TextBox216.TabStop = False
        Me.TextBox216.Text = "Amount Shielded"
        '
        'lblTaxShield6
        '
        Me.lblTaxShield6.AutoSize = True
        Me.lblTaxShield6.BackColor = System.Drawing.Color.White
        Me.lblTaxShield6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTaxShield6.Location = New System.Drawing.Point(585, 470)
        Me.lblTaxShield6.Name = "lblTaxShield6"
        Me.lblTaxShield6.Size = New System.Drawing.Size(51, 15)
        Me.lblTaxShield6.TabIndex = 2004
        Me.lblTaxShield6.Text = ".............."
        '
        'txtTaxRate6
        '
        Me.txtTaxRate6.AcceptsReturn = True
        Me.txtTaxRate6.Location = New System.Drawing.Point(250, 463)
        Me.txtTaxRate6.Name = "txtTaxRate6"
        Me.txtTaxRate6.Size = New System.Drawing.Size(82, 20)
        Me.txtTaxRate6.TabIndex = 24
        '
        'lblDepreciatedAmount5
        '
        Me.lblDepreciatedAmount5.AutoSize = True
        Me.lblDepreciatedAmount5.BackColor = System.Drawing.Color.White
        Me.lblDepreciatedAmount5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDepreciatedAmount5.Location = New System.Drawing.Point(585, 386)
        Me.lblDepreciatedAmount5.Name = "lblDepreciatedAmount5"
        Me.lblDepreciatedAmount5.Size = New System.Drawing.Size(51, 15)
        Me.lblDepreciatedAmount5.TabIndex = 2002
        Me.lblDepreciatedAmount5.Text = ".............."
        '
        'txtExpAmt5
        '
        Me.txtExpAmt5.Location = New System.Drawing.Point(250, 386)
        Me.txtExpAmt5.Name = "txtExpAmt5"
        Me.txtExpAmt5.Size = New System.Drawing.Size(82, 20)
        Me.txtExpAmt5.TabIndex = 21
        '
        'txtYear5
        '
        Me.txtYear5.Location = New System.Drawing.Point(73, 391)
        Me.txtYear5.Name = "txtYear5"
        Me.txtYear5.Size = New System.Drawing.Size(82, 20)
        Me.txtYear5.TabIndex = 20
        '
        'txtDepreciation6
        '
        Me.txtDepreciation6.Location = New System.Drawing.Point(73, 463)
        Me.txtDepreciation6.Name = "txtDepreciation6"
        Me.txtDepreciation6.Size = New System.Drawing.Size(82, 20)
        Me.txtDepreciation6.TabIndex = 23
        '
        'TextBox217
        '
        Me.TextBox217.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox217.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox217.Location = New System.Drawing.Point(11, 394)
        Me.TextBox217.Name = "TextBox217"
        Me.TextBox217.Size = New System.Drawing.Size(50, 13)
        Me.TextBox217.TabIndex = 1195
        Me.TextBox217.TabStop = False
        Me.TextBox217.Text = "Year"
        '
        'txtExpenseAmount5
        '
        Me.txtExpenseAmount5.BackColor = System.Drawing.Color.PowderBlue
        Me.txtExpenseAmount5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtExpenseAmount5.Location = New System.Drawing.Point(172, 391)
        Me.txtExpenseAmount5.Name = "txtExpenseAmount5"
        Me.txtExpenseAmount5.Size = New System.Drawing.Size(58, 13)
        Me.txtExpenseAmount5.TabIndex = 1194
        Me.txtExpenseAmount5.TabStop = False
        Me.txtExpenseAmount5.Text = "Amount"
        '
        'TextBox212
        '
        Me.TextBox212.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox212.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox212.Location = New System.Drawing.Point(462, 394)
        Me.TextBox212.Name = "TextBox212"
        Me.TextBox212.Size = New System.Drawing.Size(110, 13)
        Me.TextBox212.TabIndex = 1193
        Me.TextBox212.TabStop = False
        Me.TextBox212.Text = "Depreciated Amount "
        '
        'TextBox208
        '
        Me.TextBox208.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox208.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox208.Location = New System.Drawing.Point(172, 470)
        Me.TextBox208.Name = "TextBox208"
        Me.TextBox208.Size = New System.Drawing.Size(58, 13)
        Me.TextBox208.TabIndex = 1192
        Me.TextBox208.TabStop = False
        Me.TextBox208.Text = "Tax Rate"
        '
        'TextBox190
        '
        Me.TextBox190.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox190.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox190.Location = New System.Drawing.Point(6, 470)
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.Size = New System.Drawing.Size(61, 13)
        Me.TextBox190.TabIndex = 1190
        Me.TextBox190.TabStop = False
        Me.TextBox190.Text = "Depreciation "
        '
        'btnTaxShield6
        '
        Me.btnTaxShield6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnTaxShield6.Location = New System.Drawing.Point(357, 460)
        Me.btnTaxShield6.Name = "btnTaxShield6"
        Me.btnTaxShield6.Size = New System.Drawing.Size(75, 23)
        Me.btnTaxShield6.TabIndex = 25
        Me.btnTaxShield6.Text = " Calculate"
        Me.btnTaxShield6.UseVisualStyleBackColor = False
        '
        'btnDepreciatedAmount5
        '
        Me.btnDepreciatedAmount5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnDepreciatedAmount5.Location = New System.Drawing.Point(351, 386)
        Me.btnDepreciatedAmount5.Name = "btnDepreciatedAmount5"
        Me.btnDepreciatedAmount5.Size = New System.Drawing.Size(75, 23)
        Me.btnDepreciatedAmount5.TabIndex = 22
        Me.btnDepreciatedAmount5.Text = "Calculate"
        Me.btnDepreciatedAmount5.UseVisualStyleBackColor = False
        '
        'TextBox178
        '
        Me.TextBox178.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox178.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox178.Location = New System.Drawing.Point(516, 278)
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New System.Drawing.Size(57, 13)
        Me.TextBox178.TabIndex = 1187
        Me.TextBox178.TabStop = False
        Me.TextBox178.Text = "Cash Flow"
        '
        'btnOperatingCashFlow3
        '
        Me.btnOperatingCashFlow3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnOperatingCashFlow3.Location = New System.Drawing.Point(428, 299)
        Me.btnOperatingCashFlow3.Name = "btnOperatingCashFlow3"
        Me.btnOperatingCashFlow3.Size = New System.Drawing.Size(75, 23)
        Me.btnOperatingCashFlow3.TabIndex = 19
        Me.btnOperatingCashFlow3.Text = "Calculate"
        Me.btnOperatingCashFlow3.UseVisualStyleBackColor = False
        '
        'txtTax3
        '
        Me.txtTax3.Location = New System.Drawing.Point(67, 301)
        Me.txtTax3.Name = "txtTax3"
        Me.txtTax3.Size = New System.Drawing.Size(82, 20)
        Me.txtTax3.TabIndex = 17
        '
        'txtDepreciation3
        '
        Me.txtDepreciation3.Location = New System.Drawing.Point(428, 259)
        Me.txtDepreciation3.Name = "txtDepreciation3"
        Me.txtDepreciation3.Size = New System.Drawing.Size(82, 20)
        Me.txtDepreciation3.TabIndex = 16
        '
        'txtInvestments3
        '
        Me.txtInvestments3.Location = New System.Drawing.Point(250, 299)
        Me.txtInvestments3.Name = "txtInvestments3"
        Me.txtInvestments3.Size = New System.Drawing.Size(82, 20)
        Me.txtInvestments3.TabIndex = 18
        '
        'txtRevenue3
        '
        Me.txtRevenue3.Location = New System.Drawing.Point(67, 259)
        Me.txtRevenue3.Name = "txtRevenue3"
        Me.txtRevenue3.Size = New System.Drawing.Size(82, 20)
        Me.txtRevenue3.TabIndex = 14
        '
        'txtExpense3
        '
        Me.txtExpense3.Location = New System.Drawing.Point(250, 259)
        Me.txtExpense3.Name = "txtExpense3"
        Me.txtExpense3.Size = New System.Drawing.Size(82, 20)
        Me.txtExpense3.TabIndex = 15
        '
        'TextBox176
        '
        Me.TextBox176.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox176.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox176.Location = New System.Drawing.Point(516, 259)
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.Size = New System.Drawing.Size(56, 13)
        Me.TextBox176.TabIndex = 1179
        Me.TextBox176.TabStop = False
        Me.TextBox176.Text = "Operating "
        '
        'TextBox175
        '
        Me.TextBox175.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox175.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox175.Location = New System.Drawing.Point(6, 304)
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.Size = New System.Drawing.Size(58, 13)
        Me.TextBox175.TabIndex = 1178
        Me.TextBox175.TabStop = False
        Me.TextBox175.Text = "Tax Rate"
        '
        'TextBox153
        '
        Me.TextBox153.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox153.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox153.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox153.Location = New System.Drawing.Point(11, 240)
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New System.Drawing.Size(670, 13)
        Me.TextBox153.TabIndex = 1177
        Me.TextBox153.TabStop = False
        Me.TextBox153.Text = "Operating cash flow = [(1 – Tax Rate) × (Revenue – Expenses)] – Investments + (Ta" & _
            "x Rate × Depreciation)"
        '
        'txtChangCashFlow2
        '
        Me.txtChangCashFlow2.Location = New System.Drawing.Point(428, 196)
        Me.txtChangCashFlow2.Name = "txtChangCashFlow2"
        Me.txtChangCashFlow2.Size = New System.Drawing.Size(82, 20)
        Me.txtChangCashFlow2.TabIndex = 12
        '
        'TextBox189
        '
        Me.TextBox189.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox189.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox189.Location = New System.Drawing.Point(526, 183)
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.Size = New System.Drawing.Size(53, 13)
        Me.TextBox189.TabIndex = 1176
        Me.TextBox189.TabStop = False
        Me.TextBox189.Text = "Flow"
        '
        'TextBox187
        '
        Me.TextBox187.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox187.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox187.Location = New System.Drawing.Point(526, 164)
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.Size = New System.Drawing.Size(53, 13)
        Me.TextBox187.TabIndex = 1176
        Me.TextBox187.TabStop = False
        Me.TextBox187.Text = "Free Cash"
        '
        'TextBox188
        '
        Me.TextBox188.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox188.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox188.Location = New System.Drawing.Point(346, 266)
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.Size = New System.Drawing.Size(76, 13)
        Me.TextBox188.TabIndex = 1175
        Me.TextBox188.TabStop = False
        Me.TextBox188.Text = "Depreciation"
        '
        'TextBox186
        '
        Me.TextBox186.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox186.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox186.Location = New System.Drawing.Point(338, 170)
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.Size = New System.Drawing.Size(88, 13)
        Me.TextBox186.TabIndex = 1175
        Me.TextBox186.TabStop = False
        Me.TextBox186.Text = "Cap Expenditures"
        '
        'TextBox184
        '
        Me.TextBox184.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox184.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox184.Location = New System.Drawing.Point(155, 200)
        Me.TextBox184.Name = "TextBox184"
        Me.TextBox184.Size = New System.Drawing.Size(89, 13)
        Me.TextBox184.TabIndex = 1175
        Me.TextBox184.TabStop = False
        Me.TextBox184.Text = "Non Cash Charges"
        '
        'TextBox183
        '
        Me.TextBox183.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox183.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox183.Location = New System.Drawing.Point(335, 200)
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.Size = New System.Drawing.Size(97, 13)
        Me.TextBox183.TabIndex = 1175
        Me.TextBox183.TabStop = False
        Me.TextBox183.Text = "Change Cash Flow"
        '
        'TextBox182
        '
        Me.TextBox182.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox182.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox182.Location = New System.Drawing.Point(155, 171)
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.Size = New System.Drawing.Size(67, 13)
        Me.TextBox182.TabIndex = 1174
        Me.TextBox182.TabStop = False
        Me.TextBox182.Text = "Depreciation"
        '
        'TextBox181
        '
        Me.TextBox181.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox181.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox181.Location = New System.Drawing.Point(155, 262)
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.Size = New System.Drawing.Size(53, 13)
        Me.TextBox181.TabIndex = 1174
        Me.TextBox181.TabStop = False
        Me.TextBox181.Text = "Expenses"
        '
        'btnFreeCashFlow
        '
        Me.btnFreeCashFlow.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnFreeCashFlow.Location = New System.Drawing.Point(585, 193)
        Me.btnFreeCashFlow.Name = "btnFreeCashFlow"
        Me.btnFreeCashFlow.Size = New System.Drawing.Size(75, 23)
        Me.btnFreeCashFlow.TabIndex = 13
        Me.btnFreeCashFlow.Text = "Calculate"
        Me.btnFreeCashFlow.UseVisualStyleBackColor = False
        '
        'txtCapEx2
        '
        Me.txtCapEx2.Location = New System.Drawing.Point(428, 164)
        Me.txtCapEx2.Name = "txtCapEx2"
        Me.txtCapEx2.Size = New System.Drawing.Size(82, 20)
        Me.txtCapEx2.TabIndex = 9
        '
        'txtNonCash2
        '
        Me.txtNonCash2.Location = New System.Drawing.Point(250, 193)
        Me.txtNonCash2.Name = "txtNonCash2"
        Me.txtNonCash2.Size = New System.Drawing.Size(82, 20)
        Me.txtNonCash2.TabIndex = 11
        '
        'txtDepreciation2
        '
        Me.txtDepreciation2.Location = New System.Drawing.Point(250, 167)
        Me.txtDepreciation2.Name = "txtDepreciation2"
        Me.txtDepreciation2.Size = New System.Drawing.Size(82, 20)
        Me.txtDepreciation2.TabIndex = 8
        '
        'txtTaXRate3
        '
        Me.txtTaXRate3.Location = New System.Drawing.Point(67, 197)
        Me.txtTaXRate3.Name = "txtTaXRate3"
        Me.txtTaXRate3.Size = New System.Drawing.Size(82, 20)
        Me.txtTaXRate3.TabIndex = 10
        '
        'txtEBIT22
        '
        Me.txtEBIT22.Location = New System.Drawing.Point(67, 168)
        Me.txtEBIT22.Name = "txtEBIT22"
        Me.txtEBIT22.Size = New System.Drawing.Size(82, 20)
        Me.txtEBIT22.TabIndex = 7
        '
        'TextBox177
        '
        Me.TextBox177.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox177.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox177.Location = New System.Drawing.Point(500, 77)
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New System.Drawing.Size(47, 13)
        Me.TextBox177.TabIndex = 1166
        Me.TextBox177.TabStop = False
        Me.TextBox177.Text = " Capital"
        '
        'btnNWC1
        '
        Me.btnNWC1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnNWC1.Location = New System.Drawing.Point(397, 89)
        Me.btnNWC1.Name = "btnNWC1"
        Me.btnNWC1.Size = New System.Drawing.Size(75, 23)
        Me.btnNWC1.TabIndex = 6
        Me.btnNWC1.Text = "Calculate"
        Me.btnNWC1.UseVisualStyleBackColor = False
        '
        'txtAcctsRec1
        '
        Me.txtAcctsRec1.Location = New System.Drawing.Point(67, 86)
        Me.txtAcctsRec1.Name = "txtAcctsRec1"
        Me.txtAcctsRec1.Size = New System.Drawing.Size(82, 20)
        Me.txtAcctsRec1.TabIndex = 4
        '
        'txtOAssets1
        '
        Me.txtOAssets1.Location = New System.Drawing.Point(228, 58)
        Me.txtOAssets1.Name = "txtOAssets1"
        Me.txtOAssets1.Size = New System.Drawing.Size(82, 20)
        Me.txtOAssets1.TabIndex = 2
        '
        'txtAcctsPayable1
        '
        Me.txtAcctsPayable1.Location = New System.Drawing.Point(228, 86)
        Me.txtAcctsPayable1.Name = "txtAcctsPayable1"
        Me.txtAcctsPayable1.Size = New System.Drawing.Size(82, 20)
        Me.txtAcctsPayable1.TabIndex = 5
        '
        'txtOCLiabilities1
        '
        Me.txtOCLiabilities1.Location = New System.Drawing.Point(397, 60)
        Me.txtOCLiabilities1.Name = "txtOCLiabilities1"
        Me.txtOCLiabilities1.Size = New System.Drawing.Size(82, 20)
        Me.txtOCLiabilities1.TabIndex = 3
        '
        'txtInventory1
        '
        Me.txtInventory1.Location = New System.Drawing.Point(67, 60)
        Me.txtInventory1.Name = "txtInventory1"
        Me.txtInventory1.Size = New System.Drawing.Size(82, 20)
        Me.txtInventory1.TabIndex = 1
        '
        'TextBox173
        '
        Me.TextBox173.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox173.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox173.Location = New System.Drawing.Point(500, 61)
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.Size = New System.Drawing.Size(114, 13)
        Me.TextBox173.TabIndex = 1149
        Me.TextBox173.TabStop = False
        Me.TextBox173.Text = "Net Working "
        '
        'TextBox172
        '
        Me.TextBox172.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox172.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox172.Location = New System.Drawing.Point(316, 58)
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.Size = New System.Drawing.Size(75, 13)
        Me.TextBox172.TabIndex = 1148
        Me.TextBox172.TabStop = False
        Me.TextBox172.Text = "Other Current"
        '
        'TextBox171
        '
        Me.TextBox171.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox171.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox171.Location = New System.Drawing.Point(316, 77)
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.Size = New System.Drawing.Size(75, 13)
        Me.TextBox171.TabIndex = 1147
        Me.TextBox171.TabStop = False
        Me.TextBox171.Text = "Liabilities"
        '
        'TextBox170
        '
        Me.TextBox170.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox170.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox170.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox170.Location = New System.Drawing.Point(6, 36)
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.Size = New System.Drawing.Size(670, 13)
        Me.TextBox170.TabIndex = 1146
        Me.TextBox170.TabStop = False
        Me.TextBox170.Text = "- Accts Payable  - Other Current Liabilities (less LT/ST Debt)"
        '
        'TextBox169
        '
        Me.TextBox169.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox169.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox169.Location = New System.Drawing.Point(11, 171)
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New System.Drawing.Size(53, 13)
        Me.TextBox169.TabIndex = 1145
        Me.TextBox169.TabStop = False
        Me.TextBox169.Text = "EBIT"
        '
        'TextBox161
        '
        Me.TextBox161.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox161.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox161.Location = New System.Drawing.Point(11, 204)
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New System.Drawing.Size(75, 13)
        Me.TextBox161.TabIndex = 1144
        Me.TextBox161.TabStop = False
        Me.TextBox161.Text = "Tax Rate"
        '
        'TextBox160
        '
        Me.TextBox160.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox160.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox160.Location = New System.Drawing.Point(11, 262)
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New System.Drawing.Size(58, 13)
        Me.TextBox160.TabIndex = 1143
        Me.TextBox160.TabStop = False
        Me.TextBox160.Text = "Revenue"
        '
        'TextBox158
        '
        Me.TextBox158.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox158.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox158.Location = New System.Drawing.Point(155, 307)
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New System.Drawing.Size(75, 13)
        Me.TextBox158.TabIndex = 1142
        Me.TextBox158.TabStop = False
        Me.TextBox158.Text = "Investments"
        '
        'TextBox157
        '
        Me.TextBox157.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox157.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox157.Location = New System.Drawing.Point(155, 89)
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Size = New System.Drawing.Size(75, 13)
        Me.TextBox157.TabIndex = 1141
        Me.TextBox157.TabStop = False
        Me.TextBox157.Text = "Accts Payable"
        '
        'txtOtherAssets1
        '
        Me.txtOtherAssets1.BackColor = System.Drawing.Color.PowderBlue
        Me.txtOtherAssets1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOtherAssets1.Location = New System.Drawing.Point(155, 63)
        Me.txtOtherAssets1.Name = "txtOtherAssets1"
        Me.txtOtherAssets1.Size = New System.Drawing.Size(75, 13)
        Me.txtOtherAssets1.TabIndex = 1140
        Me.txtOtherAssets1.TabStop = False
        Me.txtOtherAssets1.Text = "Other Assets"
        '
        'TextBox152
        '
        Me.TextBox152.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox152.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox152.Location = New System.Drawing.Point(11, 89)
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New System.Drawing.Size(75, 13)
        Me.TextBox152.TabIndex = 1139
        Me.TextBox152.TabStop = False
        Me.TextBox152.Text = "Acct Rec"
        '
        'TextBox151
        '
        Me.TextBox151.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox151.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox151.Location = New System.Drawing.Point(11, 63)
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New System.Drawing.Size(75, 13)
        Me.TextBox151.TabIndex = 1138
        Me.TextBox151.TabStop = False
        Me.TextBox151.Text = "Inventory"
        '
        'TextBox149
        '
        Me.TextBox149.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox149.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox149.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox149.Location = New System.Drawing.Point(11, 359)
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New System.Drawing.Size(670, 13)
        Me.TextBox149.TabIndex = 1135
        Me.TextBox149.TabStop = False
    End Sub

End Class
