' Maps the s-prefixed option controls onto fields of q(1), and provides set routines that push a
' configured value into q(0) or q(1) together with the matching c- or s-prefixed control. Every
' handler and setter follows the same order: raise the init counter, write the quote field and any
' dependent control, lower the counter, then call recalc. The setters change control state while
' init is raised. As a result, the CheckedChanged handlers in this file can fire inside a setter
' and finish their own raise, lower and recalc before the setter does. Combo-based setters turn an
' enum value into a list index through the parallel aXItems arrays, and fall back to the first
' entry when the value is not found.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Configuration

Partial Public Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl
#Region "Checkbox Event Handlers"
    ''' <summary>
    ''' Benefit options are handled as one exclusive set. When the selection moves, the option being
    ''' cleared also raises CheckedChanged. The early exit means only the newly checked option
    ''' writes q(1).Benefit and calls recalc, so one switch costs one recalculation.
    ''' </summary>
    Private Sub sBenefitYears6_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sBenefitYears6.CheckedChanged
        If Not sBenefitYears6.Checked Then Exit Sub
        ' init is raised only around the write and lowered before recalc. recalc therefore sees
        ' the counter at the level it had when the handler was entered, which is higher when the
        ' change came from one of the set routines below rather than from a click.
        init += 1
        ' q(1) is the quote behind the s-prefixed controls; the c-prefixed controls feed q(0), as
        ' the set routines below show.
        q(1).Benefit = DrariNoRateEngine.Enums.Benefit.Years6
        init -= 1
        recalc()
    End Sub

    Private Sub sBenefitYears8_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sBenefitYears8.CheckedChanged
        If Not sBenefitYears8.Checked Then Exit Sub
        init += 1
        q(1).Benefit = DrariNoRateEngine.Enums.Benefit.Years8
        init -= 1
        recalc()
    End Sub

    Private Sub sBenefitUnlimited_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sBenefitUnlimited.CheckedChanged
        If Not sBenefitUnlimited.Checked Then Exit Sub
        init += 1
        q(1).Benefit = DrariNoRateEngine.Enums.Benefit.Unlimited
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' Elimination options use the same exclusive pattern as the benefit options. Only the option
    ''' turning on assigns q(1).Elim, which takes one of nine values from Days0 to Days365.
    ''' </summary>
    Private Sub sElimDays0_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sElimDays0.CheckedChanged
        If Not sElimDays0.Checked Then Exit Sub
        init += 1
        q(1).Elim = DrariNoRateEngine.Enums.Elim.Days0
        init -= 1
        recalc()
    End Sub

    Private Sub sElimDays15_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sElimDays15.CheckedChanged
        If Not sElimDays15.Checked Then Exit Sub
        init += 1
        q(1).Elim = DrariNoRateEngine.Enums.Elim.Days15
        init -= 1
        recalc()
    End Sub

    Private Sub sElimDays20_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sElimDays20.CheckedChanged
        If Not sElimDays20.Checked Then Exit Sub
        init += 1
        q(1).Elim = DrariNoRateEngine.Enums.Elim.Days20
        init -= 1
        recalc()
    End Sub

    Private Sub sElimDays30_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sElimDays30.CheckedChanged
        If Not sElimDays30.Checked Then Exit Sub
        init += 1
        q(1).Elim = DrariNoRateEngine.Enums.Elim.Days30
        init -= 1
        recalc()
    End Sub

    Private Sub sElimDays60_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sElimDays60.CheckedChanged
        If Not sElimDays60.Checked Then Exit Sub
        init += 1
        q(1).Elim = DrariNoRateEngine.Enums.Elim.Days60
        init -= 1
        recalc()
    End Sub

    Private Sub sElimDays90_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sElimDays90.CheckedChanged
        If Not sElimDays90.Checked Then Exit Sub
        init += 1
        q(1).Elim = DrariNoRateEngine.Enums.Elim.Days90
        init -= 1
        recalc()
    End Sub

    Private Sub sElimDays100_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sElimDays100.CheckedChanged
        If Not sElimDays100.Checked Then Exit Sub
        init += 1
        q(1).Elim = DrariNoRateEngine.Enums.Elim.Days100
        init -= 1
        recalc()
    End Sub

    Private Sub sElimDays180_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sElimDays180.CheckedChanged
        If Not sElimDays180.Checked Then Exit Sub
        init += 1
        q(1).Elim = DrariNoRateEngine.Enums.Elim.Days180
        init -= 1
        recalc()
    End Sub

    Private Sub sElimDays365_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sElimDays365.CheckedChanged
        If Not sElimDays365.Checked Then Exit Sub
        init += 1
        q(1).Elim = DrariNoRateEngine.Enums.Elim.Days365
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' Restore is a two-state toggle, so there is no early exit. Both checking and unchecking are
    ''' meaningful: each writes q(1).Restore as Yes or None and triggers recalc.
    ''' </summary>
    Private Sub sRestore_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sRestore.CheckedChanged
        init += 1
        If sRestore.Checked Then
            q(1).Restore = DrariNoRateEngine.Enums.Restore.Yes
        Else
            q(1).Restore = DrariNoRateEngine.Enums.Restore.None
        End If
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' Inflation has the largest exclusive set here, fourteen options. Each handler writes
    ''' q(1).Inflation only when its own control becomes checked. A new inflation choice needs both
    ''' an enum member and a handler in this same shape.
    ''' </summary>
    Private Sub sInflationNone_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sInflationNone.CheckedChanged
        If Not sInflationNone.Checked Then Exit Sub
        init += 1
        q(1).Inflation = DrariNoRateEngine.Enums.Inflation.None
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' The control is declared as sInflationGPO. VB identifiers are case-insensitive, so the
    ''' Handles clause binds to it despite the different casing in the handler name.
    ''' </summary>
    Private Sub sInflationGpo_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sInflationGPO.CheckedChanged
        If Not sInflationGPO.Checked Then Exit Sub
        init += 1
        q(1).Inflation = DrariNoRateEngine.Enums.Inflation.Gpo
        init -= 1
        recalc()
    End Sub

    Private Sub sInflationSimple5_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sInflationSimple5.CheckedChanged
        If Not sInflationSimple5.Checked Then Exit Sub
        init += 1
        q(1).Inflation = DrariNoRateEngine.Enums.Inflation.Simple5
        init -= 1
        recalc()
    End Sub

    Private Sub sInflationCompound5_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sInflationCompound5.CheckedChanged
        If Not sInflationCompound5.Checked Then Exit Sub
        init += 1
        q(1).Inflation = DrariNoRateEngine.Enums.Inflation.Compound5
        init -= 1
        recalc()
    End Sub

    Private Sub sInflationCompound45_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sInflationCompound45.CheckedChanged
        If Not sInflationCompound45.Checked Then Exit Sub
        init += 1
        q(1).Inflation = DrariNoRateEngine.Enums.Inflation.Compound45
        init -= 1
        recalc()
    End Sub

    Private Sub sInflationCompound4_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sInflationCompound4.CheckedChanged
        If Not sInflationCompound4.Checked Then Exit Sub
        init += 1
        q(1).Inflation = DrariNoRateEngine.Enums.Inflation.Compound4
        init -= 1
        recalc()
    End Sub

    Private Sub sInflationCompound35_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sInflationCompound35.CheckedChanged
        If Not sInflationCompound35.Checked Then Exit Sub
        init += 1
        q(1).Inflation = DrariNoRateEngine.Enums.Inflation.Compound35
        init -= 1
        recalc()
    End Sub

    Private Sub sInflationCompound3_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sInflationCompound3.CheckedChanged
        If Not sInflationCompound3.Checked Then Exit Sub
        init += 1
        q(1).Inflation = DrariNoRateEngine.Enums.Inflation.Compound3
        init -= 1
        recalc()
    End Sub

    Private Sub sInflationCompound25_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sInflationCompound25.CheckedChanged
        If Not sInflationCompound25.Checked Then Exit Sub
        init += 1
        q(1).Inflation = DrariNoRateEngine.Enums.Inflation.Compound25
        init -= 1
        recalc()
    End Sub

    Private Sub sInflationYears10Compound5_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sInflationYears10Compound5.CheckedChanged
        If Not sInflationYears10Compound5.Checked Then Exit Sub
        init += 1
        q(1).Inflation = DrariNoRateEngine.Enums.Inflation.Years10Compound5
        init -= 1
        recalc()
    End Sub

    Private Sub sInflationYears20Compound5_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sInflationYears20Compound5.CheckedChanged
        If Not sInflationYears20Compound5.Checked Then Exit Sub
        init += 1
        q(1).Inflation = DrariNoRateEngine.Enums.Inflation.Years20Compound5
        init -= 1
        recalc()
    End Sub

    Private Sub sInflationStepRate5_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sInflationStepRate5.CheckedChanged
        If Not sInflationStepRate5.Checked Then Exit Sub
        init += 1
        q(1).Inflation = DrariNoRateEngine.Enums.Inflation.StepRate5
        init -= 1
        recalc()
    End Sub

    Private Sub sInflationStepRate4_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sInflationStepRate4.CheckedChanged
        If Not sInflationStepRate4.Checked Then Exit Sub
        init += 1
        q(1).Inflation = DrariNoRateEngine.Enums.Inflation.StepRate4
        init -= 1
        recalc()
    End Sub

    Private Sub sInflationStepRate3_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sInflationStepRate3.CheckedChanged
        If Not sInflationStepRate3.Checked Then Exit Sub
        init += 1
        q(1).Inflation = DrariNoRateEngine.Enums.Inflation.StepRate3
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' ZeroDay, Sbpn, MonthlyHhc, Security, Psb, Cash, Injury, Partnership, War and RgBuiltIn all
    ''' follow this two-state shape: the checked state maps to Yes, the cleared state maps to None,
    ''' and both directions recalculate.
    ''' </summary>
    Private Sub sZeroDay_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sZeroDay.CheckedChanged
        init += 1
        If sZeroDay.Checked Then
            q(1).ZeroDay = DrariNoRateEngine.Enums.ZeroDay.Yes
        Else
            q(1).ZeroDay = DrariNoRateEngine.Enums.ZeroDay.None
        End If
        init -= 1
        recalc()
    End Sub

    Private Sub sSbpn_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sSbpn.CheckedChanged
        init += 1
        If sSbpn.Checked Then
            q(1).Sbpn = DrariNoRateEngine.Enums.Sbpn.Yes
        Else
            q(1).Sbpn = DrariNoRateEngine.Enums.Sbpn.None
        End If
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' Survival options are exclusive: None, 7, 8 or 10 years. A cleared option exits without
    ''' touching q(1).Survive.
    ''' </summary>
    Private Sub sSurviveNone_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sSurviveNone.CheckedChanged
        If Not sSurviveNone.Checked Then Exit Sub
        init += 1
        q(1).Survive = DrariNoRateEngine.Enums.Survive.None
        init -= 1
        recalc()
    End Sub

    Private Sub sSurviveYears7_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sSurviveYears7.CheckedChanged
        If Not sSurviveYears7.Checked Then Exit Sub
        init += 1
        q(1).Survive = DrariNoRateEngine.Enums.Survive.Years7
        init -= 1
        recalc()
    End Sub

    Private Sub sSurviveYears8_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sSurviveYears8.CheckedChanged
        If Not sSurviveYears8.Checked Then Exit Sub
        init += 1
        q(1).Survive = DrariNoRateEngine.Enums.Survive.Years8
        init -= 1
        recalc()
    End Sub

    Private Sub sSurviveYears10_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sSurviveYears10.CheckedChanged
        If Not sSurviveYears10.Checked Then Exit Sub
        init += 1
        q(1).Survive = DrariNoRateEngine.Enums.Survive.Years10
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' Return-of-premium options are exclusive, with four values. setMarried below passes the four
    ''' aRop fields to setRopAvailable whenever marital status is set from configuration.
    ''' </summary>
    Private Sub sRopNone_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sRopNone.CheckedChanged
        If Not sRopNone.Checked Then Exit Sub
        init += 1
        q(1).Rop = DrariNoRateEngine.Enums.Rop.None
        init -= 1
        recalc()
    End Sub

    Private Sub sRopFull_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sRopFull.CheckedChanged
        If Not sRopFull.Checked Then Exit Sub
        init += 1
        q(1).Rop = DrariNoRateEngine.Enums.Rop.Full
        init -= 1
        recalc()
    End Sub

    Private Sub sRopLessClaims_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sRopLessClaims.CheckedChanged
        If Not sRopLessClaims.Checked Then Exit Sub
        init += 1
        q(1).Rop = DrariNoRateEngine.Enums.Rop.LessClaims
        init -= 1
        recalc()
    End Sub

    Private Sub sRopBeforeAge65_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sRopBeforeAge65.CheckedChanged
        If Not sRopBeforeAge65.Checked Then Exit Sub
        init += 1
        q(1).Rop = DrariNoRateEngine.Enums.Rop.BeforeAge65
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' The pay-period handlers are the only exclusive group that also call checkSsbInflation. They
    ''' call it after q(1).PayPeriod holds the new value and while init is still raised, so recalc
    ''' only runs once both the write and that check have finished.
    ''' </summary>
    Private Sub sPayPeriodLifetime_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sPayPeriodLifetime.CheckedChanged
        If Not sPayPeriodLifetime.Checked Then Exit Sub
        init += 1
        q(1).PayPeriod = DrariNoRateEngine.Enums.PayPeriod.Lifetime
        Me.checkSsbInflation()
        init -= 1
        recalc()
    End Sub

    Private Sub sPayPeriodPay10_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sPayPeriodPay10.CheckedChanged
        If Not sPayPeriodPay10.Checked Then Exit Sub
        init += 1
        q(1).PayPeriod = DrariNoRateEngine.Enums.PayPeriod.Pay10
        Me.checkSsbInflation()
        init -= 1
        recalc()
    End Sub

    Private Sub sPayPeriodPay20_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sPayPeriodPay20.CheckedChanged
        If Not sPayPeriodPay20.Checked Then Exit Sub
        init += 1
        q(1).PayPeriod = DrariNoRateEngine.Enums.PayPeriod.Pay20
        Me.checkSsbInflation()
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' The control is declared as sPayPeriodPayto65. The case-insensitive Handles clause still
    ''' binds it to this handler.
    ''' </summary>
    Private Sub sPayPeriodPayTo65_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sPayPeriodPayto65.CheckedChanged
        If Not sPayPeriodPayto65.Checked Then Exit Sub
        init += 1
        q(1).PayPeriod = DrariNoRateEngine.Enums.PayPeriod.PayTo65
        Me.checkSsbInflation()
        init -= 1
        recalc()
    End Sub

    Private Sub sMonthlyHhc_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sMonthlyHhc.CheckedChanged
        init += 1
        If sMonthlyHhc.Checked Then
            q(1).MonthlyHhc = DrariNoRateEngine.Enums.MonthlyHhc.Yes
        Else
            q(1).MonthlyHhc = DrariNoRateEngine.Enums.MonthlyHhc.None
        End If
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' Indemnity options are exclusive. They run from None through nursing-facility-only and
    ''' nursing plus assisted living, up to all three care types.
    ''' </summary>
    Private Sub sIndemnityNone_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sIndemnityNone.CheckedChanged
        If Not sIndemnityNone.Checked Then Exit Sub
        init += 1
        q(1).Indemnity = DrariNoRateEngine.Enums.Indemnity.None
        init -= 1
        recalc()
    End Sub

    Private Sub sIndemnityNhfOnly_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sIndemnityNhfOnly.CheckedChanged
        If Not sIndemnityNhfOnly.Checked Then Exit Sub
        init += 1
        q(1).Indemnity = DrariNoRateEngine.Enums.Indemnity.NhfOnly
        init -= 1
        recalc()
    End Sub

    Private Sub sIndemnityNhfAlf_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sIndemnityNhfAlf.CheckedChanged
        If Not sIndemnityNhfAlf.Checked Then Exit Sub
        init += 1
        q(1).Indemnity = DrariNoRateEngine.Enums.Indemnity.NhfAlf
        init -= 1
        recalc()
    End Sub

    Private Sub sIndemnityNhfAlfHhc_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sIndemnityNhfAlfHhc.CheckedChanged
        If Not sIndemnityNhfAlfHhc.Checked Then Exit Sub
        init += 1
        q(1).Indemnity = DrariNoRateEngine.Enums.Indemnity.NhfAlfHhc
        init -= 1
        recalc()
    End Sub

    Private Sub sSecurity_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sSecurity.CheckedChanged
        init += 1
        If sSecurity.Checked Then
            q(1).Security = DrariNoRateEngine.Enums.Security.Yes
        Else
            q(1).Security = DrariNoRateEngine.Enums.Security.None
        End If
        init -= 1
        recalc()
    End Sub

    Private Sub sPsb_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sPsb.CheckedChanged
        init += 1
        If sPsb.Checked Then
            q(1).Psb = DrariNoRateEngine.Enums.Psb.Yes
        Else
            q(1).Psb = DrariNoRateEngine.Enums.Psb.None
        End If
        init -= 1
        recalc()
    End Sub

    Private Sub sCash_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sCash.CheckedChanged
        init += 1
        If sCash.Checked Then
            q(1).Cash = DrariNoRateEngine.Enums.Cash.Yes
        Else
            q(1).Cash = DrariNoRateEngine.Enums.Cash.None
        End If
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' Ssb is the only two-state toggle that calls checkSsbInflation. The call is placed after the
    ''' q(1).Ssb write, so it runs with the updated value, and it comes before init is lowered and
    ''' recalc runs.
    ''' </summary>
    Private Sub sSsb_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sSsb.CheckedChanged
        init += 1
        If sSsb.Checked Then
            q(1).Ssb = DrariNoRateEngine.Enums.Ssb.Yes
        Else
            q(1).Ssb = DrariNoRateEngine.Enums.Ssb.None
        End If
        Me.checkSsbInflation()
        init -= 1
        recalc()
    End Sub

    Private Sub sInjury_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sInjury.CheckedChanged
        init += 1
        If sInjury.Checked Then
            q(1).Injury = DrariNoRateEngine.Enums.Injury.Yes
        Else
            q(1).Injury = DrariNoRateEngine.Enums.Injury.None
        End If
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' This handler also runs when setPartnership(1, ...) changes sPartnership.Checked. In that
    ''' case it writes the same value a second time and performs an extra recalc at the raised init
    ''' level.
    ''' </summary>
    Private Sub sPartnership_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sPartnership.CheckedChanged
        init += 1
        If sPartnership.Checked Then
            q(1).Partnership = DrariNoRateEngine.Enums.Partnership.Yes
        Else
            q(1).Partnership = DrariNoRateEngine.Enums.Partnership.None
        End If
        init -= 1
        recalc()
    End Sub

    Private Sub sWar_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sWar.CheckedChanged
        init += 1
        If sWar.Checked Then
            q(1).War = DrariNoRateEngine.Enums.War.Yes
        Else
            q(1).War = DrariNoRateEngine.Enums.War.None
        End If
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' Rate-guarantee years are exclusive: None, then 3 and 5 through 10, with no 4-year option.
    ''' RgBuiltIn below is a separate toggle, so it can be on or off whichever year count is
    ''' selected.
    ''' </summary>
    Private Sub sRgNone_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sRgNone.CheckedChanged
        If Not sRgNone.Checked Then Exit Sub
        init += 1
        q(1).RgYears = DrariNoRateEngine.Enums.RgYears.None
        init -= 1
        recalc()
    End Sub

    Private Sub sRgYears3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sRgYears3.CheckedChanged
        If Not sRgYears3.Checked Then Exit Sub
        init += 1
        q(1).RgYears = DrariNoRateEngine.Enums.RgYears.Years3
        init -= 1
        recalc()
    End Sub

    Private Sub sRgYears5_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sRgYears5.CheckedChanged
        If Not sRgYears5.Checked Then Exit Sub
        init += 1
        q(1).RgYears = DrariNoRateEngine.Enums.RgYears.Years5
        init -= 1
        recalc()
    End Sub

    Private Sub sRgYears6_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sRgYears6.CheckedChanged
        If Not sRgYears6.Checked Then Exit Sub
        init += 1
        q(1).RgYears = DrariNoRateEngine.Enums.RgYears.Years6
        init -= 1
        recalc()
    End Sub

    Private Sub sRgYears7_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sRgYears7.CheckedChanged
        If Not sRgYears7.Checked Then Exit Sub
        init += 1
        q(1).RgYears = DrariNoRateEngine.Enums.RgYears.Years7
        init -= 1
        recalc()
    End Sub

    Private Sub sRgYears8_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sRgYears8.CheckedChanged
        If Not sRgYears8.Checked Then Exit Sub
        init += 1
        q(1).RgYears = DrariNoRateEngine.Enums.RgYears.Years8
        init -= 1
        recalc()
    End Sub

    Private Sub sRgYears9_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sRgYears9.CheckedChanged
        If Not sRgYears9.Checked Then Exit Sub
        init += 1
        q(1).RgYears = DrariNoRateEngine.Enums.RgYears.Years9
        init -= 1
        recalc()
    End Sub

    Private Sub sRgYears10_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sRgYears10.CheckedChanged
        If Not sRgYears10.Checked Then Exit Sub
        init += 1
        q(1).RgYears = DrariNoRateEngine.Enums.RgYears.Years10
        init -= 1
        recalc()
    End Sub

    Private Sub sRgBuiltIn_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sRgBuiltIn.CheckedChanged
        init += 1
        If sRgBuiltIn.Checked Then
            q(1).RgBuiltInEnabled = DrariNoRateEngine.Enums.RgBuiltInEnabled.Yes
        Else
            q(1).RgBuiltInEnabled = DrariNoRateEngine.Enums.RgBuiltInEnabled.None
        End If
        init -= 1
        recalc()
    End Sub

#End Region

#Region "Setup Inputs from Configuration"

#Region "Setup Subroutines"

    ''' <summary>
    ''' Pushes a Psb value into quote cs. cs = 0 writes q(0) and cPsb; cs = 1 writes q(1) and sPsb.
    ''' Any other cs writes nothing but still raises and lowers init and calls recalc. Changing
    ''' sPsb.Checked fires sPsb_CheckChanged, which rewrites q(1).Psb and runs its own recalc before
    ''' this one.
    ''' </summary>
    Sub setPsb(ByVal cs As Short, ByVal v As DrariNoRateEngine.Enums.Psb)
        init += 1
        Select Case cs
            Case 0
                q(0).Psb = v
                Select Case v
                    Case DrariNoRateEngine.Enums.Psb.None
                        cPsb.Checked = False
                    Case DrariNoRateEngine.Enums.Psb.Yes
                        cPsb.Checked = True
                End Select
            Case 1
                q(1).Psb = v
                Select Case v
                    Case DrariNoRateEngine.Enums.Psb.None
                        sPsb.Checked = False
                    Case DrariNoRateEngine.Enums.Psb.Yes
                        sPsb.Checked = True
                End Select
        End Select
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' Finds the list position of v in aAlfItems, scanning as many entries as cAlf holds. The same
    ''' index j is then applied to cAlf or sAlf according to cs, so aAlfItems, cAlf and sAlf must
    ''' list their choices in the same order.
    ''' </summary>
    Sub setAlf(ByVal cs As Short, ByVal v As DrariNoRateEngine.Enums.Alf)
        init += 1
        Dim i As Short
        Dim j As Short
        Dim found As Boolean = False
        For i = 0 To cAlf.Properties.Items.Count - 1
            ' The scan has no early exit, so a value that appears more than once takes its last
            ' position. For example, matches at positions 1 and 3 leave j = 3.
            If aAlfItems(i) = v Then found = True : j = i
        Next
        ' When v is not among the scanned entries, found stays False, v is replaced by
        ' aAlfItems(0) and index 0 is selected. The quote therefore never receives a value that
        ' the combo cannot show.
        If found = False Then v = aAlfItems(0) : j = 0

        Select Case cs
            Case 0
                q(cs).Alf = v
                cAlf.SelectedIndex = j
            Case 1
                q(cs).Alf = v
                sAlf.SelectedIndex = j
        End Select
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' Uses the same lookup and fallback as setAlf. The index is taken from the aHhcPercentItems
    ''' scan bounded by cHhc's item count and is applied to sHhc as well when cs = 1, so all three
    ''' lists must share one order.
    ''' </summary>
    Sub setHhcPercent(ByVal cs As Short, ByVal v As DrariNoRateEngine.Enums.HhcPercent)
        init += 1
        Dim i As Short
        Dim j As Short
        Dim found As Boolean = False
        For i = 0 To cHhc.Properties.Items.Count - 1
            If aHhcPercentItems(i) = v Then found = True : j = i
        Next
        If found = False Then v = aHhcPercentItems(0) : j = 0

        Select Case cs
            Case 0
                q(cs).HhcPercent = v
                cHhc.SelectedIndex = j
            Case 1
                q(cs).HhcPercent = v
                sHhc.SelectedIndex = j
        End Select

        ' Once the percentage is stored, the CFBI checkboxes are brought into line with it. 50 or
        ' 100 percent clears them, 150 percent sets them, and any other value leaves them as they
        ' are. Example: setHhcPercent(0, Percent150) with both boxes clear checks cCFBI and sCFBI.
        Select Case q(cs).HhcPercent
            Case DrariNoRateEngine.Enums.HhcPercent.Percent50, DrariNoRateEngine.Enums.HhcPercent.Percent100
                Select Case cs
                    Case 0
                        ' cs = 0 aligns both the c-side and s-side CFBI boxes, while cs = 1 below
                        ' aligns only sCFBI. Each box is written only when its state differs from
                        ' the target.
                        If cCFBI.Checked = True Then cCFBI.Checked = False
                        If sCFBI.Checked = True Then sCFBI.Checked = False
                    Case 1
                        If sCFBI.Checked = True Then sCFBI.Checked = False
                End Select
            Case DrariNoRateEngine.Enums.HhcPercent.Percent150
                Select Case cs
                    Case 0
                        If cCFBI.Checked = False Then cCFBI.Checked = True
                        If sCFBI.Checked = False Then sCFBI.Checked = True
                    Case 1
                        If sCFBI.Checked = False Then sCFBI.Checked = True
                End Select
        End Select
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' Product is shared by both quotes, so cs is ignored. The single Product combo, q(0) and q(1)
    ''' all receive the same value, after the same lookup and first-entry fallback used by setAlf.
    ''' </summary>
    Sub setProduct(ByVal cs As Short, ByVal v As DrariNoRateEngine.Enums.Product)
        init += 1

        Dim i As Short
        Dim j As Short
        Dim found As Boolean = False
        For i = 0 To Product.Properties.Items.Count - 1
            If aProductItems(i) = v Then found = True : j = i
        Next
        If found = False Then v = aProductItems(0) : j = 0

        Product.SelectedIndex = j
        q(0).Product = v
        q(1).Product = v

        ' changeProduct runs after the combo and both quotes already hold the new product, and
        ' while init is still raised. recalc follows only after changeProduct returns.
        Me.changeProduct(v)
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' Marital status is shared like Product: cs is ignored, and one combo plus both quotes receive
    ''' v, or aMarriedItems(0) when v is not listed.
    ''' </summary>
    Sub setMarried(ByVal cs As Short, ByVal v As DrariNoRateEngine.Enums.Married)
        init += 1
        Dim i As Short
        Dim j As Short
        Dim found As Boolean = False
        For i = 0 To Married.Properties.Items.Count - 1
            If aMarriedItems(i) = v Then found = True : j = i
        Next
        If found = False Then v = aMarriedItems(0) : j = 0

        Married.SelectedIndex = j
        q(0).Married = v
        q(1).Married = v

        ' ROP availability is refreshed only after both quotes carry the new marital status. The
        ' four aRop fields are passed as they currently stand.
        Me.setRopAvailable(aRopNone, aRopFull, aRopLessClaims, aRopBeforeAge65)

        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' Selects the group-discount option matching v on the c side for cs = 0 or on the s side for
    ''' cs = 1, by checking that one option. A value outside the four listed still reaches
    ''' q(cs).Group but leaves every option control unchanged.
    ''' </summary>
    Sub setGroup(ByVal cs As Short, ByVal v As DrariNoRateEngine.Enums.Group)
        init += 1
        Select Case cs
            Case 0
                q(cs).Group = v
                Select Case v
                    Case DrariNoRateEngine.Enums.Group.None
                        cGroupNone.Checked = True
                    Case DrariNoRateEngine.Enums.Group.Percent5
                        cGroup5Percent.Checked = True
                    Case DrariNoRateEngine.Enums.Group.Percent10
                        cGroup10Percent.Checked = True
                    Case DrariNoRateEngine.Enums.Group.Percent15
                        cGroup15Percent.Checked = True
                End Select
            Case 1
                q(cs).Group = v
                Select Case v
                    Case DrariNoRateEngine.Enums.Group.None
                        sGroupNone.Checked = True
                    Case DrariNoRateEngine.Enums.Group.Percent5
                        sGroup5Percent.Checked = True
                    Case DrariNoRateEngine.Enums.Group.Percent10
                        sGroup10Percent.Checked = True
                    Case DrariNoRateEngine.Enums.Group.Percent15
                        sGroup15Percent.Checked = True
                End Select
        End Select
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' Trace for setPartnership(1, Yes) with init at 0 and sPartnership clear. init goes to 1, and
    ''' q(1) is set. Checking sPartnership fires its handler, which raises init to 2, rewrites q(1),
    ''' drops init to 1 and calls recalc. Control then returns here, init falls to 0, and recalc
    ''' runs again.
    ''' </summary>
    Sub setPartnership(ByVal cs As Short, ByVal v As DrariNoRateEngine.Enums.Partnership)
        init += 1
        Select Case cs
            Case 0
                q(cs).Partnership = v
                Select Case v
                    Case DrariNoRateEngine.Enums.Partnership.None
                        cPartnership.Checked = False
                    Case DrariNoRateEngine.Enums.Partnership.Yes
                        cPartnership.Checked = True
                End Select
            Case 1
                q(cs).Partnership = v
                Select Case v
                    Case DrariNoRateEngine.Enums.Partnership.None
                        sPartnership.Checked = False
                    Case DrariNoRateEngine.Enums.Partnership.Yes
                        sPartnership.Checked = True
                End Select
        End Select
        init -= 1
        recalc()
    End Sub


    ''' <summary>
    ''' The no-tobacco qualifier is shared, so cs is ignored and the value goes to both quotes. A
    ''' value missing from aNtqItems falls back to the first entry at index 0.
    ''' </summary>
    Sub setNtq(ByVal cs As Short, ByVal v As DrariNoRateEngine.Enums.Ntq)
        init += 1

        Dim i As Short
        Dim j As Short
        Dim found As Boolean = False
        For i = 0 To NTQ.Properties.Items.Count - 1
            If aNtqItems(i) = v Then found = True : j = i
        Next
        If found = False Then v = aNtqItems(0) : j = 0

        ' Both quotes are written before NTQ.SelectedIndex changes. Anything the index change
        ' triggers therefore already finds the new value in q(0) and q(1).
        q(0).Ntq = v
        q(1).Ntq = v
        NTQ.SelectedIndex = j
        init -= 1
        recalc()
    End Sub

#End Region

#End Region

End Class
