Partial Public Class MBACalc
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Finance1 = New System.Windows.Forms.TabPage
        Me.TextBox174 = New System.Windows.Forms.TextBox
        Me.TextBox130 = New System.Windows.Forms.TextBox
        Me.TextBox144 = New System.Windows.Forms.TextBox
        Me.TextBox142 = New System.Windows.Forms.TextBox
        Me.TextBox141 = New System.Windows.Forms.TextBox
        Me.TextBox138 = New System.Windows.Forms.TextBox
        Me.TextBox131 = New System.Windows.Forms.TextBox
        Me.TextBox147 = New System.Windows.Forms.TextBox
        Me.TextBox146 = New System.Windows.Forms.TextBox
        Me.TextBox145 = New System.Windows.Forms.TextBox
        Me.btnPerpetuityGrowing7 = New System.Windows.Forms.Button
        Me.btnNPV8 = New System.Windows.Forms.Button
        Me.lblNPV8 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblPerpetuityGrowing7 = New System.Windows.Forms.Label
        Me.txtAmount7 = New System.Windows.Forms.TextBox
        Me.txtSumPV8 = New System.Windows.Forms.TextBox
        Me.txtRate7 = New System.Windows.Forms.TextBox
        Me.txtGrowth7 = New System.Windows.Forms.TextBox
        Me.txtInvestment8 = New System.Windows.Forms.TextBox
        Me.txtYear6 = New System.Windows.Forms.TextBox
        Me.TextBox140 = New System.Windows.Forms.TextBox
        Me.TextBox120 = New System.Windows.Forms.TextBox
        Me.btnAnnuityAmount6 = New System.Windows.Forms.Button
        Me.TextBox118 = New System.Windows.Forms.TextBox
        Me.lblPVAnnuity5 = New System.Windows.Forms.Label
        Me.lblAnnuityAmount6 = New System.Windows.Forms.Label
        Me.txtYears5 = New System.Windows.Forms.TextBox
        Me.txtPV6 = New System.Windows.Forms.TextBox
        Me.txtRate6 = New System.Windows.Forms.TextBox
        Me.TextBox137 = New System.Windows.Forms.TextBox
        Me.TextBox136 = New System.Windows.Forms.TextBox
        Me.TextBox135 = New System.Windows.Forms.TextBox
        Me.TextBox134 = New System.Windows.Forms.TextBox
        Me.TextBox133 = New System.Windows.Forms.TextBox
        Me.TextBox132 = New System.Windows.Forms.TextBox
        Me.TextBox113 = New System.Windows.Forms.TextBox
        Me.TextBox112 = New System.Windows.Forms.TextBox
        Me.btnPVAnnuity5 = New System.Windows.Forms.Button
        Me.btnAmount4 = New System.Windows.Forms.Button
        Me.lblAmount4 = New System.Windows.Forms.Label
        Me.TextBox116 = New System.Windows.Forms.TextBox
        Me.TextBox115 = New System.Windows.Forms.TextBox
        Me.lblPerpetuity3 = New System.Windows.Forms.Label
        Me.TextBox129 = New System.Windows.Forms.TextBox
        Me.btnlblPerpetuity3 = New System.Windows.Forms.Button
        Me.TextBox128 = New System.Windows.Forms.TextBox
        Me.TextBox127 = New System.Windows.Forms.TextBox
        Me.TextBox126 = New System.Windows.Forms.TextBox
        Me.TextBox123 = New System.Windows.Forms.TextBox
        Me.TextBox119 = New System.Windows.Forms.TextBox
        Me.TextBox117 = New System.Windows.Forms.TextBox
        Me.lblFutureValue2 = New System.Windows.Forms.Label
        Me.TextBox124 = New System.Windows.Forms.TextBox
        Me.txtAmount2 = New System.Windows.Forms.TextBox
        Me.TextBox121 = New System.Windows.Forms.TextBox
        Me.TextBox114 = New System.Windows.Forms.TextBox
        Me.TextBox111 = New System.Windows.Forms.TextBox
        Me.txt1111 = New System.Windows.Forms.TextBox
        Me.TextBox125 = New System.Windows.Forms.TextBox
        Me.txtDiscountRate1 = New System.Windows.Forms.TextBox
        Me.txtAmount5 = New System.Windows.Forms.TextBox
        Me.txtYear2 = New System.Windows.Forms.TextBox
        Me.txtRate5 = New System.Windows.Forms.TextBox
        Me.txtIncreaseRate2 = New System.Windows.Forms.TextBox
        Me.txtAmount3 = New System.Windows.Forms.TextBox
        Me.txtRate3 = New System.Windows.Forms.TextBox
        Me.txtYear1 = New System.Windows.Forms.TextBox
        Me.txtPV4 = New System.Windows.Forms.TextBox
        Me.txtRate4 = New System.Windows.Forms.TextBox
        Me.txtAmount1 = New System.Windows.Forms.TextBox
        Me.lblPresentValue1 = New System.Windows.Forms.Label
        Me.btnPresentValue1 = New System.Windows.Forms.Button
        Me.TextBox108 = New System.Windows.Forms.TextBox
        Me.btnFutureValue2 = New System.Windows.Forms.Button
        Me.TextBox107 = New System.Windows.Forms.TextBox
        Me.Finance2 = New System.Windows.Forms.TabPage
        Me.lblFreeCashFLow2 = New System.Windows.Forms.Label
        Me.lblOperatingCashFlow3 = New System.Windows.Forms.Label
        Me.lblNWC1 = New System.Windows.Forms.Label
        Me.TextBox216 = New System.Windows.Forms.TextBox
        Me.lblTaxShield6 = New System.Windows.Forms.Label
        Me.txtTaxRate6 = New System.Windows.Forms.TextBox
        Me.lblDepreciatedAmount5 = New System.Windows.Forms.Label
        Me.txtExpAmt5 = New System.Windows.Forms.TextBox
        Me.txtYear5 = New System.Windows.Forms.TextBox
        Me.txtDepreciation6 = New System.Windows.Forms.TextBox
        Me.TextBox217 = New System.Windows.Forms.TextBox
        Me.txtExpenseAmount5 = New System.Windows.Forms.TextBox
        Me.TextBox212 = New System.Windows.Forms.TextBox
        Me.TextBox208 = New System.Windows.Forms.TextBox
        Me.TextBox190 = New System.Windows.Forms.TextBox
        Me.btnTaxShield6 = New System.Windows.Forms.Button
        Me.btnDepreciatedAmount5 = New System.Windows.Forms.Button
        Me.TextBox178 = New System.Windows.Forms.TextBox
        Me.btnOperatingCashFlow3 = New System.Windows.Forms.Button
        Me.txtTax3 = New System.Windows.Forms.TextBox
        Me.txtDepreciation3 = New System.Windows.Forms.TextBox
        Me.txtInvestments3 = New System.Windows.Forms.TextBox
        Me.txtRevenue3 = New System.Windows.Forms.TextBox
        Me.txtExpense3 = New System.Windows.Forms.TextBox
        Me.TextBox176 = New System.Windows.Forms.TextBox
        Me.TextBox175 = New System.Windows.Forms.TextBox
        Me.TextBox153 = New System.Windows.Forms.TextBox
        Me.txtChangCashFlow2 = New System.Windows.Forms.TextBox
        Me.TextBox189 = New System.Windows.Forms.TextBox
        Me.TextBox187 = New System.Windows.Forms.TextBox
        Me.TextBox188 = New System.Windows.Forms.TextBox
        Me.TextBox186 = New System.Windows.Forms.TextBox
        Me.TextBox184 = New System.Windows.Forms.TextBox
        Me.TextBox183 = New System.Windows.Forms.TextBox
        Me.TextBox182 = New System.Windows.Forms.TextBox
        Me.TextBox181 = New System.Windows.Forms.TextBox
        Me.btnFreeCashFlow = New System.Windows.Forms.Button
        Me.txtCapEx2 = New System.Windows.Forms.TextBox
        Me.txtNonCash2 = New System.Windows.Forms.TextBox
        Me.txtDepreciation2 = New System.Windows.Forms.TextBox
        Me.txtTaXRate3 = New System.Windows.Forms.TextBox
        Me.txtEBIT22 = New System.Windows.Forms.TextBox
        Me.TextBox177 = New System.Windows.Forms.TextBox
        Me.btnNWC1 = New System.Windows.Forms.Button
        Me.txtAcctsRec1 = New System.Windows.Forms.TextBox
        Me.txtOAssets1 = New System.Windows.Forms.TextBox
        Me.txtAcctsPayable1 = New System.Windows.Forms.TextBox
        Me.txtOCLiabilities1 = New System.Windows.Forms.TextBox
        Me.txtInventory1 = New System.Windows.Forms.TextBox
        Me.TextBox173 = New System.Windows.Forms.TextBox
        Me.TextBox172 = New System.Windows.Forms.TextBox
        Me.TextBox171 = New System.Windows.Forms.TextBox
        Me.TextBox170 = New System.Windows.Forms.TextBox
        Me.TextBox169 = New System.Windows.Forms.TextBox
        Me.TextBox161 = New System.Windows.Forms.TextBox
        Me.TextBox160 = New System.Windows.Forms.TextBox
        Me.TextBox158 = New System.Windows.Forms.TextBox
        Me.TextBox157 = New System.Windows.Forms.TextBox
        Me.txtOtherAssets1 = New System.Windows.Forms.TextBox
        Me.TextBox152 = New System.Windows.Forms.TextBox
        Me.TextBox151 = New System.Windows.Forms.TextBox
        Me.TextBox149 = New System.Windows.Forms.TextBox
        Me.TextBox148 = New System.Windows.Forms.TextBox
        Me.TextBox143 = New System.Windows.Forms.TextBox
        Me.TextBox139 = New System.Windows.Forms.TextBox
        Me.TextBox122 = New System.Windows.Forms.TextBox
        Me.Finance3 = New System.Windows.Forms.TabPage
        Me.brnDividendCoverHelp = New System.Windows.Forms.Button
        Me.TextBox325 = New System.Windows.Forms.TextBox
        Me.btnDividendCover = New System.Windows.Forms.Button
        Me.lblDividendCover = New System.Windows.Forms.Label
        Me.TextBox331 = New System.Windows.Forms.TextBox
        Me.btnDividenPayoutRatio = New System.Windows.Forms.Button
        Me.lblPayoutRatio = New System.Windows.Forms.Label
        Me.txtAnnualDividend = New System.Windows.Forms.TextBox
        Me.txtEarningsPerShare = New System.Windows.Forms.TextBox
        Me.txtDividendCoverDPS = New System.Windows.Forms.TextBox
        Me.txtDividendCoverEPS = New System.Windows.Forms.TextBox
        Me.TextBox326 = New System.Windows.Forms.TextBox
        Me.TextBox324 = New System.Windows.Forms.TextBox
        Me.TextBox323 = New System.Windows.Forms.TextBox
        Me.TextBox322 = New System.Windows.Forms.TextBox
        Me.TextBox321 = New System.Windows.Forms.TextBox
        Me.TextBox320 = New System.Windows.Forms.TextBox
        Me.TextBox191 = New System.Windows.Forms.TextBox
        Me.TextBox237 = New System.Windows.Forms.TextBox
        Me.TextBox236 = New System.Windows.Forms.TextBox
        Me.TextBox231 = New System.Windows.Forms.TextBox
        Me.lblRateOFReturn4 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Help = New System.Windows.Forms.Button
        Me.TextBox150 = New System.Windows.Forms.TextBox
        Me.lblTerminalValue3 = New System.Windows.Forms.Label
        Me.TextBox193 = New System.Windows.Forms.TextBox
        Me.TextBox192 = New System.Windows.Forms.TextBox
        Me.txtRnominalDiscount2 = New System.Windows.Forms.TextBox
        Me.TextBox215 = New System.Windows.Forms.TextBox
        Me.TextBox214 = New System.Windows.Forms.TextBox
        Me.TextBox213 = New System.Windows.Forms.TextBox
        Me.txtBMarket4 = New System.Windows.Forms.TextBox
        Me.txtDiv4 = New System.Windows.Forms.TextBox
        Me.txtYearTerminated3 = New System.Windows.Forms.TextBox
        Me.TextBox207 = New System.Windows.Forms.TextBox
        Me.btnRateOFReturn4 = New System.Windows.Forms.Button
        Me.btnRealDiscountRate2 = New System.Windows.Forms.Button
        Me.btnTerminalValue3 = New System.Windows.Forms.Button
        Me.TextBox200 = New System.Windows.Forms.TextBox
        Me.TextBox199 = New System.Windows.Forms.TextBox
        Me.TextBox198 = New System.Windows.Forms.TextBox
        Me.txtRnominal2 = New System.Windows.Forms.TextBox
        Me.txtRinflation2 = New System.Windows.Forms.TextBox
        Me.txtTV3 = New System.Windows.Forms.TextBox
        Me.txtDiscountRate3 = New System.Windows.Forms.TextBox
        Me.txtCMarket4 = New System.Windows.Forms.TextBox
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.btnPortfolioRegressionAnalysis = New System.Windows.Forms.Button
        Me.TextBox306 = New System.Windows.Forms.TextBox
        Me.btnHelpRegression = New System.Windows.Forms.Button
        Me.btnHelpJensen = New System.Windows.Forms.Button
        Me.btnBetaSDRegression = New System.Windows.Forms.Button
        Me.TextBox227 = New System.Windows.Forms.TextBox
        Me.TextBox218 = New System.Windows.Forms.TextBox
        Me.TextBox235 = New System.Windows.Forms.TextBox
        Me.lblExpectedRate2 = New System.Windows.Forms.Label
        Me.TextBox234 = New System.Windows.Forms.TextBox
        Me.TextBox233 = New System.Windows.Forms.TextBox
        Me.btnExpectedRate2 = New System.Windows.Forms.Button
        Me.TextBox230 = New System.Windows.Forms.TextBox
        Me.TextBox209 = New System.Windows.Forms.TextBox
        Me.TextBox232 = New System.Windows.Forms.TextBox
        Me.txtSDp = New System.Windows.Forms.TextBox
        Me.txtRf2 = New System.Windows.Forms.TextBox
        Me.txtRm2 = New System.Windows.Forms.TextBox
        Me.txtBeta2 = New System.Windows.Forms.TextBox
        Me.TextBox229 = New System.Windows.Forms.TextBox
        Me.TextBox228 = New System.Windows.Forms.TextBox
        Me.TextBox226 = New System.Windows.Forms.TextBox
        Me.TextBox225 = New System.Windows.Forms.TextBox
        Me.TextBox222 = New System.Windows.Forms.TextBox
        Me.TextBox221 = New System.Windows.Forms.TextBox
        Me.TextBox220 = New System.Windows.Forms.TextBox
        Me.txtRf1 = New System.Windows.Forms.TextBox
        Me.txtSDi = New System.Windows.Forms.TextBox
        Me.txtERi1 = New System.Windows.Forms.TextBox
        Me.lblPortfolioReturn1 = New System.Windows.Forms.Label
        Me.TextBox50 = New System.Windows.Forms.TextBox
        Me.btnJensenSharpe = New System.Windows.Forms.Button
        Me.btnPortfolioReturn = New System.Windows.Forms.Button
        Me.Bonds = New System.Windows.Forms.TabPage
        Me.TextBox305 = New System.Windows.Forms.TextBox
        Me.btnBondTreasury = New System.Windows.Forms.Button
        Me.btnGoalseek = New System.Windows.Forms.Button
        Me.TextBox179 = New System.Windows.Forms.TextBox
        Me.TextBox281 = New System.Windows.Forms.TextBox
        Me.TextBox280 = New System.Windows.Forms.TextBox
        Me.btnCurrentBondYield = New System.Windows.Forms.Button
        Me.TextBox279 = New System.Windows.Forms.TextBox
        Me.btnBondAnnualInterest = New System.Windows.Forms.Button
        Me.btnBondSemiAnnualInterest = New System.Windows.Forms.Button
        Me.btnYTM = New System.Windows.Forms.Button
        Me.TextBox252 = New System.Windows.Forms.TextBox
        Me.TextBox247 = New System.Windows.Forms.TextBox
        Me.TextBox239 = New System.Windows.Forms.TextBox
        Me.TextBox251 = New System.Windows.Forms.TextBox
        Me.TextBox249 = New System.Windows.Forms.TextBox
        Me.TextBox248 = New System.Windows.Forms.TextBox
        Me.txtBondValue3 = New System.Windows.Forms.TextBox
        Me.txtCouponPayment = New System.Windows.Forms.TextBox
        Me.txtCouponRate3 = New System.Windows.Forms.TextBox
        Me.TextBox210 = New System.Windows.Forms.TextBox
        Me.btnTXFreeEqvRate2 = New System.Windows.Forms.Button
        Me.btnCouponPmt3 = New System.Windows.Forms.Button
        Me.TextBox244 = New System.Windows.Forms.TextBox
        Me.TextBox240 = New System.Windows.Forms.TextBox
        Me.TextBox223 = New System.Windows.Forms.TextBox
        Me.TextBox211 = New System.Windows.Forms.TextBox
        Me.btnHelpBondAnnualInterest = New System.Windows.Forms.Button
        Me.TextBox243 = New System.Windows.Forms.TextBox
        Me.TextBox242 = New System.Windows.Forms.TextBox
        Me.TextBox241 = New System.Windows.Forms.TextBox
        Me.lblTXEquivalent = New System.Windows.Forms.Label
        Me.lblCurrentBondYield = New System.Windows.Forms.Label
        Me.lblCouponPmt3 = New System.Windows.Forms.Label
        Me.txtROR2 = New System.Windows.Forms.TextBox
        Me.txtTXbracket = New System.Windows.Forms.TextBox
        Me.txtTXbracket2 = New System.Windows.Forms.TextBox
        Me.txtBondValue = New System.Windows.Forms.TextBox
        Me.btnBondTaxEquivalent = New System.Windows.Forms.Button
        Me.TextBox224 = New System.Windows.Forms.TextBox
        Me.lblTXFreeEqvRate2 = New System.Windows.Forms.Label
        Me.txtTFRAte = New System.Windows.Forms.TextBox
        Me.btnTXEquivalent = New System.Windows.Forms.Button
        Me.TextBox219 = New System.Windows.Forms.TextBox
        Me.Profitability = New System.Windows.Forms.TabPage
        Me.txtEPSOutstandingShares5 = New System.Windows.Forms.TextBox
        Me.TextBox110 = New System.Windows.Forms.TextBox
        Me.TextBox102 = New System.Windows.Forms.TextBox
        Me.TextBox106 = New System.Windows.Forms.TextBox
        Me.TextBox109 = New System.Windows.Forms.TextBox
        Me.txtROCESHEq4 = New System.Windows.Forms.TextBox
        Me.btnROCE4 = New System.Windows.Forms.Button
        Me.btnEarningsPerShare5 = New System.Windows.Forms.Button
        Me.lblROCE4 = New System.Windows.Forms.Label
        Me.lblEarningsPerShare5 = New System.Windows.Forms.Label
        Me.txtROCENI4 = New System.Windows.Forms.TextBox
        Me.txtRoceDiv4 = New System.Windows.Forms.TextBox
        Me.txtEPSNI5 = New System.Windows.Forms.TextBox
        Me.txtEPSDividend5 = New System.Windows.Forms.TextBox
        Me.TextBox105 = New System.Windows.Forms.TextBox
        Me.TextBox104 = New System.Windows.Forms.TextBox
        Me.TextBox103 = New System.Windows.Forms.TextBox
        Me.TextBox101 = New System.Windows.Forms.TextBox
        Me.TextBox100 = New System.Windows.Forms.TextBox
        Me.TextBox74 = New System.Windows.Forms.TextBox
        Me.TextBox81 = New System.Windows.Forms.TextBox
        Me.TextBox78 = New System.Windows.Forms.TextBox
        Me.txtPMSales3 = New System.Windows.Forms.TextBox
        Me.txtPMNetIncome3 = New System.Windows.Forms.TextBox
        Me.txtPMIntExp3 = New System.Windows.Forms.TextBox
        Me.TextBox72 = New System.Windows.Forms.TextBox
        Me.txtSales2 = New System.Windows.Forms.TextBox
        Me.txtCogsPro2 = New System.Windows.Forms.TextBox
        Me.lblGrossMarginRatio2 = New System.Windows.Forms.Label
        Me.lblProfitMarginRatio3 = New System.Windows.Forms.Label
        Me.btnGrossMarginRatio2 = New System.Windows.Forms.Button
        Me.btnProfitMarginRatio = New System.Windows.Forms.Button
        Me.TextBox99 = New System.Windows.Forms.TextBox
        Me.TextBox98 = New System.Windows.Forms.TextBox
        Me.TextBox92 = New System.Windows.Forms.TextBox
        Me.TextBox80 = New System.Windows.Forms.TextBox
        Me.TextBox79 = New System.Windows.Forms.TextBox
        Me.TextBox76 = New System.Windows.Forms.TextBox
        Me.TextBox77 = New System.Windows.Forms.TextBox
        Me.txtAveAssets1 = New System.Windows.Forms.TextBox
        Me.TextBox75 = New System.Windows.Forms.TextBox
        Me.txtInterestExp1 = New System.Windows.Forms.TextBox
        Me.TextBox73 = New System.Windows.Forms.TextBox
        Me.lblROA1 = New System.Windows.Forms.Label
        Me.btnROA1 = New System.Windows.Forms.Button
        Me.txtNetIncome1 = New System.Windows.Forms.TextBox
        Me.TextBox71 = New System.Windows.Forms.TextBox
        Me.TextBox65 = New System.Windows.Forms.TextBox
        Me.Efficiency = New System.Windows.Forms.TabPage
        Me.TextBox97 = New System.Windows.Forms.TextBox
        Me.TextBox96 = New System.Windows.Forms.TextBox
        Me.TextBox95 = New System.Windows.Forms.TextBox
        Me.TextBox94 = New System.Windows.Forms.TextBox
        Me.TextBox93 = New System.Windows.Forms.TextBox
        Me.txtAccRevTurn1 = New System.Windows.Forms.TextBox
        Me.btnInventoryTurnover2 = New System.Windows.Forms.Button
        Me.btnlblAveAP3 = New System.Windows.Forms.Button
        Me.btnDaysOutstanding = New System.Windows.Forms.Button
        Me.btnInventoryHeldRatio5 = New System.Windows.Forms.Button
        Me.btnDaysAccountsPayableOutstanding6 = New System.Windows.Forms.Button
        Me.TextBox91 = New System.Windows.Forms.TextBox
        Me.TextBox90 = New System.Windows.Forms.TextBox
        Me.TextBox89 = New System.Windows.Forms.TextBox
        Me.TextBox88 = New System.Windows.Forms.TextBox
        Me.TextBox87 = New System.Windows.Forms.TextBox
        Me.TextBox86 = New System.Windows.Forms.TextBox
        Me.TextBox85 = New System.Windows.Forms.TextBox
        Me.TextBox84 = New System.Windows.Forms.TextBox
        Me.TextBox83 = New System.Windows.Forms.TextBox
        Me.TextBox82 = New System.Windows.Forms.TextBox
        Me.txtAR1 = New System.Windows.Forms.TextBox
        Me.txt3656 = New System.Windows.Forms.TextBox
        Me.txtAPTurnover6 = New System.Windows.Forms.TextBox
        Me.txt3655 = New System.Windows.Forms.TextBox
        Me.txtInventoryRatio5 = New System.Windows.Forms.TextBox
        Me.txtART4 = New System.Windows.Forms.TextBox
        Me.txtPurch3 = New System.Windows.Forms.TextBox
        Me.txtAp3 = New System.Windows.Forms.TextBox
        Me.txtAveIn2 = New System.Windows.Forms.TextBox
        Me.txt3654 = New System.Windows.Forms.TextBox
        Me.txtCogs2 = New System.Windows.Forms.TextBox
        Me.txtSales1 = New System.Windows.Forms.TextBox
        Me.TextBox70 = New System.Windows.Forms.TextBox
        Me.TextBox69 = New System.Windows.Forms.TextBox
        Me.TextBox68 = New System.Windows.Forms.TextBox
        Me.TextBox67 = New System.Windows.Forms.TextBox
        Me.TextBox66 = New System.Windows.Forms.TextBox
        Me.TextBox64 = New System.Windows.Forms.TextBox
        Me.lblDaysAccountsPayableOutstanding6 = New System.Windows.Forms.Label
        Me.lblInventoryHeldRatio5 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblDaysOutstanding = New System.Windows.Forms.Label
        Me.lblInTurn2 = New System.Windows.Forms.Label
        Me.lblAveAP3 = New System.Windows.Forms.Label
        Me.lblAccRevTurn1 = New System.Windows.Forms.Label
        Me.TextBox63 = New System.Windows.Forms.TextBox
        Me.txtAcctRec1 = New System.Windows.Forms.TextBox
        Me.btnAccountsReceivableTurnover1 = New System.Windows.Forms.Button
        Me.TextBox61 = New System.Windows.Forms.TextBox
        Me.Leverage2 = New System.Windows.Forms.TabPage
        Me.TextBox319 = New System.Windows.Forms.TextBox
        Me.btnLeverage2Ratio = New System.Windows.Forms.Button
        Me.TextBox159 = New System.Windows.Forms.TextBox
        Me.TextBox156 = New System.Windows.Forms.TextBox
        Me.TextBox168 = New System.Windows.Forms.TextBox
        Me.TextBox167 = New System.Windows.Forms.TextBox
        Me.TextBox166 = New System.Windows.Forms.TextBox
        Me.TextBox165 = New System.Windows.Forms.TextBox
        Me.TextBox164 = New System.Windows.Forms.TextBox
        Me.TextBox163 = New System.Windows.Forms.TextBox
        Me.TextBox162 = New System.Windows.Forms.TextBox
        Me.lblIntCoverage1 = New System.Windows.Forms.Label
        Me.btnIntCoverage1 = New System.Windows.Forms.Button
        Me.txtIntExp1 = New System.Windows.Forms.TextBox
        Me.txtEBIT2 = New System.Windows.Forms.TextBox
        Me.txtInterestPayment2 = New System.Windows.Forms.TextBox
        Me.txtPricipal2 = New System.Windows.Forms.TextBox
        Me.txtTax2 = New System.Windows.Forms.TextBox
        Me.btnBurden = New System.Windows.Forms.Button
        Me.txtEBIT1 = New System.Windows.Forms.TextBox
        Me.TextBox155 = New System.Windows.Forms.TextBox
        Me.lblBurden = New System.Windows.Forms.Label
        Me.TextBox154 = New System.Windows.Forms.TextBox
        Me.Leverage1 = New System.Windows.Forms.TabPage
        Me.TextBox57 = New System.Windows.Forms.TextBox
        Me.TextBox58 = New System.Windows.Forms.TextBox
        Me.TextBox53 = New System.Windows.Forms.TextBox
        Me.TextBox51 = New System.Windows.Forms.TextBox
        Me.TextBox56 = New System.Windows.Forms.TextBox
        Me.txtTotalLiabilities5 = New System.Windows.Forms.TextBox
        Me.txtCashOps6 = New System.Windows.Forms.TextBox
        Me.txtCashOperations5 = New System.Windows.Forms.TextBox
        Me.txtAvCApEXpenditures6 = New System.Windows.Forms.TextBox
        Me.TextBox60 = New System.Windows.Forms.TextBox
        Me.TextBox59 = New System.Windows.Forms.TextBox
        Me.TextLiab = New System.Windows.Forms.TextBox
        Me.TextBox55 = New System.Windows.Forms.TextBox
        Me.TextBox54 = New System.Windows.Forms.TextBox
        Me.TextBox47 = New System.Windows.Forms.TextBox
        Me.btnCFOExpenditures = New System.Windows.Forms.Button
        Me.btnCFO5 = New System.Windows.Forms.Button
        Me.lblExpenditures6 = New System.Windows.Forms.Label
        Me.lblCFO5 = New System.Windows.Forms.Label
        Me.TextBox52 = New System.Windows.Forms.TextBox
        Me.lblDebtEquityRatio = New System.Windows.Forms.Label
        Me.txtTotalLiabilities4 = New System.Windows.Forms.TextBox
        Me.txtEQ4 = New System.Windows.Forms.TextBox
        Me.txtEquity4 = New System.Windows.Forms.TextBox
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.lblCfo3 = New System.Windows.Forms.Label
        Me.TextBox49 = New System.Windows.Forms.TextBox
        Me.btnCFO3 = New System.Windows.Forms.Button
        Me.btnDebt4 = New System.Windows.Forms.Button
        Me.TextBox48 = New System.Windows.Forms.TextBox
        Me.txtAveCurrentLiabilities3 = New System.Windows.Forms.TextBox
        Me.txtCashFlowOperations3 = New System.Windows.Forms.TextBox
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.lblQuickRatio2 = New System.Windows.Forms.Label
        Me.TextBox46 = New System.Windows.Forms.TextBox
        Me.btnQuickRatio2 = New System.Windows.Forms.Button
        Me.txtCurLiab2 = New System.Windows.Forms.TextBox
        Me.txtCurrentLiabilities2 = New System.Windows.Forms.TextBox
        Me.txtLiquidAssets2 = New System.Windows.Forms.TextBox
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.btnCurrentRatio = New System.Windows.Forms.Button
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.lblCurrentRatio1 = New System.Windows.Forms.Label
        Me.txtCurrentLiabilities = New System.Windows.Forms.TextBox
        Me.txtCurrentAssets1 = New System.Windows.Forms.TextBox
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.TabMarketing = New System.Windows.Forms.TabPage
        Me.btnBreakeven = New System.Windows.Forms.Button
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.btnRoiGrossContributions = New System.Windows.Forms.Button
        Me.TextBox196 = New System.Windows.Forms.TextBox
        Me.btnMarkupRuleOfThumbHelp = New System.Windows.Forms.Button
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.lblUnitCost6 = New System.Windows.Forms.Label
        Me.txtUnits6 = New System.Windows.Forms.TextBox
        Me.txtVariableCosts6 = New System.Windows.Forms.TextBox
        Me.txtFixedCosts6 = New System.Windows.Forms.TextBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.btnUnitCosts6 = New System.Windows.Forms.Button
        Me.btnVolumeBreakEven5 = New System.Windows.Forms.Button
        Me.txtVariableCost5 = New System.Windows.Forms.TextBox
        Me.txtUnitSellingPrice5 = New System.Windows.Forms.TextBox
        Me.txtFixedCost5 = New System.Windows.Forms.TextBox
        Me.lblVolume = New System.Windows.Forms.Label
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.txtCost4 = New System.Windows.Forms.TextBox
        Me.txtMarkup4 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.lblSP4 = New System.Windows.Forms.Label
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.btnSellingPrice4 = New System.Windows.Forms.Button
        Me.lblSpmu = New System.Windows.Forms.Label
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.txtComu = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.txtSpmu = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.btnMarkup = New System.Windows.Forms.Button
        Me.lblGm = New System.Windows.Forms.Label
        Me.txtCogm = New System.Windows.Forms.TextBox
        Me.txtSpgm = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.btnGrossMargin = New System.Windows.Forms.Button
        Me.btnSellingPrice = New System.Windows.Forms.Button
        Me.lblSellingPrice = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtGrossMargin = New System.Windows.Forms.TextBox
        Me.txtCost = New System.Windows.Forms.TextBox
        Me.txtMargin = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.texbox2s = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.tabCalculators = New System.Windows.Forms.TabControl
        Me.Options = New System.Windows.Forms.TabPage
        Me.TextBox318 = New System.Windows.Forms.TextBox
        Me.TextBox317 = New System.Windows.Forms.TextBox
        Me.btnBinomialPricingRiskNeutral = New System.Windows.Forms.Button
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.BtnInterestRateSwap = New System.Windows.Forms.Button
        Me.TextBox195 = New System.Windows.Forms.TextBox
        Me.BtnDerivativeWebsitesHelp = New System.Windows.Forms.Button
        Me.BtnMernton = New System.Windows.Forms.Button
        Me.TextBox194 = New System.Windows.Forms.TextBox
        Me.btnWarrant = New System.Windows.Forms.Button
        Me.TextBox309 = New System.Windows.Forms.TextBox
        Me.btnSwapEquilibrium = New System.Windows.Forms.Button
        Me.TextBox308 = New System.Windows.Forms.TextBox
        Me.TextBox307 = New System.Windows.Forms.TextBox
        Me.btnIndexFutures = New System.Windows.Forms.Button
        Me.btnOptionsGreeksHelp = New System.Windows.Forms.Button
        Me.TextBox304 = New System.Windows.Forms.TextBox
        Me.btnOptionGreeks = New System.Windows.Forms.Button
        Me.TextBox302 = New System.Windows.Forms.TextBox
        Me.btnOptionsBinomialPricingCRR = New System.Windows.Forms.Button
        Me.btnPutCallArbRules = New System.Windows.Forms.Button
        Me.btnOptionsCalc2 = New System.Windows.Forms.Button
        Me.btnOptionsCalc = New System.Windows.Forms.Button
        Me.TextBox303 = New System.Windows.Forms.TextBox
        Me.txtOptionsCalc = New System.Windows.Forms.TextBox
        Me.btnOptionsPayoutMatrix = New System.Windows.Forms.Button
        Me.TextBox288 = New System.Windows.Forms.TextBox
        Me.brnPutCallParity = New System.Windows.Forms.Button
        Me.TextBox246 = New System.Windows.Forms.TextBox
        Me.txtRFOptions2 = New System.Windows.Forms.TextBox
        Me.txtYearsOption2 = New System.Windows.Forms.TextBox
        Me.TextBox286 = New System.Windows.Forms.TextBox
        Me.TextBox284 = New System.Windows.Forms.TextBox
        Me.btnStockBond = New System.Windows.Forms.Button
        Me.btnPutCallParity = New System.Windows.Forms.Button
        Me.btnStrategiesCharts = New System.Windows.Forms.Button
        Me.TextBox283 = New System.Windows.Forms.TextBox
        Me.btnBondEquivalent2 = New System.Windows.Forms.Button
        Me.lblBondValue2 = New System.Windows.Forms.Label
        Me.TextBox282 = New System.Windows.Forms.TextBox
        Me.TextBox250 = New System.Windows.Forms.TextBox
        Me.txtStrike2 = New System.Windows.Forms.TextBox
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.btnCommodityMarginHelp = New System.Windows.Forms.Button
        Me.BtnFisherEffectHelp = New System.Windows.Forms.Button
        Me.btnForwarForward = New System.Windows.Forms.Button
        Me.btnForwardForwardFRA = New System.Windows.Forms.Button
        Me.TextBox294 = New System.Windows.Forms.TextBox
        Me.btnGarmanKohlhagenCalcHelp = New System.Windows.Forms.Button
        Me.btnGarmanKohlhagencalc = New System.Windows.Forms.Button
        Me.btnCurrencyRateCalcMSN = New System.Windows.Forms.Button
        Me.TextBox287 = New System.Windows.Forms.TextBox
        Me.btnOptionsTransactions = New System.Windows.Forms.Button
        Me.TextBox292 = New System.Windows.Forms.TextBox
        Me.TextBox291 = New System.Windows.Forms.TextBox
        Me.btnFisherEffect = New System.Windows.Forms.Button
        Me.TextBox290 = New System.Windows.Forms.TextBox
        Me.btnSpotMaketCalcHelp = New System.Windows.Forms.Button
        Me.btnSpotMaketCalc = New System.Windows.Forms.Button
        Me.TextBox289 = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.brnPriceDescrimination = New System.Windows.Forms.Button
        Me.btnEconomicsProfitCalc = New System.Windows.Forms.Button
        Me.btnEconomicsLerner = New System.Windows.Forms.Button
        Me.TextBox301 = New System.Windows.Forms.TextBox
        Me.TextBox300 = New System.Windows.Forms.TextBox
        Me.btnEconomicsFormula = New System.Windows.Forms.Button
        Me.TextBox299 = New System.Windows.Forms.TextBox
        Me.btnEconomicsMonopolyPricing = New System.Windows.Forms.Button
        Me.btnEconomicsBECalc = New System.Windows.Forms.Button
        Me.btnEconomicsEOLCalc = New System.Windows.Forms.Button
        Me.TextBox298 = New System.Windows.Forms.TextBox
        Me.TextBox297 = New System.Windows.Forms.TextBox
        Me.TextBox296 = New System.Windows.Forms.TextBox
        Me.btnEconomicsQBE = New System.Windows.Forms.Button
        Me.TextBox295 = New System.Windows.Forms.TextBox
        Me.btnPriceElasticity = New System.Windows.Forms.Button
        Me.btnPriceElasticityHelp = New System.Windows.Forms.Button
        Me.btnEconomicsQbeDolHelp = New System.Windows.Forms.Button
        Me.btnEconomicsSpreadsheetACMC = New System.Windows.Forms.Button
        Me.TextBox293 = New System.Windows.Forms.TextBox
        Me.btnEconomicsTotalCost = New System.Windows.Forms.Button
        Me.TextBox285 = New System.Windows.Forms.TextBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.btnWACCChangeValue = New System.Windows.Forms.Button
        Me.TextBox316 = New System.Windows.Forms.TextBox
        Me.TextBox315 = New System.Windows.Forms.TextBox
        Me.TextBox245 = New System.Windows.Forms.TextBox
        Me.btnWACCChangeRatio = New System.Windows.Forms.Button
        Me.TextBox238 = New System.Windows.Forms.TextBox
        Me.btnApvValueDebtPaidOff = New System.Windows.Forms.Button
        Me.TextBox206 = New System.Windows.Forms.TextBox
        Me.TextBox205 = New System.Windows.Forms.TextBox
        Me.btnApvRatioDebtPaid = New System.Windows.Forms.Button
        Me.TextBox204 = New System.Windows.Forms.TextBox
        Me.TextBox203 = New System.Windows.Forms.TextBox
        Me.TextBox202 = New System.Windows.Forms.TextBox
        Me.TextBox201 = New System.Windows.Forms.TextBox
        Me.TextBox197 = New System.Windows.Forms.TextBox
        Me.btnApvValuePerpetualDebt = New System.Windows.Forms.Button
        Me.btnApvRatioPerpetualDebt = New System.Windows.Forms.Button
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.btnWACCConstantValuation = New System.Windows.Forms.Button
        Me.btnIrrValuation = New System.Windows.Forms.Button
        Me.btnNPVValuation = New System.Windows.Forms.Button
        Me.btnIdenticalTwinsValuation = New System.Windows.Forms.Button
        Me.btnOpsMgmtDecTree = New System.Windows.Forms.Button
        Me.TextBox314 = New System.Windows.Forms.TextBox
        Me.TextBox313 = New System.Windows.Forms.TextBox
        Me.TextBox312 = New System.Windows.Forms.TextBox
        Me.TextBox311 = New System.Windows.Forms.TextBox
        Me.TextBox310 = New System.Windows.Forms.TextBox
        Me.btnProjectionsValuation = New System.Windows.Forms.Button
        Me.TextBox62 = New System.Windows.Forms.TextBox
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.TextBox180 = New System.Windows.Forms.TextBox
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.Button24 = New System.Windows.Forms.Button
        Me.Button25 = New System.Windows.Forms.Button
        Me.Button26 = New System.Windows.Forms.Button
        Me.TextBox185 = New System.Windows.Forms.TextBox
        Me.Button27 = New System.Windows.Forms.Button
        Me.Button28 = New System.Windows.Forms.Button
        Me.Button29 = New System.Windows.Forms.Button
        Me.Button30 = New System.Windows.Forms.Button
        Me.Button31 = New System.Windows.Forms.Button
        Me.Button32 = New System.Windows.Forms.Button
        Me.Button33 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.TextBox253 = New System.Windows.Forms.TextBox
        Me.TextBox254 = New System.Windows.Forms.TextBox
        Me.TextBox255 = New System.Windows.Forms.TextBox
        Me.TextBox256 = New System.Windows.Forms.TextBox
        Me.TextBox257 = New System.Windows.Forms.TextBox
        Me.TextBox258 = New System.Windows.Forms.TextBox
        Me.TextBox259 = New System.Windows.Forms.TextBox
        Me.TextBox260 = New System.Windows.Forms.TextBox
        Me.TextBox261 = New System.Windows.Forms.TextBox
        Me.TextBox262 = New System.Windows.Forms.TextBox
        Me.TextBox263 = New System.Windows.Forms.TextBox
        Me.TextBox264 = New System.Windows.Forms.TextBox
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.TextBox265 = New System.Windows.Forms.TextBox
        Me.TextBox266 = New System.Windows.Forms.TextBox
        Me.TextBox267 = New System.Windows.Forms.TextBox
        Me.TextBox268 = New System.Windows.Forms.TextBox
        Me.Button34 = New System.Windows.Forms.Button
        Me.Button35 = New System.Windows.Forms.Button
        Me.Button36 = New System.Windows.Forms.Button
        Me.TextBox269 = New System.Windows.Forms.TextBox
        Me.TextBox270 = New System.Windows.Forms.TextBox
        Me.TextBox271 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBox272 = New System.Windows.Forms.TextBox
        Me.TextBox273 = New System.Windows.Forms.TextBox
        Me.TextBox274 = New System.Windows.Forms.TextBox
        Me.TextBox275 = New System.Windows.Forms.TextBox
        Me.Button37 = New System.Windows.Forms.Button
        Me.TextBox276 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBox277 = New System.Windows.Forms.TextBox
        Me.Button38 = New System.Windows.Forms.Button
        Me.TextBox278 = New System.Windows.Forms.TextBox
        Me.Finance1.SuspendLayout()
        Me.Finance2.SuspendLayout()
        Me.Finance3.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.Bonds.SuspendLayout()
        Me.Profitability.SuspendLayout()
        Me.Efficiency.SuspendLayout()
        Me.Leverage2.SuspendLayout()
        Me.Leverage1.SuspendLayout()
        Me.TabMarketing.SuspendLayout()
        Me.tabCalculators.SuspendLayout()
        Me.Options.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Finance1
        '
        Me.Finance1.BackColor = System.Drawing.Color.PowderBlue
        Me.Finance1.Controls.Add(Me.TextBox174)
        Me.Finance1.Controls.Add(Me.TextBox130)
        Me.Finance1.Controls.Add(Me.TextBox144)
        Me.Finance1.Controls.Add(Me.TextBox142)
        Me.Finance1.Controls.Add(Me.TextBox141)
        Me.Finance1.Controls.Add(Me.TextBox138)
        Me.Finance1.Controls.Add(Me.TextBox131)
        Me.Finance1.Controls.Add(Me.TextBox147)
        Me.Finance1.Controls.Add(Me.TextBox146)
        Me.Finance1.Controls.Add(Me.TextBox145)
        Me.Finance1.Controls.Add(Me.btnPerpetuityGrowing7)
        Me.Finance1.Controls.Add(Me.btnNPV8)
        Me.Finance1.Controls.Add(Me.lblNPV8)
        Me.Finance1.Controls.Add(Me.Label10)
        Me.Finance1.Controls.Add(Me.lblPerpetuityGrowing7)
        Me.Finance1.Controls.Add(Me.txtAmount7)
        Me.Finance1.Controls.Add(Me.txtSumPV8)
        Me.Finance1.Controls.Add(Me.txtRate7)
        Me.Finance1.Controls.Add(Me.txtGrowth7)
        Me.Finance1.Controls.Add(Me.txtInvestment8)
        Me.Finance1.Controls.Add(Me.txtYear6)
        Me.Finance1.Controls.Add(Me.TextBox140)
        Me.Finance1.Controls.Add(Me.TextBox120)
        Me.Finance1.Controls.Add(Me.btnAnnuityAmount6)
        Me.Finance1.Controls.Add(Me.TextBox118)
        Me.Finance1.Controls.Add(Me.lblPVAnnuity5)
        Me.Finance1.Controls.Add(Me.lblAnnuityAmount6)
        Me.Finance1.Controls.Add(Me.txtYears5)
        Me.Finance1.Controls.Add(Me.txtPV6)
        Me.Finance1.Controls.Add(Me.txtRate6)
        Me.Finance1.Controls.Add(Me.TextBox137)
        Me.Finance1.Controls.Add(Me.TextBox136)
        Me.Finance1.Controls.Add(Me.TextBox135)
        Me.Finance1.Controls.Add(Me.TextBox134)
        Me.Finance1.Controls.Add(Me.TextBox133)
        Me.Finance1.Controls.Add(Me.TextBox132)
        Me.Finance1.Controls.Add(Me.TextBox113)
        Me.Finance1.Controls.Add(Me.TextBox112)
        Me.Finance1.Controls.Add(Me.btnPVAnnuity5)
        Me.Finance1.Controls.Add(Me.btnAmount4)
        Me.Finance1.Controls.Add(Me.lblAmount4)
        Me.Finance1.Controls.Add(Me.TextBox116)
        Me.Finance1.Controls.Add(Me.TextBox115)
        Me.Finance1.Controls.Add(Me.lblPerpetuity3)
        Me.Finance1.Controls.Add(Me.TextBox129)
        Me.Finance1.Controls.Add(Me.btnlblPerpetuity3)
        Me.Finance1.Controls.Add(Me.TextBox128)
        Me.Finance1.Controls.Add(Me.TextBox127)
        Me.Finance1.Controls.Add(Me.TextBox126)
        Me.Finance1.Controls.Add(Me.TextBox123)
        Me.Finance1.Controls.Add(Me.TextBox119)
        Me.Finance1.Controls.Add(Me.TextBox117)
        Me.Finance1.Controls.Add(Me.lblFutureValue2)
        Me.Finance1.Controls.Add(Me.TextBox124)
        Me.Finance1.Controls.Add(Me.txtAmount2)
        Me.Finance1.Controls.Add(Me.TextBox121)
        Me.Finance1.Controls.Add(Me.TextBox114)
        Me.Finance1.Controls.Add(Me.TextBox111)
        Me.Finance1.Controls.Add(Me.txt1111)
        Me.Finance1.Controls.Add(Me.TextBox125)
        Me.Finance1.Controls.Add(Me.txtDiscountRate1)
        Me.Finance1.Controls.Add(Me.txtAmount5)
        Me.Finance1.Controls.Add(Me.txtYear2)
        Me.Finance1.Controls.Add(Me.txtRate5)
        Me.Finance1.Controls.Add(Me.txtIncreaseRate2)
        Me.Finance1.Controls.Add(Me.txtAmount3)
        Me.Finance1.Controls.Add(Me.txtRate3)
        Me.Finance1.Controls.Add(Me.txtYear1)
        Me.Finance1.Controls.Add(Me.txtPV4)
        Me.Finance1.Controls.Add(Me.txtRate4)
        Me.Finance1.Controls.Add(Me.txtAmount1)
        Me.Finance1.Controls.Add(Me.lblPresentValue1)
        Me.Finance1.Controls.Add(Me.btnPresentValue1)
        Me.Finance1.Controls.Add(Me.TextBox108)
        Me.Finance1.Controls.Add(Me.btnFutureValue2)
        Me.Finance1.Controls.Add(Me.TextBox107)
        Me.Finance1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Finance1.Location = New System.Drawing.Point(4, 22)
        Me.Finance1.Name = "Finance1"
        Me.Finance1.Padding = New System.Windows.Forms.Padding(3)
        Me.Finance1.Size = New System.Drawing.Size(723, 567)
        Me.Finance1.TabIndex = 4
        Me.Finance1.Text = "Finance 1"
        '
        'TextBox174
        '
        Me.TextBox174.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox174.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox174.Location = New System.Drawing.Point(299, 277)
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.Size = New System.Drawing.Size(75, 13)
        Me.TextBox174.TabIndex = 1225
        Me.TextBox174.TabStop = False
        Me.TextBox174.Text = "Amount"
        '
        'TextBox130
        '
        Me.TextBox130.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox130.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox130.Location = New System.Drawing.Point(6, 416)
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New System.Drawing.Size(75, 13)
        Me.TextBox130.TabIndex = 1224
        Me.TextBox130.TabStop = False
        Me.TextBox130.Text = "Sum of PV"
        '
        'TextBox144
        '
        Me.TextBox144.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox144.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox144.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox144.Location = New System.Drawing.Point(6, 391)
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New System.Drawing.Size(626, 13)
        Me.TextBox144.TabIndex = 1223
        Me.TextBox144.TabStop = False
        Me.TextBox144.Text = "Net Present Value (NPV) =  Sum Of PV's - Investment "
        '
        'TextBox142
        '
        Me.TextBox142.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox142.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox142.Location = New System.Drawing.Point(11, 188)
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.Size = New System.Drawing.Size(30, 13)
        Me.TextBox142.TabIndex = 1221
        Me.TextBox142.TabStop = False
        Me.TextBox142.Text = "PV"
        '
        'TextBox141
        '
        Me.TextBox141.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox141.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox141.Location = New System.Drawing.Point(304, 351)
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.Size = New System.Drawing.Size(37, 13)
        Me.TextBox141.TabIndex = 1220
        Me.TextBox141.TabStop = False
        Me.TextBox141.Text = "Growth"
        '
        'TextBox138
        '
        Me.TextBox138.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox138.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox138.Location = New System.Drawing.Point(135, 353)
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New System.Drawing.Size(75, 13)
        Me.TextBox138.TabIndex = 1219
        Me.TextBox138.TabStop = False
        Me.TextBox138.Text = "Discount Rate"
        '
        'TextBox131
        '
        Me.TextBox131.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox131.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox131.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox131.Location = New System.Drawing.Point(6, 328)
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New System.Drawing.Size(671, 13)
        Me.TextBox131.TabIndex = 1218
        Me.TextBox131.TabStop = False
        Me.TextBox131.Text = "Perpetuity Growing Present Value = C/ R-G     (C-Amount , R=Rate, G=Growth Rate" & _
            ")"
        '
        'TextBox147
        '
        Me.TextBox147.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox147.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox147.Location = New System.Drawing.Point(3, 355)
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New System.Drawing.Size(38, 13)
        Me.TextBox147.TabIndex = 1217
        Me.TextBox147.TabStop = False
        Me.TextBox147.Text = "Amount"
        '
        'TextBox146
        '
        Me.TextBox146.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox146.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox146.Location = New System.Drawing.Point(566, 351)
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New System.Drawing.Size(30, 13)
        Me.TextBox146.TabIndex = 1216
        Me.TextBox146.TabStop = False
        Me.TextBox146.Text = "PV"
        '
        'TextBox145
        '
        Me.TextBox145.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox145.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox145.Location = New System.Drawing.Point(201, 416)
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New System.Drawing.Size(54, 13)
        Me.TextBox145.TabIndex = 1215
        Me.TextBox145.TabStop = False
        Me.TextBox145.Text = "Investment"
        '
        'btnPerpetuityGrowing7
        '
        Me.btnPerpetuityGrowing7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnPerpetuityGrowing7.Location = New System.Drawing.Point(423, 345)
        Me.btnPerpetuityGrowing7.Name = "btnPerpetuityGrowing7"
        Me.btnPerpetuityGrowing7.Size = New System.Drawing.Size(75, 23)
        Me.btnPerpetuityGrowing7.TabIndex = 26
        Me.btnPerpetuityGrowing7.Text = "Calculate"
        Me.btnPerpetuityGrowing7.UseVisualStyleBackColor = False
        '
        'btnNPV8
        '
        Me.btnNPV8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnNPV8.Location = New System.Drawing.Point(401, 409)
        Me.btnNPV8.Name = "btnNPV8"
        Me.btnNPV8.Size = New System.Drawing.Size(75, 23)
        Me.btnNPV8.TabIndex = 29
        Me.btnNPV8.Text = "Calculate"
        Me.btnNPV8.UseVisualStyleBackColor = False
        '
        'lblNPV8
        '
        Me.lblNPV8.AutoSize = True
        Me.lblNPV8.BackColor = System.Drawing.Color.White
        Me.lblNPV8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNPV8.Location = New System.Drawing.Point(602, 413)
        Me.lblNPV8.Name = "lblNPV8"
        Me.lblNPV8.Size = New System.Drawing.Size(51, 15)
        Me.lblNPV8.TabIndex = 1212
        Me.lblNPV8.Text = ".............."
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Location = New System.Drawing.Point(669, 642)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(51, 15)
        Me.Label10.TabIndex = 1211
        Me.Label10.Text = ".............."
        '
        'lblPerpetuityGrowing7
        '
        Me.lblPerpetuityGrowing7.AutoSize = True
        Me.lblPerpetuityGrowing7.BackColor = System.Drawing.Color.White
        Me.lblPerpetuityGrowing7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPerpetuityGrowing7.Location = New System.Drawing.Point(602, 351)
        Me.lblPerpetuityGrowing7.Name = "lblPerpetuityGrowing7"
        Me.lblPerpetuityGrowing7.Size = New System.Drawing.Size(51, 15)
        Me.lblPerpetuityGrowing7.TabIndex = 1211
        Me.lblPerpetuityGrowing7.Text = ".............."
        '
        'txtAmount7
        '
        Me.txtAmount7.Location = New System.Drawing.Point(47, 348)
        Me.txtAmount7.Name = "txtAmount7"
        Me.txtAmount7.Size = New System.Drawing.Size(82, 20)
        Me.txtAmount7.TabIndex = 23
        '
        'txtSumPV8
        '
        Me.txtSumPV8.Location = New System.Drawing.Point(93, 413)
        Me.txtSumPV8.Name = "txtSumPV8"
        Me.txtSumPV8.Size = New System.Drawing.Size(82, 20)
        Me.txtSumPV8.TabIndex = 27
        '
        'txtRate7
        '
        Me.txtRate7.Location = New System.Drawing.Point(216, 348)
        Me.txtRate7.Name = "txtRate7"
        Me.txtRate7.Size = New System.Drawing.Size(74, 20)
        Me.txtRate7.TabIndex = 24
        '
        'txtGrowth7
        '
        Me.txtGrowth7.Location = New System.Drawing.Point(347, 348)
        Me.txtGrowth7.Name = "txtGrowth7"
        Me.txtGrowth7.Size = New System.Drawing.Size(61, 20)
        Me.txtGrowth7.TabIndex = 25
        '
        'txtInvestment8
        '
        Me.txtInvestment8.Location = New System.Drawing.Point(273, 409)
        Me.txtInvestment8.Name = "txtInvestment8"
        Me.txtInvestment8.Size = New System.Drawing.Size(82, 20)
        Me.txtInvestment8.TabIndex = 28
        '
        'txtYear6
        '
        Me.txtYear6.Location = New System.Drawing.Point(347, 302)
        Me.txtYear6.Name = "txtYear6"
        Me.txtYear6.Size = New System.Drawing.Size(61, 20)
        Me.txtYear6.TabIndex = 21
        '
        'TextBox140
        '
        Me.TextBox140.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox140.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox140.Location = New System.Drawing.Point(6, 305)
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New System.Drawing.Size(30, 13)
        Me.TextBox140.TabIndex = 1202
        Me.TextBox140.TabStop = False
        Me.TextBox140.Text = "PV"
        '
        'TextBox120
        '
        Me.TextBox120.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox120.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox120.Location = New System.Drawing.Point(508, 305)
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New System.Drawing.Size(75, 13)
        Me.TextBox120.TabIndex = 1201
        Me.TextBox120.TabStop = False
        Me.TextBox120.Text = "Annuity Amount"
        '
        'btnAnnuityAmount6
        '
        Me.btnAnnuityAmount6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAnnuityAmount6.Location = New System.Drawing.Point(423, 300)
        Me.btnAnnuityAmount6.Name = "btnAnnuityAmount6"
        Me.btnAnnuityAmount6.Size = New System.Drawing.Size(75, 23)
        Me.btnAnnuityAmount6.TabIndex = 22
        Me.btnAnnuityAmount6.Text = "Calculate"
        Me.btnAnnuityAmount6.UseVisualStyleBackColor = False
        '
        'TextBox118
        '
        Me.TextBox118.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox118.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox118.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox118.Location = New System.Drawing.Point(6, 277)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New System.Drawing.Size(671, 13)
        Me.TextBox118.TabIndex = 1199
        Me.TextBox118.TabStop = False
        Me.TextBox118.Text = "Annuity Amount = PV ÷ {1 + (1÷ r) – (1 ÷r × (1+r)}     (C-Amount , R=Rate)"
        '
        'lblPVAnnuity5
        '
        Me.lblPVAnnuity5.AutoSize = True
        Me.lblPVAnnuity5.BackColor = System.Drawing.Color.White
        Me.lblPVAnnuity5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPVAnnuity5.Location = New System.Drawing.Point(602, 234)
        Me.lblPVAnnuity5.Name = "lblPVAnnuity5"
        Me.lblPVAnnuity5.Size = New System.Drawing.Size(51, 15)
        Me.lblPVAnnuity5.TabIndex = 1198
        Me.lblPVAnnuity5.Text = ".............."
        '
        'lblAnnuityAmount6
        '
        Me.lblAnnuityAmount6.AutoSize = True

        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()

    End Sub

#End Region

End Class
