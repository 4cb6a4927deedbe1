' Prices a quote from an Inputs record into an Outputs record, with one line item per rated option
' and several totals. SetState loads the factor tables for the chosen state, and skips the reload
' when the state has not changed. Calculate then verifies the input and looks up one factor per
' option. It compounds those factors onto a running per-unit amount in a fixed order, turning each
' step's increment into a modal and an annualized premium. For states flagged by isRefresh1State
' through isRefresh4State, up to four adjustments read from the LTC06Refresh table are compounded
' on top. A last step divides the Rg factor back out to give a total without it.
Partial Public Class DrariNoRateEngine

#Region "Functions Init"

    ''' <summary>
    ''' The factors are reloaded only when the state differs from the one loaded by the previous
    ''' call on this instance; the first call always loads. For Florida, InitFactors runs before
    ''' InitFactorsFL, so that order must be kept.
    ''' </summary>
    Public Sub SetState(ByVal s As Enums.State)
        ' Static locals in a non-Shared method keep their values between calls, separately for
        ' each instance. Done stays False until the first call, so the default value of LastState
        ' can never cause the first load to be skipped.
        Static Done As Boolean
        Static LastState As Enums.State
        ' Calculate calls SetState on every quote, so this comparison keeps repeated quotes for
        ' one state from reloading the tables each time.
        If Done Then
            If s = LastState Then
                Exit Sub
            End If
        Else
            Done = True
        End If
        LastState = s

        Me.InitFactors(s)

        ' Special Florida rates will replace existing factors if FL state selected.
        If s = Enums.State.Florida Then
            Me.InitFactorsFL()
        End If
    End Sub


#End Region

#Region "Functions Calculate"

    ''' <summary>
    ''' Returns a new Outputs on each call. On a verification failure, only ErrorMessage.Code is set
    ''' and every other field is left as the Outputs constructor made it.
    ''' </summary>
    Public Function Calculate(ByVal i As Inputs) As Outputs
        Dim o As Outputs

        ' Holds the age as an offset from START_AGE, clamped at zero. It is the age index passed
        ' to the Benefit, Inflation, Sbpn, Rop and PayPeriod lookups.
        Dim day2Benefit As Integer
        ' Running per-unit amount. It starts as the base from the benefit factor and units, then
        ' each option multiplies it by that option's factor. The refresh adjustments and the Rg
        ' removal both build on its final value.
        Dim ITQBeforeInflationAdjustments As Decimal = 0D
        ' Sum of every option's annualized premium. Each line item is rounded on its own before it
        ' is added, so this is a sum of rounded items, not one rounding of the product of all
        ' factors.
        Dim AnnualPremiumBeforeInflationAdjustments As Decimal = 0D

        Dim factor1 As Decimal
        Dim factor2 As Decimal
        Dim modeFactor As Decimal
        Dim modalDivisor As Decimal


        Dim amount As Decimal

        o = New Outputs

        'Select the correct pricing tables based on the selected State.
        SetState(i.State)

        ' set and adjust inflation factors
        SetupVerify(i)

        'Verify User Entry
        o.ErrorMessage.Code = Verify(i)
        ' This is the only early exit. SetState and SetupVerify have already run, so the state
        ' tables loaded for i.State stay in place even when the input is rejected.
        If o.ErrorMessage.Code <> ErrorCodeEnum.Error_None Then Return o

        'Calculate the Age of the Insured
        day2Benefit = i.Age

        ' Ages below START_AGE are priced as START_AGE, so the offset never goes negative. For
        ' example, START_AGE - 3 and START_AGE both give index 0, while START_AGE + 7 gives 7.
        If day2Benefit < START_AGE Then
            day2Benefit = START_AGE
        End If

        day2Benefit -= START_AGE

        ' Every factor is stored on o before any amount is computed, and the pricing below reads
        ' only these stored values. A factor of 1 gives its option an increment of zero.
        o.State.Factor = getStateFactor(i.State)
        o.Married.Factor = getMarriedFactor(i.Married)
        o.Group.Factor = getGroupFactor(i.Group)
        o.Rateclass.Factor = getRateclassFactor(i.Rateclass)
        o.Mode.Factor = getModeFactor(i.Mode)
        o.Benefit.Factor = getBenefitFactor(day2Benefit, i.Benefit)
        o.Elim.Factor = getElimFactor(i.Elim)
        o.Restore.Factor = getRestoreFactor(i.Restore, i.Benefit)
        o.Ntq.Factor = getNtqFactor(i.Ntq)
        ' Several lookups take more than their own option. Inflation also depends on Ntq, Group,
        ' State, Product and age; ZeroDay on Elim; Cash on Hhc; Restore and Ssb on Benefit.
        ' Changing one input can therefore move more than one line item.
        o.Inflation.Factor = getInflationFactor(i.Ntq, i.Group, i.State, i.Product, day2Benefit, i.Inflation)
        o.ZeroDay.Factor = getZeroDayFactor(i.State, i.ZeroDay, i.Elim)
        o.Sbpn.Factor = getSbpnFactor(i.State, day2Benefit, i.Sbpn)
        o.Survive.Factor = getSurviveFactor(i.Survive)
        o.Rop.Factor = getRopFactor(day2Benefit, i.Rop)
        o.PayPeriod.Factor = getPayPeriodFactor(i.State, day2Benefit, i.PayPeriod)
        o.MonthlyHhc.Factor = getMonthlyHhcFactor(i.State, i.MonthlyHhc)
        o.Indemnity.Factor = getIndemnityFactor(i.State, i.Indemnity)
        o.Security.Factor = getSecurityFactor(i.Security)
        o.Hhc.Factor = getHhcFactor(i.Hhc)
        o.Alf.Factor = getAlfFactor(i.Alf)
        o.Cash.Factor = getCashFactor(i.State, i.Cash, i.Hhc)
        o.Ssb.Factor = getSsbFactor(i.Ssb, i.Benefit)
        o.Injury.Factor = getInjuryFactor(i.Injury)
        o.War.Factor = getWarFactor(i.War)
        o.Rg.Factor = getRgFactor(i.Rg)
        o.RgBuiltIn.Factor = getRgBuiltInFactor(i.RgBuiltIn)
        o.RgBuiltInAdd.Factor = getRgBuiltInAddFactor(i.RgBuiltInAdd)

        ' The benefit factor is scaled by one tenth to give the base amount per unit. For a
        ' benefit factor of 25.00 and 4 units, modeFactor is 2.5 and the base amount is 10.00.
        modeFactor = Decimal.Divide(o.Benefit.Factor, 10D)

        ' Divisor for the chosen payment mode, looked up from ModalFrequencyFactors by i.Mode.
        ' Every modal figure and total divides by it, so a zero would make Decimal.Divide throw
        ' DivideByZeroException.
        modalDivisor = ModalFrequencyFactors(i.Mode)

        factor1 = Decimal.Multiply(modalDivisor, o.Mode.Factor)
        ' factor2 multiplies the group, rate class, marital and mode factors by modalDivisor. Each
        ' modal premium then divides by modalDivisor again, so the divisor cancels. Example:
        ' increment 10.00, group, rate class and married all 1, mode factor 0.09, divisor 12 gives
        ' factor1 = 1.08, factor2 = 1.08, modal = 10.00 × 1.08 / 12 = 0.90, and annualized = 0.90
        ' × 12 = 10.80.
        factor2 = Decimal.Multiply(Decimal.Multiply(Decimal.Multiply(o.Group.Factor, o.Rateclass.Factor), o.Married.Factor), factor1)

        ' The base amount is rounded before it enters the running amount, so every later increment
        ' starts from a rounded value.
        amount = RoundToPenny(Decimal.Multiply(modeFactor, i.Units))
        ITQBeforeInflationAdjustments = Decimal.Add(ITQBeforeInflationAdjustments, amount)
        o.Benefit.Modal = RoundToPenny(Decimal.Divide(Decimal.Multiply(amount, factor2), modalDivisor))
        ' Annualized is derived from the already rounded modal figure, so each line's annualized
        ' value is exactly its modal value times modalDivisor.
        o.Benefit.Annualized = RoundToPenny(Decimal.Multiply(o.Benefit.Modal, modalDivisor))
        AnnualPremiumBeforeInflationAdjustments = Decimal.Add(AnnualPremiumBeforeInflationAdjustments, o.Benefit.Annualized)

        ' Each option adds only the increment ITQ × factor − ITQ, so the factors compound in this
        ' order. With ITQ 10.00 and an Elim factor of 0.9, the increment is −1.00 and ITQ becomes
        ' 9.00. A following Restore factor of 1.1 then adds 0.90, not 1.00. Reordering these
        ' blocks changes the line items and, through rounding at each step, can change the totals.
        amount = RoundToPenny(Decimal.Subtract(Decimal.Multiply(ITQBeforeInflationAdjustments, o.Elim.Factor), ITQBeforeInflationAdjustments))
        ITQBeforeInflationAdjustments = Decimal.Add(ITQBeforeInflationAdjustments, amount)
        o.Elim.Modal = RoundToPenny(Decimal.Divide(Decimal.Multiply(amount, factor2), modalDivisor))
        o.Elim.Annualized = RoundToPenny(Decimal.Multiply(o.Elim.Modal, modalDivisor))
        AnnualPremiumBeforeInflationAdjustments = Decimal.Add(AnnualPremiumBeforeInflationAdjustments, o.Elim.Annualized)

        amount = RoundToPenny(Decimal.Subtract(Decimal.Multiply(ITQBeforeInflationAdjustments, o.Restore.Factor), ITQBeforeInflationAdjustments))
        ITQBeforeInflationAdjustments = Decimal.Add(ITQBeforeInflationAdjustments, amount)
        o.Restore.Modal = RoundToPenny(Decimal.Divide(Decimal.Multiply(amount, factor2), modalDivisor))
        o.Restore.Annualized = RoundToPenny(Decimal.Multiply(o.Restore.Modal, modalDivisor))
        AnnualPremiumBeforeInflationAdjustments = Decimal.Add(AnnualPremiumBeforeInflationAdjustments, o.Restore.Annualized)

        amount = RoundToPenny(Decimal.Subtract(Decimal.Multiply(ITQBeforeInflationAdjustments, o.Ntq.Factor), ITQBeforeInflationAdjustments))
        ITQBeforeInflationAdjustments = Decimal.Add(ITQBeforeInflationAdjustments, amount)
        o.Ntq.Modal = RoundToPenny(Decimal.Divide(Decimal.Multiply(amount, factor2), modalDivisor))
        o.Ntq.Annualized = RoundToPenny(Decimal.Multiply(o.Ntq.Modal, modalDivisor))
        AnnualPremiumBeforeInflationAdjustments = Decimal.Add(AnnualPremiumBeforeInflationAdjustments, o.Ntq.Annualized)

        ' This option's factor comes from getInflationFactor and counts toward the pre-adjustment
        ' total. The state refresh adjustments further down are separate from it.
        amount = RoundToPenny(Decimal.Subtract(Decimal.Multiply(ITQBeforeInflationAdjustments, o.Inflation.Factor), ITQBeforeInflationAdjustments))
        ITQBeforeInflationAdjustments = Decimal.Add(ITQBeforeInflationAdjustments, amount)
        o.Inflation.Modal = RoundToPenny(Decimal.Divide(Decimal.Multiply(amount, factor2), modalDivisor))
        o.Inflation.Annualized = RoundToPenny(Decimal.Multiply(o.Inflation.Modal, modalDivisor))
        AnnualPremiumBeforeInflationAdjustments = Decimal.Add(AnnualPremiumBeforeInflationAdjustments, o.Inflation.Annualized)

        amount = RoundToPenny(Decimal.Subtract(Decimal.Multiply(ITQBeforeInflationAdjustments, o.ZeroDay.Factor), ITQBeforeInflationAdjustments))
        ITQBeforeInflationAdjustments = Decimal.Add(ITQBeforeInflationAdjustments, amount)
        o.ZeroDay.Modal = RoundToPenny(Decimal.Divide(Decimal.Multiply(amount, factor2), modalDivisor))
        o.ZeroDay.Annualized = RoundToPenny(Decimal.Multiply(o.ZeroDay.Modal, modalDivisor))
        AnnualPremiumBeforeInflationAdjustments = Decimal.Add(AnnualPremiumBeforeInflationAdjustments, o.ZeroDay.Annualized)

        amount = RoundToPenny(Decimal.Subtract(Decimal.Multiply(ITQBeforeInflationAdjustments, o.Sbpn.Factor), ITQBeforeInflationAdjustments))
        ITQBeforeInflationAdjustments = Decimal.Add(ITQBeforeInflationAdjustments, amount)
        o.Sbpn.Modal = RoundToPenny(Decimal.Divide(Decimal.Multiply(amount, factor2), modalDivisor))
        o.Sbpn.Annualized = RoundToPenny(Decimal.Multiply(o.Sbpn.Modal, modalDivisor))
        AnnualPremiumBeforeInflationAdjustments = Decimal.Add(AnnualPremiumBeforeInflationAdjustments, o.Sbpn.Annualized)

        amount = RoundToPenny(Decimal.Subtract(Decimal.Multiply(ITQBeforeInflationAdjustments, o.Survive.Factor), ITQBeforeInflationAdjustments))
        ITQBeforeInflationAdjustments = Decimal.Add(ITQBeforeInflationAdjustments, amount)
        o.Survive.Modal = RoundToPenny(Decimal.Divide(Decimal.Multiply(amount, factor2), modalDivisor))
        o.Survive.Annualized = RoundToPenny(Decimal.Multiply(o.Survive.Modal, modalDivisor))
        AnnualPremiumBeforeInflationAdjustments = Decimal.Add(AnnualPremiumBeforeInflationAdjustments, o.Survive.Annualized)

        amount = RoundToPenny(Decimal.Subtract(Decimal.Multiply(ITQBeforeInflationAdjustments, o.Rop.Factor), ITQBeforeInflationAdjustments))
        ITQBeforeInflationAdjustments = Decimal.Add(ITQBeforeInflationAdjustments, amount)
        o.Rop.Modal = RoundToPenny(Decimal.Divide(Decimal.Multiply(amount, factor2), modalDivisor))
        o.Rop.Annualized = RoundToPenny(Decimal.Multiply(o.Rop.Modal, modalDivisor))
        AnnualPremiumBeforeInflationAdjustments = Decimal.Add(AnnualPremiumBeforeInflationAdjustments, o.Rop.Annualized)

        amount = RoundToPenny(Decimal.Subtract(Decimal.Multiply(ITQBeforeInflationAdjustments, o.PayPeriod.Factor), ITQBeforeInflationAdjustments))
        ITQBeforeInflationAdjustments = Decimal.Add(ITQBeforeInflationAdjustments, amount)
        o.PayPeriod.Modal = RoundToPenny(Decimal.Divide(Decimal.Multiply(amount, factor2), modalDivisor))
        o.PayPeriod.Annualized = RoundToPenny(Decimal.Multiply(o.PayPeriod.Modal, modalDivisor))
        AnnualPremiumBeforeInflationAdjustments = Decimal.Add(AnnualPremiumBeforeInflationAdjustments, o.PayPeriod.Annualized)

        amount = RoundToPenny(Decimal.Subtract(Decimal.Multiply(ITQBeforeInflationAdjustments, o.MonthlyHhc.Factor), ITQBeforeInflationAdjustments))
        ITQBeforeInflationAdjustments = Decimal.Add(ITQBeforeInflationAdjustments, amount)
        o.MonthlyHhc.Modal = RoundToPenny(Decimal.Divide(Decimal.Multiply(amount, factor2), modalDivisor))
        o.MonthlyHhc.Annualized = RoundToPenny(Decimal.Multiply(o.MonthlyHhc.Modal, modalDivisor))
        AnnualPremiumBeforeInflationAdjustments = Decimal.Add(AnnualPremiumBeforeInflationAdjustments, o.MonthlyHhc.Annualized)

        amount = RoundToPenny(Decimal.Subtract(Decimal.Multiply(ITQBeforeInflationAdjustments, o.Indemnity.Factor), ITQBeforeInflationAdjustments))
        ITQBeforeInflationAdjustments = Decimal.Add(ITQBeforeInflationAdjustments, amount)
        o.Indemnity.Modal = RoundToPenny(Decimal.Divide(Decimal.Multiply(amount, factor2), modalDivisor))
        o.Indemnity.Annualized = RoundToPenny(Decimal.Multiply(o.Indemnity.Modal, modalDivisor))
        AnnualPremiumBeforeInflationAdjustments = Decimal.Add(AnnualPremiumBeforeInflationAdjustments, o.Indemnity.Annualized)

        amount = RoundToPenny(Decimal.Subtract(Decimal.Multiply(ITQBeforeInflationAdjustments, o.Security.Factor), ITQBeforeInflationAdjustments))
        ITQBeforeInflationAdjustments = Decimal.Add(ITQBeforeInflationAdjustments, amount)
        o.Security.Modal = RoundToPenny(Decimal.Divide(Decimal.Multiply(amount, factor2), modalDivisor))
        o.Security.Annualized = RoundToPenny(Decimal.Multiply(o.Security.Modal, modalDivisor))
        AnnualPremiumBeforeInflationAdjustments = Decimal.Add(AnnualPremiumBeforeInflationAdjustments, o.Security.Annualized)

        amount = RoundToPenny(Decimal.Subtract(Decimal.Multiply(ITQBeforeInflationAdjustments, o.Hhc.Factor), ITQBeforeInflationAdjustments))
        ITQBeforeInflationAdjustments = Decimal.Add(ITQBeforeInflationAdjustments, amount)
        o.Hhc.Modal = RoundToPenny(Decimal.Divide(Decimal.Multiply(amount, factor2), modalDivisor))
        o.Hhc.Annualized = RoundToPenny(Decimal.Multiply(o.Hhc.Modal, modalDivisor))
        AnnualPremiumBeforeInflationAdjustments = Decimal.Add(AnnualPremiumBeforeInflationAdjustments, o.Hhc.Annualized)

        amount = RoundToPenny(Decimal.Subtract(Decimal.Multiply(ITQBeforeInflationAdjustments, o.Alf.Factor), ITQBeforeInflationAdjustments))
        ITQBeforeInflationAdjustments = Decimal.Add(ITQBeforeInflationAdjustments, amount)
        o.Alf.Modal = RoundToPenny(Decimal.Divide(Decimal.Multiply(amount, factor2), modalDivisor))
        o.Alf.Annualized = RoundToPenny(Decimal.Multiply(o.Alf.Modal, modalDivisor))
        AnnualPremiumBeforeInflationAdjustments = Decimal.Add(AnnualPremiumBeforeInflationAdjustments, o.Alf.Annualized)

        amount = RoundToPenny(Decimal.Subtract(Decimal.Multiply(ITQBeforeInflationAdjustments, o.Cash.Factor), ITQBeforeInflationAdjustments))
        ITQBeforeInflationAdjustments = Decimal.Add(ITQBeforeInflationAdjustments, amount)
        o.Cash.Modal = RoundToPenny(Decimal.Divide(Decimal.Multiply(amount, factor2), modalDivisor))
        o.Cash.Annualized = RoundToPenny(Decimal.Multiply(o.Cash.Modal, modalDivisor))
        AnnualPremiumBeforeInflationAdjustments = Decimal.Add(AnnualPremiumBeforeInflationAdjustments, o.Cash.Annualized)

        amount = RoundToPenny(Decimal.Subtract(Decimal.Multiply(ITQBeforeInflationAdjustments, o.Ssb.Factor), ITQBeforeInflationAdjustments))
        ITQBeforeInflationAdjustments = Decimal.Add(ITQBeforeInflationAdjustments, amount)
        o.Ssb.Modal = RoundToPenny(Decimal.Divide(Decimal.Multiply(amount, factor2), modalDivisor))
        o.Ssb.Annualized = RoundToPenny(Decimal.Multiply(o.Ssb.Modal, modalDivisor))
        AnnualPremiumBeforeInflationAdjustments = Decimal.Add(AnnualPremiumBeforeInflationAdjustments, o.Ssb.Annualized)

        amount = RoundToPenny(Decimal.Subtract(Decimal.Multiply(ITQBeforeInflationAdjustments, o.Injury.Factor), ITQBeforeInflationAdjustments))
        ITQBeforeInflationAdjustments = Decimal.Add(ITQBeforeInflationAdjustments, amount)
        o.Injury.Modal = RoundToPenny(Decimal.Divide(Decimal.Multiply(amount, factor2), modalDivisor))
        o.Injury.Annualized = RoundToPenny(Decimal.Multiply(o.Injury.Modal, modalDivisor))
        AnnualPremiumBeforeInflationAdjustments = Decimal.Add(AnnualPremiumBeforeInflationAdjustments, o.Injury.Annualized)

        amount = RoundToPenny(Decimal.Subtract(Decimal.Multiply(ITQBeforeInflationAdjustments, o.War.Factor), ITQBeforeInflationAdjustments))
        ITQBeforeInflationAdjustments = Decimal.Add(ITQBeforeInflationAdjustments, amount)
        o.War.Modal = RoundToPenny(Decimal.Divide(Decimal.Multiply(amount, factor2), modalDivisor))
        o.War.Annualized = RoundToPenny(Decimal.Multiply(o.War.Modal, modalDivisor))
        AnnualPremiumBeforeInflationAdjustments = Decimal.Add(AnnualPremiumBeforeInflationAdjustments, o.War.Annualized)

        ' The Rg, RgBuiltIn and RgBuiltInAdd steps come last, so the Rg removal at the end works
        ' on a running amount that already includes them.
        amount = RoundToPenny(Decimal.Subtract(Decimal.Multiply(ITQBeforeInflationAdjustments, o.Rg.Factor), ITQBeforeInflationAdjustments))
        ITQBeforeInflationAdjustments = Decimal.Add(ITQBeforeInflationAdjustments, amount)
        o.Rg.Modal = RoundToPenny(Decimal.Divide(Decimal.Multiply(amount, factor2), modalDivisor))
        o.Rg.Annualized = RoundToPenny(Decimal.Multiply(o.Rg.Modal, modalDivisor))
        AnnualPremiumBeforeInflationAdjustments = Decimal.Add(AnnualPremiumBeforeInflationAdjustments, o.Rg.Annualized)

        amount = RoundToPenny(Decimal.Subtract(Decimal.Multiply(ITQBeforeInflationAdjustments, o.RgBuiltIn.Factor), ITQBeforeInflationAdjustments))
        ITQBeforeInflationAdjustments = Decimal.Add(ITQBeforeInflationAdjustments, amount)
        o.RgBuiltIn.Modal = RoundToPenny(Decimal.Divide(Decimal.Multiply(amount, factor2), modalDivisor))
        o.RgBuiltIn.Annualized = RoundToPenny(Decimal.Multiply(o.RgBuiltIn.Modal, modalDivisor))
        AnnualPremiumBeforeInflationAdjustments = Decimal.Add(AnnualPremiumBeforeInflationAdjustments, o.RgBuiltIn.Annualized)

        amount = RoundToPenny(Decimal.Subtract(Decimal.Multiply(ITQBeforeInflationAdjustments, o.RgBuiltInAdd.Factor), ITQBeforeInflationAdjustments))
        ITQBeforeInflationAdjustments = Decimal.Add(ITQBeforeInflationAdjustments, amount)
        o.RgBuiltInAdd.Modal = RoundToPenny(Decimal.Divide(Decimal.Multiply(amount, factor2), modalDivisor))
        o.RgBuiltInAdd.Annualized = RoundToPenny(Decimal.Multiply(o.RgBuiltInAdd.Modal, modalDivisor))
        AnnualPremiumBeforeInflationAdjustments = Decimal.Add(AnnualPremiumBeforeInflationAdjustments, o.RgBuiltInAdd.Annualized)

        ' Each line's annualized value is its modal value times modalDivisor. Dividing the annual
        ' sum back by modalDivisor therefore gives the sum of the line modal values.
        o.Total.Annualized = AnnualPremiumBeforeInflationAdjustments
        o.Total.Modal = RoundToPenny(Decimal.Divide(AnnualPremiumBeforeInflationAdjustments, modalDivisor))

        ' Inflation Adjustment
        Dim ITQwInflationAdjustments As Decimal = ITQBeforeInflationAdjustments
        ' The adjusted running values start as copies of the pre-adjustment ones. This leaves the
        ' pre-adjustment amount and sum untouched for the Rg removal below.
        Dim AnnualPremiumwInflationAdjustments As Decimal = AnnualPremiumBeforeInflationAdjustments

        ' Refresh State Inflation 1
        If isRefresh1State(i.State) = True Then

            ' On entry, this block overwrites Total with the running annual sum as it stands
            ' before this block's own adjustment. When several refresh blocks apply, Total ends up
            ' holding the figure from before the last one applied.
            o.Total.Annualized = AnnualPremiumwInflationAdjustments
            o.Total.Modal = RoundToPenny(Decimal.Divide(AnnualPremiumwInflationAdjustments, modalDivisor))

            ' The raw i.Age is passed here rather than the clamped offset, so the refresh table is
            ' keyed by the actual age.
            o.InflationAdjustment1.Factor = getRefreshFactor1(i.State, i.Age, i.Benefit, i.Inflation)

            ' The adjustment compounds like the option steps and uses the same factor2, so the
            ' group, rate class, marital and mode factors apply to it too. With an adjusted ITQ of
            ' 10.00 and a refresh factor of 1.05, the increment is 0.50.
            amount = RoundToPenny(Decimal.Subtract(Decimal.Multiply(ITQwInflationAdjustments, o.InflationAdjustment1.Factor), ITQwInflationAdjustments))
            ITQwInflationAdjustments = Decimal.Add(ITQwInflationAdjustments, amount)
            o.InflationAdjustment1.Modal = RoundToPenny(Decimal.Divide(Decimal.Multiply(amount, factor2), modalDivisor))
            o.InflationAdjustment1.Annualized = RoundToPenny(Decimal.Multiply(o.InflationAdjustment1.Modal, modalDivisor))
            AnnualPremiumwInflationAdjustments = Decimal.Add(AnnualPremiumwInflationAdjustments, o.InflationAdjustment1.Annualized)
        End If

        ' Refresh State Inflation 2
        If isRefresh2State(i.State) = True Then

            ' Block 2 starts from whatever block 1 left, if block 1 ran. The four checks are
            ' independent, so a state can receive any combination of them, always applied in order
            ' 1 to 4.
            o.Total.Annualized = AnnualPremiumwInflationAdjustments
            o.Total.Modal = RoundToPenny(Decimal.Divide(AnnualPremiumwInflationAdjustments, modalDivisor))

            o.InflationAdjustment2.Factor = getRefreshFactor2(i.State, i.Age, i.Benefit, i.Inflation)

            amount = RoundToPenny(Decimal.Subtract(Decimal.Multiply(ITQwInflationAdjustments, o.InflationAdjustment2.Factor), ITQwInflationAdjustments))
            ITQwInflationAdjustments = Decimal.Add(ITQwInflationAdjustments, amount)
            o.InflationAdjustment2.Modal = RoundToPenny(Decimal.Divide(Decimal.Multiply(amount, factor2), modalDivisor))
            o.InflationAdjustment2.Annualized = RoundToPenny(Decimal.Multiply(o.InflationAdjustment2.Modal, modalDivisor))
            AnnualPremiumwInflationAdjustments = Decimal.Add(AnnualPremiumwInflationAdjustments, o.InflationAdjustment2.Annualized)
        End If

        ' Refresh State Inflation 3
        If isRefresh3State(i.State) = True Then

            o.Total.Annualized = AnnualPremiumwInflationAdjustments
            o.Total.Modal = RoundToPenny(Decimal.Divide(AnnualPremiumwInflationAdjustments, modalDivisor))

            o.InflationAdjustment3.Factor = getRefreshFactor3(i.State, i.Age, i.Benefit, i.Inflation)

            amount = RoundToPenny(Decimal.Subtract(Decimal.Multiply(ITQwInflationAdjustments, o.InflationAdjustment3.Factor), ITQwInflationAdjustments))
            ITQwInflationAdjustments = Decimal.Add(ITQwInflationAdjustments, amount)
            o.InflationAdjustment3.Modal = RoundToPenny(Decimal.Divide(Decimal.Multiply(amount, factor2), modalDivisor))
            o.InflationAdjustment3.Annualized = RoundToPenny(Decimal.Multiply(o.InflationAdjustment3.Modal, modalDivisor))
            AnnualPremiumwInflationAdjustments = Decimal.Add(AnnualPremiumwInflationAdjustments, o.InflationAdjustment3.Annualized)
        End If

        ' Refresh State Inflation 4
        If isRefresh4State(i.State) = True Then

            o.Total.Annualized = AnnualPremiumwInflationAdjustments
            o.Total.Modal = RoundToPenny(Decimal.Divide(AnnualPremiumwInflationAdjustments, modalDivisor))

            o.InflationAdjustment4.Factor = getRefreshFactor4(i.State, i.Age, i.Benefit, i.Inflation)

            amount = RoundToPenny(Decimal.Subtract(Decimal.Multiply(ITQwInflationAdjustments, o.InflationAdjustment4.Factor), ITQwInflationAdjustments))
            ITQwInflationAdjustments = Decimal.Add(ITQwInflationAdjustments, amount)
            o.InflationAdjustment4.Modal = RoundToPenny(Decimal.Divide(Decimal.Multiply(amount, factor2), modalDivisor))
            o.InflationAdjustment4.Annualized = RoundToPenny(Decimal.Multiply(o.InflationAdjustment4.Modal, modalDivisor))
            AnnualPremiumwInflationAdjustments = Decimal.Add(AnnualPremiumwInflationAdjustments, o.InflationAdjustment4.Annualized)
        End If

        ' Running sum after every refresh adjustment that applied. For a state where none applies,
        ' it equals the pre-adjustment total.
        o.TotalWithInflationAdjustment.Annualized = AnnualPremiumwInflationAdjustments
        o.TotalWithInflationAdjustment.Modal = RoundToPenny(Decimal.Divide(AnnualPremiumwInflationAdjustments, modalDivisor))

        ' Special code to get correct value
        If o.RgBuiltIn.Factor = 1 Then
            ' When RgBuiltIn's factor is exactly 1, the reciprocal of the Rg factor is used;
            ' otherwise the reciprocal of RgBuiltInAdd's factor. A zero for the chosen factor
            ' makes Decimal.Divide throw DivideByZeroException.
            o.RgRemove.Factor = Decimal.Divide(1, o.Rg.Factor)
        Else
            o.RgRemove.Factor = Decimal.Divide(1, o.RgBuiltInAdd.Factor)
        End If

        ' The reciprocal is applied to the pre-adjustment running amount, which already holds the
        ' Rg steps. With ITQ 11.00 and an Rg factor of 1.1, the factor is 1/1.1 and the increment
        ' comes to roughly −1.00, taking ITQ back to about 10.00. RgRemove's modal and annualized
        ' values are negative whenever the removed factor exceeds 1.
        amount = RoundToPenny(Decimal.Subtract(Decimal.Multiply(ITQBeforeInflationAdjustments, o.RgRemove.Factor), ITQBeforeInflationAdjustments))
        ITQBeforeInflationAdjustments = Decimal.Add(ITQBeforeInflationAdjustments, amount)
        o.RgRemove.Modal = RoundToPenny(Decimal.Divide(Decimal.Multiply(amount, factor2), modalDivisor))
        o.RgRemove.Annualized = RoundToPenny(Decimal.Multiply(o.RgRemove.Modal, modalDivisor))
        AnnualPremiumBeforeInflationAdjustments = Decimal.Add(AnnualPremiumBeforeInflationAdjustments, o.RgRemove.Annualized)

        ' Built from the pre-adjustment total plus the RgRemove item, so none of the refresh
        ' adjustments are included.
        o.TotalWithoutRg.Annualized = AnnualPremiumBeforeInflationAdjustments
        o.TotalWithoutRg.Modal = RoundToPenny(Decimal.Divide(AnnualPremiumBeforeInflationAdjustments, modalDivisor))

        Return o
    End Function

    ''' <summary>
    ''' Finds the row whose Key is the state abbreviation, the block number 1, the age and the
    ''' benefit enum name joined by dashes, for example &lt;abbr&gt;-1-65-&lt;benefit name&gt;. It
    ''' then reads the column named after the inflation enum value.
    ''' </summary>
    Private Function getRefreshFactor1(ByVal state As Enums.State, ByVal age As Integer, ByVal benefit As Enums.Benefit, ByVal inflation As Enums.Inflation) As Decimal
        Dim searchString As String
        Dim stateAbbr As String
        Dim rows() As LTC06DataSet.LTC06RefreshRow
        Dim tbl As LTC06DataSet.LTC06RefreshDataTable

        stateAbbr = getRefreshStateAbbr1(state)
        ' Only an exact Key match is found, so the table's keys must use the same age text and
        ' enum names as ToString produces here.
        searchString = "Key = '" & stateAbbr & "-1-" & age.ToString & "-" & benefit.ToString & "'"
        tbl = LTC06ds.LTC06Refresh
        ' If no row matches, rows is empty and rows(0) throws IndexOutOfRangeException. Each state
        ' that passes isRefresh1State therefore needs a row for every age and benefit it can be
        ' quoted with. When several rows match, the first returned is used.
        rows = tbl.Select(searchString)
        ' The inflation enum name selects the column. CType throws InvalidCastException if that
        ' cell holds DBNull.
        getRefreshFactor1 = CType(rows(0).Item(inflation.ToString), Decimal)
    End Function

    ''' <summary>
    ''' Same lookup as getRefreshFactor1, but with getRefreshStateAbbr2 and block number 2 in the
    ''' key. All four blocks share one table, and each can map a state to its own abbreviation.
    ''' </summary>
    Private Function getRefreshFactor2(ByVal state As Enums.State, ByVal age As Integer, ByVal benefit As Enums.Benefit, ByVal inflation As Enums.Inflation) As Decimal
        Dim searchString As String
        Dim stateAbbr As String
        Dim rows() As LTC06DataSet.LTC06RefreshRow
        Dim tbl As LTC06DataSet.LTC06RefreshDataTable

        stateAbbr = getRefreshStateAbbr2(state)
        searchString = "Key = '" & stateAbbr & "-2-" & age.ToString & "-" & benefit.ToString & "'"
        tbl = LTC06ds.LTC06Refresh
        rows = tbl.Select(searchString)
        getRefreshFactor2 = CType(rows(0).Item(inflation.ToString), Decimal)
    End Function

    ''' <summary>
    ''' Same lookup with getRefreshStateAbbr3 and block number 3 in the key. It has the same need
    ''' for a matching row and a non-null cell.
    ''' </summary>
    Private Function getRefreshFactor3(ByVal state As Enums.State, ByVal age As Integer, ByVal benefit As Enums.Benefit, ByVal inflation As Enums.Inflation) As Decimal
        Dim searchString As String
        Dim stateAbbr As String
        Dim rows() As LTC06DataSet.LTC06RefreshRow
        Dim tbl As LTC06DataSet.LTC06RefreshDataTable

        stateAbbr = getRefreshStateAbbr3(state)
        searchString = "Key = '" & stateAbbr & "-3-" & age.ToString & "-" & benefit.ToString & "'"
        tbl = LTC06ds.LTC06Refresh
        rows = tbl.Select(searchString)
        getRefreshFactor3 = CType(rows(0).Item(inflation.ToString), Decimal)
    End Function

    ''' <summary>
    ''' Same lookup with getRefreshStateAbbr4 and block number 4 in the key. It has the same need
    ''' for a matching row and a non-null cell.
    ''' </summary>
    Private Function getRefreshFactor4(ByVal state As Enums.State, ByVal age As Integer, ByVal benefit As Enums.Benefit, ByVal inflation As Enums.Inflation) As Decimal
        Dim searchString As String
        Dim stateAbbr As String
        Dim rows() As LTC06DataSet.LTC06RefreshRow
        Dim tbl As LTC06DataSet.LTC06RefreshDataTable

        stateAbbr = getRefreshStateAbbr4(state)
        searchString = "Key = '" & stateAbbr & "-4-" & age.ToString & "-" & benefit.ToString & "'"
        tbl = LTC06ds.LTC06Refresh
        rows = tbl.Select(searchString)
        getRefreshFactor4 = CType(rows(0).Item(inflation.ToString), Decimal)
    End Function

#End Region

End Class
