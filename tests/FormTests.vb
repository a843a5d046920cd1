Imports System.Globalization
Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the MBACalc window as a user does: fields typed, the button's tab selected, the button
''' clicked. A MsgBox is modal, so Press closes it itself and hands back the text it showed.
''' </summary>
Public Class FormTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets a fresh instance, so every test starts from a newly shown window that Dispose
    ''' closes again.
    ''' </summary>
    Private ReadOnly form As MBACalc

    ''' <summary>
    ''' Tests run one at a time across the assembly because they share the process-wide
    ''' Application.OpenForms list, which Press scans for message boxes.
    ''' </summary>
    Public Sub New()
        ' With en-US culture, "0.4" parses with a dot decimal point and results format as
        ' "$1,000.00" or "40.00 %". The expected strings in the theories depend on this.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        form = New MBACalc()
        form.Show()
        ' Lets the newly shown window handle its pending messages before a test touches its
        ' controls.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Closing before disposing leaves no window of this test in Application.OpenForms, where the
    ''' next test's timer would otherwise treat it as a message box.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
        form.Dispose()
    End Sub

    Private Function Find(name As String) As Control
        ' Searches the whole control tree, not just top-level controls. Single throws when no
        ' control or more than one control has the name, so a mistyped name in the test data fails
        ' loudly.
        Return form.Controls.Find(name, True).Single()
    End Function

    ''' <summary>Fills the fields given as name, value pairs, clicks the button and returns the
    ''' text of the message box it showed, or Nothing.</summary>
    Private Function Press(button As String, ParamArray fields() As String) As String
        ' Fields come as name, value pairs and need an even count. For ("txtCost", "60",
        ' "txtGrossMargin", "0.4"), i takes 0 and 2, setting txtCost to 60 and txtGrossMargin to
        ' 0.4. Fields not named keep whatever text they already held.
        For i As Integer = 0 To fields.Length - 1 Step 2
            Find(fields(i)).Text = fields(i + 1)
        Next
        Dim target = CType(Find(button), Button)
        Dim tabs = CType(Find("tabCalculators"), TabControl)
        Dim page As Control = target
        ' Walks up the parents to the tab page holding the button. The button must sit inside some
        ' TabPage; otherwise the walk runs past the top and fails on Nothing.
        Do Until TypeOf page Is TabPage
            page = page.Parent
        Loop
        ' PerformClick does nothing for a control that cannot be selected, and a button on a tab
        ' that is not shown is not visible. So its tab must be brought to the front before the
        ' click.
        tabs.SelectedTab = CType(page, TabPage)
        Application.DoEvents()
        Dim shown As String = Nothing
        ' A message box blocks inside PerformClick until it is closed, but its modal loop still
        ' runs this UI-thread timer. That lets the Tick handler close the box from within the
        ' click.
        Dim closer As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler closer.Tick,
            Sub()
                ' Every open form other than the main window is taken for the message box. Its
                ' text is read from a non-public instance field named msgbox_text on the box's own
                ' type. If several boxes appear, shown keeps the last one read.
                For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot form).ToList()
                    shown = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                    box.Close()
                Next
            End Sub
        closer.Start()
        Try
            target.PerformClick()
        Finally
            ' Stopping in Finally keeps the timer from firing after a click that throws, which is
            ' the path Opens relies on.
            closer.Stop()
        End Try
        ' Stays Nothing when the click showed no message box within its run.
        Return shown
    End Function

    Private Function Shows(label As String) As String
        Return Find(label).Text
    End Function

    ''' <summary>Clicks a button whose handler hands a document to Process.Start, which Mono cannot pass
    ''' to a viewer, and returns the path that the handler gave it.</summary>
    Private Function Opens(button As String) As String
        ' The click is expected to end in a Win32Exception raised by Process.Start, and the
        ' handler's frame is still on that exception's stack trace.
        Dim failed = Assert.Throws(Of System.ComponentModel.Win32Exception)(Function() Press(button))
        ' The first frame whose method is declared on MBACalc is taken as the button's click
        ' handler. Frames whose method cannot be resolved are skipped.
        Dim handler = New StackTrace(failed).GetFrames().Select(Function(f) f.GetMethod()).First(Function(m) m IsNot Nothing AndAlso m.DeclaringType Is GetType(MBACalc))
        Dim il = handler.GetMethodBody().GetILAsByteArray()
        ' Finds the first &H72 byte in the handler's body and reads the four bytes after it as a
        ' string token. ResolveString turns that token back into the literal, so the result is the
        ' first string constant that byte introduces, taken to be the document path.
        Return handler.Module.ResolveString(BitConverter.ToInt32(il, Array.IndexOf(il, CByte(&H72)) + 1))
    End Function

    <Fact>
    Public Sub FormStartsWithItsFourteenTabs()
        Dim tabs = CType(Find("tabCalculators"), TabControl)
        ' The window must open with 14 tab pages, the first captioned "Marketing", and with an
        ' icon set.
        Assert.Equal(14, tabs.TabPages.Count)
        Assert.Equal("Marketing", tabs.TabPages(0).Text)
        Assert.NotNull(form.Icon)
    End Sub

    ''' <summary>
    ''' Each row gives the button, the result label and the exact expected label text, then name,
    ''' value pairs for the inputs. Trailing spaces, as in "2.00 ", are part of the expected text.
    ''' </summary>
    <Theory>
    <InlineData("btnSellingPrice", "lblSellingPrice", "$100.00", "txtCost", "60", "txtGrossMargin", "0.4")>
    <InlineData("btnGrossMargin", "lblGm", "40.00 %", "txtSpgm", "100", "txtCogm", "60")>
    <InlineData("btnMarkup", "lblSpmu", "66.67 %", "txtSpmu", "100", "txtComu", "60")>
    <InlineData("btnSellingPrice4", "lblSP4", "$90.00", "txtCost4", "60", "txtMarkup4", "0.5")>
    <InlineData("btnVolumeBreakEven5", "lblVolume", "200.00", "txtFixedCost5", "1000", "txtUnitSellingPrice5", "15", "txtVariableCost5", "10")>
    <InlineData("btnUnitCosts6", "lblUnitCost6", "$9.00", "txtVariableCosts6", "4", "txtUnits6", "200", "txtFixedCosts6", "1000")>
    <InlineData("btnCurrentRatio", "lblCurrentRatio1", "2.00 ", "txtCurrentAssets1", "300", "txtCurrentLiabilities", "150")>
    <InlineData("btnQuickRatio2", "lblQuickRatio2", "1.50 ", "txtLiquidAssets2", "150", "txtCurLiab2", "100")>
    <InlineData("btnCFO3", "lblCfo3", "0.75 ", "txtCashFlowOperations3", "90", "txtAveCurrentLiabilities3", "120")>
    <InlineData("btnDebt4", "lblDebtEquityRatio", "2.00 ", "txtTotalLiabilities4", "500", "txtEQ4", "250")>
    <InlineData("btnCFO5", "lblCFO5", "0.50 ", "txtCashOperations5", "300", "txtTotalLiabilities5", "600")>
    <InlineData("btnNWC1", "lblNWC1", "$100.00", "txtInventory1", "100", "txtAcctsRec1", "50", "txtOAssets1", "25", "txtAcctsPayable1", "40", "txtOCLiabilities1", "35")>
    <InlineData("btnFreeCashFlow", "lblFreeCashFLow2", "$110.00", "txtEBIT22", "200", "txtTaXRate3", "0.3", "txtDepreciation2", "30", "txtNonCash2", "10", "txtCapEx2", "50", "txtChangCashFlow2", "20")>
    <InlineData("btnOperatingCashFlow3", "lblOperatingCashFlow3", "$195.00", "txtTax3", "0.3", "txtRevenue3", "1000", "txtExpense3", "600", "txtInvestments3", "100", "txtDepreciation3", "50")>
    <InlineData("btnDepreciatedAmount5", "lblDepreciatedAmount5", "$250.00", "txtExpAmt5", "1000", "txtYear5", "4")>
    <InlineData("btnTaxShield6", "lblTaxShield6", "$60.00", "txtDepreciation6", "200", "txtTaxRate6", "0.3")>
    <InlineData("btnTerminalValue3", "lblTerminalValue3", "$1,000.00", "txtTV3", "1210", "txtDiscountRate3", "0.1", "txtYearTerminated3", "3")>
    <InlineData("btnRealDiscountRate2", "Label6", "5.00 %", "txtRnominal2", "0.1", "txtRinflation2", "0.0476")>
    <InlineData("btnDividenPayoutRatio", "lblPayoutRatio", "40.00 %", "txtAnnualDividend", "2", "txtEarningsPerShare", "5")>
    <InlineData("btnDividendCover", "lblDividendCover", "2.50 ", "txtDividendCoverEPS", "5", "txtDividendCoverDPS", "2")>
    <InlineData("btnRateOFReturn4", "lblRateOFReturn4", "12.00 %", "txtDiv4", "2", "txtCMarket4", "110", "txtBMarket4", "100")>
    <InlineData("btnPortfolioReturn", "lblPortfolioReturn1", "9.00 %", "txtRf1", "0.05", "txtERi1", "0.13", "txtSDi", "0.2", "txtSDp", "0.1")>
    <InlineData("btnExpectedRate2", "lblExpectedRate2", "13.00 %", "txtRf2", "0.04", "txtBeta2", "1.5", "txtRm2", "0.1")>
    <InlineData("btnTXEquivalent", "lblTXEquivalent", "10.00 %", "txtTFRAte", "0.06", "txtTXbracket", "0.4")>
    <InlineData("btnTXFreeEqvRate2", "lblTXFreeEqvRate2", "6.00 %", "txtROR2", "0.1", "txtTXbracket2", "0.4")>
    <InlineData("btnCouponPmt3", "lblCouponPmt3", "$50.00", "txtCouponRate3", "0.05", "txtBondValue3", "1000")>
    <InlineData("btnCurrentBondYield", "lblCurrentBondYield", "6.25 %", "txtCouponPayment", "50", "txtBondValue", "800")>
    <InlineData("btnBondEquivalent2", "lblBondValue2", "$100.00", "txtStrike2", "121", "txtRFOptions2", "0.1", "txtYearsOption2", "2")>
    Public Sub CalculateShowsTheResult(button As String, label As String, expected As String, ParamArray fields() As String)
        ' A valid calculation must finish without showing any message box, so Press returns
        ' Nothing.
        Assert.Null(Press(button, fields))
        Assert.Equal(expected, Shows(label))
        ' Only the first named field is blanked, and the others keep their values from the first
        ' press. The calculation must then refuse with "Fill in all fields" and leave the earlier
        ' result in the label.
        Assert.Equal("Fill in all fields", Press(button, fields(0), ""))
        Assert.Equal(expected, Shows(label))
    End Sub

    <Fact>
    Public Sub LettersAskForNumbersOnlyAndKeepTheResult()
        ' Gives the label a known result of $100.00 first, so the next step can check that a bad
        ' input leaves it unchanged.
        Press("btnSellingPrice", "txtCost", "60", "txtGrossMargin", "0.4")
        ' Only txtCost is changed to letters, while txtGrossMargin still holds 0.4. This isolates
        ' the non-numeric field as the cause of the message.
        Assert.Equal("Enter Numbers only", Press("btnSellingPrice", "txtCost", "sixty"))
        Assert.Equal("$100.00", Shows("lblSellingPrice"))
    End Sub

    ''' <summary>The markup calculation reads its second field as the cost, so the label beside it
    ''' must say so.</summary>
    <Fact>
    Public Sub MarkupNamesItsCostField()
        ' The caption is held in a control named TextBox10 and read through its Text.
        Assert.Equal("Cost", Shows("TextBox10"))
    End Sub

    ''' <summary>
    ''' Each row pairs a button with the file name its handler passes to Process.Start. Several
    ''' buttons share "ad.htm".
    ''' </summary>
    <Theory>
    <InlineData("btnCFOExpenditures", "ad.htm")>
    <InlineData("btnIntCoverage1", "ad.htm")>
    <InlineData("btnBurden", "ad.htm")>
    <InlineData("btnAccountsReceivableTurnover1", "ad.htm")>
    <InlineData("btnInventoryTurnover2", "ad.htm")>
    <InlineData("btnlblAveAP3", "ad.htm")>
    <InlineData("btnDaysOutstanding", "ad.htm")>
    <InlineData("btnInventoryHeldRatio5", "ad.htm")>
    <InlineData("btnDaysAccountsPayableOutstanding6", "ad.htm")>
    <InlineData("btnROA1", "ad.htm")>
    <InlineData("btnGrossMarginRatio2", "ad.htm")>
    <InlineData("btnProfitMarginRatio", "ad.htm")>
    <InlineData("btnROCE4", "ad.htm")>
    <InlineData("btnEarningsPerShare5", "ad.htm")>
    <InlineData("btnPresentValue1", "ad.htm")>
    <InlineData("btnFutureValue2", "ad.htm")>
    <InlineData("btnlblPerpetuity3", "ad.htm")>
    <InlineData("btnAmount4", "ad.htm")>
    <InlineData("btnPVAnnuity5", "ad.htm")>
    <InlineData("btnAnnuityAmount6", "ad.htm")>
    <InlineData("btnPerpetuityGrowing7", "ad.htm")>
    <InlineData("btnNPV8", "ad.htm")>
    <InlineData("btnMarkupRuleOfThumbHelp", "MarkupRuleOfThumb.htm")>
    <InlineData("btnBreakeven", "BreakEvenAnalysis.csv")>
    <InlineData("btnRoiGrossContributions", "RoiGrossContributions.csv")>
    <InlineData("btnLeverage2Ratio", "LeverageRatios.csv")>
    <InlineData("Help", "TerminalValue.csv")>
    <InlineData("brnDividendCoverHelp", "DividendCover.htm")>
    <InlineData("btnJensenSharpe", "JensenSharpe.csv")>
    <InlineData("btnHelpJensen", "JensenSharpe.htm")>
    <InlineData("btnBetaSDRegression", "BetaRegression.csv")>
    <InlineData("btnHelpRegression", "Regression.htm")>
    <InlineData("btnPortfolioRegressionAnalysis", "RegressionAnalysis.csv")>
    <InlineData("btnBondTaxEquivalent", "TaxEquivalentYield.htm")>
    <InlineData("btnBondAnnualInterest", "BondAnnualCoupon.csv")>
    <InlineData("btnHelpBondAnnualInterest", "BondValue.htm")>
    <InlineData("btnBondSemiAnnualInterest", "BondSemiAnnualCoupon.csv")>
    <InlineData("btnYTM", "BondYieldToMaturity.csv")>
    <InlineData("btnGoalseek", "IrrGoalSeek.csv")>
    <InlineData("btnBondTreasury", "TreasuryBill.csv")>
    <InlineData("btnStrategiesCharts", "CallPutOptions.htm")>
    <InlineData("btnStockBond", "OptionStrategies.htm")>
    <InlineData("btnPutCallParity", "PutCallParity.htm")>
    <InlineData("btnOptionsPayoutMatrix", "OptionPayoutMatrix.htm")>
    <InlineData("btnOptionsGreeksHelp", "OptionGreeks.htm")>
    <InlineData("btnPutCallArbRules", "PutCallArbitrage.htm")>
    <InlineData("BtnDerivativeWebsitesHelp", "DerivativeWebsites.htm")>
    <InlineData("brnPutCallParity", "BlackScholes.csv")>
    <InlineData("btnOptionsCalc", "OptionStrategies.csv")>
    <InlineData("btnOptionsCalc2", "PutCallParity.csv")>
    <InlineData("btnOptionGreeks", "OptionGreeks.csv")>
    <InlineData("BtnMernton", "MertonModel.csv")>
    <InlineData("BtnInterestRateSwap", "InterestRateSwap.csv")>
    <InlineData("btnIndexFutures", "IndexFutures.csv")>
    <InlineData("btnWarrant", "WarrantHedging.csv")>
    <InlineData("btnSwapEquilibrium", "SwapEquilibrium.csv")>
    <InlineData("btnOptionsBinomialPricingCRR", "BinomialCRR.csv")>
    <InlineData("btnBinomialPricingRiskNeutral", "BinomialRiskNeutral.csv")>
    <InlineData("btnSpotMaketCalc", "SpotMarket.csv")>
    <InlineData("btnSpotMaketCalcHelp", "SpotMarket.htm")>
    <InlineData("btnFisherEffect", "FisherEffect.csv")>
    <InlineData("BtnFisherEffectHelp", "FisherEffect.htm")>
    <InlineData("btnCurrencyRateCalcMSN", "InterestRateParity.csv")>
    <InlineData("btnOptionsTransactions", "OptionsTransactions.csv")>
    <InlineData("btnCommodityMarginHelp", "CommodityMargin.htm")>
    <InlineData("btnGarmanKohlhagencalc", "GarmanKohlhagen.csv")>
    <InlineData("btnGarmanKohlhagenCalcHelp", "GarmanKohlhagen.htm")>
    <InlineData("btnForwardForwardFRA", "ForwardRateAgreement.csv")>
    <InlineData("btnForwarForward", "ForwardRateAgreement.htm")>
    <InlineData("btnEconomicsFormula", "EconomicsFormulas.htm")>
    <InlineData("btnEconomicsTotalCost", "TotalCost.csv")>
    <InlineData("btnPriceElasticity", "PriceElasticity.csv")>
    <InlineData("btnPriceElasticityHelp", "PriceElasticity.htm")>
    <InlineData("btnEconomicsSpreadsheetACMC", "CostIncomeStatement.csv")>
    <InlineData("btnEconomicsQBE", "BreakEvenOperatingLeverage.csv")>
    <InlineData("btnEconomicsQbeDolHelp", "BreakEvenOperatingLeverage.htm")>
    <InlineData("btnEconomicsBECalc", "BreakEvenCalculator.csv")>
    <InlineData("btnEconomicsEOLCalc", "OperatingLeverage.csv")>
    <InlineData("btnEconomicsMonopolyPricing", "PricingPower.csv")>
    <InlineData("brnPriceDescrimination", "PriceDiscrimination.csv")>
    <InlineData("btnEconomicsLerner", "LernerIndex.csv")>
    <InlineData("btnEconomicsProfitCalc", "ProfitElasticity.csv")>
    <InlineData("btnProjectionsValuation", "Projections.csv")>
    <InlineData("btnOpsMgmtDecTree", "DecisionTree.csv")>
    <InlineData("btnIrrValuation", "InternalRateOfReturn.csv")>
    <InlineData("btnNPVValuation", "NpvPerpetuity.csv")>
    <InlineData("btnWACCConstantValuation", "WaccConstantDebt.csv")>
    <InlineData("btnIdenticalTwinsValuation", "AssetBeta.csv")>
    <InlineData("btnWACCChangeRatio", "WaccChangingDebtRatios.csv")>
    <InlineData("btnWACCChangeValue", "WaccChangingDebtValues.csv")>
    <InlineData("btnApvRatioPerpetualDebt", "ApvPerpetualDebtRatios.csv")>
    <InlineData("btnApvRatioDebtPaid", "ApvDebtPaidOffRatios.csv")>
    <InlineData("btnApvValuePerpetualDebt", "ApvPerpetualDebtValues.csv")>
    <InlineData("btnApvValueDebtPaidOff", "ApvDebtPaidOffValues.csv")>
    Public Sub ButtonOpensItsShippedDocument(button As String, document As String)
        ' The handler's path must be the fixed folder C:\Elvetia joined with the document name.
        Assert.Equal("C:\Elvetia\" & document, Opens(button))
        ' The same document must also exist in the Elvetia folder four levels above the test run's
        ' base directory. The document name is given as the failure message, so a missing file is
        ' named in the report.
        Assert.True(IO.File.Exists(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "Elvetia", document)), document)
    End Sub
End Class
