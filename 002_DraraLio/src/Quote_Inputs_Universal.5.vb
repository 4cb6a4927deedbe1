' Keeps an array of quote input sets in step with the option controls on this user control. Each
' handler reacts to one control, writes the matching enum value into q(0) for first-person
' controls or into q(1) for the "s" second-person controls, and then calls recalc. First-person
' handlers also pass the same value to a set routine with index 1. Second-person handlers write
' q(1) directly and call no set routine, so values flow from the first set toward index 1 but
' never back. Every handler raises the shared init counter before changing state and lowers it
' again before recalc runs.
Imports DraraLio.DrariNoRateEngine
Imports DraraLio.DrariNoRateEngine.Enums

Partial Public Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Acts only when this control becomes checked and does nothing when it is unchecked. If the
    ''' mode controls work as one group, a switch from Quarterly to Monthly raises CheckedChanged on
    ''' both. Only the Monthly handler passes its test, so q(0).Mode is written once and recalc runs
    ''' once, whichever order the two events arrive in. The same checked-only filter guards every
    ''' multi-choice handler below.
    ''' </summary>
    Private Sub cModeSemiAnnual_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cModeSemiAnnual.CheckedChanged

        If cModeSemiAnnual.Checked Then
            ' init is a counter, not a flag, so these updates can nest. Entering with init at 1
            ' takes it to 2, and the matching decrement returns it to 1 rather than 0. Any code
            ' that reads init while modeOther is reset or setMode runs sees it raised.
            init += 1
            ' Clears the modeOther selection before the new mode is stored, so a mode picked from
            ' that list does not stay selected beside the newly checked control. Setting
            ' SelectedIndex to -1 can raise that control's own change event, and it fires while
            ' init is still raised.
            modeOther.SelectedIndex = -1
            ' q(0) is written before setMode is called, so setMode already finds the new
            ' first-person mode in q(0) when it runs.
            q(0).Mode = Mode.SemiAnnual
            setMode(1, Mode.SemiAnnual)
            ' The decrement must come before recalc, so recalc runs with init back at its entry
            ' level. Calling recalc inside the raised block would run it with init still
            ' incremented.
            init -= 1
            ' recalc is reached only after q(0) and the index 1 update are both in place, so it
            ' works on a consistent pair of modes.
            recalc()
        End If

    End Sub

    ''' <summary>
    ''' Each mode handler must clear modeOther itself. A further mode control added here needs the
    ''' same reset, in the same place, to keep this behavior.
    ''' </summary>
    Private Sub cModeQuarterly_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cModeQuarterly.CheckedChanged

        If cModeQuarterly.Checked Then
            init += 1
            modeOther.SelectedIndex = -1
            q(0).Mode = Mode.Quarterly
            setMode(1, Mode.Quarterly)
            init -= 1
            recalc()
        End If

    End Sub

    ''' <summary>
    ''' Keep the same order as the other mode handlers: reset modeOther, store q(0), call setMode,
    ''' lower init, then recalc.
    ''' </summary>
    Private Sub cModeMonthly_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cModeMonthly.CheckedChanged

        If cModeMonthly.Checked Then
            init += 1
            modeOther.SelectedIndex = -1
            q(0).Mode = Mode.Monthly
            setMode(1, Mode.Monthly)
            init -= 1
            recalc()
        End If

    End Sub

    ''' <summary>
    ''' The benefit period handlers follow the mode pattern but clear no other control. Each writes
    ''' q(0).Benefit, hands the same value to setBenefit for index 1, and recalculates once for the
    ''' newly checked period.
    ''' </summary>
    Private Sub cBenefitYears2_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cBenefitYears2.CheckedChanged

        If cBenefitYears2.Checked Then
            init += 1
            q(0).Benefit = Benefit.Years2
            setBenefit(1, Benefit.Years2)
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub cBenefitYears3_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cBenefitYears3.CheckedChanged

        If cBenefitYears3.Checked Then
            init += 1
            q(0).Benefit = Benefit.Years3
            setBenefit(1, Benefit.Years3)
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub cBenefitYears4_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cBenefitYears4.CheckedChanged

        If cBenefitYears4.Checked Then
            init += 1
            q(0).Benefit = Benefit.Years4
            setBenefit(1, Benefit.Years4)
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub cBenefitYears5_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cBenefitYears5.CheckedChanged

        If cBenefitYears5.Checked Then
            init += 1
            q(0).Benefit = Benefit.Years5
            setBenefit(1, Benefit.Years5)
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub cBenefitYears6_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cBenefitYears6.CheckedChanged

        If cBenefitYears6.Checked Then
            init += 1
            q(0).Benefit = Benefit.Years6
            setBenefit(1, Benefit.Years6)
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub cBenefitYears8_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cBenefitYears8.CheckedChanged

        If cBenefitYears8.Checked Then
            init += 1
            q(0).Benefit = Benefit.Years8
            setBenefit(1, Benefit.Years8)
            init -= 1
            recalc()
        End If

    End Sub

    ''' <summary>
    ''' Unlimited takes exactly the same path as the numbered periods. Nothing in this handler
    ''' treats it specially, so any difference in the result comes from setBenefit or recalc.
    ''' </summary>
    Private Sub cBenefitUnlimited_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cBenefitUnlimited.CheckedChanged

        If cBenefitUnlimited.Checked Then
            init += 1
            q(0).Benefit = Benefit.Unlimited
            setBenefit(1, Benefit.Unlimited)
            init -= 1
            recalc()
        End If

    End Sub

    ''' <summary>
    ''' The elimination period handlers share one shape: checked-only guard, q(0).Elim written
    ''' first, setElim for index 1, init lowered, then recalc. Days0 is treated like any nonzero
    ''' period here.
    ''' </summary>
    Private Sub cElimDays0_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cElimDays0.CheckedChanged

        If cElimDays0.Checked Then
            init += 1
            q(0).Elim = Elim.Days0
            setElim(1, Elim.Days0)
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub cElimDays15_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cElimDays15.CheckedChanged

        If cElimDays15.Checked Then
            init += 1
            q(0).Elim = Elim.Days15
            setElim(1, Elim.Days15)
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub cElimDays20_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cElimDays20.CheckedChanged

        If cElimDays20.Checked Then
            init += 1
            q(0).Elim = Elim.Days20
            setElim(1, Elim.Days20)
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub cElimDays30_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cElimDays30.CheckedChanged

        If cElimDays30.Checked Then
            init += 1
            q(0).Elim = Elim.Days30
            setElim(1, Elim.Days30)
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub cElimDays60_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cElimDays60.CheckedChanged

        If cElimDays60.Checked Then
            init += 1
            q(0).Elim = Elim.Days60
            setElim(1, Elim.Days60)
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub cElimDays90_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cElimDays90.CheckedChanged

        If cElimDays90.Checked Then
            init += 1
            q(0).Elim = Elim.Days90
            setElim(1, Elim.Days90)
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub cElimDays100_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cElimDays100.CheckedChanged

        If cElimDays100.Checked Then
            init += 1
            q(0).Elim = Elim.Days100
            setElim(1, Elim.Days100)
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub cElimDays180_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cElimDays180.CheckedChanged

        If cElimDays180.Checked Then
            init += 1
            q(0).Elim = Elim.Days180
            setElim(1, Elim.Days180)
            init -= 1
            recalc()
        End If

    End Sub

    ''' <summary>
    ''' Days365 is the last elimination choice handled here and follows the same order as the
    ''' others.
    ''' </summary>
    Private Sub cElimDays365_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cElimDays365.CheckedChanged

        If cElimDays365.Checked Then
            init += 1
            q(0).Elim = Elim.Days365
            setElim(1, Elim.Days365)
            init -= 1
            recalc()
        End If

    End Sub

    ''' <summary>
    ''' This checkbox handler acts on both states, unlike the option groups, so init is raised
    ''' outside the If. Checking stores Restore.Yes, unchecking stores Restore.None, and recalc runs
    ''' after either. For example, checking and then unchecking it gives two recalcs and leaves
    ''' q(0).Restore at None.
    ''' </summary>
    Private Sub cRestore_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cRestore.CheckedChanged

        init += 1
        If cRestore.Checked Then
            q(0).Restore = Restore.Yes
            setRestore(1, Restore.Yes)
        Else
            q(0).Restore = Restore.None
            setRestore(1, Restore.None)
        End If
        ' The decrement sits after the If so that both branches return init to the level they
        ' found.
        init -= 1
        recalc()

    End Sub

    ''' <summary>
    ''' In this group Inflation.None is a separate option control with the checked-only guard. In
    ''' the Restore-style checkboxes, by contrast, the None value comes from unchecking.
    ''' </summary>
    Private Sub cInflationNone_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cInflationNone.CheckedChanged

        If cInflationNone.Checked Then
            init += 1
            q(0).Inflation = Inflation.None
            setInflation(1, Inflation.None)
            init -= 1
            recalc()
        End If

    End Sub

    ''' <summary>
    ''' The handler name is spelled Gpo and the control GPO. Visual Basic names are not
    ''' case-sensitive, and the Handles clause is what binds the event.
    ''' </summary>
    Private Sub cInflationGpo_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cInflationGPO.CheckedChanged

        If cInflationGPO.Checked Then
            init += 1
            q(0).Inflation = Inflation.Gpo
            setInflation(1, Inflation.Gpo)
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub cInflationSimple5_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cInflationSimple5.CheckedChanged

        If cInflationSimple5.Checked Then
            init += 1
            q(0).Inflation = Inflation.Simple5
            setInflation(1, Inflation.Simple5)
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub cInflationCompound5_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cInflationCompound5.CheckedChanged

        If cInflationCompound5.Checked Then
            init += 1
            q(0).Inflation = Inflation.Compound5
            setInflation(1, Inflation.Compound5)
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub cInflationCompound45_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cInflationCompound45.CheckedChanged

        If cInflationCompound45.Checked Then
            init += 1
            q(0).Inflation = Inflation.Compound45
            setInflation(1, Inflation.Compound45)
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub cInflationCompound4_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cInflationCompound4.CheckedChanged

        If cInflationCompound4.Checked Then
            init += 1
            q(0).Inflation = Inflation.Compound4
            setInflation(1, Inflation.Compound4)
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub cInflationCompound35_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cInflationCompound35.CheckedChanged

        If cInflationCompound35.Checked Then
            init += 1
            q(0).Inflation = Inflation.Compound35
            setInflation(1, Inflation.Compound35)
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub cInflationCompound3_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cInflationCompound3.CheckedChanged

        If cInflationCompound3.Checked Then
            init += 1
            q(0).Inflation = Inflation.Compound3
            setInflation(1, Inflation.Compound3)
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub cInflationCompound25_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cInflationCompound25.CheckedChanged

        If cInflationCompound25.Checked Then
            init += 1
            q(0).Inflation = Inflation.Compound25
            setInflation(1, Inflation.Compound25)
            init -= 1
            recalc()
        End If

    End Sub

    ''' <summary>
    ''' Combined choices such as Years10Compound5 are passed through as a single enum value. The
    ''' handler never splits them into a year count and a rate.
    ''' </summary>
    Private Sub cInflationYears10Compound5_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cInflationYears10Compound5.CheckedChanged

        If cInflationYears10Compound5.Checked Then
            init += 1
            q(0).Inflation = Inflation.Years10Compound5
            setInflation(1, Inflation.Years10Compound5)
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub cInflationYears20Compound5_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cInflationYears20Compound5.CheckedChanged

        If cInflationYears20Compound5.Checked Then
            init += 1
            q(0).Inflation = Inflation.Years20Compound5
            setInflation(1, Inflation.Years20Compound5)
            init -= 1
            recalc()
        End If

    End Sub

    ''' <summary>
    ''' The step-rate choices go straight to q(0) and setInflation. None of the inflation handlers
    ''' call checkSsbInflation; only the pay period and Ssb handlers do.
    ''' </summary>
    Private Sub cInflationStepRate5_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cInflationStepRate5.CheckedChanged

        If cInflationStepRate5.Checked Then
            init += 1
            q(0).Inflation = Inflation.StepRate5
            setInflation(1, Inflation.StepRate5)
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub cInflationStepRate4_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cInflationStepRate4.CheckedChanged

        If cInflationStepRate4.Checked Then
            init += 1
            q(0).Inflation = Inflation.StepRate4
            setInflation(1, Inflation.StepRate4)
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub cInflationStepRate3_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cInflationStepRate3.CheckedChanged

        If cInflationStepRate3.Checked Then
            init += 1
            q(0).Inflation = Inflation.StepRate3
            setInflation(1, Inflation.StepRate3)
            init -= 1
            recalc()
        End If

    End Sub

    ''' <summary>
    ''' A two-state toggle like Restore: either state writes q(0) and index 1 and triggers a recalc.
    ''' </summary>
    Private Sub cZeroDay_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cZeroDay.CheckedChanged

        init += 1
        If cZeroDay.Checked Then
            q(0).ZeroDay = ZeroDay.Yes
            setZeroDay(1, ZeroDay.Yes)
        Else
            q(0).ZeroDay = ZeroDay.None
            setZeroDay(1, ZeroDay.None)
        End If
        init -= 1
        recalc()

    End Sub

    ''' <summary>
    ''' Sbpn follows the same two-state toggle sequence, with the update for index 1 made before
    ''' init is lowered.
    ''' </summary>
    Private Sub cSbpn_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cSbpn.CheckedChanged

        init += 1
        If cSbpn.Checked Then
            q(0).Sbpn = Sbpn.Yes
            setSbpn(1, Sbpn.Yes)
        Else
            q(0).Sbpn = Sbpn.None
            setSbpn(1, Sbpn.None)
        End If
        init -= 1
        recalc()

    End Sub

    ''' <summary>
    ''' The survivorship handlers follow the option-group shape, and Survive.None is chosen through
    ''' its own control rather than by unchecking.
    ''' </summary>
    Private Sub cSurviveNone_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cSurviveNone.CheckedChanged

        If cSurviveNone.Checked Then
            init += 1
            q(0).Survive = Survive.None
            setSurvive(1, Survive.None)
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub cSurviveYears7_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cSurviveYears7.CheckedChanged

        If cSurviveYears7.Checked Then
            init += 1
            q(0).Survive = Survive.Years7
            setSurvive(1, Survive.Years7)
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub cSurviveYears8_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cSurviveYears8.CheckedChanged

        If cSurviveYears8.Checked Then
            init += 1
            q(0).Survive = Survive.Years8
            setSurvive(1, Survive.Years8)
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub cSurviveYears10_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cSurviveYears10.CheckedChanged

        If cSurviveYears10.Checked Then
            init += 1
            q(0).Survive = Survive.Years10
            setSurvive(1, Survive.Years10)
            init -= 1
            recalc()
        End If

    End Sub

    ''' <summary>
    ''' Rop.None is always stored in q(0), but setRop for index 1 runs only when sRopNone is
    ''' visible. When that control is hidden, q(0) changes and index 1 gets no update from this
    ''' handler.
    ''' </summary>
    Private Sub cRopNone_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cRopNone.CheckedChanged

        If cRopNone.Checked Then
            init += 1
            q(0).Rop = Rop.None
            ' For example, with sRopNone hidden, choosing None sets q(0).Rop to None and recalc
            ' still runs. setRop is not called, so whatever it would change for index 1 keeps its
            ' earlier value.
            If sRopNone.Visible Then setRop(1, Rop.None)
            init -= 1
            recalc()
        End If

    End Sub

    ''' <summary>
    ''' Full is passed on to setRop without a visibility test, unlike None and BeforeAge65.
    ''' </summary>
    Private Sub cRopFull_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cRopFull.CheckedChanged

        If cRopFull.Checked Then
            init += 1
            q(0).Rop = Rop.Full
            setRop(1, Rop.Full)
            init -= 1
            recalc()
        End If

    End Sub

    ''' <summary>
    ''' LessClaims is also passed on without a visibility test.
    ''' </summary>
    Private Sub cRopLessClaims_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cRopLessClaims.CheckedChanged

        If cRopLessClaims.Checked Then
            init += 1
            q(0).Rop = Rop.LessClaims
            setRop(1, Rop.LessClaims)
            init -= 1
            recalc()
        End If

    End Sub

    ''' <summary>
    ''' BeforeAge65 uses the same visibility rule as None, tested against sRopBeforeAge65.
    ''' </summary>
    Private Sub cRopBeforeAge65_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cRopBeforeAge65.CheckedChanged

        If cRopBeforeAge65.Checked Then
            init += 1
            q(0).Rop = Rop.BeforeAge65
            ' With sRopBeforeAge65 hidden, only q(0) takes BeforeAge65 and index 1 is not passed
            ' through setRop.
            If sRopBeforeAge65.Visible Then setRop(1, Rop.BeforeAge65)
            init -= 1
            recalc()
        End If

    End Sub

    ''' <summary>
    ''' The pay period handlers call checkSsbInflation after setPayPeriod and before init is
    ''' lowered. It therefore runs with init raised, sees the new pay period in q(0) and whatever
    ''' setPayPeriod did for index 1, and recalc follows it.
    ''' </summary>
    Private Sub cPayPeriodLifetime_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cPayPeriodLifetime.CheckedChanged

        If cPayPeriodLifetime.Checked Then
            init += 1
            q(0).PayPeriod = PayPeriod.Lifetime
            setPayPeriod(1, PayPeriod.Lifetime)
            ' This call must come after setPayPeriod. Placed earlier, it would still see the old
            ' pay period.
            checkSsbInflation()
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub cPayPeriodPay10_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cPayPeriodPay10.CheckedChanged

        If cPayPeriodPay10.Checked Then
            init += 1
            q(0).PayPeriod = PayPeriod.Pay10
            setPayPeriod(1, PayPeriod.Pay10)
            checkSsbInflation()
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub cPayPeriodPay20_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cPayPeriodPay20.CheckedChanged

        If cPayPeriodPay20.Checked Then
            init += 1
            q(0).PayPeriod = PayPeriod.Pay20
            setPayPeriod(1, PayPeriod.Pay20)
            checkSsbInflation()
            init -= 1
            recalc()
        End If

    End Sub

    ''' <summary>
    ''' The Handles clause and the test use cPayPeriodPayto65, while the method name uses PayTo65.
    ''' Since Visual Basic names are not case-sensitive, both refer to one control.
    ''' </summary>
    Private Sub cPayPeriodPayTo65_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cPayPeriodPayto65.CheckedChanged

        If cPayPeriodPayto65.Checked Then
            init += 1
            q(0).PayPeriod = PayPeriod.PayTo65
            setPayPeriod(1, PayPeriod.PayTo65)
            checkSsbInflation()
            init -= 1
            recalc()
        End If

    End Sub

    ''' <summary>
    ''' A two-state toggle: checking writes MonthlyHhc.Yes, unchecking writes None, and both paths
    ''' end in recalc.
    ''' </summary>
    Private Sub cMonthlyHhc_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cMonthlyHhc.CheckedChanged

        init += 1
        If cMonthlyHhc.Checked Then
            q(0).MonthlyHhc = MonthlyHhc.Yes
            setMonthlyHhc(1, MonthlyHhc.Yes)
        Else
            q(0).MonthlyHhc = MonthlyHhc.None
            setMonthlyHhc(1, MonthlyHhc.None)
        End If
        init -= 1
        recalc()

    End Sub

    ''' <summary>
    ''' The indemnity handlers are one option group with None as its own choice. Each writes
    ''' q(0).Indemnity, calls setIndemnity for index 1, and recalculates once.
    ''' </summary>
    Private Sub cIndemnityNone_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cIndemnityNone.CheckedChanged

        If cIndemnityNone.Checked Then
            init += 1
            q(0).Indemnity = Indemnity.None
            setIndemnity(1, Indemnity.None)
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub cIndemnityNhfOnly_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cIndemnityNhfOnly.CheckedChanged

        If cIndemnityNhfOnly.Checked Then
            init += 1
            q(0).Indemnity = Indemnity.NhfOnly
            setIndemnity(1, Indemnity.NhfOnly)
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub cIndemnityNhfAlf_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cIndemnityNhfAlf.CheckedChanged

        If cIndemnityNhfAlf.Checked Then
            init += 1
            q(0).Indemnity = Indemnity.NhfAlf
            setIndemnity(1, Indemnity.NhfAlf)
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub cIndemnityNhfAlfHhc_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cIndemnityNhfAlfHhc.CheckedChanged

        If cIndemnityNhfAlfHhc.Checked Then
            init += 1
            q(0).Indemnity = Indemnity.NhfAlfHhc
            setIndemnity(1, Indemnity.NhfAlfHhc)
            init -= 1
            recalc()
        End If

    End Sub

    ''' <summary>
    ''' The Security toggle keeps the shared order, so setSecurity runs with init raised in both
    ''' branches.
    ''' </summary>
    Private Sub cSecurity_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cSecurity.CheckedChanged

        init += 1
        If cSecurity.Checked Then
            q(0).Security = Security.Yes
            setSecurity(1, Security.Yes)
        Else
            q(0).Security = Security.None
            setSecurity(1, Security.None)
        End If
        init -= 1
        recalc()

    End Sub

    ''' <summary>
    ''' The Psb toggle follows the same sequence, and recalc runs on checking as well as unchecking.
    ''' </summary>
    Private Sub cPsb_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cPsb.CheckedChanged

        init += 1
        If cPsb.Checked Then
            q(0).Psb = Psb.Yes
            setPsb(1, Psb.Yes)
        Else
            q(0).Psb = Psb.None
            setPsb(1, Psb.None)
        End If
        init -= 1
        recalc()

    End Sub

    ''' <summary>
    ''' Cash is a two-state toggle handled exactly like Security and Psb.
    ''' </summary>
    Private Sub cCash_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cCash.CheckedChanged

        init += 1
        If cCash.Checked Then
            q(0).Cash = Cash.Yes
            setCash(1, Cash.Yes)
        Else
            q(0).Cash = Cash.None
            setCash(1, Cash.None)
        End If
        init -= 1
        recalc()

    End Sub

    ''' <summary>
    ''' checkSsbInflation runs after both branches, so it follows unchecking as well as checking.
    ''' Together with the pay period handlers, this means it is called whenever Ssb or the pay
    ''' period changes.
    ''' </summary>
    Private Sub cSsb_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cSsb.CheckedChanged

        init += 1
        If cSsb.Checked Then
            q(0).Ssb = Ssb.Yes
            setSsb(1, Ssb.Yes)
        Else
            q(0).Ssb = Ssb.None
            setSsb(1, Ssb.None)
        End If
        ' It runs after setSsb and before init is lowered, so it sees the new Ssb value for q(0)
        ' and the index 1 update, still inside the raised block.
        checkSsbInflation()
        init -= 1
        recalc()

    End Sub

    ''' <summary>
    ''' The Injury toggle follows the shared sequence with no extra check.
    ''' </summary>
    Private Sub cInjury_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cInjury.CheckedChanged

        init += 1
        If cInjury.Checked Then
            q(0).Injury = Injury.Yes
            setInjury(1, Injury.Yes)
        Else
            q(0).Injury = Injury.None
            setInjury(1, Injury.None)
        End If
        init -= 1
        recalc()

    End Sub

    ''' <summary>
    ''' This method name ends in CheckedChanged, unlike its neighbours. The Handles clause binds the
    ''' event, so the name has no effect on wiring.
    ''' </summary>
    Private Sub cPartnership_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cPartnership.CheckedChanged

        init += 1
        If cPartnership.Checked Then
            q(0).Partnership = Partnership.Yes
            setPartnership(1, Partnership.Yes)
        Else
            q(0).Partnership = Partnership.None
            setPartnership(1, Partnership.None)
        End If
        init -= 1
        recalc()

    End Sub

    ''' <summary>
    ''' War is a two-state toggle: Yes when checked, None when unchecked, followed by recalc either
    ''' way.
    ''' </summary>
    Private Sub cWar_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cWar.CheckedChanged

        init += 1
        If cWar.Checked Then
            q(0).War = War.Yes
            setWar(1, War.Yes)
        Else
            q(0).War = War.None
            setWar(1, War.None)
        End If
        init -= 1
        recalc()

    End Sub

    ''' <summary>
    ''' The RgYears handlers form one option group with None as its own control, written to q(0) and
    ''' passed to setRgYears for index 1.
    ''' </summary>
    Private Sub cRgNone_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cRgNone.CheckedChanged

        If cRgNone.Checked Then
            init += 1
            q(0).RgYears = RgYears.None
            setRgYears(1, RgYears.None)
            init -= 1
            recalc()
        End If

    End Sub

    ''' <summary>
    ''' Only the Handles clause ties this method to cRgYears3, so its differently spelled name does
    ''' not matter.
    ''' </summary>
    Private Sub cRgYears3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cRgYears3.CheckedChanged

        If cRgYears3.Checked Then
            init += 1
            q(0).RgYears = RgYears.Years3
            setRgYears(1, RgYears.Years3)
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub cRgYears5_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cRgYears5.CheckedChanged

        If cRgYears5.Checked Then
            init += 1
            q(0).RgYears = RgYears.Years5
            setRgYears(1, RgYears.Years5)
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub cRgYears6_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cRgYears6.CheckedChanged

        If cRgYears6.Checked Then
            init += 1
            q(0).RgYears = RgYears.Years6
            setRgYears(1, RgYears.Years6)
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub cRgYears7_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cRgYears7.CheckedChanged

        If cRgYears7.Checked Then
            init += 1
            q(0).RgYears = RgYears.Years7
            setRgYears(1, RgYears.Years7)
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub cRgYears8_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cRgYears8.CheckedChanged

        If cRgYears8.Checked Then
            init += 1
            q(0).RgYears = RgYears.Years8
            setRgYears(1, RgYears.Years8)
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub cRgYears9_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cRgYears9.CheckedChanged

        If cRgYears9.Checked Then
            init += 1
            q(0).RgYears = RgYears.Years9
            setRgYears(1, RgYears.Years9)
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub cRgYears10_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cRgYears10.CheckedChanged

        If cRgYears10.Checked Then
            init += 1
            q(0).RgYears = RgYears.Years10
            setRgYears(1, RgYears.Years10)
            init -= 1
            recalc()
        End If

    End Sub

    ''' <summary>
    ''' The built-in toggle is kept apart from the RgYears group. Turning it on or off writes only
    ''' RgBuiltInEnabled and leaves RgYears as it is.
    ''' </summary>
    Private Sub cRgBuiltIn_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cRgBuiltIn.CheckedChanged

        init += 1
        If cRgBuiltIn.Checked Then
            q(0).RgBuiltInEnabled = RgBuiltInEnabled.Yes
            setRgBuiltInEnabled(1, RgBuiltInEnabled.Yes)
        Else
            q(0).RgBuiltInEnabled = RgBuiltInEnabled.None
            setRgBuiltInEnabled(1, RgBuiltInEnabled.None)
        End If
        init -= 1
        recalc()

    End Sub

#Region "2nd Person"

    ''' <summary>
    ''' Second-person rate class handlers write only q(1) and call no set routine, so q(0) is never
    ''' touched from here. They keep the same init sequence and the checked-only guard.
    ''' </summary>
    Private Sub sRateclassClassPreferred_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles sRateclassClassPreferred.CheckedChanged

        If sRateclassClassPreferred.Checked Then
            init += 1
            q(1).Rateclass = Rateclass.ClassPreferred
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub sRateclassClassSelect_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles sRateclassClassSelect.CheckedChanged

        If sRateclassClassSelect.Checked Then
            init += 1
            q(1).Rateclass = Rateclass.ClassSelect
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub sRateclassClassI_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles sRateclassClassI.CheckedChanged

        If sRateclassClassI.Checked Then
            init += 1
            q(1).Rateclass = Rateclass.ClassI
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub sRateclassClassII_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles sRateclassClassII.CheckedChanged

        If sRateclassClassII.Checked Then
            init += 1
            q(1).Rateclass = Rateclass.ClassII
            init -= 1
            recalc()
        End If

    End Sub

    ''' <summary>
    ''' Unlike the first-person mode handlers, the second-person mode handlers neither clear
    ''' modeOther nor mirror the value, so a second-person mode change affects only q(1).
    ''' </summary>
    Private Sub sModeAnnual_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles sModeAnnual.CheckedChanged

        If sModeAnnual.Checked Then
            init += 1
            q(1).Mode = Mode.Annual
            init -= 1
            recalc()
        End If

    End Sub

    ''' <summary>
    ''' Semi-annual for the second person sets q(1).Mode alone and then recalculates.
    ''' </summary>
    Private Sub sModeSemiAnnual_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles sModeSemiAnnual.CheckedChanged

        If sModeSemiAnnual.Checked Then
            init += 1
            q(1).Mode = Mode.SemiAnnual
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub sModeQuarterly_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles sModeQuarterly.CheckedChanged

        If sModeQuarterly.Checked Then
            init += 1
            q(1).Mode = Mode.Quarterly
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub sModeMonthly_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles sModeMonthly.CheckedChanged

        If sModeMonthly.Checked Then
            init += 1
            q(1).Mode = Mode.Monthly
            init -= 1
            recalc()
        End If

    End Sub

    ''' <summary>
    ''' The second-person benefit handlers write q(1).Benefit only. A later first-person benefit
    ''' change still overwrites index 1 through setBenefit.
    ''' </summary>
    Private Sub sBenefitYears2_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles sBenefitYears2.CheckedChanged

        If sBenefitYears2.Checked Then
            init += 1
            q(1).Benefit = Benefit.Years2
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub sBenefitYears3_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles sBenefitYears3.CheckedChanged

        If sBenefitYears3.Checked Then
            init += 1
            q(1).Benefit = Benefit.Years3
            init -= 1
            recalc()
        End If

    End Sub

    Private Sub sBenefitYears4_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles sBenefitYears4.CheckedChanged

        If sBenefitYears4.Checked Then
            init += 1
            q(1).Benefit = Benefit.Years4
            init -= 1
            recalc()
        End If

    End Sub

    ''' <summary>
    ''' The last handler here follows the same second-person order: raise init, write q(1), lower
    ''' init, recalc.
    ''' </summary>
    Private Sub sBenefitYears5_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles sBenefitYears5.CheckedChanged

        If sBenefitYears5.Checked Then
            init += 1
            q(1).Benefit = Benefit.Years5
            init -= 1
            recalc()
        End If

    End Sub

#End Region

End Class
