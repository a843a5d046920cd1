Partial Public Class MBACalc
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works out the selling price from cost and a target gross margin, which is entered as a
    ''' fraction, not a percentage. Cost 60 with margin 0.4 gives 60 / (1 - 0.4) = 100.
    ''' </summary>
    Private Sub Calculate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSellingPrice.Click
        ' Emptiness is tested before IsNumeric because IsNumeric also rejects empty text. In this
        ' order a blank field gets the "Fill in all fields" message rather than "Enter Numbers
        ' only". The same two-step check opens every calculation handler below.
        If txtCost.Text = "" Or txtGrossMargin.Text = "" Then
            MsgBox("Fill in all fields")
            Exit Sub
        End If
        ' Passing this check is what keeps CDbl below from throwing on letters.
        If Not IsNumeric(txtCost.Text) Or Not IsNumeric(txtGrossMargin.Text) Then
            MsgBox("Enter Numbers only")
            Exit Sub
        End If
        Dim strCost As Double
        Dim strGrossMargin As Double
        strCost = CDbl(txtCost.Text)
        strGrossMargin = CDbl(txtGrossMargin.Text)
        Dim sellingPrice As Double
        ' A margin of exactly 1 makes the divisor zero. With a positive cost, margins above 1 give
        ' a negative price.
        sellingPrice = CDbl(CStr(strCost / (1 - strGrossMargin)))
        ' The "c" format takes the currency symbol and number of decimals from the current
        ' culture.
        lblSellingPrice.Text = sellingPrice.ToString("c")
    End Sub

    ''' <summary>
    ''' Gross margin as a fraction of selling price: price 100 and cost 60 give (100 - 60) / 100 =
    ''' 0.4.
    ''' </summary>
    Private Sub btnGrossMargin_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGrossMargin.Click
        If txtCogm.Text = "" Or txtSpgm.Text = "" Then
            MsgBox("Fill in all fields")
            Exit Sub
        End If
        If Not IsNumeric(txtCogm.Text) Or Not IsNumeric(txtSpgm.Text) Then
            MsgBox("Enter Numbers only")
            Exit Sub
        End If
        Dim strCogm As Double
        Dim strSpgm As Double
        strCogm = CDbl(txtCogm.Text)
        strSpgm = CDbl(txtSpgm.Text)
        Dim grossMargin As Double
        ' A selling price of zero makes the divisor zero.
        grossMargin = CDbl(CStr((strSpgm - strCogm) / strSpgm))
        ' The % in the pattern multiplies by 100, so 0.4 displays as "40.00 %".
        lblGm.Text = Format(grossMargin, "###,#0.00 %")
    End Sub

    ''' <summary>
    ''' Markup is measured against cost, not price. Price 100 and cost 60 give 40 / 60, shown as
    ''' "66.67 %", while the gross margin on the same figures is 40.00 %.
    ''' </summary>
    Private Sub btnMarkup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMarkup.Click
        If txtSpmu.Text = "" Or txtComu.Text = "" Then
            MsgBox("Fill in all fields")
            Exit Sub
        End If
        If Not IsNumeric(txtSpmu.Text) Or Not IsNumeric(txtComu.Text) Then
            MsgBox("Enter Numbers only")
            Exit Sub
        End If
        Dim strSpmu As Double
        Dim strComu As Double
        strSpmu = CDbl(txtSpmu.Text)
        strComu = CDbl(txtComu.Text)
        Dim Sgm As Double
        ' A cost of zero makes the divisor zero.
        Sgm = CDbl(CStr((strSpmu - strComu) / strComu))
        lblSpmu.Text = Format(Sgm, "###,#0.00 %")
    End Sub

    ''' <summary>
    ''' Markup is entered as a fraction: cost 60 with markup 0.5 gives 60 * 1.5 = 90. This is the
    ''' inverse of btnMarkup_Click, where price 90 and cost 60 give 0.5.
    ''' </summary>
    Private Sub btnSellingPrice4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSellingPrice4.Click
        If txtMarkup4.Text = "" Or txtCost4.Text = "" Then
            MsgBox("Fill in all fields")
            Exit Sub
        End If
        If Not IsNumeric(txtMarkup4.Text) Or Not IsNumeric(txtCost4.Text) Then
            MsgBox("Enter Numbers only")
            Exit Sub
        End If
        Dim strMarkup As Double
        Dim strCost As Double
        strMarkup = CDbl(txtMarkup4.Text)
        strCost = CDbl(txtCost4.Text)
        Dim sP As Double
        sP = CDbl(CStr(strCost * (1 + strMarkup)))
        lblSP4.Text = sP.ToString("c")
    End Sub

    ''' <summary>
    ''' Break-even units = fixed cost / contribution per unit. Fixed 1000, price 15 and variable
    ''' cost 10 give 1000 / 5 = 200.00.
    ''' </summary>
    Private Sub btnVolumeBreakEven5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVolumeBreakEven5.Click
        If txtFixedCost5.Text = "" Or txtUnitSellingPrice5.Text = "" Or txtVariableCost5.Text = "" Then
            MsgBox("Fill in all fields")
            Exit Sub
        End If
        If Not IsNumeric(txtFixedCost5.Text) Or Not IsNumeric(txtUnitSellingPrice5.Text) Or Not IsNumeric(txtVariableCost5.Text) Then
            MsgBox("Enter Numbers only")
            Exit Sub
        End If
        Dim strFixedCost As Double
        Dim strUnitSellingPrice As Double
        Dim strVariableCost As Double
        strFixedCost = CDbl(txtFixedCost5.Text)
        strUnitSellingPrice = CDbl(txtUnitSellingPrice5.Text)
        strVariableCost = CDbl(txtVariableCost5.Text)
        Dim vBE As Double
        ' A price equal to the variable cost makes the divisor zero. A price below it gives a
        ' negative volume.
        vBE = CDbl(CStr(strFixedCost / (strUnitSellingPrice - strVariableCost)))
        lblVolume.Text = Format(vBE, "###,#0.00")
    End Sub

    ''' <summary>
    ''' The variable-cost field is added as it stands, so it must be a per-unit figure, while fixed
    ''' costs are a total spread over the units: 4 + 1000 / 200 = 9.
    ''' </summary>
    Private Sub btnUnitCosts6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUnitCosts6.Click
        If txtVariableCosts6.Text = "" Or txtUnits6.Text = "" Or txtFixedCosts6.Text = "" Then
            MsgBox("Fill in all fields")
            Exit Sub
        End If
        If Not IsNumeric(txtVariableCosts6.Text) Or Not IsNumeric(txtUnits6.Text) Or Not IsNumeric(txtFixedCosts6.Text) Then
            MsgBox("Enter Numbers only")
            Exit Sub
        End If
        Dim strVariableCosts As Double
        Dim strUnits As Double
        Dim strFixedCosts As Double
        strVariableCosts = CDbl(txtVariableCosts6.Text)
        strUnits = CDbl(txtUnits6.Text)
        strFixedCosts = CDbl(txtFixedCosts6.Text)
        Dim uC As Double
        ' A unit count of zero makes the divisor zero.
        uC = CDbl(strVariableCosts + (strFixedCosts / strUnits))
        lblUnitCost6.Text = uC.ToString("C")
    End Sub

    ''' <summary>
    ''' Current ratio = current assets / current liabilities, so 300 / 150 shows "2.00". The ratio
    ''' handlers below share this shape and format, and each needs a nonzero divisor.
    ''' </summary>
    Private Sub btnCurrentRatio_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCurrentRatio.Click
        If txtCurrentLiabilities.Text = "" Or txtCurrentAssets1.Text = "" Then
            MsgBox("Fill in all fields")
            Exit Sub
        End If
        If Not IsNumeric(txtCurrentLiabilities.Text) Or Not IsNumeric(txtCurrentAssets1.Text) Then
            MsgBox("Enter Numbers only")
            Exit Sub
        End If
        Dim strCurrentLiabilities As Double
        Dim strCurrentAssets As Double
        strCurrentLiabilities = CDbl(txtCurrentLiabilities.Text)
        strCurrentAssets = CDbl(txtCurrentAssets1.Text)
        Dim cR As Double
        cR = CDbl(CStr(strCurrentAssets / strCurrentLiabilities))
        ' The pattern ends in a space, so the shown text carries a trailing blank.
        lblCurrentRatio1.Text = Format(cR, "###,#0.00 ")
    End Sub

    Private Sub btnQuickRatio2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnQuickRatio2.Click
        If txtLiquidAssets2.Text = "" Or txtCurLiab2.Text = "" Then
            MsgBox("Fill in all fields")
            Exit Sub
        End If
        If Not IsNumeric(txtLiquidAssets2.Text) Or Not IsNumeric(txtCurLiab2.Text) Then
            MsgBox("Enter Numbers only")
            Exit Sub
        End If
        Dim strLiquidAssets As Double
        Dim strCurLiab As Double
        strLiquidAssets = CDbl(txtLiquidAssets2.Text)
        strCurLiab = CDbl(txtCurLiab2.Text)
        Dim qR As Double
        qR = CDbl(CStr(strLiquidAssets / strCurLiab))
        lblQuickRatio2.Text = Format(qR, "###,#0.00 ")
    End Sub

    ''' <summary>
    ''' Cash from operations divided by average current liabilities.
    ''' </summary>
    Private Sub btnCFO3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCFO3.Click
        If txtCashFlowOperations3.Text = "" Or txtAveCurrentLiabilities3.Text = "" Then
            MsgBox("Fill in all fields")
            Exit Sub
        End If
        If Not IsNumeric(txtCashFlowOperations3.Text) Or Not IsNumeric(txtAveCurrentLiabilities3.Text) Then
            MsgBox("Enter Numbers only")
            Exit Sub
        End If
        Dim strCs As Double
        Dim strAVG As Double
        strCs = CDbl(txtCashFlowOperations3.Text)
        strAVG = CDbl(txtAveCurrentLiabilities3.Text)
        Dim flo As Double
        flo = CDbl(CStr(strCs / strAVG))
        lblCfo3.Text = Format(flo, "###,#0.00 ")
    End Sub

    ''' <summary>
    ''' Debt to equity = total liabilities / equity, so 500 / 250 shows "2.00".
    ''' </summary>
    Private Sub btnDebt4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDebt4.Click
        If txtTotalLiabilities4.Text = "" Or txtEQ4.Text = "" Then
            MsgBox("Fill in all fields")
            Exit Sub
        End If
        If Not IsNumeric(txtTotalLiabilities4.Text) Or Not IsNumeric(txtEQ4.Text) Then
            MsgBox("Enter Numbers only")
            Exit Sub
        End If
        Dim strTLS As Double
        Dim strEqu As Double
        Dim rD As Double
        strTLS = CDbl(txtTotalLiabilities4.Text)
        strEqu = CDbl(txtEQ4.Text)
        rD = CDbl(CStr(strTLS / strEqu))
        lblDebtEquityRatio.Text = Format(rD, "###,#0.00 ")
    End Sub

    ''' <summary>
    ''' Cash from operations divided by total liabilities.
    ''' </summary>
    Private Sub btnCFO5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCFO5.Click
        If txtCashOperations5.Text = "" Or txtTotalLiabilities5.Text = "" Then
            MsgBox("Fill in all fields")
            Exit Sub
        End If
        If Not IsNumeric(txtCashOperations5.Text) Or Not IsNumeric(txtTotalLiabilities5.Text) Then
            MsgBox("Enter Numbers only")
            Exit Sub
        End If
        Dim strCO As Double
        Dim strTLC As Double
        Dim sov As Double
        strCO = CDbl(txtCashOperations5.Text)
        strTLC = CDbl(txtTotalLiabilities5.Text)
        sov = CDbl(CStr(strCO / strTLC))
        lblCFO5.Text = Format(sov, "###,#0.00 ")
    End Sub

    Private Sub btnCFOExpenditures_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCFOExpenditures.Click
        ' Process.Start hands the path to the Windows shell, which opens it with the default
        ' program for .htm files. Every help button below opens this same page, and Process.Start
        ' throws if the file is absent.
        System.Diagnostics.Process.Start("C:\Elvetia\ad.htm")
    End Sub

    Private Sub btnIntCoverage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIntCoverage1.Click
        System.Diagnostics.Process.Start("C:\Elvetia\ad.htm")
    End Sub

    Private Sub btnBurden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBurden.Click
        System.Diagnostics.Process.Start("C:\Elvetia\ad.htm")
    End Sub

    Private Sub btnAccountsReceivableTurnover1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccountsReceivableTurnover1.Click
        System.Diagnostics.Process.Start("C:\Elvetia\ad.htm")
    End Sub

    Private Sub btnInventoryTurnover2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInventoryTurnover2.Click
        System.Diagnostics.Process.Start("C:\Elvetia\ad.htm")
    End Sub

    Private Sub btnlblAveAP3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnlblAveAP3.Click
        System.Diagnostics.Process.Start("C:\Elvetia\ad.htm")
    End Sub

    Private Sub btnDaysOutstanding_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDaysOutstanding.Click
        System.Diagnostics.Process.Start("C:\Elvetia\ad.htm")
    End Sub

    Private Sub btnInventoryHeldRatio5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInventoryHeldRatio5.Click
        System.Diagnostics.Process.Start("C:\Elvetia\ad.htm")
    End Sub

    Private Sub btnDaysAccountsPayableOutstanding6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDaysAccountsPayableOutstanding6.Click
        System.Diagnostics.Process.Start("C:\Elvetia\ad.htm")
    End Sub

    Private Sub btnROA1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnROA1.Click
        System.Diagnostics.Process.Start("C:\Elvetia\ad.htm")
    End Sub

    Private Sub btnGrossMarginRatio2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGrossMarginRatio2.Click
        System.Diagnostics.Process.Start("C:\Elvetia\ad.htm")
    End Sub

    Private Sub btnProfitMarginRatio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProfitMarginRatio.Click
        System.Diagnostics.Process.Start("C:\Elvetia\ad.htm")
    End Sub

    Private Sub btnROCE4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnROCE4.Click
        System.Diagnostics.Process.Start("C:\Elvetia\ad.htm")
    End Sub

    Private Sub btnEarningsPerShare5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEarningsPerShare5.Click
        System.Diagnostics.Process.Start("C:\Elvetia\ad.htm")
    End Sub

    Private Sub btnPresentValue1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPresentValue1.Click
        System.Diagnostics.Process.Start("C:\Elvetia\ad.htm")
    End Sub

    Private Sub btnFutureValue2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFutureValue2.Click
        System.Diagnostics.Process.Start("C:\Elvetia\ad.htm")
    End Sub

    Private Sub btnlblPerpetuity3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnlblPerpetuity3.Click
        System.Diagnostics.Process.Start("C:\Elvetia\ad.htm")
    End Sub

    Private Sub btnAmount4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAmount4.Click
        System.Diagnostics.Process.Start("C:\Elvetia\ad.htm")
    End Sub

    Private Sub btnPVAnnuity5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPVAnnuity5.Click
        System.Diagnostics.Process.Start("C:\Elvetia\ad.htm")
    End Sub

    Private Sub btnAnnuityAmount6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnuityAmount6.Click
        System.Diagnostics.Process.Start("C:\Elvetia\ad.htm")
    End Sub

    Private Sub btnPerpetuityGrowing7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPerpetuityGrowing7.Click
        System.Diagnostics.Process.Start("C:\Elvetia\ad.htm")
    End Sub

    Private Sub btnNPV8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNPV8.Click
        System.Diagnostics.Process.Start("C:\Elvetia\ad.htm")
    End Sub

End Class
