<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The rate engine as the quote panel calls it: one Inputs per insured, priced by Calculate.
''' </summary>
Public Class EngineTests

    ''' <summary>
    ''' Builds one insured's Inputs from the nine quote-panel fields; each call returns a new
    ''' object, so a test can change a field on it afterwards and price it again.
    ''' </summary>
    Private Shared Function Quote(state As State, age As Integer, units As Decimal, benefit As Benefit, elim As Elim,
                                  inflation As Inflation, married As Married, rateclass As Rateclass, mode As Mode) As Inputs
        Return New Inputs With {.State = state, .Age = age, .Units = units, .Benefit = benefit, .Elim = elim,
            .Inflation = inflation, .Married = married, .Rateclass = rateclass, .Mode = mode}
    End Function

    <Fact>
    Public Sub RefreshStateQuoteIsPricedWithItsRefreshFactors()
        ' Alabama at 50, 100 units, annual: the total and the inflation-adjusted total are both
        ' expected at 878.40, and adjustments 1 and 3 have factor 1, so the adjustment leaves this
        ' quote's premium unchanged.
        Dim o = New DrariNoRateEngine().Calculate(Quote(State.Alabama, 50, 100, Benefit.Years3, Elim.Days90,
            Inflation.Compound5, Married.SingleOneInsured, Rateclass.ClassSelect, Mode.Annual))
        Assert.Equal(ErrorCodeEnum.Error_None, o.ErrorMessage.Code)
        Assert.Equal(878.4D, o.Total.Annualized)
        Assert.Equal(878.4D, o.TotalWithInflationAdjustment.Annualized)
        Assert.Equal(1D, o.InflationAdjustment1.Factor)
        Assert.Equal(1D, o.InflationAdjustment3.Factor)
    End Sub

    <Fact>
    Public Sub MonthlyQuoteInAllFourRefreshBlocksGivesItsModalPremium()
        ' In monthly mode the annualized figure is twelve times the modal one: 134.65 × 12 =
        ' 1615.80.
        Dim o = New DrariNoRateEngine().Calculate(Quote(State.Georgia, 60, 150, Benefit.Years5, Elim.Days60,
            Inflation.Simple5, Married.MarriedOneInsured, Rateclass.ClassPreferred, Mode.Monthly))
        Assert.Equal(134.65D, o.TotalWithInflationAdjustment.Modal)
        Assert.Equal(1615.8D, o.TotalWithInflationAdjustment.Annualized)
        Assert.Equal(1D, o.InflationAdjustment4.Factor)
    End Sub

    <Fact>
    Public Sub StateWithoutRefreshKeepsItsTotalAsThePremium()
        ' For this California quote the adjusted total must equal the plain total, both annualized
        ' and per payment.
        Dim o = New DrariNoRateEngine().Calculate(Quote(State.California, 45, 200, Benefit.Unlimited, Elim.Days90,
            Inflation.Compound5, Married.SingleOneInsured, Rateclass.ClassSelect, Mode.Annual))
        Assert.Equal(3681.24D, o.Total.Annualized)
        Assert.Equal(o.Total.Annualized, o.TotalWithInflationAdjustment.Annualized)
        Assert.Equal(o.Total.Modal, o.TotalWithInflationAdjustment.Modal)
    End Sub

    <Fact>
    Public Sub PartnershipStateRefusesAQualifyingQuoteWithoutPartnership()
        ' One engine prices the same Inputs twice, before and after Partnership is set, so the two
        ' results differ only by that field.
        Dim engine As New DrariNoRateEngine()
        Dim i = Quote(State.Florida, 55, 100, Benefit.Years4, Elim.Days90,
            Inflation.Compound5, Married.SingleOneInsured, Rateclass.ClassSelect, Mode.Annual)
        Dim refused = engine.Calculate(i)
        ' A refused quote comes back with its error code and a zero total rather than an
        ' exception.
        Assert.Equal(ErrorCodeEnum.Error_Partnership_Qualified, refused.ErrorMessage.Code)
        Assert.Equal(0D, refused.Total.Annualized)
        ' getErrorMessage is shared and must give a non-empty text for the refusal code.
        Assert.False(String.IsNullOrEmpty(DrariNoRateEngine.getErrorMessage(refused.ErrorMessage.Code)))
        i.Partnership = Partnership.Yes
        Assert.Equal(1536.07D, engine.Calculate(i).TotalWithInflationAdjustment.Annualized)
    End Sub

    <Fact>
    Public Sub AgeOutsideTheTablesIsRefused()
        ' Issue age 80 gets the application-age code instead of a price.
        Dim o = New DrariNoRateEngine().Calculate(Quote(State.Alabama, 80, 100, Benefit.Years3, Elim.Days90,
            Inflation.Compound5, Married.SingleOneInsured, Rateclass.ClassSelect, Mode.Annual))
        Assert.Equal(ErrorCodeEnum.Error_ApplicationAge, o.ErrorMessage.Code)
    End Sub

    <Fact>
    Public Sub YoungIssueAgeInARefreshStateFindsItsRow()
        ' Age 30 with no inflation rider prices without error at 290.71.
        Dim o = New DrariNoRateEngine().Calculate(Quote(State.Alabama, 30, 100, Benefit.Years3, Elim.Days90,
            Inflation.None, Married.SingleOneInsured, Rateclass.ClassSelect, Mode.Annual))
        Assert.Equal(ErrorCodeEnum.Error_None, o.ErrorMessage.Code)
        Assert.Equal(290.71D, o.TotalWithInflationAdjustment.Annualized)
    End Sub

End Class
