Partial Class MBACalc
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MBACalc))
        Me.btnWACCConstantValuation.UseVisualStyleBackColor = False
        '
        'btnIrrValuation
        '
        Me.btnIrrValuation.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnIrrValuation.Location = New System.Drawing.Point(68, 113)
        Me.btnIrrValuation.Name = "btnIrrValuation"
        Me.btnIrrValuation.Size = New System.Drawing.Size(75, 23)
        Me.btnIrrValuation.TabIndex = 3
        Me.btnIrrValuation.Text = "Open"
        Me.btnIrrValuation.UseVisualStyleBackColor = False
        '
        'btnNPVValuation
        '
        Me.btnNPVValuation.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnNPVValuation.Location = New System.Drawing.Point(455, 113)
        Me.btnNPVValuation.Name = "btnNPVValuation"
        Me.btnNPVValuation.Size = New System.Drawing.Size(75, 23)
        Me.btnNPVValuation.TabIndex = 6
        Me.btnNPVValuation.Text = "Open"
        Me.btnNPVValuation.UseVisualStyleBackColor = False
        '
        'btnIdenticalTwinsValuation
        '
        Me.btnIdenticalTwinsValuation.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnIdenticalTwinsValuation.Location = New System.Drawing.Point(455, 186)
        Me.btnIdenticalTwinsValuation.Name = "btnIdenticalTwinsValuation"
        Me.btnIdenticalTwinsValuation.Size = New System.Drawing.Size(75, 23)
        Me.btnIdenticalTwinsValuation.TabIndex = 4
        Me.btnIdenticalTwinsValuation.Text = "Open"
        Me.btnIdenticalTwinsValuation.UseVisualStyleBackColor = False
        '
        'btnOpsMgmtDecTree
        '
        Me.btnOpsMgmtDecTree.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnOpsMgmtDecTree.Location = New System.Drawing.Point(455, 54)
        Me.btnOpsMgmtDecTree.Name = "btnOpsMgmtDecTree"
        Me.btnOpsMgmtDecTree.Size = New System.Drawing.Size(75, 23)
        Me.btnOpsMgmtDecTree.TabIndex = 2
        Me.btnOpsMgmtDecTree.Text = "Open"
        Me.btnOpsMgmtDecTree.UseVisualStyleBackColor = False
        '
        'TextBox314
        '
        Me.TextBox314.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox314.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox314.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox314.Location = New System.Drawing.Point(39, 94)
        Me.TextBox314.Name = "TextBox314"
        Me.TextBox314.Size = New System.Drawing.Size(177, 13)
        Me.TextBox314.TabIndex = 2111
        Me.TextBox314.TabStop = False
        Me.TextBox314.Text = "Internal Rate Of Return "
        '
        'TextBox313
        '
        Me.TextBox313.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox313.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox313.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox313.Location = New System.Drawing.Point(398, 94)
        Me.TextBox313.Name = "TextBox313"
        Me.TextBox313.Size = New System.Drawing.Size(199, 13)
        Me.TextBox313.TabIndex = 2110
        Me.TextBox313.TabStop = False
        Me.TextBox313.Text = "Net Present Value of a Perpetuity"
        '
        'TextBox312
        '
        Me.TextBox312.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox312.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox312.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox312.Location = New System.Drawing.Point(398, 26)
        Me.TextBox312.Name = "TextBox312"
        Me.TextBox312.Size = New System.Drawing.Size(194, 13)
        Me.TextBox312.TabIndex = 2109
        Me.TextBox312.TabStop = False
        Me.TextBox312.Text = "Decision Tree with Calculations"
        '
        'TextBox311
        '
        Me.TextBox311.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox311.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox311.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox311.Location = New System.Drawing.Point(377, 156)
        Me.TextBox311.Name = "TextBox311"
        Me.TextBox311.Size = New System.Drawing.Size(286, 13)
        Me.TextBox311.TabIndex = 2108
        Me.TextBox311.TabStop = False
        Me.TextBox311.Text = "Identical Twins / Weighed Average Asset Beta"
        '
        'TextBox310
        '
        Me.TextBox310.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox310.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox310.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox310.Location = New System.Drawing.Point(17, 16)
        Me.TextBox310.Name = "TextBox310"
        Me.TextBox310.Size = New System.Drawing.Size(186, 13)
        Me.TextBox310.TabIndex = 2107
        Me.TextBox310.TabStop = False
        Me.TextBox310.Text = "Projections - Pricing a company when the discount rate is known."
        '
        'btnProjectionsValuation
        '
        Me.btnProjectionsValuation.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnProjectionsValuation.Location = New System.Drawing.Point(68, 54)
        Me.btnProjectionsValuation.Name = "btnProjectionsValuation"
        Me.btnProjectionsValuation.Size = New System.Drawing.Size(75, 23)
        Me.btnProjectionsValuation.TabIndex = 1
        Me.btnProjectionsValuation.Text = "Open"
        Me.btnProjectionsValuation.UseVisualStyleBackColor = False
        '
        'TextBox62
        '
        Me.TextBox62.BackColor = System.Drawing.Color.Bisque
        Me.TextBox62.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox62.Location = New System.Drawing.Point(7, 6)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(670, 13)
        Me.TextBox62.TabIndex = 1155
        Me.TextBox62.TabStop = False
        Me.TextBox62.Text = "Inflation   1 + R nominal = (1+ R real)(1+inflation rate)"
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button13.Location = New System.Drawing.Point(347, 320)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(75, 23)
        Me.Button13.TabIndex = 1154
        Me.Button13.Text = "Calculate"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button14.Location = New System.Drawing.Point(339, 312)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(75, 23)
        Me.Button14.TabIndex = 1153
        Me.Button14.Text = "Calculate"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button15.Location = New System.Drawing.Point(331, 304)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(75, 23)
        Me.Button15.TabIndex = 1152
        Me.Button15.Text = "Calculate"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button16.Location = New System.Drawing.Point(323, 296)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(75, 23)
        Me.Button16.TabIndex = 1151
        Me.Button16.Text = "Calculate"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button17.Location = New System.Drawing.Point(315, 288)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(75, 23)
        Me.Button17.TabIndex = 1150
        Me.Button17.Text = "Calculate"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button18.Location = New System.Drawing.Point(307, 280)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(75, 23)
        Me.Button18.TabIndex = 1149
        Me.Button18.Text = "Calculate"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button19.Location = New System.Drawing.Point(266, 309)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(75, 23)
        Me.Button19.TabIndex = 1148
        Me.Button19.Text = "Calculate"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'TextBox180
        '
        Me.TextBox180.BackColor = System.Drawing.Color.Bisque
        Me.TextBox180.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox180.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox180.Location = New System.Drawing.Point(7, 6)
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.Size = New System.Drawing.Size(670, 13)
        Me.TextBox180.TabIndex = 1155
        Me.TextBox180.TabStop = False
        Me.TextBox180.Text = "Inflation   1 + R nominal = (1+ R real)(1+inflation rate)"
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button20.Location = New System.Drawing.Point(347, 320)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(75, 23)
        Me.Button20.TabIndex = 1154
        Me.Button20.Text = "Calculate"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button21.Location = New System.Drawing.Point(339, 312)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(75, 23)
        Me.Button21.TabIndex = 1153
        Me.Button21.Text = "Calculate"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button22.Location = New System.Drawing.Point(331, 304)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(75, 23)
        Me.Button22.TabIndex = 1152
        Me.Button22.Text = "Calculate"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button23.Location = New System.Drawing.Point(323, 296)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(75, 23)
        Me.Button23.TabIndex = 1151
        Me.Button23.Text = "Calculate"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button24.Location = New System.Drawing.Point(315, 288)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(75, 23)
        Me.Button24.TabIndex = 1150
        Me.Button24.Text = "Calculate"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button25.Location = New System.Drawing.Point(307, 280)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(75, 23)
        Me.Button25.TabIndex = 1149
        Me.Button25.Text = "Calculate"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button26.Location = New System.Drawing.Point(266, 309)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(75, 23)
        Me.Button26.TabIndex = 1148
        Me.Button26.Text = "Calculate"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'TextBox185
        '
        Me.TextBox185.BackColor = System.Drawing.Color.Bisque
        Me.TextBox185.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox185.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox185.Location = New System.Drawing.Point(7, 6)
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.Size = New System.Drawing.Size(670, 13)
        Me.TextBox185.TabIndex = 1155
        Me.TextBox185.TabStop = False
        Me.TextBox185.Text = "Inflation   1 + R nominal = (1+ R real)(1+inflation rate)"
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button27.Location = New System.Drawing.Point(347, 320)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(75, 23)
        Me.Button27.TabIndex = 1154
        Me.Button27.Text = "Calculate"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button28.Location = New System.Drawing.Point(339, 312)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(75, 23)
        Me.Button28.TabIndex = 1153
        Me.Button28.Text = "Calculate"
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button29.Location = New System.Drawing.Point(331, 304)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(75, 23)
        Me.Button29.TabIndex = 1152
        Me.Button29.Text = "Calculate"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button30.Location = New System.Drawing.Point(323, 296)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(75, 23)
        Me.Button30.TabIndex = 1151
        Me.Button30.Text = "Calculate"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button31.Location = New System.Drawing.Point(315, 288)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(75, 23)
        Me.Button31.TabIndex = 1150
        Me.Button31.Text = "Calculate"
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button32.Location = New System.Drawing.Point(307, 280)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(75, 23)
        Me.Button32.TabIndex = 1149
        Me.Button32.Text = "Calculate"
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button33.Location = New System.Drawing.Point(266, 309)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(75, 23)
        Me.Button33.TabIndex = 1148
        Me.Button33.Text = "Calculate"
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button7.Location = New System.Drawing.Point(120, 228)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 2085
        Me.Button7.Text = "Open"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button9.Location = New System.Drawing.Point(120, 288)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 23)
        Me.Button9.TabIndex = 2084
        Me.Button9.Text = "Open"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button10.Location = New System.Drawing.Point(120, 360)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(75, 23)
        Me.Button10.TabIndex = 2083
        Me.Button10.Text = "Open"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'TextBox253
        '
        Me.TextBox253.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.TextBox253.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox253.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox253.Location = New System.Drawing.Point(11, 330)
        Me.TextBox253.Name = "TextBox253"
        Me.TextBox253.Size = New System.Drawing.Size(370, 13)
        Me.TextBox253.TabIndex = 2082
        Me.TextBox253.TabStop = False
        Me.TextBox253.Text = "Coupon Payment = Coupon Rate x Face Value Of Bond"
        '
        'TextBox254
        '
        Me.TextBox254.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.TextBox254.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox254.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox254.Location = New System.Drawing.Point(11, 269)
        Me.TextBox254.Name = "TextBox254"
        Me.TextBox254.Size = New System.Drawing.Size(358, 13)
        Me.TextBox254.TabIndex = 2081
        Me.TextBox254.TabStop = False
        Me.TextBox254.Text = "CouponBond Value With Semi Annual Coupon Payments Payment = Coupon Rate x Face V" & _
            "alue Of Bond"
        '
        'TextBox255
        '
        Me.TextBox255.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.TextBox255.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox255.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox255.Location = New System.Drawing.Point(11, 200)
        Me.TextBox255.Name = "TextBox255"
        Me.TextBox255.Size = New System.Drawing.Size(391, 13)
        Me.TextBox255.TabIndex = 2080
        Me.TextBox255.TabStop = False
        Me.TextBox255.Text = "Bond Value With Annual Coupon Payments"
        '
        'TextBox256
        '
        Me.TextBox256.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.TextBox256.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox256.Location = New System.Drawing.Point(517, 159)
        Me.TextBox256.Name = "TextBox256"
        Me.TextBox256.Size = New System.Drawing.Size(85, 13)
        Me.TextBox256.TabIndex = 2079
        Me.TextBox256.TabStop = False
        Me.TextBox256.Text = "Coupon Payment"
        '
        'TextBox257
        '
        Me.TextBox257.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.TextBox257.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox257.Location = New System.Drawing.Point(479, 511)
        Me.TextBox257.Name = "TextBox257"
        Me.TextBox257.Size = New System.Drawing.Size(85, 13)
        Me.TextBox257.TabIndex = 2078
        Me.TextBox257.TabStop = False
        Me.TextBox257.Text = "Equivalent Yield"
        '
        'TextBox258
        '
        Me.TextBox258.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.TextBox258.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox258.Location = New System.Drawing.Point(540, 474)
        Me.TextBox258.Name = "TextBox258"
        Me.TextBox258.Size = New System.Drawing.Size(85, 13)
        Me.TextBox258.TabIndex = 2077
        Me.TextBox258.TabStop = False
        Me.TextBox258.Text = "Equivalent Yield"
        '
        'TextBox259
        '
        Me.TextBox259.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.TextBox259.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox259.Location = New System.Drawing.Point(11, 161)
        Me.TextBox259.Name = "TextBox259"
        Me.TextBox259.Size = New System.Drawing.Size(88, 13)
        Me.TextBox259.TabIndex = 2076
        Me.TextBox259.TabStop = False
        Me.TextBox259.Text = "Coupon Rate"
        '
        'TextBox260
        '
        Me.TextBox260.Location = New System.Drawing.Point(320, 154)
        Me.TextBox260.Name = "TextBox260"
        Me.TextBox260.Size = New System.Drawing.Size(82, 20)
        Me.TextBox260.TabIndex = 2075
        '
        'TextBox261
        '
        Me.TextBox261.Location = New System.Drawing.Point(160, 491)
        Me.TextBox261.Name = "TextBox261"
        Me.TextBox261.Size = New System.Drawing.Size(82, 20)
        Me.TextBox261.TabIndex = 2074
        '
        'TextBox262
        '
        Me.TextBox262.Location = New System.Drawing.Point(391, 512)
        Me.TextBox262.Name = "TextBox262"
        Me.TextBox262.Size = New System.Drawing.Size(82, 20)
        Me.TextBox262.TabIndex = 2073
        '
        'TextBox263
        '
        Me.TextBox263.Location = New System.Drawing.Point(120, 154)
        Me.TextBox263.Name = "TextBox263"
        Me.TextBox263.Size = New System.Drawing.Size(82, 20)
        Me.TextBox263.TabIndex = 2072
        '
        'TextBox264
        '
        Me.TextBox264.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.TextBox264.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox264.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox264.Location = New System.Drawing.Point(11, 135)
        Me.TextBox264.Name = "TextBox264"
        Me.TextBox264.Size = New System.Drawing.Size(580, 13)
        Me.TextBox264.TabIndex = 2071
        Me.TextBox264.TabStop = False
        Me.TextBox264.Text = "Coupon Payment = Coupon Rate x Face Value Of Bond"
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button11.Location = New System.Drawing.Point(426, 85)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(75, 23)
        Me.Button11.TabIndex = 2070
        Me.Button11.Text = "Calculate"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button12.Location = New System.Drawing.Point(426, 152)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(75, 23)
        Me.Button12.TabIndex = 2069
        Me.Button12.Text = "Calculate"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'TextBox265
        '
        Me.TextBox265.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.TextBox265.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox265.Location = New System.Drawing.Point(517, 95)
        Me.TextBox265.Name = "TextBox265"
        Me.TextBox265.Size = New System.Drawing.Size(85, 13)
        Me.TextBox265.TabIndex = 2068
        Me.TextBox265.TabStop = False
        Me.TextBox265.Text = "Equivalent Yield"
        '
        'TextBox266
        '
        Me.TextBox266.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.TextBox266.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox266.Location = New System.Drawing.Point(216, 157)
        Me.TextBox266.Name = "TextBox266"
        Me.TextBox266.Size = New System.Drawing.Size(85, 13)
        Me.TextBox266.TabIndex = 2067
        Me.TextBox266.TabStop = False
        Me.TextBox266.Text = "Face Value Bond"
        '
        'TextBox267
        '
        Me.TextBox267.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.TextBox267.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox267.Location = New System.Drawing.Point(211, 92)
        Me.TextBox267.Name = "TextBox267"
        Me.TextBox267.Size = New System.Drawing.Size(104, 13)
        Me.TextBox267.TabIndex = 2066
        Me.TextBox267.TabStop = False
        Me.TextBox267.Text = "Income Tax Bracket"
        '
        'TextBox268
        '
        Me.TextBox268.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.TextBox268.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox268.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox268.Location = New System.Drawing.Point(11, 63)
        Me.TextBox268.Name = "TextBox268"
        Me.TextBox268.Size = New System.Drawing.Size(580, 13)
        Me.TextBox268.TabIndex = 2065
        Me.TextBox268.TabStop = False
        Me.TextBox268.Text = "Tax Free Equivalent Rate = Rate Of Return x  (1- Tax Bracket)"
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button34.Location = New System.Drawing.Point(278, 288)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(37, 23)
        Me.Button34.TabIndex = 2064
        Me.Button34.Text = "Help"
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button35.Location = New System.Drawing.Point(278, 228)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(37, 23)
        Me.Button35.TabIndex = 2063
        Me.Button35.Text = "Help"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button36.Location = New System.Drawing.Point(278, 360)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(37, 23)
        Me.Button36.TabIndex = 2062
        Me.Button36.Text = "Help"
        Me.Button36.UseVisualStyleBackColor = False
        '
        'TextBox269
        '
        Me.TextBox269.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.TextBox269.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox269.Location = New System.Drawing.Point(11, 29)
        Me.TextBox269.Name = "TextBox269"
        Me.TextBox269.Size = New System.Drawing.Size(103, 13)
        Me.TextBox269.TabIndex = 2061
        Me.TextBox269.TabStop = False
        Me.TextBox269.Text = "Tax Free Rate Return"
        '
        'TextBox270
        '
        Me.TextBox270.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.TextBox270.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox270.Location = New System.Drawing.Point(211, 26)
        Me.TextBox270.Name = "TextBox270"
        Me.TextBox270.Size = New System.Drawing.Size(104, 13)
        Me.TextBox270.TabIndex = 2060
        Me.TextBox270.TabStop = False
        Me.TextBox270.Text = "Income Tax Bracket"
        '
        'TextBox271
        '
        Me.TextBox271.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.TextBox271.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox271.Location = New System.Drawing.Point(517, 25)
        Me.TextBox271.Name = "TextBox271"
        Me.TextBox271.Size = New System.Drawing.Size(85, 13)
        Me.TextBox271.TabIndex = 2059
        Me.TextBox271.TabStop = False
        Me.TextBox271.Text = "Equivalent Yield"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Location = New System.Drawing.Point(618, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(51, 15)
        Me.Label4.TabIndex = 2057
        Me.Label4.Text = ".............."
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Location = New System.Drawing.Point(48, 474)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 15)
        Me.Label5.TabIndex = 2056
        Me.Label5.Text = ".............."
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Location = New System.Drawing.Point(318, 512)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(51, 15)
        Me.Label11.TabIndex = 2055
        Me.Label11.Text = ".............."
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Location = New System.Drawing.Point(618, 157)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(51, 15)
        Me.Label12.TabIndex = 2054
        Me.Label12.Text = ".............."
        '
        'TextBox272
        '
        Me.TextBox272.Location = New System.Drawing.Point(120, 88)
        Me.TextBox272.Name = "TextBox272"
        Me.TextBox272.Size = New System.Drawing.Size(82, 20)
        Me.TextBox272.TabIndex = 2053
        '
        'TextBox273
        '
        Me.TextBox273.Location = New System.Drawing.Point(320, 22)
        Me.TextBox273.Name = "TextBox273"
        Me.TextBox273.Size = New System.Drawing.Size(82, 20)
        Me.TextBox273.TabIndex = 2052
        '
        'TextBox274
        '
        Me.TextBox274.Location = New System.Drawing.Point(320, 85)
        Me.TextBox274.Name = "TextBox274"
        Me.TextBox274.Size = New System.Drawing.Size(82, 20)
        Me.TextBox274.TabIndex = 2051
        '
        'TextBox275
        '
        Me.TextBox275.Location = New System.Drawing.Point(570, 509)
        Me.TextBox275.Name = "TextBox275"
        Me.TextBox275.Size = New System.Drawing.Size(82, 20)
        Me.TextBox275.TabIndex = 2050
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button37.Location = New System.Drawing.Point(633, 59)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(25, 20)
        Me.Button37.TabIndex = 2049
        Me.Button37.Text = "?"
        Me.Button37.UseVisualStyleBackColor = False
        '
        'TextBox276
        '
        Me.TextBox276.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.TextBox276.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox276.Location = New System.Drawing.Point(11, 95)
        Me.TextBox276.Name = "TextBox276"
        Me.TextBox276.Size = New System.Drawing.Size(88, 13)
        Me.TextBox276.TabIndex = 2023
        Me.TextBox276.TabStop = False
        Me.TextBox276.Text = "Rate Of Return"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Location = New System.Drawing.Point(618, 90)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(51, 15)
        Me.Label13.TabIndex = 2016
        Me.Label13.Text = ".............."
        '
        'TextBox277
        '
        Me.TextBox277.Location = New System.Drawing.Point(120, 23)
        Me.TextBox277.Name = "TextBox277"
        Me.TextBox277.Size = New System.Drawing.Size(82, 20)
        Me.TextBox277.TabIndex = 2015
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button38.Location = New System.Drawing.Point(426, 20)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(75, 23)
        Me.Button38.TabIndex = 1157
        Me.Button38.Text = "Calculate"
        Me.Button38.UseVisualStyleBackColor = False
        '
        'TextBox278
        '
        Me.TextBox278.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.TextBox278.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox278.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox278.Location = New System.Drawing.Point(11, 6)
        Me.TextBox278.Name = "TextBox278"
        Me.TextBox278.Size = New System.Drawing.Size(670, 13)
        Me.TextBox278.TabIndex = 1156
        Me.TextBox278.TabStop = False
        Me.TextBox278.Text = "Taxable Equivalent Yield = Tax Free Rate Of Return / (1- Tax Bracket)"
        '
        'MBACalc
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(804, 585)
        Me.Controls.Add(Me.tabCalculators)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MBACalc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "finance-tools.example Financial Calculator"
        Me.Finance1.ResumeLayout(False)
        Me.Finance1.PerformLayout()
        Me.Finance2.ResumeLayout(False)
        Me.Finance2.PerformLayout()
        Me.Finance3.ResumeLayout(False)
        Me.Finance3.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.Bonds.ResumeLayout(False)
        Me.Bonds.PerformLayout()
        Me.Profitability.ResumeLayout(False)
        Me.Profitability.PerformLayout()
        Me.Efficiency.ResumeLayout(False)
        Me.Efficiency.PerformLayout()
        Me.Leverage2.ResumeLayout(False)
        Me.Leverage2.PerformLayout()
        Me.Leverage1.ResumeLayout(False)
        Me.Leverage1.PerformLayout()
        Me.TabMarketing.ResumeLayout(False)
        Me.TabMarketing.PerformLayout()
        Me.tabCalculators.ResumeLayout(False)
        Me.Options.ResumeLayout(False)
        Me.Options.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
