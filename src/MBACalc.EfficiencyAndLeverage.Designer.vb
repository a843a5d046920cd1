Partial Public Class MBACalc
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'TextBox90
        '
        Me.TextBox90.Location = New System.Drawing.Point(145, 132)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(99, 13)
        Me.TextBox90.TabIndex = 1160
        Me.TextBox90.TabStop = False
        Me.TextBox90.Text = "Average Inventory"
        '
        'TextBox89
        '
        Me.TextBox89.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox89.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox89.Location = New System.Drawing.Point(6, 182)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(51, 13)
        Me.TextBox89.TabIndex = 1159
        Me.TextBox89.TabStop = False
        Me.TextBox89.Text = "Purchases"
        '
        'TextBox88
        '
        Me.TextBox88.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox88.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox88.Location = New System.Drawing.Point(151, 182)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(139, 13)
        Me.TextBox88.TabIndex = 1158
        Me.TextBox88.TabStop = False
        Me.TextBox88.Text = "Average Accounts Payable"
        '
        'TextBox87
        '
        Me.TextBox87.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox87.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox87.Location = New System.Drawing.Point(6, 237)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(51, 13)
        Me.TextBox87.TabIndex = 1157
        Me.TextBox87.TabStop = False
        Me.TextBox87.Text = "365 Days"
        '
        'TextBox86
        '
        Me.TextBox86.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox86.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox86.Location = New System.Drawing.Point(149, 240)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(150, 13)
        Me.TextBox86.TabIndex = 1156
        Me.TextBox86.TabStop = False
        Me.TextBox86.Text = "Accounts Receivable Turnover"
        '
        'TextBox85
        '
        Me.TextBox85.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox85.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox85.Location = New System.Drawing.Point(6, 311)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(51, 13)
        Me.TextBox85.TabIndex = 1155
        Me.TextBox85.TabStop = False
        Me.TextBox85.Text = "365 Days"
        '
        'TextBox84
        '
        Me.TextBox84.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox84.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox84.Location = New System.Drawing.Point(163, 371)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(92, 13)
        Me.TextBox84.TabIndex = 1154
        Me.TextBox84.TabStop = False
        Me.TextBox84.Text = "A / P Turnover"
        '
        'TextBox83
        '
        Me.TextBox83.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox83.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox83.Location = New System.Drawing.Point(163, 311)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(103, 13)
        Me.TextBox83.TabIndex = 1153
        Me.TextBox83.TabStop = False
        Me.TextBox83.Text = "Inventory Turnover"
        '
        'TextBox82
        '
        Me.TextBox82.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox82.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox82.Location = New System.Drawing.Point(6, 373)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(51, 13)
        Me.TextBox82.TabIndex = 1152
        Me.TextBox82.TabStop = False
        Me.TextBox82.Text = "365 Days"
        '
        'txtAR1
        '
        Me.txtAR1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtAR1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAR1.Location = New System.Drawing.Point(134, 74)
        Me.txtAR1.Name = "txtAR1"
        Me.txtAR1.Size = New System.Drawing.Size(156, 13)
        Me.txtAR1.TabIndex = 1151
        Me.txtAR1.TabStop = False
        Me.txtAR1.Text = "Average Accounts Receivable"
        '
        'txt3656
        '
        Me.txt3656.Location = New System.Drawing.Point(63, 368)
        Me.txt3656.Name = "txt3656"
        Me.txt3656.Size = New System.Drawing.Size(82, 20)
        Me.txt3656.TabIndex = 1150
        Me.txt3656.Text = "365"
        '
        'txtAPTurnover6
        '
        Me.txtAPTurnover6.Location = New System.Drawing.Point(305, 367)
        Me.txtAPTurnover6.Name = "txtAPTurnover6"
        Me.txtAPTurnover6.Size = New System.Drawing.Size(82, 20)
        Me.txtAPTurnover6.TabIndex = 14
        '
        'txt3655
        '
        Me.txt3655.Location = New System.Drawing.Point(63, 308)
        Me.txt3655.Name = "txt3655"
        Me.txt3655.Size = New System.Drawing.Size(82, 20)
        Me.txt3655.TabIndex = 1148
        Me.txt3655.Text = "365"
        '
        'txtInventoryRatio5
        '
        Me.txtInventoryRatio5.Location = New System.Drawing.Point(305, 311)
        Me.txtInventoryRatio5.Name = "txtInventoryRatio5"
        Me.txtInventoryRatio5.Size = New System.Drawing.Size(82, 20)
        Me.txtInventoryRatio5.TabIndex = 12
        '
        'txtART4
        '
        Me.txtART4.Location = New System.Drawing.Point(305, 238)
        Me.txtART4.Name = "txtART4"
        Me.txtART4.Size = New System.Drawing.Size(82, 20)
        Me.txtART4.TabIndex = 10
        '
        'txtPurch3
        '
        Me.txtPurch3.Location = New System.Drawing.Point(63, 178)
        Me.txtPurch3.Name = "txtPurch3"
        Me.txtPurch3.Size = New System.Drawing.Size(82, 20)
        Me.txtPurch3.TabIndex = 7
        '
        'txtAp3
        '
        Me.txtAp3.Location = New System.Drawing.Point(296, 182)
        Me.txtAp3.Name = "txtAp3"
        Me.txtAp3.Size = New System.Drawing.Size(82, 20)
        Me.txtAp3.TabIndex = 8
        '
        'txtAveIn2
        '
        Me.txtAveIn2.Location = New System.Drawing.Point(296, 126)
        Me.txtAveIn2.Name = "txtAveIn2"
        Me.txtAveIn2.Size = New System.Drawing.Size(82, 20)
        Me.txtAveIn2.TabIndex = 5
        '
        'txt3654
        '
        Me.txt3654.Location = New System.Drawing.Point(63, 237)
        Me.txt3654.Name = "txt3654"
        Me.txt3654.Size = New System.Drawing.Size(82, 20)
        Me.txt3654.TabIndex = 1144
        Me.txt3654.Text = "365"
        '
        'txtCogs2
        '
        Me.txtCogs2.Location = New System.Drawing.Point(46, 125)
        Me.txtCogs2.Name = "txtCogs2"
        Me.txtCogs2.Size = New System.Drawing.Size(82, 20)
        Me.txtCogs2.TabIndex = 4
        '
        'txtSales1
        '
        Me.txtSales1.Location = New System.Drawing.Point(46, 74)
        Me.txtSales1.Name = "txtSales1"
        Me.txtSales1.Size = New System.Drawing.Size(82, 20)
        Me.txtSales1.TabIndex = 1
        '
        'TextBox70
        '
        Me.TextBox70.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox70.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox70.Location = New System.Drawing.Point(20, 98)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(530, 13)
        Me.TextBox70.TabIndex = 1141
        Me.TextBox70.TabStop = False
        Me.TextBox70.Text = " Inventory Turnover Ratio = COGS  ÷ Average Inventory"
        '
        'TextBox69
        '
        Me.TextBox69.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox69.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox69.Location = New System.Drawing.Point(20, 154)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(530, 13)
        Me.TextBox69.TabIndex = 1140
        Me.TextBox69.TabStop = False
        Me.TextBox69.Text = "Accounts Payable Turnover Ratio = Purchases ÷ Average Accounts Payable"
        '
        'TextBox68
        '
        Me.TextBox68.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox68.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox68.Location = New System.Drawing.Point(20, 209)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(530, 13)
        Me.TextBox68.TabIndex = 1139
        Me.TextBox68.TabStop = False
        Me.TextBox68.Text = "Days Accounts Receivable Outstanding  = 365 ÷ Accounts Receivable Turnover Ratio"
        '
        'TextBox67
        '
        Me.TextBox67.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox67.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox67.Location = New System.Drawing.Point(20, 274)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(530, 13)
        Me.TextBox67.TabIndex = 1138
        Me.TextBox67.TabStop = False
        Me.TextBox67.Text = "Days Inventory Held = 365 ÷ Inventory Turnover Ratio"
        '
        'TextBox66
        '
        Me.TextBox66.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox66.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox66.Location = New System.Drawing.Point(20, 344)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(530, 13)
        Me.TextBox66.TabIndex = 1137
        Me.TextBox66.TabStop = False
        Me.TextBox66.Text = "Days Accounts Payable Outstanding = 365 ÷ Accounts Payable Turnover Ratio"
        '
        'TextBox64
        '
        Me.TextBox64.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox64.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox64.Location = New System.Drawing.Point(6, 74)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(51, 13)
        Me.TextBox64.TabIndex = 1135
        Me.TextBox64.TabStop = False
        Me.TextBox64.Text = "Sales"
        '
        'lblDaysAccountsPayableOutstanding6
        '
        Me.lblDaysAccountsPayableOutstanding6.AutoSize = True
        Me.lblDaysAccountsPayableOutstanding6.BackColor = System.Drawing.Color.White
        Me.lblDaysAccountsPayableOutstanding6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDaysAccountsPayableOutstanding6.Location = New System.Drawing.Point(598, 369)
        Me.lblDaysAccountsPayableOutstanding6.Name = "lblDaysAccountsPayableOutstanding6"
        Me.lblDaysAccountsPayableOutstanding6.Size = New System.Drawing.Size(51, 15)
        Me.lblDaysAccountsPayableOutstanding6.TabIndex = 1134
        Me.lblDaysAccountsPayableOutstanding6.Text = ".............."
        '
        'lblInventoryHeldRatio5
        '
        Me.lblInventoryHeldRatio5.AutoSize = True
        Me.lblInventoryHeldRatio5.BackColor = System.Drawing.Color.White
        Me.lblInventoryHeldRatio5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblInventoryHeldRatio5.Location = New System.Drawing.Point(598, 308)
        Me.lblInventoryHeldRatio5.Name = "lblInventoryHeldRatio5"
        Me.lblInventoryHeldRatio5.Size = New System.Drawing.Size(51, 15)
        Me.lblInventoryHeldRatio5.TabIndex = 1133
        Me.lblInventoryHeldRatio5.Text = ".............."
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Location = New System.Drawing.Point(786, 210)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(51, 15)
        Me.Label8.TabIndex = 1132
        Me.Label8.Text = ".............."
        '
        'lblDaysOutstanding
        '
        Me.lblDaysOutstanding.AutoSize = True
        Me.lblDaysOutstanding.BackColor = System.Drawing.Color.White
        Me.lblDaysOutstanding.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDaysOutstanding.Location = New System.Drawing.Point(598, 240)
        Me.lblDaysOutstanding.Name = "lblDaysOutstanding"
        Me.lblDaysOutstanding.Size = New System.Drawing.Size(51, 15)
        Me.lblDaysOutstanding.TabIndex = 1132
        Me.lblDaysOutstanding.Text = ".............."
        '
        'lblInTurn2
        '
        Me.lblInTurn2.AutoSize = True
        Me.lblInTurn2.BackColor = System.Drawing.Color.White
        Me.lblInTurn2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblInTurn2.Location = New System.Drawing.Point(598, 130)
        Me.lblInTurn2.Name = "lblInTurn2"
        Me.lblInTurn2.Size = New System.Drawing.Size(51, 15)
        Me.lblInTurn2.TabIndex = 1131
        Me.lblInTurn2.Text = ".............."
        '
        'lblAveAP3
        '
        Me.lblAveAP3.AutoSize = True
        Me.lblAveAP3.BackColor = System.Drawing.Color.White
        Me.lblAveAP3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAveAP3.Location = New System.Drawing.Point(598, 186)
        Me.lblAveAP3.Name = "lblAveAP3"
        Me.lblAveAP3.Size = New System.Drawing.Size(51, 15)
        Me.lblAveAP3.TabIndex = 1131
        Me.lblAveAP3.Text = ".............."
        '
        'lblAccRevTurn1
        '
        Me.lblAccRevTurn1.AutoSize = True
        Me.lblAccRevTurn1.BackColor = System.Drawing.Color.White
        Me.lblAccRevTurn1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAccRevTurn1.Location = New System.Drawing.Point(598, 74)
        Me.lblAccRevTurn1.Name = "lblAccRevTurn1"
        Me.lblAccRevTurn1.Size = New System.Drawing.Size(51, 15)
        Me.lblAccRevTurn1.TabIndex = 1130
        Me.lblAccRevTurn1.Text = ".............."
        '
        'TextBox63
        '
        Me.TextBox63.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox63.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox63.Location = New System.Drawing.Point(20, 50)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(530, 13)
        Me.TextBox63.TabIndex = 1129
        Me.TextBox63.TabStop = False
        Me.TextBox63.Text = "Accounts Receivable Turnover  Ratio = Sales  ÷ Average Accounts  Receivable"
        '
        'txtAcctRec1
        '
        Me.txtAcctRec1.Location = New System.Drawing.Point(296, 71)
        Me.txtAcctRec1.Name = "txtAcctRec1"
        Me.txtAcctRec1.Size = New System.Drawing.Size(82, 20)
        Me.txtAcctRec1.TabIndex = 2
        '
        'btnAccountsReceivableTurnover1
        '
        Me.btnAccountsReceivableTurnover1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAccountsReceivableTurnover1.Location = New System.Drawing.Point(393, 69)
        Me.btnAccountsReceivableTurnover1.Name = "btnAccountsReceivableTurnover1"
        Me.btnAccountsReceivableTurnover1.Size = New System.Drawing.Size(75, 23)
        Me.btnAccountsReceivableTurnover1.TabIndex = 3
        Me.btnAccountsReceivableTurnover1.Text = "Calculate"
        Me.btnAccountsReceivableTurnover1.UseVisualStyleBackColor = False
        '
        'TextBox61
        '
        Me.TextBox61.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox61.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox61.Location = New System.Drawing.Point(20, 20)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(138, 13)
        Me.TextBox61.TabIndex = 3
        Me.TextBox61.TabStop = False
        Me.TextBox61.Text = "Coverage Ratios"
        '
        'Leverage2
        '
        Me.Leverage2.BackColor = System.Drawing.SystemColors.Info
        Me.Leverage2.Controls.Add(Me.TextBox319)
        Me.Leverage2.Controls.Add(Me.btnLeverage2Ratio)
        Me.Leverage2.Controls.Add(Me.TextBox159)
        Me.Leverage2.Controls.Add(Me.TextBox156)
        Me.Leverage2.Controls.Add(Me.TextBox168)
        Me.Leverage2.Controls.Add(Me.TextBox167)
        Me.Leverage2.Controls.Add(Me.TextBox166)
        Me.Leverage2.Controls.Add(Me.TextBox165)
        Me.Leverage2.Controls.Add(Me.TextBox164)
        Me.Leverage2.Controls.Add(Me.TextBox163)
        Me.Leverage2.Controls.Add(Me.TextBox162)
        Me.Leverage2.Controls.Add(Me.lblIntCoverage1)
        Me.Leverage2.Controls.Add(Me.btnIntCoverage1)
        Me.Leverage2.Controls.Add(Me.txtIntExp1)
        Me.Leverage2.Controls.Add(Me.txtEBIT2)
        Me.Leverage2.Controls.Add(Me.txtInterestPayment2)
        Me.Leverage2.Controls.Add(Me.txtPricipal2)
        Me.Leverage2.Controls.Add(Me.txtTax2)
        Me.Leverage2.Controls.Add(Me.btnBurden)
        Me.Leverage2.Controls.Add(Me.txtEBIT1)
        Me.Leverage2.Controls.Add(Me.TextBox155)
        Me.Leverage2.Controls.Add(Me.lblBurden)
        Me.Leverage2.Controls.Add(Me.TextBox154)
        Me.Leverage2.Location = New System.Drawing.Point(4, 22)
        Me.Leverage2.Name = "Leverage2"
        Me.Leverage2.Padding = New System.Windows.Forms.Padding(3)
        Me.Leverage2.Size = New System.Drawing.Size(723, 567)
        Me.Leverage2.TabIndex = 3
        Me.Leverage2.Text = "Leverage 2"
        '
        'TextBox319
        '
        Me.TextBox319.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox319.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox319.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox319.Location = New System.Drawing.Point(8, 277)
        Me.TextBox319.Name = "TextBox319"
        Me.TextBox319.Size = New System.Drawing.Size(530, 13)
        Me.TextBox319.TabIndex = 1132
        Me.TextBox319.TabStop = False
        Me.TextBox319.Text = "Spreadsheet with Ratio Calculations"
        '
        'btnLeverage2Ratio
        '
        Me.btnLeverage2Ratio.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnLeverage2Ratio.Location = New System.Drawing.Point(99, 312)
        Me.btnLeverage2Ratio.Name = "btnLeverage2Ratio"
        Me.btnLeverage2Ratio.Size = New System.Drawing.Size(75, 23)
        Me.btnLeverage2Ratio.TabIndex = 1131
        Me.btnLeverage2Ratio.Text = "Open"
        Me.btnLeverage2Ratio.UseVisualStyleBackColor = False
        '
        'TextBox159
        '
        Me.TextBox159.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox159.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox159.Location = New System.Drawing.Point(223, 213)
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New System.Drawing.Size(96, 13)
        Me.TextBox159.TabIndex = 1130
        Me.TextBox159.TabStop = False
        Me.TextBox159.Text = "Tax Rate Decimal"
        '
        'TextBox156
        '
        Me.TextBox156.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox156.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox156.Location = New System.Drawing.Point(6, 213)
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New System.Drawing.Size(87, 13)
        Me.TextBox156.TabIndex = 1129
        Me.TextBox156.TabStop = False
        Me.TextBox156.Text = "Principal Payment"
        '
        'TextBox168
        '
        Me.TextBox168.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox168.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox168.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox168.Location = New System.Drawing.Point(6, 146)
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.Size = New System.Drawing.Size(530, 13)
        Me.TextBox168.TabIndex = 1128
        Me.TextBox168.TabStop = False
        Me.TextBox168.Text = "Burden Coverage Ratio = EBIT ÷ Interest Expense + (Principal Payments / (1-tax ra" & _
            "te)"
        '
        'TextBox167
        '
        Me.TextBox167.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox167.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox167.Location = New System.Drawing.Point(488, 170)
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New System.Drawing.Size(69, 13)
        Me.TextBox167.TabIndex = 1127
        Me.TextBox167.TabStop = False
        Me.TextBox167.Text = "Burden Ratio"
        '
        'TextBox166
        '
        Me.TextBox166.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox166.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox166.Location = New System.Drawing.Point(223, 173)
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.Size = New System.Drawing.Size(79, 13)
        Me.TextBox166.TabIndex = 1126
        Me.TextBox166.TabStop = False
        Me.TextBox166.Text = "Interest Expense"
        '
        'TextBox165
        '
        Me.TextBox165.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox165.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox165.Location = New System.Drawing.Point(8, 177)
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.Size = New System.Drawing.Size(56, 13)
        Me.TextBox165.TabIndex = 1125
        Me.TextBox165.TabStop = False
        Me.TextBox165.Text = "EBIT"
        '
        'TextBox164
        '
        Me.TextBox164.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox164.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox164.Location = New System.Drawing.Point(480, 74)
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New System.Drawing.Size(95, 13)
        Me.TextBox164.TabIndex = 1124
        Me.TextBox164.TabStop = False
        Me.TextBox164.Text = "Interest Coverage"
        '
        'TextBox163
        '
        Me.TextBox163.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox163.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox163.Location = New System.Drawing.Point(191, 77)
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New System.Drawing.Size(79, 13)
        Me.TextBox163.TabIndex = 1123
        Me.TextBox163.TabStop = False
        Me.TextBox163.Text = "Interest Expense"
        '
        'TextBox162
        '
        Me.TextBox162.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox162.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox162.Location = New System.Drawing.Point(6, 77)
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New System.Drawing.Size(43, 13)
        Me.TextBox162.TabIndex = 1122
        Me.TextBox162.TabStop = False
        Me.TextBox162.Text = "EBIT"
        '
        'lblIntCoverage1
        '
        Me.lblIntCoverage1.AutoSize = True
        Me.lblIntCoverage1.BackColor = System.Drawing.Color.White
        Me.lblIntCoverage1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblIntCoverage1.Location = New System.Drawing.Point(581, 74)
        Me.lblIntCoverage1.Name = "lblIntCoverage1"
        Me.lblIntCoverage1.Size = New System.Drawing.Size(51, 15)
        Me.lblIntCoverage1.TabIndex = 1121
        Me.lblIntCoverage1.Text = ".............."
        '
        'btnIntCoverage1
        '
        Me.btnIntCoverage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnIntCoverage1.Location = New System.Drawing.Point(390, 71)
        Me.btnIntCoverage1.Name = "btnIntCoverage1"
        Me.btnIntCoverage1.Size = New System.Drawing.Size(75, 23)
        Me.btnIntCoverage1.TabIndex = 3
        Me.btnIntCoverage1.Text = "Calculate"
        Me.btnIntCoverage1.UseVisualStyleBackColor = False
        '
        'txtIntExp1
        '
        Me.txtIntExp1.Location = New System.Drawing.Point(294, 74)
        Me.txtIntExp1.Name = "txtIntExp1"
        Me.txtIntExp1.Size = New System.Drawing.Size(81, 20)
        Me.txtIntExp1.TabIndex = 2
        '
        'txtEBIT2
        '
        Me.txtEBIT2.Location = New System.Drawing.Point(99, 174)
        Me.txtEBIT2.Name = "txtEBIT2"
        Me.txtEBIT2.Size = New System.Drawing.Size(91, 20)
        Me.txtEBIT2.TabIndex = 4
        '
        'txtInterestPayment2
        '
        Me.txtInterestPayment2.Location = New System.Drawing.Point(347, 174)
        Me.txtInterestPayment2.Name = "txtInterestPayment2"
        Me.txtInterestPayment2.Size = New System.Drawing.Size(89, 20)
        Me.txtInterestPayment2.TabIndex = 5
        '
        'txtPricipal2
        '
        Me.txtPricipal2.Location = New System.Drawing.Point(99, 209)
        Me.txtPricipal2.Name = "txtPricipal2"
        Me.txtPricipal2.Size = New System.Drawing.Size(100, 20)
        Me.txtPricipal2.TabIndex = 6
        '
        'txtTax2
        '
        Me.txtTax2.Location = New System.Drawing.Point(347, 209)
        Me.txtTax2.Name = "txtTax2"
        Me.txtTax2.Size = New System.Drawing.Size(100, 20)
        Me.txtTax2.TabIndex = 7
        '
        'btnBurden
        '
        Me.btnBurden.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnBurden.Location = New System.Drawing.Point(482, 203)
        Me.btnBurden.Name = "btnBurden"
        Me.btnBurden.Size = New System.Drawing.Size(75, 23)
        Me.btnBurden.TabIndex = 8
        Me.btnBurden.Text = "Calculate"
        Me.btnBurden.UseVisualStyleBackColor = False
        '
        'txtEBIT1
        '
        Me.txtEBIT1.Location = New System.Drawing.Point(68, 74)
        Me.txtEBIT1.Name = "txtEBIT1"
        Me.txtEBIT1.Size = New System.Drawing.Size(82, 20)
        Me.txtEBIT1.TabIndex = 1
        '
        'TextBox155
        '
        Me.TextBox155.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox155.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox155.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox155.Location = New System.Drawing.Point(6, 51)
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New System.Drawing.Size(241, 13)
        Me.TextBox155.TabIndex = 14
        Me.TextBox155.TabStop = False
        Me.TextBox155.Text = "Interest Coverage Ratio = EBIT ÷ Interest Expense"
        '
        'lblBurden
        '
        Me.lblBurden.AutoSize = True
        Me.lblBurden.BackColor = System.Drawing.Color.White
        Me.lblBurden.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBurden.Location = New System.Drawing.Point(581, 170)
        Me.lblBurden.Name = "lblBurden"
        Me.lblBurden.Size = New System.Drawing.Size(51, 15)
        Me.lblBurden.TabIndex = 13
        Me.lblBurden.Text = ".............."
        '
        'TextBox154
        '
        Me.TextBox154.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox154.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox154.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox154.Location = New System.Drawing.Point(6, 23)
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New System.Drawing.Size(138, 13)
        Me.TextBox154.TabIndex = 2
        Me.TextBox154.TabStop = False
        Me.TextBox154.Text = "Coverage Ratios"
        '
        'Leverage1
        '
        Me.Leverage1.BackColor = System.Drawing.SystemColors.Info
        Me.Leverage1.Controls.Add(Me.TextBox57)
        Me.Leverage1.Controls.Add(Me.TextBox58)
        Me.Leverage1.Controls.Add(Me.TextBox53)
        Me.Leverage1.Controls.Add(Me.TextBox51)
        Me.Leverage1.Controls.Add(Me.TextBox56)
        Me.Leverage1.Controls.Add(Me.txtTotalLiabilities5)
        Me.Leverage1.Controls.Add(Me.txtCashOps6)
        Me.Leverage1.Controls.Add(Me.txtCashOperations5)
        Me.Leverage1.Controls.Add(Me.txtAvCApEXpenditures6)
        Me.Leverage1.Controls.Add(Me.TextBox60)
        Me.Leverage1.Controls.Add(Me.TextBox59)
        Me.Leverage1.Controls.Add(Me.TextLiab)
        Me.Leverage1.Controls.Add(Me.TextBox55)
        Me.Leverage1.Controls.Add(Me.TextBox54)
        Me.Leverage1.Controls.Add(Me.TextBox47)
        Me.Leverage1.Controls.Add(Me.btnCFOExpenditures)
        Me.Leverage1.Controls.Add(Me.btnCFO5)
        Me.Leverage1.Controls.Add(Me.lblExpenditures6)
        Me.Leverage1.Controls.Add(Me.lblCFO5)
        Me.Leverage1.Controls.Add(Me.TextBox52)
        Me.Leverage1.Controls.Add(Me.lblDebtEquityRatio)
        Me.Leverage1.Controls.Add(Me.txtTotalLiabilities4)
        Me.Leverage1.Controls.Add(Me.txtEQ4)
        Me.Leverage1.Controls.Add(Me.txtEquity4)
        Me.Leverage1.Controls.Add(Me.TextBox45)
        Me.Leverage1.Controls.Add(Me.TextBox44)
        Me.Leverage1.Controls.Add(Me.lblCfo3)
        Me.Leverage1.Controls.Add(Me.TextBox49)
        Me.Leverage1.Controls.Add(Me.btnCFO3)
        Me.Leverage1.Controls.Add(Me.btnDebt4)
        Me.Leverage1.Controls.Add(Me.TextBox48)
        Me.Leverage1.Controls.Add(Me.txtAveCurrentLiabilities3)
        Me.Leverage1.Controls.Add(Me.txtCashFlowOperations3)
        Me.Leverage1.Controls.Add(Me.TextBox40)
        Me.Leverage1.Controls.Add(Me.lblQuickRatio2)
        Me.Leverage1.Controls.Add(Me.TextBox46)
        Me.Leverage1.Controls.Add(Me.btnQuickRatio2)
        Me.Leverage1.Controls.Add(Me.txtCurLiab2)
        Me.Leverage1.Controls.Add(Me.txtCurrentLiabilities2)
        Me.Leverage1.Controls.Add(Me.txtLiquidAssets2)
        Me.Leverage1.Controls.Add(Me.TextBox38)
        Me.Leverage1.Controls.Add(Me.btnCurrentRatio)
        Me.Leverage1.Controls.Add(Me.TextBox43)
        Me.Leverage1.Controls.Add(Me.TextBox42)
        Me.Leverage1.Controls.Add(Me.TextBox41)
        Me.Leverage1.Controls.Add(Me.lblCurrentRatio1)
        Me.Leverage1.Controls.Add(Me.txtCurrentLiabilities)
        Me.Leverage1.Controls.Add(Me.txtCurrentAssets1)
        Me.Leverage1.Controls.Add(Me.TextBox39)
        Me.Leverage1.Controls.Add(Me.TextBox37)
        Me.Leverage1.Controls.Add(Me.TextBox36)
        Me.Leverage1.Controls.Add(Me.TextBox35)
        Me.Leverage1.Controls.Add(Me.TextBox34)
        Me.Leverage1.Controls.Add(Me.TextBox33)
        Me.Leverage1.Controls.Add(Me.TextBox32)
        Me.Leverage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Leverage1.Location = New System.Drawing.Point(4, 22)
        Me.Leverage1.Name = "Leverage1"
        Me.Leverage1.Padding = New System.Windows.Forms.Padding(3)
        Me.Leverage1.Size = New System.Drawing.Size(723, 567)
        Me.Leverage1.TabIndex = 1
        Me.Leverage1.Text = "Leverage "
        '
        'TextBox57
        '
        Me.TextBox57.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox57.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox57.Location = New System.Drawing.Point(494, 414)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(80, 13)
        Me.TextBox57.TabIndex = 1154
        Me.TextBox57.TabStop = False
        Me.TextBox57.Text = "CFO Ratio"
        '
        'TextBox58
        '
        Me.TextBox58.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox58.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox58.Location = New System.Drawing.Point(211, 441)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(79, 13)
        Me.TextBox58.TabIndex = 1153
        Me.TextBox58.TabStop = False
        Me.TextBox58.Text = "Expenditures"
        '
        'TextBox53
        '
        Me.TextBox53.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox53.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox53.Location = New System.Drawing.Point(6, 428)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(79, 13)
        Me.TextBox53.TabIndex = 1152
        Me.TextBox53.TabStop = False
        Me.TextBox53.Text = "Cash Operations"
        '
        'TextBox51
        '
        Me.TextBox51.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox51.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox51.Location = New System.Drawing.Point(0, 393)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(564, 13)
        Me.TextBox51.TabIndex = 1151
        Me.TextBox51.TabStop = False
        Me.TextBox51.Text = "  Cash Flow Operations to Capital Expenditures = Cash Flow Operations ÷ Average C" & _
            "apital Expenditure"
        '
        'TextBox56
        '
        Me.TextBox56.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox56.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox56.Location = New System.Drawing.Point(485, 339)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(80, 13)
        Me.TextBox56.TabIndex = 1149
        Me.TextBox56.TabStop = False
        Me.TextBox56.Text = "CFO Ratio"
        '
        'txtTotalLiabilities5
        '
        Me.txtTotalLiabilities5.Location = New System.Drawing.Point(282, 349)
        Me.txtTotalLiabilities5.Name = "txtTotalLiabilities5"
        Me.txtTotalLiabilities5.Size = New System.Drawing.Size(100, 20)
        Me.txtTotalLiabilities5.TabIndex = 14
        '
        'txtCashOps6
        '
        Me.txtCashOps6.Location = New System.Drawing.Point(91, 425)
        Me.txtCashOps6.Name = "txtCashOps6"
        Me.txtCashOps6.Size = New System.Drawing.Size(100, 20)
        Me.txtCashOps6.TabIndex = 16
        '
        'txtCashOperations5
        '
        Me.txtCashOperations5.Location = New System.Drawing.Point(91, 351)
        Me.txtCashOperations5.Name = "txtCashOperations5"
        Me.txtCashOperations5.Size = New System.Drawing.Size(100, 20)
        Me.txtCashOperations5.TabIndex = 13
        '
        'txtAvCApEXpenditures6
        '
        Me.txtAvCApEXpenditures6.Location = New System.Drawing.Point(299, 425)
        Me.txtAvCApEXpenditures6.Name = "txtAvCApEXpenditures6"
        Me.txtAvCApEXpenditures6.Size = New System.Drawing.Size(100, 20)
        Me.txtAvCApEXpenditures6.TabIndex = 17
        '
        'TextBox60
        '
        Me.TextBox60.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox60.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox60.Location = New System.Drawing.Point(495, 432)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(64, 13)
        Me.TextBox60.TabIndex = 1145
        Me.TextBox60.TabStop = False
        Me.TextBox60.Text = "Expenditures"
        '
        'TextBox59
        '
        Me.TextBox59.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox59.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox59.Location = New System.Drawing.Point(485, 358)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(79, 13)
        Me.TextBox59.TabIndex = 1144
        Me.TextBox59.TabStop = False
        Me.TextBox59.Text = "Total Liabilities"
        '
        'TextLiab
        '
        Me.TextLiab.BackColor = System.Drawing.Color.LightYellow
        Me.TextLiab.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextLiab.Location = New System.Drawing.Point(197, 354)
        Me.TextLiab.Name = "TextLiab"
        Me.TextLiab.Size = New System.Drawing.Size(79, 13)
        Me.TextLiab.TabIndex = 1143
        Me.TextLiab.TabStop = False
        Me.TextLiab.Text = "Total Liabilities"
        '
        'TextBox55
        '
        Me.TextBox55.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox55.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox55.Location = New System.Drawing.Point(211, 422)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(79, 13)
        Me.TextBox55.TabIndex = 1143
        Me.TextBox55.TabStop = False
        Me.TextBox55.Text = "Average Capital"
        '
        'TextBox54
        '
        Me.TextBox54.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox54.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox54.Location = New System.Drawing.Point(6, 356)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(79, 13)
        Me.TextBox54.TabIndex = 1142
        Me.TextBox54.TabStop = False
        Me.TextBox54.Text = "Cash Operations"
        '
        'TextBox47
        '
        Me.TextBox47.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox47.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox47.Location = New System.Drawing.Point(6, 316)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(483, 13)
        Me.TextBox47.TabIndex = 1140
        Me.TextBox47.TabStop = False
        Me.TextBox47.Text = "  Cash Flow Operations to Total Liabilites = Cash Flow Operations ÷ Total Liabili" & _
            "ties"
        '
        'btnCFOExpenditures
        '
        Me.btnCFOExpenditures.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnCFOExpenditures.Location = New System.Drawing.Point(414, 422)
        Me.btnCFOExpenditures.Name = "btnCFOExpenditures"
        Me.btnCFOExpenditures.Size = New System.Drawing.Size(75, 23)
        Me.btnCFOExpenditures.TabIndex = 18
        Me.btnCFOExpenditures.Text = "Calculate"
        Me.btnCFOExpenditures.UseVisualStyleBackColor = False
        '
        'btnCFO5
        '
        Me.btnCFO5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnCFO5.Location = New System.Drawing.Point(395, 348)
        Me.btnCFO5.Name = "btnCFO5"
        Me.btnCFO5.Size = New System.Drawing.Size(75, 23)
        Me.btnCFO5.TabIndex = 15
        Me.btnCFO5.Text = "Calculate"
        Me.btnCFO5.UseVisualStyleBackColor = False
        '
        'lblExpenditures6
        '
        Me.lblExpenditures6.AutoSize = True
        Me.lblExpenditures6.BackColor = System.Drawing.Color.White
        Me.lblExpenditures6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblExpenditures6.Location = New System.Drawing.Point(570, 430)
        Me.lblExpenditures6.Name = "lblExpenditures6"
        Me.lblExpenditures6.Size = New System.Drawing.Size(51, 15)
        Me.lblExpenditures6.TabIndex = 1137
        Me.lblExpenditures6.Text = ".............."
        '
        'lblCFO5
        '
        Me.lblCFO5.AutoSize = True
        Me.lblCFO5.BackColor = System.Drawing.Color.White
        Me.lblCFO5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCFO5.Location = New System.Drawing.Point(570, 356)
        Me.lblCFO5.Name = "lblCFO5"
        Me.lblCFO5.Size = New System.Drawing.Size(51, 15)
        Me.lblCFO5.TabIndex = 1136
        Me.lblCFO5.Text = ".............."
        '
        'TextBox52
        '
        Me.TextBox52.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox52.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox52.Location = New System.Drawing.Point(462, 281)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(97, 13)
        Me.TextBox52.TabIndex = 1135
        Me.TextBox52.TabStop = False
        Me.TextBox52.Text = "Debt Equity Ratio"
        '
        'lblDebtEquityRatio
        '
        Me.lblDebtEquityRatio.AutoSize = True
        Me.lblDebtEquityRatio.BackColor = System.Drawing.Color.White
        Me.lblDebtEquityRatio.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDebtEquityRatio.Location = New System.Drawing.Point(570, 277)
        Me.lblDebtEquityRatio.Name = "lblDebtEquityRatio"
        Me.lblDebtEquityRatio.Size = New System.Drawing.Size(51, 15)
        Me.lblDebtEquityRatio.TabIndex = 1134
        Me.lblDebtEquityRatio.Text = ".............."
        '
        'txtTotalLiabilities4
        '
        Me.txtTotalLiabilities4.Location = New System.Drawing.Point(91, 276)
        Me.txtTotalLiabilities4.Name = "txtTotalLiabilities4"
        Me.txtTotalLiabilities4.Size = New System.Drawing.Size(100, 20)
        Me.txtTotalLiabilities4.TabIndex = 10
        '
        'txtEQ4
        '
        Me.txtEQ4.AcceptsReturn = True
        Me.txtEQ4.Location = New System.Drawing.Point(254, 276)
        Me.txtEQ4.Name = "txtEQ4"
        Me.txtEQ4.Size = New System.Drawing.Size(100, 20)
        Me.txtEQ4.TabIndex = 11
        '
        'txtEquity4
        '
        Me.txtEquity4.BackColor = System.Drawing.Color.LightYellow
        Me.txtEquity4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtEquity4.Location = New System.Drawing.Point(197, 279)
        Me.txtEquity4.Name = "txtEquity4"
        Me.txtEquity4.Size = New System.Drawing.Size(79, 13)
        Me.txtEquity4.TabIndex = 1131
        Me.txtEquity4.TabStop = False
        Me.txtEquity4.Text = "Equity"
        '
        'TextBox45
        '
        Me.TextBox45.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox45.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox45.Location = New System.Drawing.Point(6, 276)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(79, 13)
        Me.TextBox45.TabIndex = 1130
        Me.TextBox45.TabStop = False
        Me.TextBox45.Text = "Total Liabilities"
        '
        'TextBox44
        '
        Me.TextBox44.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox44.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox44.Location = New System.Drawing.Point(6, 198)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(53, 13)
        Me.TextBox44.TabIndex = 1129
        Me.TextBox44.TabStop = False
        Me.TextBox44.Text = "Operations"
        '
        'lblCfo3
        '
        Me.lblCfo3.AutoSize = True
        Me.lblCfo3.BackColor = System.Drawing.Color.White
        Me.lblCfo3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCfo3.Location = New System.Drawing.Point(570, 183)
        Me.lblCfo3.Name = "lblCfo3"
        Me.lblCfo3.Size = New System.Drawing.Size(51, 15)
        Me.lblCfo3.TabIndex = 1128
        Me.lblCfo3.Text = ".............."
        '
        'TextBox49
        '
        Me.TextBox49.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox49.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox49.Location = New System.Drawing.Point(504, 183)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(80, 13)
        Me.TextBox49.TabIndex = 1127
        Me.TextBox49.TabStop = False
        Me.TextBox49.Text = "CFO Ratio"
        '
        'btnCFO3
        '
        Me.btnCFO3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnCFO3.Location = New System.Drawing.Point(414, 177)
        Me.btnCFO3.Name = "btnCFO3"
        Me.btnCFO3.Size = New System.Drawing.Size(75, 23)
        Me.btnCFO3.TabIndex = 9
        Me.btnCFO3.Text = "Calculate"
        Me.btnCFO3.UseVisualStyleBackColor = False
        '
        'btnDebt4
        '
        Me.btnDebt4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnDebt4.Location = New System.Drawing.Point(372, 271)
        Me.btnDebt4.Name = "btnDebt4"
        Me.btnDebt4.Size = New System.Drawing.Size(75, 23)
        Me.btnDebt4.TabIndex = 12
        Me.btnDebt4.Text = "Calculate"
        Me.btnDebt4.UseVisualStyleBackColor = False
        '
        'TextBox48
        '
        Me.TextBox48.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox48.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox48.Location = New System.Drawing.Point(183, 185)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(107, 13)
        Me.TextBox48.TabIndex = 1124
        Me.TextBox48.TabStop = False
        Me.TextBox48.Text = "Ave. Current Liabilities"
        '
        'txtAveCurrentLiabilities3
        '
        Me.txtAveCurrentLiabilities3.Location = New System.Drawing.Point(299, 180)
        Me.txtAveCurrentLiabilities3.Name = "txtAveCurrentLiabilities3"
        Me.txtAveCurrentLiabilities3.Size = New System.Drawing.Size(100, 20)
        Me.txtAveCurrentLiabilities3.TabIndex = 8
        '
        'txtCashFlowOperations3
        '
        Me.txtCashFlowOperations3.Location = New System.Drawing.Point(65, 183)
        Me.txtCashFlowOperations3.Name = "txtCashFlowOperations3"
        Me.txtCashFlowOperations3.Size = New System.Drawing.Size(100, 20)
        Me.txtCashFlowOperations3.TabIndex = 7
        '
        'TextBox40
        '
        Me.TextBox40.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox40.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox40.Location = New System.Drawing.Point(6, 179)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(79, 13)
        Me.TextBox40.TabIndex = 1121
        Me.TextBox40.TabStop = False
        Me.TextBox40.Text = "Cash Flow "
        '
        'lblQuickRatio2
        '
        Me.lblQuickRatio2.AutoSize = True
        Me.lblQuickRatio2.BackColor = System.Drawing.Color.White
        Me.lblQuickRatio2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblQuickRatio2.Location = New System.Drawing.Point(570, 108)
        Me.lblQuickRatio2.Name = "lblQuickRatio2"
        Me.lblQuickRatio2.Size = New System.Drawing.Size(51, 15)
        Me.lblQuickRatio2.TabIndex = 1120
        Me.lblQuickRatio2.Text = ".............."
        '
        'TextBox46
        '
        Me.TextBox46.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox46.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox46.Location = New System.Drawing.Point(495, 110)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(80, 13)
        Me.TextBox46.TabIndex = 1119
        Me.TextBox46.TabStop = False
        Me.TextBox46.Text = "Quick Ratio"
        '
        'btnQuickRatio2
        '
        Me.btnQuickRatio2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnQuickRatio2.Location = New System.Drawing.Point(414, 105)
        Me.btnQuickRatio2.Name = "btnQuickRatio2"
        Me.btnQuickRatio2.Size = New System.Drawing.Size(75, 23)
        Me.btnQuickRatio2.TabIndex = 6
        Me.btnQuickRatio2.Text = "Calculate"
        Me.btnQuickRatio2.UseVisualStyleBackColor = False
        '
        'txtCurLiab2
        '
        Me.txtCurLiab2.Location = New System.Drawing.Point(299, 107)
        Me.txtCurLiab2.Name = "txtCurLiab2"
        Me.txtCurLiab2.Size = New System.Drawing.Size(100, 20)
        Me.txtCurLiab2.TabIndex = 5
        '
        'txtCurrentLiabilities2
        '
        Me.txtCurrentLiabilities2.BackColor = System.Drawing.Color.LightYellow
        Me.txtCurrentLiabilities2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCurrentLiabilities2.Location = New System.Drawing.Point(211, 111)
        Me.txtCurrentLiabilities2.Name = "txtCurrentLiabilities2"
        Me.txtCurrentLiabilities2.Size = New System.Drawing.Size(79, 13)
        Me.txtCurrentLiabilities2.TabIndex = 1116
        Me.txtCurrentLiabilities2.TabStop = False
        Me.txtCurrentLiabilities2.Text = "Current Liabilities"
        '
        'txtLiquidAssets2
        '
        Me.txtLiquidAssets2.Location = New System.Drawing.Point(91, 108)
        Me.txtLiquidAssets2.Name = "txtLiquidAssets2"
        Me.txtLiquidAssets2.Size = New System.Drawing.Size(100, 20)
        Me.txtLiquidAssets2.TabIndex = 4
        '
        'TextBox38
        '
        Me.TextBox38.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox38.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox38.Location = New System.Drawing.Point(6, 114)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(79, 13)
        Me.TextBox38.TabIndex = 1114
        Me.TextBox38.TabStop = False
        Me.TextBox38.Text = "Liquid Assets"
        '
        'btnCurrentRatio
        '
        Me.btnCurrentRatio.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnCurrentRatio.Location = New System.Drawing.Point(414, 41)
        Me.btnCurrentRatio.Name = "btnCurrentRatio"
        Me.btnCurrentRatio.Size = New System.Drawing.Size(75, 23)
        Me.btnCurrentRatio.TabIndex = 3
        Me.btnCurrentRatio.Text = "Calculate"
        Me.btnCurrentRatio.UseVisualStyleBackColor = False
        '
        'TextBox43
        '
        Me.TextBox43.BackColor = System.Drawing.Color.LightYellow
    End Sub

End Class
