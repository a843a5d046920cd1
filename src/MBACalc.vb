Partial Public Class MBACalc
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works out the selling price from cost and a target gross margin, which is entered as a
    ''' fraction, not a percentage. Cost 60 with margin 0.4 gives 60 / (1 - 0.4) = 100.
    ''' </summary>
    Private Sub btnSellingPrice_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSellingPrice.Click
        ' Emptiness is tested before IsNumeric because IsNumeric also rejects empty text. In this
        ' order a blank field gets the "Fill in all fields" message rather than "Enter Numbers
        ' only". The same two-step check opens every calculation handler below.
        If txtCost.Text = "" Or txtGrossMargin.Text = "" Then
            ' MsgBox opens a modal box with only an OK button, so the user has to close it before
            ' editing again. Nothing on the form is cleared or changed by the message.
            MsgBox("Fill in all fields")
            ' Leaving here does not touch lblSellingPrice, so after a rejected attempt the label
            ' can still show the result of an earlier valid pair of inputs.
            Exit Sub
        End If
        ' Passing this check is what keeps CDbl below from throwing on letters.
        If Not IsNumeric(txtCost.Text) Or Not IsNumeric(txtGrossMargin.Text) Then
            ' IsNumeric reads text the same way CDbl does under the current culture, so a value
            ' with thousands separators such as "1,000" passes. A field holding only spaces gets
            ' past the emptiness test above and is stopped here, so it gets this message instead
            ' of "Fill in all fields".
            MsgBox("Enter Numbers only")
            ' No field is focused or highlighted, so the message does not say which of the two
            ' inputs was rejected.
            Exit Sub
        End If
        ' Double rather than Decimal, so results such as 60 / 0.6 can carry tiny binary rounding
        ' errors. The two-decimal display hides these.
        Dim cost As Double
        Dim grossMargin As Double
        ' CDbl converts under the current culture, so where the decimal mark is a comma the margin
        ' has to be typed as 0,4 rather than 0.4.
        cost = CDbl(txtCost.Text)
        ' The margin is used as typed. Entering 40 for forty percent gives 60 / (1 - 40) = -1.54
        ' instead of 100.
        grossMargin = CDbl(txtGrossMargin.Text)
        Dim sellingPrice As Double
        ' A margin of exactly 1 makes the divisor zero. With a positive cost, margins above 1 give
        ' a negative price.
        sellingPrice = cost / (1 - grossMargin)
        ' The "c" format takes the currency symbol and number of decimals from the current
        ' culture.
        lblSellingPrice.Text = sellingPrice.ToString("c")
    End Sub

    ''' <summary>
    ''' Gross margin as a fraction of selling price: price 100 and cost 60 give (100 - 60) / 100 =
    ''' 0.4.
    ''' </summary>
    Private Sub btnGrossMargin_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGrossMargin.Click
        ' Reads its own pair of text boxes, not the ones the selling-price handler uses, so a
        ' figure entered in one section never changes another section's result.
        If txtCogm.Text = "" Or txtSpgm.Text = "" Then
            MsgBox("Fill in all fields")
            Exit Sub
        End If
        ' Or evaluates every operand, unlike OrElse, so IsNumeric runs on both fields even when
        ' the first one already failed. The outcome is the same because IsNumeric only inspects
        ' the text.
        If Not IsNumeric(txtCogm.Text) Or Not IsNumeric(txtSpgm.Text) Then
            MsgBox("Enter Numbers only")
            Exit Sub
        End If
        Dim cost As Double
        Dim sellingPrice As Double
        ' txtCogm supplies the cost and txtSpgm the selling price. Swapping these two reads
        ' changes the answer: with 60 and 100 exchanged the formula gives (60 - 100) / 60 = -66.67
        ' %.
        cost = CDbl(txtCogm.Text)
        sellingPrice = CDbl(txtSpgm.Text)
        ' A cost above the price gives a negative margin. Cost 120 and price 100 give (100 - 120)
        ' / 100, shown as "-20.00 %".
        Dim grossMargin As Double
        ' A selling price of zero makes the divisor zero.
        grossMargin = (sellingPrice - cost) / sellingPrice
        ' The % in the pattern multiplies by 100, so 0.4 displays as "40.00 %".
        lblGm.Text = Format(grossMargin, "###,#0.00 %")
    End Sub

    ''' <summary>
    ''' Markup is measured against cost, not price. Price 100 and cost 60 give 40 / 60, shown as
    ''' "66.67 %", while the gross margin on the same figures is 40.00 %.
    ''' </summary>
    Private Sub btnMarkup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMarkup.Click
        ' Here the price field is tested before the cost field. The order within the Or has no
        ' effect on which message appears.
        If txtSpmu.Text = "" Or txtComu.Text = "" Then
            MsgBox("Fill in all fields")
            Exit Sub
        End If
        If Not IsNumeric(txtSpmu.Text) Or Not IsNumeric(txtComu.Text) Then
            MsgBox("Enter Numbers only")
            Exit Sub
        End If
        Dim sellingPrice As Double
        Dim cost As Double
        ' The field roles differ from btnGrossMargin_Click: txtSpmu holds the selling price and
        ' txtComu the cost. Both handlers use the same difference but divide by different terms.
        sellingPrice = CDbl(txtSpmu.Text)
        cost = CDbl(txtComu.Text)
        ' Double division never throws. A zero cost gives positive or negative infinity, or NaN
        ' when the price is also zero, and Format then writes that special value into the label
        ' instead of stopping with an error.
        Dim markup As Double
        ' A cost of zero makes the divisor zero.
        markup = (sellingPrice - cost) / cost
        ' The pattern groups thousands. Price 3000 and cost 10 give 299, which is shown as
        ' "29,900.00 %".
        lblSpmu.Text = Format(markup, "###,#0.00 %")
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
        Dim markup As Double
        Dim cost As Double
        ' As in the margin handler, the markup is a fraction. Typing 50 for fifty percent turns
        ' cost 60 into 60 * 51 = 3,060.
        markup = CDbl(txtMarkup4.Text)
        cost = CDbl(txtCost4.Text)
        Dim sP As Double
        ' There is no division here, so unlike the other pricing handlers no input makes a divisor
        ' zero. A markup of -1 gives a price of zero, and anything below that gives a negative
        ' price.
        sP = cost * (1 + markup)
        ' The currency format rounds to the culture's number of decimals. In a US culture 60 *
        ' 1.333 = 79.98 shows as $79.98, while 60 * 1.3333 = 79.998 shows as $80.00.
        lblSP4.Text = sP.ToString("c")
    End Sub

    ''' <summary>
    ''' Break-even units = fixed cost / contribution per unit. Fixed 1000, price 15 and variable
    ''' cost 10 give 1000 / 5 = 200.00.
    ''' </summary>
    Private Sub btnVolumeBreakEven5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVolumeBreakEven5.Click
        ' All three fields have to be non-empty. A blank in any one of them is enough for the
        ' message, even where a zero would be a valid figure.
        If txtFixedCost5.Text = "" Or txtUnitSellingPrice5.Text = "" Or txtVariableCost5.Text = "" Then
            MsgBox("Fill in all fields")
            Exit Sub
        End If
        If Not IsNumeric(txtFixedCost5.Text) Or Not IsNumeric(txtUnitSellingPrice5.Text) Or Not IsNumeric(txtVariableCost5.Text) Then
            MsgBox("Enter Numbers only")
            Exit Sub
        End If
        Dim fixedCost As Double
        Dim unitSellingPrice As Double
        Dim variableCost As Double
        ' The fixed cost is a total, while the price and the variable cost are per-unit figures,
        ' so the quotient below is a count of units.
        fixedCost = CDbl(txtFixedCost5.Text)
        unitSellingPrice = CDbl(txtUnitSellingPrice5.Text)
        variableCost = CDbl(txtVariableCost5.Text)
        Dim vBE As Double
        ' A price equal to the variable cost makes the divisor zero. A price below it gives a
        ' negative volume.
        vBE = fixedCost / (unitSellingPrice - variableCost)
        ' The plain pattern keeps two decimals and does not round up to whole units. 1000 / 3
        ' shows "333.33", although 334 whole units are needed to cover the fixed cost.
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
        Dim variableCosts As Double
        Dim units As Double
        Dim fixedCosts As Double
        variableCosts = CDbl(txtVariableCosts6.Text)
        ' The unit count is a Double, so fractional counts are accepted and spread the fixed cost
        ' over them. Variable 4, fixed 1000 and 2.5 units give 4 + 1000 / 2.5 = 404.
        units = CDbl(txtUnits6.Text)
        fixedCosts = CDbl(txtFixedCosts6.Text)
        Dim uC As Double
        ' A unit count of zero makes the divisor zero.
        uC = variableCosts + (fixedCosts / units)
        ' Uppercase "C" is the same standard currency format as the lowercase "c" used by the
        ' other handlers. The case of the specifier does not change the output.
        lblUnitCost6.Text = uC.ToString("C")
    End Sub

    ''' <summary>
    ''' Current ratio = current assets / current liabilities, so 300 / 150 shows "2.00". The ratio
    ''' handlers below share this shape and format, and each needs a nonzero divisor.
    ''' </summary>
    Private Sub btnCurrentRatio_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCurrentRatio.Click
        ' Liabilities are checked before assets, although the division below uses the assets as
        ' the numerator.
        If txtCurrentLiabilities.Text = "" Or txtCurrentAssets1.Text = "" Then
            MsgBox("Fill in all fields")
            Exit Sub
        End If
        If Not IsNumeric(txtCurrentLiabilities.Text) Or Not IsNumeric(txtCurrentAssets1.Text) Then
            MsgBox("Enter Numbers only")
            Exit Sub
        End If
        Dim currentLiabilities As Double
        Dim currentAssets As Double
        currentLiabilities = CDbl(txtCurrentLiabilities.Text)
        currentAssets = CDbl(txtCurrentAssets1.Text)
        Dim cR As Double
        ' Zero current liabilities raise no error. 300 / 0 gives positive infinity, and the label
        ' shows the culture's infinity symbol followed by the pattern's trailing blank.
        cR = currentAssets / currentLiabilities
        ' The pattern ends in a space, so the shown text carries a trailing blank.
        lblCurrentRatio1.Text = Format(cR, "###,#0.00 ")
    End Sub

    ''' <summary>
    ''' Computes liquid assets over current liabilities with the same checks and output pattern as
    ''' the current ratio. 120 over 150 gives 0.8, shown as "0.80 " because the #0 keeps the leading
    ''' zero.
    ''' </summary>
    Private Sub btnQuickRatio2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnQuickRatio2.Click
        If txtLiquidAssets2.Text = "" Or txtCurLiab2.Text = "" Then
            MsgBox("Fill in all fields")
            Exit Sub
        End If
        If Not IsNumeric(txtLiquidAssets2.Text) Or Not IsNumeric(txtCurLiab2.Text) Then
            MsgBox("Enter Numbers only")
            Exit Sub
        End If
        Dim liquidAssets As Double
        Dim currentLiabilities As Double
        liquidAssets = CDbl(txtLiquidAssets2.Text)
        currentLiabilities = CDbl(txtCurLiab2.Text)
        Dim qR As Double
        ' Negative input is not rejected, so a negative liability gives a negative ratio: 120 /
        ' -150 shows "-0.80 ".
        qR = liquidAssets / currentLiabilities
        lblQuickRatio2.Text = Format(qR, "###,#0.00 ")
    End Sub

    ''' <summary>
    ''' Cash from operations divided by average current liabilities.
    ''' </summary>
    Private Sub btnCFO3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCFO3.Click
        ' The liabilities field is expected to hold an average already. The handler takes it as
        ' typed and does no averaging of its own.
        If txtCashFlowOperations3.Text = "" Or txtAveCurrentLiabilities3.Text = "" Then
            MsgBox("Fill in all fields")
            Exit Sub
        End If
        If Not IsNumeric(txtCashFlowOperations3.Text) Or Not IsNumeric(txtAveCurrentLiabilities3.Text) Then
            MsgBox("Enter Numbers only")
            Exit Sub
        End If
        Dim cashFlowOperations As Double
        Dim aveCurrentLiabilities As Double
        cashFlowOperations = CDbl(txtCashFlowOperations3.Text)
        aveCurrentLiabilities = CDbl(txtAveCurrentLiabilities3.Text)
        Dim cashFlowToCurrentLiabilities As Double
        ' Cash from operations 90 over average current liabilities 60 gives 1.5, shown as "1.50 ".
        cashFlowToCurrentLiabilities = cashFlowOperations / aveCurrentLiabilities
        lblCfo3.Text = Format(cashFlowToCurrentLiabilities, "###,#0.00 ")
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
        Dim totalLiabilities As Double
        Dim equity As Double
        Dim rD As Double
        totalLiabilities = CDbl(txtTotalLiabilities4.Text)
        ' Zero equity gives infinity, and a negative equity gives a negative ratio: 500 / -250
        ' shows "-2.00 ".
        equity = CDbl(txtEQ4.Text)
        rD = totalLiabilities / equity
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
        Dim cashOperations As Double
        Dim totalLiabilities As Double
        Dim cashFlowToTotalLiabilities As Double
        cashOperations = CDbl(txtCashOperations5.Text)
        totalLiabilities = CDbl(txtTotalLiabilities5.Text)
        ' Cash from operations 90 over total liabilities 300 gives 0.3. It is shown as "0.30 "
        ' rather than as a percentage because this pattern has no % sign.
        cashFlowToTotalLiabilities = cashOperations / totalLiabilities
        lblCFO5.Text = Format(cashFlowToTotalLiabilities, "###,#0.00 ")
    End Sub

    ''' <summary>
    ''' The page is given as a fixed absolute path, so the button works only where that folder and
    ''' file exist on the running machine.
    ''' </summary>
    Private Sub btnCFOExpenditures_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCFOExpenditures.Click
        ' Process.Start hands the path to the Windows shell, which opens it with the default
        ' program for .htm files. The Calculate buttons below open this same page, and Process.Start
        ' throws if the file is absent.
        System.Diagnostics.Process.Start("C:\Elvetia\ad.htm")
    End Sub

    ''' <summary>
    ''' Reads no text box and writes no label. The click does nothing but hand the shared page to
    ''' the shell.
    ''' </summary>
    Private Sub btnIntCoverage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIntCoverage1.Click
        System.Diagnostics.Process.Start("C:\Elvetia\ad.htm")
    End Sub

    ''' <summary>
    ''' Process.Start returns as soon as the page has been handed off. The Process object it returns
    ''' is discarded, and the form never waits for the viewer to close.
    ''' </summary>
    Private Sub btnBurden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBurden.Click
        System.Diagnostics.Process.Start("C:\Elvetia\ad.htm")
    End Sub

    ''' <summary>
    ''' Every click starts the launch again, so pressing the button twice asks the shell to open the
    ''' page twice.
    ''' </summary>
    Private Sub btnAccountsReceivableTurnover1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccountsReceivableTurnover1.Click
        System.Diagnostics.Process.Start("C:\Elvetia\ad.htm")
    End Sub

    ''' <summary>
    ''' The call runs on the UI thread, so the form does not respond to input until the shell has
    ''' taken the path.
    ''' </summary>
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

    ''' <summary>
    ''' Shares the page with the other buttons in this group, so a change to that single file
    ''' affects every one of them at once.
    ''' </summary>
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

    ''' <summary>
    ''' Performs no present-value arithmetic of its own. The value-related buttons from here down to
    ''' btnNPV8_Click all launch the same page.
    ''' </summary>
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

    ''' <summary>
    ''' Last of the buttons that open the shared page. The handlers after it compute results on the
    ''' form again.
    ''' </summary>
    Private Sub btnNPV8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNPV8.Click
        System.Diagnostics.Process.Start("C:\Elvetia\ad.htm")
    End Sub

    ''' <summary>
    ''' Net working capital = inventory + accounts receivable + other current assets less accounts
    ''' payable and other current liabilities: 100 + 50 + 25 - 40 - 35 gives $100.00.
    ''' </summary>
    Private Sub btnNWC1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNWC1.Click
        ' Five fields, all required. A blank in any one of them stops the whole calculation, so a
        ' user with no figure for an item has to type 0.
        If txtInventory1.Text = "" Or txtAcctsRec1.Text = "" Or txtOAssets1.Text = "" Or txtAcctsPayable1.Text = "" Or txtOCLiabilities1.Text = "" Then
            MsgBox("Fill in all fields")
            Exit Sub
        End If
        If Not IsNumeric(txtInventory1.Text) Or Not IsNumeric(txtAcctsRec1.Text) Or Not IsNumeric(txtOAssets1.Text) Or Not IsNumeric(txtAcctsPayable1.Text) Or Not IsNumeric(txtOCLiabilities1.Text) Then
            MsgBox("Enter Numbers only")
            Exit Sub
        End If
        Dim inventory As Double
        Dim acctsRec As Double
        Dim otherAssets As Double
        Dim acctsPayable As Double
        Dim otherLiabilities As Double
        ' The three asset fields are read first and the two liability fields last, matching the
        ' plus and minus signs in the sum below.
        inventory = CDbl(txtInventory1.Text)
        acctsRec = CDbl(txtAcctsRec1.Text)
        otherAssets = CDbl(txtOAssets1.Text)
        acctsPayable = CDbl(txtAcctsPayable1.Text)
        otherLiabilities = CDbl(txtOCLiabilities1.Text)
        Dim nWC As Double
        ' Only additions and subtractions, so no input makes a divisor zero. Liabilities larger
        ' than assets give a negative figure: 50 + 20 + 10 - 60 - 40 = -20.
        nWC = inventory + acctsRec + otherAssets - acctsPayable - otherLiabilities
        ' A negative result uses the culture's negative currency pattern, which in some cultures
        ' wraps the amount in parentheses instead of showing a minus sign.
        lblNWC1.Text = nWC.ToString("c")
    End Sub

    ''' <summary>
    ''' Free cash flow = EBIT x (1 - tax rate) + depreciation + non-cash charges - capital
    ''' expenditure - change in working capital: 200 x 0.7 + 30 + 10 - 50 - 20 gives $110.00.
    ''' </summary>
    Private Sub btnFreeCashFlow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFreeCashFlow.Click
        ' Six fields, including a tax-rate box whose name carries a different suffix from the
        ' other five. Every one of them has to be non-empty before any arithmetic runs.
        If txtEBIT22.Text = "" Or txtTaXRate3.Text = "" Or txtDepreciation2.Text = "" Or txtNonCash2.Text = "" Or txtCapEx2.Text = "" Or txtChangCashFlow2.Text = "" Then
            MsgBox("Fill in all fields")
            Exit Sub
        End If
        If Not IsNumeric(txtEBIT22.Text) Or Not IsNumeric(txtTaXRate3.Text) Or Not IsNumeric(txtDepreciation2.Text) Or Not IsNumeric(txtNonCash2.Text) Or Not IsNumeric(txtCapEx2.Text) Or Not IsNumeric(txtChangCashFlow2.Text) Then
            MsgBox("Enter Numbers only")
            Exit Sub
        End If
        Dim ebit As Double
        Dim taxRate As Double
        Dim depreciation As Double
        Dim nonCash As Double
        Dim capEx As Double
        Dim changeCashFlow As Double
        ebit = CDbl(txtEBIT22.Text)
        ' The tax rate is a fraction like the margins, so 0.3 means thirty percent. Typing 30
        ' instead gives 200 x (1 - 30) = -5,800 before the other terms are added.
        taxRate = CDbl(txtTaXRate3.Text)
        depreciation = CDbl(txtDepreciation2.Text)
        nonCash = CDbl(txtNonCash2.Text)
        capEx = CDbl(txtCapEx2.Text)
        ' This field holds the change in working capital that is subtracted at the end. An
        ' increase lowers the free cash flow, and a negative entry raises it.
        changeCashFlow = CDbl(txtChangCashFlow2.Text)
        Dim fCF As Double
        ' Multiplication binds before the additions, so only EBIT is reduced by tax. Depreciation
        ' and non-cash charges are added back at their full value.
        fCF = ebit * (1 - taxRate) + depreciation + nonCash - capEx - changeCashFlow
        lblFreeCashFLow2.Text = fCF.ToString("c")
    End Sub

    ''' <summary>
    ''' Operating cash flow = (1 - tax rate) x (revenue - expenses) - investments + tax rate x
    ''' depreciation: 0.7 x (1000 - 600) - 100 + 0.3 x 50 gives $195.00.
    ''' </summary>
    Private Sub btnOperatingCashFlow3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOperatingCashFlow3.Click
        If txtTax3.Text = "" Or txtRevenue3.Text = "" Or txtExpense3.Text = "" Or txtInvestments3.Text = "" Or txtDepreciation3.Text = "" Then
            MsgBox("Fill in all fields")
            Exit Sub
        End If
        If Not IsNumeric(txtTax3.Text) Or Not IsNumeric(txtRevenue3.Text) Or Not IsNumeric(txtExpense3.Text) Or Not IsNumeric(txtInvestments3.Text) Or Not IsNumeric(txtDepreciation3.Text) Then
            MsgBox("Enter Numbers only")
            Exit Sub
        End If
        Dim taxRate As Double
        Dim revenue As Double
        Dim expense As Double
        Dim investments As Double
        Dim depreciation As Double
        ' The tax rate is again a fraction. It appears twice in the formula below, once reducing
        ' the operating profit and once scaling depreciation.
        taxRate = CDbl(txtTax3.Text)
        revenue = CDbl(txtRevenue3.Text)
        expense = CDbl(txtExpense3.Text)
        investments = CDbl(txtInvestments3.Text)
        depreciation = CDbl(txtDepreciation3.Text)
        Dim oCF As Double
        ' The last term, tax rate x depreciation, is the same product btnTaxShield6_Click shows on
        ' its own. In the example it contributes 0.3 x 50 = 15.
        oCF = (1 - taxRate) * (revenue - expense) - investments + taxRate * depreciation
        lblOperatingCashFlow3.Text = oCF.ToString("c")
    End Sub

    ''' <summary>
    ''' Straight-line depreciation a year = amount / years: 1000 over 4 years gives $250.00.
    ''' </summary>
    Private Sub btnDepreciatedAmount5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDepreciatedAmount5.Click
        If txtExpAmt5.Text = "" Or txtYear5.Text = "" Then
            MsgBox("Fill in all fields")
            Exit Sub
        End If
        If Not IsNumeric(txtExpAmt5.Text) Or Not IsNumeric(txtYear5.Text) Then
            MsgBox("Enter Numbers only")
            Exit Sub
        End If
        Dim amount As Double
        Dim years As Double
        amount = CDbl(txtExpAmt5.Text)
        ' Years is a Double, so a fractional life is accepted: 1000 over 2.5 years gives $400.00 a
        ' year.
        years = CDbl(txtYear5.Text)
        Dim dA As Double
        ' Zero years makes the divisor zero.
        dA = amount / years
        ' The currency format rounds the amount shown. 1000 / 3 = 333.333... appears as $333.33,
        ' so three displayed yearly amounts add up to one cent less than the total.
        lblDepreciatedAmount5.Text = dA.ToString("c")
    End Sub

    ''' <summary>
    ''' Tax shield = depreciation x tax rate: 200 at 0.3 gives $60.00.
    ''' </summary>
    Private Sub btnTaxShield6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTaxShield6.Click
        If txtDepreciation6.Text = "" Or txtTaxRate6.Text = "" Then
            MsgBox("Fill in all fields")
            Exit Sub
        End If
        If Not IsNumeric(txtDepreciation6.Text) Or Not IsNumeric(txtTaxRate6.Text) Then
            MsgBox("Enter Numbers only")
            Exit Sub
        End If
        Dim depreciation As Double
        Dim taxRate As Double
        depreciation = CDbl(txtDepreciation6.Text)
        taxRate = CDbl(txtTaxRate6.Text)
        Dim tS As Double
        ' There is no division or validation of range. A rate typed as a whole percent scales the
        ' result by 100: 200 x 30 gives $6,000.00 instead of $60.00.
        tS = depreciation * taxRate
        lblTaxShield6.Text = tS.ToString("c")
    End Sub

    ''' <summary>
    ''' Present value of a terminal value = TV / (1 + r) ^ (t - 1): 1210 at 0.1 in year 3 gives
    ''' 1210 / 1.21 = $1,000.00.
    ''' </summary>
    Private Sub btnTerminalValue3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTerminalValue3.Click
        If txtTV3.Text = "" Or txtDiscountRate3.Text = "" Or txtYearTerminated3.Text = "" Then
            MsgBox("Fill in all fields")
            Exit Sub
        End If
        If Not IsNumeric(txtTV3.Text) Or Not IsNumeric(txtDiscountRate3.Text) Or Not IsNumeric(txtYearTerminated3.Text) Then
            MsgBox("Enter Numbers only")
            Exit Sub
        End If
        Dim terminalValue As Double
        Dim discountRate As Double
        Dim yearTerminated As Double
        terminalValue = CDbl(txtTV3.Text)
        discountRate = CDbl(txtDiscountRate3.Text)
        ' The year is a Double and is not rounded. Year 2.5 discounts by 1.1 ^ 1.5, which is
        ' roughly 1.1537.
        yearTerminated = CDbl(txtYearTerminated3.Text)
        Dim pvTV As Double
        ' ^ binds tighter than /, so the growth factor is raised to its power before the division.
        ' Year 1 gives exponent 0, a factor of 1 and the value unchanged, while year 0 gives
        ' exponent -1 and multiplies the value by 1 + r.
        pvTV = terminalValue / (1 + discountRate) ^ (yearTerminated - 1)
        lblTerminalValue3.Text = pvTV.ToString("c")
    End Sub

    ''' <summary>
    ''' Real discount rate = (1 + nominal rate) / (1 + inflation rate) - 1: 0.1 nominal and 0.0476
    ''' inflation give about "5.00 %".
    ''' </summary>
    Private Sub btnRealDiscountRate2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRealDiscountRate2.Click
        If txtRnominal2.Text = "" Or txtRinflation2.Text = "" Then
            MsgBox("Fill in all fields")
            Exit Sub
        End If
        If Not IsNumeric(txtRnominal2.Text) Or Not IsNumeric(txtRinflation2.Text) Then
            MsgBox("Enter Numbers only")
            Exit Sub
        End If
        Dim nominalRate As Double
        Dim inflationRate As Double
        nominalRate = CDbl(txtRnominal2.Text)
        inflationRate = CDbl(txtRinflation2.Text)
        Dim rR As Double
        ' Divides the growth factors rather than subtracting the rates. 0.1 and 0.05 give 1.1 /
        ' 1.05 - 1 = 0.047619, shown as "4.76 %", not the 5.00 % a plain difference would give. An
        ' inflation rate of -1 makes the divisor zero.
        rR = (1 + nominalRate) / (1 + inflationRate) - 1
        ' The result goes to the control named Label6, not to a label named after the calculation,
        ' so any change to this output has to target that control.
        Label6.Text = Format(rR, "###,#0.00 %")
    End Sub

    ''' <summary>
    ''' Payout ratio = annual dividend / earnings per share: 2 of 5 gives "40.00 %".
    ''' </summary>
    Private Sub btnDividenPayoutRatio_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDividenPayoutRatio.Click
        If txtAnnualDividend.Text = "" Or txtEarningsPerShare.Text = "" Then
            MsgBox("Fill in all fields")
            Exit Sub
        End If
        If Not IsNumeric(txtAnnualDividend.Text) Or Not IsNumeric(txtEarningsPerShare.Text) Then
            MsgBox("Enter Numbers only")
            Exit Sub
        End If
        Dim annualDividend As Double
        Dim earningsPerShare As Double
        annualDividend = CDbl(txtAnnualDividend.Text)
        earningsPerShare = CDbl(txtEarningsPerShare.Text)
        Dim pR As Double
        ' A dividend larger than earnings gives more than 100 percent: 6 over 5 shows "120.00 %".
        ' Zero earnings give infinity.
        pR = annualDividend / earningsPerShare
        lblPayoutRatio.Text = Format(pR, "###,#0.00 %")
    End Sub

    ''' <summary>
    ''' Dividend cover = earnings per share / dividend per share, the inverse of the payout ratio:
    ''' 5 over 2 shows "2.50".
    ''' </summary>
    Private Sub btnDividendCover_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDividendCover.Click
        If txtDividendCoverEPS.Text = "" Or txtDividendCoverDPS.Text = "" Then
            MsgBox("Fill in all fields")
            Exit Sub
        End If
        If Not IsNumeric(txtDividendCoverEPS.Text) Or Not IsNumeric(txtDividendCoverDPS.Text) Then
            MsgBox("Enter Numbers only")
            Exit Sub
        End If
        Dim earningsPerShare As Double
        Dim dividendPerShare As Double
        earningsPerShare = CDbl(txtDividendCoverEPS.Text)
        dividendPerShare = CDbl(txtDividendCoverDPS.Text)
        Dim dC As Double
        ' Shown as a plain multiple. For the same nonzero pair of figures, this result times the
        ' payout handler's result is 1: 2.5 x 0.4.
        dC = earningsPerShare / dividendPerShare
        lblDividendCover.Text = Format(dC, "###,#0.00 ")
    End Sub

    ''' <summary>
    ''' Rate of return on a stock = (dividend + current market value - beginning market value) /
    ''' beginning market value: 2 + 110 - 100 over 100 gives "12.00 %".
    ''' </summary>
    Private Sub btnRateOFReturn4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRateOFReturn4.Click
        If txtDiv4.Text = "" Or txtCMarket4.Text = "" Or txtBMarket4.Text = "" Then
            MsgBox("Fill in all fields")
            Exit Sub
        End If
        If Not IsNumeric(txtDiv4.Text) Or Not IsNumeric(txtCMarket4.Text) Or Not IsNumeric(txtBMarket4.Text) Then
            MsgBox("Enter Numbers only")
            Exit Sub
        End If
        Dim dividend As Double
        Dim currentMarketValue As Double
        Dim beginningMarketValue As Double
        dividend = CDbl(txtDiv4.Text)
        currentMarketValue = CDbl(txtCMarket4.Text)
        ' The beginning value appears both as the subtracted term and as the divisor, so a zero
        ' there gives infinity.
        beginningMarketValue = CDbl(txtBMarket4.Text)
        Dim rOR As Double
        ' A price fall larger than the dividend gives a negative return: 2 + 90 - 100 over 100
        ' shows "-8.00 %".
        rOR = (dividend + currentMarketValue - beginningMarketValue) / beginningMarketValue
        lblRateOFReturn4.Text = Format(rOR, "###,#0.00 %")
    End Sub

    ''' <summary>
    ''' Capital allocation line: E(Rp) = Rf + (E(Ri) - Rf) / sdi x sdp. Rf 0.05, E(Ri) 0.13, sdi 0.2
    ''' and sdp 0.1 give 0.05 + 0.08 / 0.2 x 0.1 = "9.00 %".
    ''' </summary>
    Private Sub btnPortfolioReturn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPortfolioReturn.Click
        If txtRf1.Text = "" Or txtERi1.Text = "" Or txtSDi.Text = "" Or txtSDp.Text = "" Then
            MsgBox("Fill in all fields")
            Exit Sub
        End If
        If Not IsNumeric(txtRf1.Text) Or Not IsNumeric(txtERi1.Text) Or Not IsNumeric(txtSDi.Text) Or Not IsNumeric(txtSDp.Text) Then
            MsgBox("Enter Numbers only")
            Exit Sub
        End If
        Dim rf As Double
        Dim eRi As Double
        Dim sdi As Double
        Dim sdp As Double
        ' All rates are fractions. The two standard deviations only need to be in the same units
        ' as each other, since only their ratio sdp / sdi enters the result.
        rf = CDbl(txtRf1.Text)
        eRi = CDbl(txtERi1.Text)
        sdi = CDbl(txtSDi.Text)
        sdp = CDbl(txtSDp.Text)
        Dim eRp As Double
        ' / and * have the same precedence and run left to right, so the excess return is divided
        ' by sdi first and then scaled by sdp. A zero sdi makes that first step infinite.
        eRp = rf + (eRi - rf) / sdi * sdp
        lblPortfolioReturn1.Text = Format(eRp, "###,#0.00 %")
    End Sub

    ''' <summary>
    ''' Security market line: E(Ri) = Rf + Beta x (E(Rm) - Rf). Rf 0.04, beta 1.5 and E(Rm) 0.1 give
    ''' 0.04 + 1.5 x 0.06 = "13.00 %".
    ''' </summary>
    Private Sub btnExpectedRate2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExpectedRate2.Click
        If txtRf2.Text = "" Or txtBeta2.Text = "" Or txtRm2.Text = "" Then
            MsgBox("Fill in all fields")
            Exit Sub
        End If
        If Not IsNumeric(txtRf2.Text) Or Not IsNumeric(txtBeta2.Text) Or Not IsNumeric(txtRm2.Text) Then
            MsgBox("Enter Numbers only")
            Exit Sub
        End If
        Dim rf As Double
        Dim beta As Double
        Dim rm As Double
        rf = CDbl(txtRf2.Text)
        beta = CDbl(txtBeta2.Text)
        rm = CDbl(txtRm2.Text)
        Dim eRi As Double
        ' A beta of 1 returns the market rate itself and a beta of 0 returns the risk-free rate.
        ' With Rf 0.04 and E(Rm) 0.1 these show "10.00 %" and "4.00 %".
        eRi = rf + beta * (rm - rf)
        lblExpectedRate2.Text = Format(eRi, "###,#0.00 %")
    End Sub

    ''' <summary>
    ''' Taxable equivalent yield = tax-free rate / (1 - tax bracket): 0.06 in the 0.4 bracket gives
    ''' "10.00 %".
    ''' </summary>
    Private Sub btnTXEquivalent_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTXEquivalent.Click
        If txtTFRAte.Text = "" Or txtTXbracket.Text = "" Then
            MsgBox("Fill in all fields")
            Exit Sub
        End If
        If Not IsNumeric(txtTFRAte.Text) Or Not IsNumeric(txtTXbracket.Text) Then
            MsgBox("Enter Numbers only")
            Exit Sub
        End If
        Dim taxFreeRate As Double
        Dim taxBracket As Double
        taxFreeRate = CDbl(txtTFRAte.Text)
        ' The bracket has to be a fraction. Typing 40 gives 0.06 / -39, a small negative yield.
        taxBracket = CDbl(txtTXbracket.Text)
        Dim tEY As Double
        ' A bracket of exactly 1 makes the divisor zero.
        tEY = taxFreeRate / (1 - taxBracket)
        ' A bracket above 1 gives a negative yield: 0.06 / (1 - 1.2) shows "-30.00 %".
        lblTXEquivalent.Text = Format(tEY, "###,#0.00 %")
    End Sub

    ''' <summary>
    ''' Tax-free equivalent rate = rate of return x (1 - tax bracket), the inverse of the one above:
    ''' 0.1 in the 0.4 bracket gives "6.00 %".
    ''' </summary>
    Private Sub btnTXFreeEqvRate2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTXFreeEqvRate2.Click
        If txtROR2.Text = "" Or txtTXbracket2.Text = "" Then
            MsgBox("Fill in all fields")
            Exit Sub
        End If
        If Not IsNumeric(txtROR2.Text) Or Not IsNumeric(txtTXbracket2.Text) Then
            MsgBox("Enter Numbers only")
            Exit Sub
        End If
        Dim rateOfReturn As Double
        Dim taxBracket As Double
        rateOfReturn = CDbl(txtROR2.Text)
        taxBracket = CDbl(txtTXbracket2.Text)
        Dim tFR As Double
        ' There is no division here, so a bracket of 1 is accepted and gives zero: 0.1 x (1 - 1)
        ' shows "0.00 %".
        tFR = rateOfReturn * (1 - taxBracket)
        lblTXFreeEqvRate2.Text = Format(tFR, "###,#0.00 %")
    End Sub

    ''' <summary>
    ''' Coupon payment = coupon rate x face value: 0.05 of 1000 gives $50.00.
    ''' </summary>
    Private Sub btnCouponPmt3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCouponPmt3.Click
        If txtCouponRate3.Text = "" Or txtBondValue3.Text = "" Then
            MsgBox("Fill in all fields")
            Exit Sub
        End If
        If Not IsNumeric(txtCouponRate3.Text) Or Not IsNumeric(txtBondValue3.Text) Then
            MsgBox("Enter Numbers only")
            Exit Sub
        End If
        Dim couponRate As Double
        Dim bondValue As Double
        couponRate = CDbl(txtCouponRate3.Text)
        bondValue = CDbl(txtBondValue3.Text)
        Dim cP As Double
        ' The rate is applied once to the face value, so an annual rate gives the whole year's
        ' coupon. The handler does not split it into separate payments.
        cP = couponRate * bondValue
        lblCouponPmt3.Text = cP.ToString("c")
    End Sub

    ''' <summary>
    ''' Current yield = coupon payment / current bond price: 50 on a price of 800 gives "6.25 %".
    ''' </summary>
    Private Sub btnCurrentBondYield_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCurrentBondYield.Click
        If txtCouponPayment.Text = "" Or txtBondValue.Text = "" Then
            MsgBox("Fill in all fields")
            Exit Sub
        End If
        If Not IsNumeric(txtCouponPayment.Text) Or Not IsNumeric(txtBondValue.Text) Then
            MsgBox("Enter Numbers only")
            Exit Sub
        End If
        Dim couponPayment As Double
        Dim bondValue As Double
        couponPayment = CDbl(txtCouponPayment.Text)
        bondValue = CDbl(txtBondValue.Text)
        Dim cY As Double
        ' Divides by the price typed, not by the face value. The same 50 coupon gives "5.00 %" on
        ' a price of 1000 and "6.25 %" on 800, and a zero price gives infinity.
        cY = couponPayment / bondValue
        lblCurrentBondYield.Text = Format(cY, "###,#0.00 %")
    End Sub

    ''' <summary>
    ''' Bond equivalent of an option's strike = strike / (1 + risk-free rate) ^ years: 121 at 0.1 for
    ''' 2 years gives $100.00.
    ''' </summary>
    Private Sub btnBondEquivalent2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBondEquivalent2.Click
        If txtStrike2.Text = "" Or txtRFOptions2.Text = "" Or txtYearsOption2.Text = "" Then
            MsgBox("Fill in all fields")
            Exit Sub
        End If
        If Not IsNumeric(txtStrike2.Text) Or Not IsNumeric(txtRFOptions2.Text) Or Not IsNumeric(txtYearsOption2.Text) Then
            MsgBox("Enter Numbers only")
            Exit Sub
        End If
        Dim strike As Double
        Dim rf As Double
        Dim years As Double
        strike = CDbl(txtStrike2.Text)
        rf = CDbl(txtRFOptions2.Text)
        ' Fractional years are allowed because the exponent is a Double. Half a year at 0.1
        ' divides the strike by about 1.0488.
        years = CDbl(txtYearsOption2.Text)
        Dim bE As Double
        ' ^ is evaluated before /, so the strike is divided by the whole compounded factor: 1.1 ^
        ' 2 = 1.21 and 121 / 1.21 = 100. Zero years leaves the strike unchanged.
        bE = strike / (1 + rf) ^ years
        lblBondValue2.Text = bE.ToString("c")
    End Sub

    ''' <summary>
    ''' Opens a help page directly. Unlike the calculation handlers, it reads no field and writes no
    ''' label.
    ''' </summary>
    Private Sub btnMarkupRuleOfThumbHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMarkupRuleOfThumbHelp.Click
        System.Diagnostics.Process.Start("C:\Elvetia\MarkupRuleOfThumb.htm")
    End Sub

    ''' <summary>
    ''' The target is a .csv file, so which program opens it depends on the machine's file
    ''' association for that extension, not on this code.
    ''' </summary>
    Private Sub btnBreakeven_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBreakeven.Click
        System.Diagnostics.Process.Start("C:\Elvetia\BreakEvenAnalysis.csv")
    End Sub

    Private Sub btnRoiGrossContributions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRoiGrossContributions.Click
        System.Diagnostics.Process.Start("C:\Elvetia\RoiGrossContributions.csv")
    End Sub

    Private Sub btnLeverage2Ratio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeverage2Ratio.Click
        System.Diagnostics.Process.Start("C:\Elvetia\LeverageRatios.csv")
    End Sub

    ''' <summary>
    ''' Despite the button's name, this opens a .csv file, not an .htm page.
    ''' </summary>
    Private Sub Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Help.Click
        System.Diagnostics.Process.Start("C:\Elvetia\TerminalValue.csv")
    End Sub

    Private Sub brnDividendCoverHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles brnDividendCoverHelp.Click
        System.Diagnostics.Process.Start("C:\Elvetia\DividendCover.htm")
    End Sub

    ''' <summary>
    ''' Opens the .csv whose base name matches the .htm opened by btnHelpJensen_Click, so the two
    ''' buttons launch companion files on one topic.
    ''' </summary>
    Private Sub btnJensenSharpe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJensenSharpe.Click
        System.Diagnostics.Process.Start("C:\Elvetia\JensenSharpe.csv")
    End Sub

    Private Sub btnHelpJensen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelpJensen.Click
        System.Diagnostics.Process.Start("C:\Elvetia\JensenSharpe.htm")
    End Sub

    Private Sub btnBetaSDRegression_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBetaSDRegression.Click
        System.Diagnostics.Process.Start("C:\Elvetia\BetaRegression.csv")
    End Sub

    Private Sub btnHelpRegression_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelpRegression.Click
        System.Diagnostics.Process.Start("C:\Elvetia\Regression.htm")
    End Sub

    Private Sub btnPortfolioRegressionAnalysis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPortfolioRegressionAnalysis.Click
        System.Diagnostics.Process.Start("C:\Elvetia\RegressionAnalysis.csv")
    End Sub

    Private Sub btnBondTaxEquivalent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBondTaxEquivalent.Click
        System.Diagnostics.Process.Start("C:\Elvetia\TaxEquivalentYield.htm")
    End Sub

    Private Sub btnBondAnnualInterest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBondAnnualInterest.Click
        System.Diagnostics.Process.Start("C:\Elvetia\BondAnnualCoupon.csv")
    End Sub

    Private Sub btnHelpBondAnnualInterest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelpBondAnnualInterest.Click
        System.Diagnostics.Process.Start("C:\Elvetia\BondValue.htm")
    End Sub

    Private Sub btnBondSemiAnnualInterest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBondSemiAnnualInterest.Click
        System.Diagnostics.Process.Start("C:\Elvetia\BondSemiAnnualCoupon.csv")
    End Sub

    Private Sub btnYTM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYTM.Click
        System.Diagnostics.Process.Start("C:\Elvetia\BondYieldToMaturity.csv")
    End Sub

    Private Sub btnGoalseek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGoalseek.Click
        System.Diagnostics.Process.Start("C:\Elvetia\IrrGoalSeek.csv")
    End Sub

    Private Sub btnBondTreasury_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBondTreasury.Click
        System.Diagnostics.Process.Start("C:\Elvetia\TreasuryBill.csv")
    End Sub

    Private Sub btnStrategiesCharts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStrategiesCharts.Click
        System.Diagnostics.Process.Start("C:\Elvetia\CallPutOptions.htm")
    End Sub

    ''' <summary>
    ''' Opens the .htm whose base name matches the .csv launched by btnOptionsCalc_Click.
    ''' </summary>
    Private Sub btnStockBond_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStockBond.Click
        System.Diagnostics.Process.Start("C:\Elvetia\OptionStrategies.htm")
    End Sub

    Private Sub btnPutCallParity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPutCallParity.Click
        System.Diagnostics.Process.Start("C:\Elvetia\PutCallParity.htm")
    End Sub

    Private Sub btnOptionsPayoutMatrix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOptionsPayoutMatrix.Click
        System.Diagnostics.Process.Start("C:\Elvetia\OptionPayoutMatrix.htm")
    End Sub

    Private Sub btnOptionsGreeksHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOptionsGreeksHelp.Click
        System.Diagnostics.Process.Start("C:\Elvetia\OptionGreeks.htm")
    End Sub

    Private Sub btnPutCallArbRules_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPutCallArbRules.Click
        System.Diagnostics.Process.Start("C:\Elvetia\PutCallArbitrage.htm")
    End Sub

    Private Sub BtnDerivativeWebsitesHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDerivativeWebsitesHelp.Click
        System.Diagnostics.Process.Start("C:\Elvetia\DerivativeWebsites.htm")
    End Sub

    ''' <summary>
    ''' Despite its name, this opens a different file from btnPutCallParity_Click, which opens an
    ''' .htm, and from btnOptionsCalc2_Click, which opens the .csv carrying the parity name.
    ''' </summary>
    Private Sub brnPutCallParity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles brnPutCallParity.Click
        System.Diagnostics.Process.Start("C:\Elvetia\BlackScholes.csv")
    End Sub

    Private Sub btnOptionsCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOptionsCalc.Click
        System.Diagnostics.Process.Start("C:\Elvetia\OptionStrategies.csv")
    End Sub

    Private Sub btnOptionsCalc2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOptionsCalc2.Click
        System.Diagnostics.Process.Start("C:\Elvetia\PutCallParity.csv")
    End Sub

    Private Sub btnOptionGreeks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOptionGreeks.Click
        System.Diagnostics.Process.Start("C:\Elvetia\OptionGreeks.csv")
    End Sub

    Private Sub BtnMernton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMernton.Click
        System.Diagnostics.Process.Start("C:\Elvetia\MertonModel.csv")
    End Sub

    Private Sub BtnInterestRateSwap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnInterestRateSwap.Click
        System.Diagnostics.Process.Start("C:\Elvetia\InterestRateSwap.csv")
    End Sub

    Private Sub btnIndexFutures_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIndexFutures.Click
        System.Diagnostics.Process.Start("C:\Elvetia\IndexFutures.csv")
    End Sub

    Private Sub btnWarrant_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWarrant.Click
        System.Diagnostics.Process.Start("C:\Elvetia\WarrantHedging.csv")
    End Sub

    Private Sub btnSwapEquilibrium_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSwapEquilibrium.Click
        System.Diagnostics.Process.Start("C:\Elvetia\SwapEquilibrium.csv")
    End Sub

    Private Sub btnOptionsBinomialPricingCRR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOptionsBinomialPricingCRR.Click
        System.Diagnostics.Process.Start("C:\Elvetia\BinomialCRR.csv")
    End Sub

    Private Sub btnBinomialPricingRiskNeutral_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBinomialPricingRiskNeutral.Click
        System.Diagnostics.Process.Start("C:\Elvetia\BinomialRiskNeutral.csv")
    End Sub

    Private Sub btnSpotMaketCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSpotMaketCalc.Click
        System.Diagnostics.Process.Start("C:\Elvetia\SpotMarket.csv")
    End Sub

    ''' <summary>
    ''' Pairs with btnSpotMaketCalc_Click above, opening the .htm of the same base name where that
    ''' handler opens the .csv.
    ''' </summary>
    Private Sub btnSpotMaketCalcHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSpotMaketCalcHelp.Click
        System.Diagnostics.Process.Start("C:\Elvetia\SpotMarket.htm")
    End Sub

    Private Sub btnFisherEffect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFisherEffect.Click
        System.Diagnostics.Process.Start("C:\Elvetia\FisherEffect.csv")
    End Sub

    Private Sub BtnFisherEffectHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFisherEffectHelp.Click
        System.Diagnostics.Process.Start("C:\Elvetia\FisherEffect.htm")
    End Sub

    ''' <summary>
    ''' Opens a local .csv file. Nothing in this handler contacts a web service.
    ''' </summary>
    Private Sub btnCurrencyRateCalcMSN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCurrencyRateCalcMSN.Click
        System.Diagnostics.Process.Start("C:\Elvetia\InterestRateParity.csv")
    End Sub

    Private Sub btnOptionsTransactions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOptionsTransactions.Click
        System.Diagnostics.Process.Start("C:\Elvetia\OptionsTransactions.csv")
    End Sub

    Private Sub btnCommodityMarginHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCommodityMarginHelp.Click
        System.Diagnostics.Process.Start("C:\Elvetia\CommodityMargin.htm")
    End Sub

    Private Sub btnGarmanKohlhagencalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGarmanKohlhagencalc.Click
        System.Diagnostics.Process.Start("C:\Elvetia\GarmanKohlhagen.csv")
    End Sub

    Private Sub btnGarmanKohlhagenCalcHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGarmanKohlhagenCalcHelp.Click
        System.Diagnostics.Process.Start("C:\Elvetia\GarmanKohlhagen.htm")
    End Sub

    ''' <summary>
    ''' Opens the .csv, while btnForwarForward_Click below opens the .htm with the same base name.
    ''' </summary>
    Private Sub btnForwardForwardFRA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForwardForwardFRA.Click
        System.Diagnostics.Process.Start("C:\Elvetia\ForwardRateAgreement.csv")
    End Sub

    Private Sub btnForwarForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForwarForward.Click
        System.Diagnostics.Process.Start("C:\Elvetia\ForwardRateAgreement.htm")
    End Sub

    Private Sub btnEconomicsFormula_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEconomicsFormula.Click
        System.Diagnostics.Process.Start("C:\Elvetia\EconomicsFormulas.htm")
    End Sub

    Private Sub btnEconomicsTotalCost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEconomicsTotalCost.Click
        System.Diagnostics.Process.Start("C:\Elvetia\TotalCost.csv")
    End Sub

    Private Sub btnPriceElasticity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPriceElasticity.Click
        System.Diagnostics.Process.Start("C:\Elvetia\PriceElasticity.csv")
    End Sub

    Private Sub btnPriceElasticityHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPriceElasticityHelp.Click
        System.Diagnostics.Process.Start("C:\Elvetia\PriceElasticity.htm")
    End Sub

    Private Sub btnEconomicsSpreadsheetACMC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEconomicsSpreadsheetACMC.Click
        System.Diagnostics.Process.Start("C:\Elvetia\CostIncomeStatement.csv")
    End Sub

    Private Sub btnEconomicsQBE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEconomicsQBE.Click
        System.Diagnostics.Process.Start("C:\Elvetia\BreakEvenOperatingLeverage.csv")
    End Sub

    ''' <summary>
    ''' Companion to btnEconomicsQBE_Click, opening the .htm of the same base name as that handler's
    ''' .csv.
    ''' </summary>
    Private Sub btnEconomicsQbeDolHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEconomicsQbeDolHelp.Click
        System.Diagnostics.Process.Start("C:\Elvetia\BreakEvenOperatingLeverage.htm")
    End Sub

    Private Sub btnEconomicsBECalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEconomicsBECalc.Click
        System.Diagnostics.Process.Start("C:\Elvetia\BreakEvenCalculator.csv")
    End Sub

    Private Sub btnEconomicsEOLCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEconomicsEOLCalc.Click
        System.Diagnostics.Process.Start("C:\Elvetia\OperatingLeverage.csv")
    End Sub

    Private Sub btnEconomicsMonopolyPricing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEconomicsMonopolyPricing.Click
        System.Diagnostics.Process.Start("C:\Elvetia\PricingPower.csv")
    End Sub

    Private Sub brnPriceDescrimination_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles brnPriceDescrimination.Click
        System.Diagnostics.Process.Start("C:\Elvetia\PriceDiscrimination.csv")
    End Sub

    Private Sub btnEconomicsLerner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEconomicsLerner.Click
        System.Diagnostics.Process.Start("C:\Elvetia\LernerIndex.csv")
    End Sub

    Private Sub btnEconomicsProfitCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEconomicsProfitCalc.Click
        System.Diagnostics.Process.Start("C:\Elvetia\ProfitElasticity.csv")
    End Sub

    Private Sub btnProjectionsValuation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProjectionsValuation.Click
        System.Diagnostics.Process.Start("C:\Elvetia\Projections.csv")
    End Sub

    Private Sub btnOpsMgmtDecTree_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpsMgmtDecTree.Click
        System.Diagnostics.Process.Start("C:\Elvetia\DecisionTree.csv")
    End Sub

    ''' <summary>
    ''' Like the other valuation buttons, this computes nothing on the form. The arithmetic is left
    ''' to whatever program opens the file.
    ''' </summary>
    Private Sub btnIrrValuation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIrrValuation.Click
        System.Diagnostics.Process.Start("C:\Elvetia\InternalRateOfReturn.csv")
    End Sub

    Private Sub btnNPVValuation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNPVValuation.Click
        System.Diagnostics.Process.Start("C:\Elvetia\NpvPerpetuity.csv")
    End Sub

    Private Sub btnWACCConstantValuation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWACCConstantValuation.Click
        System.Diagnostics.Process.Start("C:\Elvetia\WaccConstantDebt.csv")
    End Sub

    Private Sub btnIdenticalTwinsValuation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIdenticalTwinsValuation.Click
        System.Diagnostics.Process.Start("C:\Elvetia\AssetBeta.csv")
    End Sub

    Private Sub btnWACCChangeRatio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWACCChangeRatio.Click
        System.Diagnostics.Process.Start("C:\Elvetia\WaccChangingDebtRatios.csv")
    End Sub

    Private Sub btnWACCChangeValue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWACCChangeValue.Click
        System.Diagnostics.Process.Start("C:\Elvetia\WaccChangingDebtValues.csv")
    End Sub

    Private Sub btnApvRatioPerpetualDebt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApvRatioPerpetualDebt.Click
        System.Diagnostics.Process.Start("C:\Elvetia\ApvPerpetualDebtRatios.csv")
    End Sub

    Private Sub btnApvRatioDebtPaid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApvRatioDebtPaid.Click
        System.Diagnostics.Process.Start("C:\Elvetia\ApvDebtPaidOffRatios.csv")
    End Sub

    Private Sub btnApvValuePerpetualDebt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApvValuePerpetualDebt.Click
        System.Diagnostics.Process.Start("C:\Elvetia\ApvPerpetualDebtValues.csv")
    End Sub

    ''' <summary>
    ''' Last launcher in the class. Like every Process.Start call here, it throws if the file is
    ''' absent, and nothing in the handler catches that exception.
    ''' </summary>
    Private Sub btnApvValueDebtPaidOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApvValueDebtPaidOff.Click
        System.Diagnostics.Process.Start("C:\Elvetia\ApvDebtPaidOffValues.csv")
    End Sub

End Class
