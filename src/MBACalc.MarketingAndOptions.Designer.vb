Partial Class MBACalc
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.TextBox43.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox43.Location = New System.Drawing.Point(495, 47)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(70, 13)
        Me.TextBox43.TabIndex = 15
        Me.TextBox43.TabStop = False
        Me.TextBox43.Text = "Current Ratio"
        '
        'TextBox42
        '
        Me.TextBox42.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox42.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox42.Location = New System.Drawing.Point(211, 47)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(79, 13)
        Me.TextBox42.TabIndex = 14
        Me.TextBox42.TabStop = False
        Me.TextBox42.Text = "Current Liabilities"
        '
        'TextBox41
        '
        Me.TextBox41.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox41.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox41.Location = New System.Drawing.Point(6, 47)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(79, 13)
        Me.TextBox41.TabIndex = 13
        Me.TextBox41.TabStop = False
        Me.TextBox41.Text = "Current Assets"
        '
        'lblCurrentRatio1
        '
        Me.lblCurrentRatio1.AutoSize = True
        Me.lblCurrentRatio1.BackColor = System.Drawing.Color.White
        Me.lblCurrentRatio1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCurrentRatio1.Location = New System.Drawing.Point(570, 43)
        Me.lblCurrentRatio1.Name = "lblCurrentRatio1"
        Me.lblCurrentRatio1.Size = New System.Drawing.Size(51, 15)
        Me.lblCurrentRatio1.TabIndex = 12
        Me.lblCurrentRatio1.Text = ".............."
        '
        'txtCurrentLiabilities
        '
        Me.txtCurrentLiabilities.Location = New System.Drawing.Point(299, 40)
        Me.txtCurrentLiabilities.Name = "txtCurrentLiabilities"
        Me.txtCurrentLiabilities.Size = New System.Drawing.Size(100, 20)
        Me.txtCurrentLiabilities.TabIndex = 2
        '
        'txtCurrentAssets1
        '
        Me.txtCurrentAssets1.Location = New System.Drawing.Point(91, 44)
        Me.txtCurrentAssets1.Name = "txtCurrentAssets1"
        Me.txtCurrentAssets1.Size = New System.Drawing.Size(100, 20)
        Me.txtCurrentAssets1.TabIndex = 1
        '
        'TextBox39
        '
        Me.TextBox39.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox39.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox39.Location = New System.Drawing.Point(287, 243)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(365, 13)
        Me.TextBox39.TabIndex = 8
        Me.TextBox39.TabStop = False
        Me.TextBox39.Text = "OR  Debt Equity Ratio = Total Liabilities ÷ Total Equities"
        '
        'TextBox37
        '
        Me.TextBox37.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox37.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox37.Location = New System.Drawing.Point(6, 243)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(365, 13)
        Me.TextBox37.TabIndex = 6
        Me.TextBox37.TabStop = False
        Me.TextBox37.Text = "Debt Equity Ratio = Total Liabilities ÷ Shareholder Equity"
        '
        'TextBox36
        '
        Me.TextBox36.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox36.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox36.Location = New System.Drawing.Point(6, 217)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(138, 13)
        Me.TextBox36.TabIndex = 5
        Me.TextBox36.TabStop = False
        Me.TextBox36.Text = "Solvency Ratios"
        '
        'TextBox35
        '
        Me.TextBox35.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox35.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox35.Location = New System.Drawing.Point(6, 148)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(646, 13)
        Me.TextBox35.TabIndex = 4
        Me.TextBox35.TabStop = False
        Me.TextBox35.Text = "Cash Flow From Operations  To Current Liabilities Ratio = Cash FLow Operations ÷ " & _
            "Average Current Liabilities "
        '
        'TextBox34
        '
        Me.TextBox34.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox34.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox34.Location = New System.Drawing.Point(3, 27)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(318, 13)
        Me.TextBox34.TabIndex = 3
        Me.TextBox34.TabStop = False
        Me.TextBox34.Text = "Current Ratio = Current Assets ÷ Current Liabilities"
        '
        'TextBox33
        '
        Me.TextBox33.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox33.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox33.Location = New System.Drawing.Point(6, 89)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(304, 13)
        Me.TextBox33.TabIndex = 2
        Me.TextBox33.TabStop = False
        Me.TextBox33.Text = "Quick Ratio = Liquid  Assets ÷ Current Liabilities"
        '
        'TextBox32
        '
        Me.TextBox32.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox32.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox32.Location = New System.Drawing.Point(3, 6)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(138, 13)
        Me.TextBox32.TabIndex = 1
        Me.TextBox32.TabStop = False
        Me.TextBox32.Text = "Liquidity Ratios"
        '
        'TabMarketing
        '
        Me.TabMarketing.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TabMarketing.Controls.Add(Me.btnBreakeven)
        Me.TabMarketing.Controls.Add(Me.TextBox23)
        Me.TabMarketing.Controls.Add(Me.btnRoiGrossContributions)
        Me.TabMarketing.Controls.Add(Me.TextBox196)
        Me.TabMarketing.Controls.Add(Me.btnMarkupRuleOfThumbHelp)
        Me.TabMarketing.Controls.Add(Me.TextBox29)
        Me.TabMarketing.Controls.Add(Me.TextBox28)
        Me.TabMarketing.Controls.Add(Me.TextBox27)
        Me.TabMarketing.Controls.Add(Me.lblUnitCost6)
        Me.TabMarketing.Controls.Add(Me.txtUnits6)
        Me.TabMarketing.Controls.Add(Me.txtVariableCosts6)
        Me.TabMarketing.Controls.Add(Me.txtFixedCosts6)
        Me.TabMarketing.Controls.Add(Me.TextBox22)
        Me.TabMarketing.Controls.Add(Me.TextBox21)
        Me.TabMarketing.Controls.Add(Me.btnUnitCosts6)
        Me.TabMarketing.Controls.Add(Me.btnVolumeBreakEven5)
        Me.TabMarketing.Controls.Add(Me.txtVariableCost5)
        Me.TabMarketing.Controls.Add(Me.txtUnitSellingPrice5)
        Me.TabMarketing.Controls.Add(Me.txtFixedCost5)
        Me.TabMarketing.Controls.Add(Me.lblVolume)
        Me.TabMarketing.Controls.Add(Me.TextBox20)
        Me.TabMarketing.Controls.Add(Me.TextBox19)
        Me.TabMarketing.Controls.Add(Me.TextBox18)
        Me.TabMarketing.Controls.Add(Me.TextBox17)
        Me.TabMarketing.Controls.Add(Me.TextBox15)
        Me.TabMarketing.Controls.Add(Me.TextBox14)
        Me.TabMarketing.Controls.Add(Me.TextBox16)
        Me.TabMarketing.Controls.Add(Me.txtCost4)
        Me.TabMarketing.Controls.Add(Me.txtMarkup4)
        Me.TabMarketing.Controls.Add(Me.TextBox13)
        Me.TabMarketing.Controls.Add(Me.lblSP4)
        Me.TabMarketing.Controls.Add(Me.TextBox11)
        Me.TabMarketing.Controls.Add(Me.TextBox9)
        Me.TabMarketing.Controls.Add(Me.btnSellingPrice4)
        Me.TabMarketing.Controls.Add(Me.lblSpmu)
        Me.TabMarketing.Controls.Add(Me.TextBox12)
        Me.TabMarketing.Controls.Add(Me.txtComu)
        Me.TabMarketing.Controls.Add(Me.TextBox10)
        Me.TabMarketing.Controls.Add(Me.txtSpmu)
        Me.TabMarketing.Controls.Add(Me.TextBox8)
        Me.TabMarketing.Controls.Add(Me.TextBox7)
        Me.TabMarketing.Controls.Add(Me.btnMarkup)
        Me.TabMarketing.Controls.Add(Me.lblGm)
        Me.TabMarketing.Controls.Add(Me.txtCogm)
        Me.TabMarketing.Controls.Add(Me.txtSpgm)
        Me.TabMarketing.Controls.Add(Me.TextBox6)
        Me.TabMarketing.Controls.Add(Me.TextBox5)
        Me.TabMarketing.Controls.Add(Me.TextBox4)
        Me.TabMarketing.Controls.Add(Me.TextBox2)
        Me.TabMarketing.Controls.Add(Me.btnGrossMargin)
        Me.TabMarketing.Controls.Add(Me.btnSellingPrice)
        Me.TabMarketing.Controls.Add(Me.lblSellingPrice)
        Me.TabMarketing.Controls.Add(Me.Label3)
        Me.TabMarketing.Controls.Add(Me.Label2)
        Me.TabMarketing.Controls.Add(Me.txtGrossMargin)
        Me.TabMarketing.Controls.Add(Me.txtCost)
        Me.TabMarketing.Controls.Add(Me.txtMargin)
        Me.TabMarketing.Controls.Add(Me.TextBox3)
        Me.TabMarketing.Controls.Add(Me.texbox2s)
        Me.TabMarketing.Controls.Add(Me.Label1)
        Me.TabMarketing.Controls.Add(Me.TextBox1)
        Me.TabMarketing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabMarketing.Location = New System.Drawing.Point(4, 22)
        Me.TabMarketing.Name = "TabMarketing"
        Me.TabMarketing.Padding = New System.Windows.Forms.Padding(3)
        Me.TabMarketing.Size = New System.Drawing.Size(723, 567)
        Me.TabMarketing.TabIndex = 0
        Me.TabMarketing.Text = "Marketing"
        '
        'btnBreakeven
        '
        Me.btnBreakeven.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnBreakeven.Location = New System.Drawing.Point(408, 422)
        Me.btnBreakeven.Name = "btnBreakeven"
        Me.btnBreakeven.Size = New System.Drawing.Size(75, 23)
        Me.btnBreakeven.TabIndex = 21
        Me.btnBreakeven.Text = "Open"
        Me.btnBreakeven.UseVisualStyleBackColor = False
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TextBox23.Location = New System.Drawing.Point(6, 432)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(306, 13)
        Me.TextBox23.TabIndex = 2005
        Me.TextBox23.TabStop = False
        Me.TextBox23.Text = "Break Even Analysis Spreadsheet"
        '
        'btnRoiGrossContributions
        '
        Me.btnRoiGrossContributions.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnRoiGrossContributions.Location = New System.Drawing.Point(408, 468)
        Me.btnRoiGrossContributions.Name = "btnRoiGrossContributions"
        Me.btnRoiGrossContributions.Size = New System.Drawing.Size(75, 23)
        Me.btnRoiGrossContributions.TabIndex = 22
        Me.btnRoiGrossContributions.Text = "Open"
        Me.btnRoiGrossContributions.UseVisualStyleBackColor = False
        '
        'TextBox196
        '
        Me.TextBox196.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox196.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox196.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TextBox196.Location = New System.Drawing.Point(6, 478)
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.Size = New System.Drawing.Size(396, 13)
        Me.TextBox196.TabIndex = 2003
        Me.TextBox196.TabStop = False
        Me.TextBox196.Text = "Return On Investment - Gross Contributions - Margins Spreadsheet"
        '
        'btnMarkupRuleOfThumbHelp
        '
        Me.btnMarkupRuleOfThumbHelp.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnMarkupRuleOfThumbHelp.Location = New System.Drawing.Point(656, 85)
        Me.btnMarkupRuleOfThumbHelp.Name = "btnMarkupRuleOfThumbHelp"
        Me.btnMarkupRuleOfThumbHelp.Size = New System.Drawing.Size(46, 23)
        Me.btnMarkupRuleOfThumbHelp.TabIndex = 23
        Me.btnMarkupRuleOfThumbHelp.Text = "Help"
        Me.btnMarkupRuleOfThumbHelp.UseVisualStyleBackColor = False
        '
        'TextBox29
        '
        Me.TextBox29.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox29.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox29.Location = New System.Drawing.Point(489, 374)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(50, 13)
        Me.TextBox29.TabIndex = 1157
        Me.TextBox29.TabStop = False
        Me.TextBox29.Text = "Unit Cost "
        '
        'TextBox28
        '
        Me.TextBox28.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox28.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox28.Location = New System.Drawing.Point(293, 376)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(43, 13)
        Me.TextBox28.TabIndex = 1156
        Me.TextBox28.TabStop = False
        Me.TextBox28.Text = "Units"
        '
        'TextBox27
        '
        Me.TextBox27.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox27.Location = New System.Drawing.Point(148, 376)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(57, 13)
        Me.TextBox27.TabIndex = 1155
        Me.TextBox27.TabStop = False
        Me.TextBox27.Text = "Fixed Costs"
        '
        'lblUnitCost6
        '
        Me.lblUnitCost6.AutoSize = True
        Me.lblUnitCost6.BackColor = System.Drawing.Color.White
        Me.lblUnitCost6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblUnitCost6.Location = New System.Drawing.Point(545, 374)
        Me.lblUnitCost6.Name = "lblUnitCost6"
        Me.lblUnitCost6.Size = New System.Drawing.Size(51, 15)
        Me.lblUnitCost6.TabIndex = 1154
        Me.lblUnitCost6.Text = ".............."
        '
        'txtUnits6
        '
        Me.txtUnits6.Location = New System.Drawing.Point(342, 371)
        Me.txtUnits6.Name = "txtUnits6"
        Me.txtUnits6.Size = New System.Drawing.Size(51, 20)
        Me.txtUnits6.TabIndex = 19
        '
        'txtVariableCosts6
        '
        Me.txtVariableCosts6.Location = New System.Drawing.Point(85, 374)
        Me.txtVariableCosts6.Name = "txtVariableCosts6"
        Me.txtVariableCosts6.Size = New System.Drawing.Size(51, 20)
        Me.txtVariableCosts6.TabIndex = 17
        '
        'txtFixedCosts6
        '
        Me.txtFixedCosts6.Location = New System.Drawing.Point(211, 371)
        Me.txtFixedCosts6.Name = "txtFixedCosts6"
        Me.txtFixedCosts6.Size = New System.Drawing.Size(51, 20)
        Me.txtFixedCosts6.TabIndex = 18
        '
        'TextBox22
        '
        Me.TextBox22.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox22.Location = New System.Drawing.Point(8, 377)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(66, 13)
        Me.TextBox22.TabIndex = 1151
        Me.TextBox22.TabStop = False
        Me.TextBox22.Text = "Variable Cost "
        '
        'TextBox21
        '
        Me.TextBox21.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TextBox21.Location = New System.Drawing.Point(13, 348)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(306, 13)
        Me.TextBox21.TabIndex = 1150
        Me.TextBox21.TabStop = False
        Me.TextBox21.Text = "Unit Cost=Variable costs + (Fixed costs ÷ Units) "
        '
        'btnUnitCosts6
        '
        Me.btnUnitCosts6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnUnitCosts6.Location = New System.Drawing.Point(408, 369)
        Me.btnUnitCosts6.Name = "btnUnitCosts6"
        Me.btnUnitCosts6.Size = New System.Drawing.Size(75, 23)
        Me.btnUnitCosts6.TabIndex = 20
        Me.btnUnitCosts6.Text = "Calculate"
        Me.btnUnitCosts6.UseVisualStyleBackColor = False
        '
        'btnVolumeBreakEven5
        '
        Me.btnVolumeBreakEven5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnVolumeBreakEven5.Location = New System.Drawing.Point(408, 292)
        Me.btnVolumeBreakEven5.Name = "btnVolumeBreakEven5"
        Me.btnVolumeBreakEven5.Size = New System.Drawing.Size(75, 23)
        Me.btnVolumeBreakEven5.TabIndex = 16
        Me.btnVolumeBreakEven5.Text = "Calculate"
        Me.btnVolumeBreakEven5.UseVisualStyleBackColor = False
        '
        'txtVariableCost5
        '
        Me.txtVariableCost5.Location = New System.Drawing.Point(342, 296)
        Me.txtVariableCost5.Name = "txtVariableCost5"
        Me.txtVariableCost5.Size = New System.Drawing.Size(51, 20)
        Me.txtVariableCost5.TabIndex = 15
        '
        'txtUnitSellingPrice5
        '
        Me.txtUnitSellingPrice5.Location = New System.Drawing.Point(211, 296)
        Me.txtUnitSellingPrice5.Name = "txtUnitSellingPrice5"
        Me.txtUnitSellingPrice5.Size = New System.Drawing.Size(51, 20)
        Me.txtUnitSellingPrice5.TabIndex = 14
        '
        'txtFixedCost5
        '
        Me.txtFixedCost5.Location = New System.Drawing.Point(64, 299)
        Me.txtFixedCost5.Name = "txtFixedCost5"
        Me.txtFixedCost5.Size = New System.Drawing.Size(51, 20)
        Me.txtFixedCost5.TabIndex = 13
        '
        'lblVolume
        '
        Me.lblVolume.AutoSize = True
        Me.lblVolume.BackColor = System.Drawing.Color.White
        Me.lblVolume.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVolume.Location = New System.Drawing.Point(545, 296)
        Me.lblVolume.Name = "lblVolume"
        Me.lblVolume.Size = New System.Drawing.Size(51, 15)
        Me.lblVolume.TabIndex = 1144
        Me.lblVolume.Text = ".............."
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox20.Location = New System.Drawing.Point(498, 299)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(66, 13)
        Me.TextBox20.TabIndex = 1143
        Me.TextBox20.TabStop = False
        Me.TextBox20.Text = "Volume"
        '
        'TextBox19
        '
        Me.TextBox19.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox19.Location = New System.Drawing.Point(270, 302)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(66, 13)
        Me.TextBox19.TabIndex = 1142
        Me.TextBox19.TabStop = False
        Me.TextBox19.Text = "Variable Cost "
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox18.Location = New System.Drawing.Point(121, 302)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(84, 13)
        Me.TextBox18.TabIndex = 1141
        Me.TextBox18.TabStop = False
        Me.TextBox18.Text = "Unit Selling Price"
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox17.Location = New System.Drawing.Point(6, 306)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(66, 13)
        Me.TextBox17.TabIndex = 1140
        Me.TextBox17.TabStop = False
        Me.TextBox17.Text = "Fixed Cost"
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TextBox15.Location = New System.Drawing.Point(8, 277)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(438, 13)
        Me.TextBox15.TabIndex = 1139
        Me.TextBox15.TabStop = False
        Me.TextBox15.Text = "V Break Even = Fixed Cost/Unit Selling $ -  Unit Variable Cost"
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TextBox14.Location = New System.Drawing.Point(188, 258)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(306, 13)
        Me.TextBox14.TabIndex = 1138
        Me.TextBox14.TabStop = False
        Me.TextBox14.Text = "Break Even Volume Mathematical Formula"
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox16.Location = New System.Drawing.Point(13, 223)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(66, 13)
        Me.TextBox16.TabIndex = 1137
        Me.TextBox16.TabStop = False
        Me.TextBox16.Text = "Cost"
        '
        'txtCost4
        '
        Me.txtCost4.Location = New System.Drawing.Point(85, 216)
        Me.txtCost4.Name = "txtCost4"
        Me.txtCost4.Size = New System.Drawing.Size(51, 20)
        Me.txtCost4.TabIndex = 10
        '
        'txtMarkup4
        '
        Me.txtMarkup4.Location = New System.Drawing.Point(252, 218)
        Me.txtMarkup4.Name = "txtMarkup4"
        Me.txtMarkup4.Size = New System.Drawing.Size(51, 20)
        Me.txtMarkup4.TabIndex = 11
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox13.Location = New System.Drawing.Point(157, 221)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(73, 13)
        Me.TextBox13.TabIndex = 1134
        Me.TextBox13.TabStop = False
        Me.TextBox13.Text = "Markup %"
        '
        'lblSP4
        '
        Me.lblSP4.AutoSize = True
        Me.lblSP4.BackColor = System.Drawing.Color.White
        Me.lblSP4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSP4.Location = New System.Drawing.Point(545, 221)
        Me.lblSP4.Name = "lblSP4"
        Me.lblSP4.Size = New System.Drawing.Size(51, 15)
        Me.lblSP4.TabIndex = 1133
        Me.lblSP4.Text = ".............."
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox11.Location = New System.Drawing.Point(448, 225)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(73, 13)
        Me.TextBox11.TabIndex = 1132
        Me.TextBox11.TabStop = False
        Me.TextBox11.Text = "Selling Price"
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TextBox9.Location = New System.Drawing.Point(6, 193)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(306, 13)
        Me.TextBox9.TabIndex = 1131
        Me.TextBox9.TabStop = False
        Me.TextBox9.Text = "Selling Price = Total Cost x (1 + Mark-Up Percent)"
        '
        'btnSellingPrice4
        '
        Me.btnSellingPrice4.BackColor = System.Drawing.Color.LightGray
        Me.btnSellingPrice4.Location = New System.Drawing.Point(342, 215)
        Me.btnSellingPrice4.Name = "btnSellingPrice4"
        Me.btnSellingPrice4.Size = New System.Drawing.Size(75, 23)
        Me.btnSellingPrice4.TabIndex = 12
        Me.btnSellingPrice4.Text = "Calculate"
        Me.btnSellingPrice4.UseVisualStyleBackColor = False
        '
        'lblSpmu
        '
        Me.lblSpmu.AutoSize = True
        Me.lblSpmu.BackColor = System.Drawing.Color.White
        Me.lblSpmu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSpmu.Location = New System.Drawing.Point(545, 161)
        Me.lblSpmu.Name = "lblSpmu"
        Me.lblSpmu.Size = New System.Drawing.Size(51, 15)
        Me.lblSpmu.TabIndex = 1128
        Me.lblSpmu.Text = ".............."
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox12.Location = New System.Drawing.Point(452, 161)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(73, 13)
        Me.TextBox12.TabIndex = 1127
        Me.TextBox12.TabStop = False
        Me.TextBox12.Text = "Markup %"
        '
        'txtComu
        '
        Me.txtComu.Location = New System.Drawing.Point(250, 154)
        Me.txtComu.Name = "txtComu"
        Me.txtComu.Size = New System.Drawing.Size(51, 20)
        Me.txtComu.TabIndex = 8
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox10.Location = New System.Drawing.Point(157, 161)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(66, 13)
        Me.TextBox10.TabIndex = 1125
        Me.TextBox10.TabStop = False
        Me.TextBox10.Text = "Cost"
        '
        'txtSpmu
        '
        Me.txtSpmu.Location = New System.Drawing.Point(85, 154)
        Me.txtSpmu.Name = "txtSpmu"
        Me.txtSpmu.Size = New System.Drawing.Size(51, 20)
        Me.txtSpmu.TabIndex = 7
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.Location = New System.Drawing.Point(6, 157)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(73, 13)
        Me.TextBox8.TabIndex = 1123
        Me.TextBox8.TabStop = False
        Me.TextBox8.Text = "Selling Price"
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TextBox7.Location = New System.Drawing.Point(6, 126)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(350, 13)
        Me.TextBox7.TabIndex = 1122
        Me.TextBox7.TabStop = False
        Me.TextBox7.Text = "Mark-up Percent = (Selling Price - Total Cost) ÷Total Cost"
        '
        'btnMarkup
        '
        Me.btnMarkup.BackColor = System.Drawing.Color.LightGray
        Me.btnMarkup.Location = New System.Drawing.Point(342, 151)
        Me.btnMarkup.Name = "btnMarkup"
        Me.btnMarkup.Size = New System.Drawing.Size(75, 23)
        Me.btnMarkup.TabIndex = 9
        Me.btnMarkup.Text = "Calculate"
        Me.btnMarkup.UseVisualStyleBackColor = False
        '
        'lblGm
        '
        Me.lblGm.AutoSize = True
        Me.lblGm.BackColor = System.Drawing.Color.White
        Me.lblGm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGm.Location = New System.Drawing.Point(545, 91)
        Me.lblGm.Name = "lblGm"
        Me.lblGm.Size = New System.Drawing.Size(51, 15)
        Me.lblGm.TabIndex = 8
        Me.lblGm.Text = ".............."
        '
        'txtCogm
        '
        Me.txtCogm.Location = New System.Drawing.Point(252, 88)
        Me.txtCogm.Name = "txtCogm"
        Me.txtCogm.Size = New System.Drawing.Size(51, 20)
        Me.txtCogm.TabIndex = 5
        '
        'txtSpgm
        '
        Me.txtSpgm.Location = New System.Drawing.Point(84, 86)
        Me.txtSpgm.Name = "txtSpgm"
        Me.txtSpgm.Size = New System.Drawing.Size(51, 20)
        Me.txtSpgm.TabIndex = 4
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.Location = New System.Drawing.Point(448, 90)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(77, 13)
        Me.TextBox6.TabIndex = 1117
        Me.TextBox6.TabStop = False
        Me.TextBox6.Text = "Gross Margin %"
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Location = New System.Drawing.Point(157, 88)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(66, 13)
        Me.TextBox5.TabIndex = 1116
        Me.TextBox5.TabStop = False
        Me.TextBox5.Text = "Cost"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Location = New System.Drawing.Point(6, 88)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(73, 13)
        Me.TextBox4.TabIndex = 1115
        Me.TextBox4.TabStop = False
        Me.TextBox4.Text = "Selling Price"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TextBox2.Location = New System.Drawing.Point(6, 59)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(477, 13)
        Me.TextBox2.TabIndex = 1114
        Me.TextBox2.TabStop = False
        Me.TextBox2.Text = "Gross Margin Percent = (Selling Price - Total Cost) ÷ Selling Price"
        '
        'btnGrossMargin
        '
        Me.btnGrossMargin.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnGrossMargin.Location = New System.Drawing.Point(342, 85)
        Me.btnGrossMargin.Name = "btnGrossMargin"
        Me.btnGrossMargin.Size = New System.Drawing.Size(75, 23)
        Me.btnGrossMargin.TabIndex = 6
        Me.btnGrossMargin.Text = "Calculate"
        Me.btnGrossMargin.UseVisualStyleBackColor = False
        '
        'btnSellingPrice
        '
        Me.btnSellingPrice.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnSellingPrice.Location = New System.Drawing.Point(342, 15)
        Me.btnSellingPrice.Name = "btnSellingPrice"
        Me.btnSellingPrice.Size = New System.Drawing.Size(75, 23)
        Me.btnSellingPrice.TabIndex = 3
        Me.btnSellingPrice.Text = "Calculate"
        Me.btnSellingPrice.UseVisualStyleBackColor = False
        '
        'lblSellingPrice
        '
        Me.lblSellingPrice.AutoSize = True
        Me.lblSellingPrice.BackColor = System.Drawing.Color.White
        Me.lblSellingPrice.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSellingPrice.Location = New System.Drawing.Point(545, 24)
        Me.lblSellingPrice.Name = "lblSellingPrice"
        Me.lblSellingPrice.Size = New System.Drawing.Size(51, 15)
        Me.lblSellingPrice.TabIndex = 2001
        Me.lblSellingPrice.Text = ".............."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(564, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 13)
        Me.Label3.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.GhostWhite
        Me.Label2.Location = New System.Drawing.Point(573, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 13)
        Me.Label2.TabIndex = 7
        '
        'txtGrossMargin
        '
        Me.txtGrossMargin.Location = New System.Drawing.Point(252, 18)
        Me.txtGrossMargin.Name = "txtGrossMargin"
        Me.txtGrossMargin.Size = New System.Drawing.Size(49, 20)
        Me.txtGrossMargin.TabIndex = 2
        '
        'txtCost
        '
        Me.txtCost.Location = New System.Drawing.Point(84, 22)
        Me.txtCost.Name = "txtCost"
        Me.txtCost.Size = New System.Drawing.Size(51, 20)
        Me.txtCost.TabIndex = 1
        '
        'txtMargin
        '
        Me.txtMargin.BackColor = System.Drawing.Color.PaleTurquoise
        Me.txtMargin.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMargin.Location = New System.Drawing.Point(170, 25)
        Me.txtMargin.Name = "txtMargin"
        Me.txtMargin.Size = New System.Drawing.Size(76, 13)
        Me.txtMargin.TabIndex = 1111
        Me.txtMargin.TabStop = False
        Me.txtMargin.Text = "Gross Margin"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Location = New System.Drawing.Point(448, 25)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(100, 13)
        Me.TextBox3.TabIndex = 2000
        Me.TextBox3.Text = "Selling Price"
        '
        'texbox2s
        '
        Me.texbox2s.BackColor = System.Drawing.Color.PaleTurquoise
        Me.texbox2s.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.texbox2s.Location = New System.Drawing.Point(6, 25)
        Me.texbox2s.Name = "texbox2s"
        Me.texbox2s.Size = New System.Drawing.Size(100, 13)
        Me.texbox2s.TabIndex = 2
        Me.texbox2s.TabStop = False
        Me.texbox2s.Text = "Cost"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.AliceBlue
        Me.Label1.Location = New System.Drawing.Point(513, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 1
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(6, 0)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(306, 13)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = "Selling Price = Total Cost ÷ (1 - Gross Margin)"
        '
        'tabCalculators
        '
        Me.tabCalculators.Controls.Add(Me.TabMarketing)
        Me.tabCalculators.Controls.Add(Me.Leverage1)
        Me.tabCalculators.Controls.Add(Me.Leverage2)
        Me.tabCalculators.Controls.Add(Me.Efficiency)
        Me.tabCalculators.Controls.Add(Me.Profitability)
        Me.tabCalculators.Controls.Add(Me.Finance1)
        Me.tabCalculators.Controls.Add(Me.Finance2)
        Me.tabCalculators.Controls.Add(Me.Finance3)
        Me.tabCalculators.Controls.Add(Me.TabPage8)
        Me.tabCalculators.Controls.Add(Me.Bonds)
        Me.tabCalculators.Controls.Add(Me.Options)
        Me.tabCalculators.Controls.Add(Me.TabPage1)
        Me.tabCalculators.Controls.Add(Me.TabPage2)
        Me.tabCalculators.Controls.Add(Me.TabPage3)
        Me.tabCalculators.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabCalculators.Location = New System.Drawing.Point(0, 27)
        Me.tabCalculators.Name = "tabCalculators"
        Me.tabCalculators.SelectedIndex = 0
        Me.tabCalculators.Size = New System.Drawing.Size(731, 593)
        Me.tabCalculators.TabIndex = 1
        '
        'Options
        '
        Me.Options.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Options.Controls.Add(Me.TextBox318)
        Me.Options.Controls.Add(Me.TextBox317)
        Me.Options.Controls.Add(Me.btnBinomialPricingRiskNeutral)
        Me.Options.Controls.Add(Me.TextBox26)
        Me.Options.Controls.Add(Me.BtnInterestRateSwap)
        Me.Options.Controls.Add(Me.TextBox195)
        Me.Options.Controls.Add(Me.BtnDerivativeWebsitesHelp)
        Me.Options.Controls.Add(Me.BtnMernton)
        Me.Options.Controls.Add(Me.TextBox194)
        Me.Options.Controls.Add(Me.btnWarrant)
        Me.Options.Controls.Add(Me.TextBox309)
        Me.Options.Controls.Add(Me.btnSwapEquilibrium)
        Me.Options.Controls.Add(Me.TextBox308)
        Me.Options.Controls.Add(Me.TextBox307)
        Me.Options.Controls.Add(Me.btnIndexFutures)
        Me.Options.Controls.Add(Me.btnOptionsGreeksHelp)
        Me.Options.Controls.Add(Me.TextBox304)
        Me.Options.Controls.Add(Me.btnOptionGreeks)
        Me.Options.Controls.Add(Me.TextBox302)
        Me.Options.Controls.Add(Me.btnOptionsBinomialPricingCRR)
        Me.Options.Controls.Add(Me.btnPutCallArbRules)
        Me.Options.Controls.Add(Me.btnOptionsCalc2)
        Me.Options.Controls.Add(Me.btnOptionsCalc)
        Me.Options.Controls.Add(Me.TextBox303)
        Me.Options.Controls.Add(Me.txtOptionsCalc)
        Me.Options.Controls.Add(Me.btnOptionsPayoutMatrix)
        Me.Options.Controls.Add(Me.TextBox288)
        Me.Options.Controls.Add(Me.brnPutCallParity)
        Me.Options.Controls.Add(Me.TextBox246)
        Me.Options.Controls.Add(Me.txtRFOptions2)
        Me.Options.Controls.Add(Me.txtYearsOption2)
        Me.Options.Controls.Add(Me.TextBox286)
        Me.Options.Controls.Add(Me.TextBox284)
        Me.Options.Controls.Add(Me.btnStockBond)
        Me.Options.Controls.Add(Me.btnPutCallParity)
        Me.Options.Controls.Add(Me.btnStrategiesCharts)
        Me.Options.Controls.Add(Me.TextBox283)
        Me.Options.Controls.Add(Me.btnBondEquivalent2)
        Me.Options.Controls.Add(Me.lblBondValue2)
        Me.Options.Controls.Add(Me.TextBox282)
        Me.Options.Controls.Add(Me.TextBox250)
        Me.Options.Controls.Add(Me.txtStrike2)
        Me.Options.Location = New System.Drawing.Point(4, 22)
        Me.Options.Name = "Options"
        Me.Options.Padding = New System.Windows.Forms.Padding(3)
        Me.Options.Size = New System.Drawing.Size(723, 567)
        Me.Options.TabIndex = 11
        Me.Options.Text = " Options"
        '
        'TextBox318
        '
        Me.TextBox318.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox318.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox318.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox318.Location = New System.Drawing.Point(297, 446)
        Me.TextBox318.Name = "TextBox318"
        Me.TextBox318.Size = New System.Drawing.Size(128, 13)
        Me.TextBox318.TabIndex = 2132
        Me.TextBox318.TabStop = False
        Me.TextBox318.Text = "Risk Neutral"
        '
        'TextBox317
        '
        Me.TextBox317.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox317.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox317.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox317.Location = New System.Drawing.Point(297, 427)
        Me.TextBox317.Name = "TextBox317"
        Me.TextBox317.Size = New System.Drawing.Size(108, 13)
        Me.TextBox317.TabIndex = 2131
        Me.TextBox317.TabStop = False
        Me.TextBox317.Text = "Binomial Pricing"
        '
        'btnBinomialPricingRiskNeutral
        '
        Me.btnBinomialPricingRiskNeutral.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnBinomialPricingRiskNeutral.Location = New System.Drawing.Point(284, 465)
        Me.btnBinomialPricingRiskNeutral.Name = "btnBinomialPricingRiskNeutral"
        Me.btnBinomialPricingRiskNeutral.Size = New System.Drawing.Size(124, 23)
        Me.btnBinomialPricingRiskNeutral.TabIndex = 22
        Me.btnBinomialPricingRiskNeutral.Text = "Binomial Pricing"
        Me.btnBinomialPricingRiskNeutral.UseVisualStyleBackColor = False
        '
        'TextBox26
        '
        Me.TextBox26.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(57, 446)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(128, 13)
        Me.TextBox26.TabIndex = 2129
        Me.TextBox26.TabStop = False
        Me.TextBox26.Text = "Cox Ross Rubenstein"
        '
        'BtnInterestRateSwap
        '
        Me.BtnInterestRateSwap.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnInterestRateSwap.Location = New System.Drawing.Point(481, 293)
        Me.BtnInterestRateSwap.Name = "BtnInterestRateSwap"
        Me.BtnInterestRateSwap.Size = New System.Drawing.Size(124, 23)
        Me.BtnInterestRateSwap.TabIndex = 18
        Me.BtnInterestRateSwap.Text = "Interest Rate Swaps"
        Me.BtnInterestRateSwap.UseVisualStyleBackColor = False
        '
        'TextBox195
        '
        Me.TextBox195.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox195.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox195.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox195.Location = New System.Drawing.Point(492, 274)
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New System.Drawing.Size(128, 13)
        Me.TextBox195.TabIndex = 2128
        Me.TextBox195.TabStop = False
        Me.TextBox195.Text = "Interest Rate Swaps"
        '
        'BtnDerivativeWebsitesHelp
        '
        Me.BtnDerivativeWebsitesHelp.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnDerivativeWebsitesHelp.Location = New System.Drawing.Point(459, 76)
        Me.BtnDerivativeWebsitesHelp.Name = "BtnDerivativeWebsitesHelp"
        Me.BtnDerivativeWebsitesHelp.Size = New System.Drawing.Size(124, 23)
        Me.BtnDerivativeWebsitesHelp.TabIndex = 7
        Me.BtnDerivativeWebsitesHelp.Text = "Derivative Websites"
        Me.BtnDerivativeWebsitesHelp.UseVisualStyleBackColor = False
        '
        'BtnMernton
        '
        Me.BtnMernton.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnMernton.Location = New System.Drawing.Point(284, 293)
        Me.BtnMernton.Name = "BtnMernton"
        Me.BtnMernton.Size = New System.Drawing.Size(124, 23)
        Me.BtnMernton.TabIndex = 17
        Me.BtnMernton.Text = "Mernton  Model"
        Me.BtnMernton.UseVisualStyleBackColor = False
        '
        'TextBox194
        '
        Me.TextBox194.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox194.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox194.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox194.Location = New System.Drawing.Point(297, 274)
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New System.Drawing.Size(128, 13)
        Me.TextBox194.TabIndex = 2127
        Me.TextBox194.TabStop = False
        Me.TextBox194.Text = "Mernton Model"
        '
        'btnWarrant
        '
        Me.btnWarrant.AllowDrop = True
        Me.btnWarrant.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnWarrant.Location = New System.Drawing.Point(492, 376)
        Me.btnWarrant.Name = "btnWarrant"
        Me.btnWarrant.Size = New System.Drawing.Size(124, 23)
        Me.btnWarrant.TabIndex = 20
        Me.btnWarrant.Text = "Warrants Hedging"
        Me.btnWarrant.UseVisualStyleBackColor = False
        '
        'TextBox309
        '
        Me.TextBox309.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox309.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox309.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox309.Location = New System.Drawing.Point(481, 344)
        Me.TextBox309.Name = "TextBox309"
        Me.TextBox309.Size = New System.Drawing.Size(153, 13)
        Me.TextBox309.TabIndex = 2125
        Me.TextBox309.TabStop = False
        Me.TextBox309.Text = "Hedging Using Warrants"
        '
        'btnSwapEquilibrium
        '
        Me.btnSwapEquilibrium.AllowDrop = True
        Me.btnSwapEquilibrium.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnSwapEquilibrium.Location = New System.Drawing.Point(284, 378)
        Me.btnSwapEquilibrium.Name = "btnSwapEquilibrium"
        Me.btnSwapEquilibrium.Size = New System.Drawing.Size(124, 23)
        Me.btnSwapEquilibrium.TabIndex = 19
        Me.btnSwapEquilibrium.Text = "  Swap Equilibrium"
        Me.btnSwapEquilibrium.UseVisualStyleBackColor = False
        '
        'TextBox308
        '
        Me.TextBox308.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox308.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox308.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox308.Location = New System.Drawing.Point(297, 359)
        Me.TextBox308.Name = "TextBox308"
        Me.TextBox308.Size = New System.Drawing.Size(153, 13)
        Me.TextBox308.TabIndex = 2123
        Me.TextBox308.TabStop = False
        Me.TextBox308.Text = "Swap Equilibrium"
        '
        'TextBox307
        '
        Me.TextBox307.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox307.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox307.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox307.Location = New System.Drawing.Point(73, 344)
        Me.TextBox307.Name = "TextBox307"
        Me.TextBox307.Size = New System.Drawing.Size(153, 13)
        Me.TextBox307.TabIndex = 2122
        Me.TextBox307.TabStop = False
        Me.TextBox307.Text = "Index Futures"
        '
        'btnIndexFutures
        '
        Me.btnIndexFutures.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnIndexFutures.Location = New System.Drawing.Point(57, 376)
        Me.btnIndexFutures.Name = "btnIndexFutures"
        Me.btnIndexFutures.Size = New System.Drawing.Size(124, 23)
        Me.btnIndexFutures.TabIndex = 18
        Me.btnIndexFutures.Text = "Index Futures"
        Me.btnIndexFutures.UseVisualStyleBackColor = False
        '
        'btnOptionsGreeksHelp
        '
        Me.btnOptionsGreeksHelp.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnOptionsGreeksHelp.Location = New System.Drawing.Point(102, 76)
        Me.btnOptionsGreeksHelp.Name = "btnOptionsGreeksHelp"
        Me.btnOptionsGreeksHelp.Size = New System.Drawing.Size(124, 23)
        Me.btnOptionsGreeksHelp.TabIndex = 5
        Me.btnOptionsGreeksHelp.Text = "Greek Explained"
        Me.btnOptionsGreeksHelp.UseVisualStyleBackColor = False
        '
        'TextBox304
        '
        Me.TextBox304.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox304.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox304.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox304.Location = New System.Drawing.Point(79, 274)
        Me.TextBox304.Name = "TextBox304"
        Me.TextBox304.Size = New System.Drawing.Size(128, 13)
        Me.TextBox304.TabIndex = 2119
        Me.TextBox304.TabStop = False
        Me.TextBox304.Text = "Option Greeks"
        '
        'btnOptionGreeks
        '
        Me.btnOptionGreeks.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    End Sub

End Class
