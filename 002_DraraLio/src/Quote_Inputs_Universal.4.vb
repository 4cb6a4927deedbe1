' Moves two quote records, q(0) and q(1), into paired sets of check controls and keeps the two
' sides in step. Every set routine except setState writes its value into the record chosen by cs
' and checks the matching control. For cs = 0 these are the c-prefixed controls, and for cs = 1
' the s-prefixed ones. Each routine raises init on entry, lowers it before leaving and then calls
' recalc. SetControls replays the stored fields of one record through these routines. The
' CheckedChanged handlers at the end act when a c-side box turns on: they store the choice in q(0)
' and copy it into slot 1 through the matching set routine, so the first side is mirrored onto the
' second.
Imports DraraLio.DrariNoRateEngine

Partial Public Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "SetControls()"
    ''' <summary>
    ''' Pushes every stored field of record q(cs) back onto its controls by passing each field's own
    ''' value to its set routine. Each routine writes the value back into q(cs) and checks the
    ''' matching box. Every set routine shown here ends with recalc, so one call to SetControls runs
    ''' recalc at least once per field routine.
    ''' </summary>
    Private Sub SetControls(ByVal cs As Short)
        setAge(cs, q(cs).Age)
        setNhf(cs, q(cs).Units)
        ' With cs = 0, checking a rate class box that was off raises its CheckedChanged handler
        ' below. That handler also copies the class into q(1) and the s-side boxes, so replaying
        ' slot 0 can change slot 1.
        setRateclass(cs, q(cs).Rateclass)
        ' With cs = 0 and an Annual mode, the same mirroring happens through cModeAnnual's
        ' handler, which also clears the modeOther selection.
        setMode(cs, q(cs).Mode)
        setBenefit(cs, q(cs).Benefit)
        setElim(cs, q(cs).Elim)
        setRestore(cs, q(cs).Restore)
        setPayPeriod(cs, q(cs).PayPeriod)
        setInflation(cs, q(cs).Inflation)
        setZeroDay(cs, q(cs).ZeroDay)
        setSbpn(cs, q(cs).Sbpn)
        setSurvive(cs, q(cs).Survive)
        setRop(cs, q(cs).Rop)
        setMonthlyHhc(cs, q(cs).MonthlyHhc)
        setIndemnity(cs, q(cs).Indemnity)
        setSecurity(cs, q(cs).Security)
        setPsb(cs, q(cs).Psb)
        setHhcPercent(cs, q(cs).HhcPercent)

        '** State Specific UI
        setAlf(cs, q(cs).Alf)

        '' Personal Assets Specific UI
        setCash(cs, q(cs).Cash)
        setSsb(cs, q(cs).Ssb)

        '' Accidental Death Specific UI
        setInjury(cs, q(cs).Injury)
        setWar(cs, q(cs).War)

        setRgYears(cs, q(cs).RgYears)
        setRgBuiltInEnabled(cs, q(cs).RgBuiltInEnabled)

        '' Group Specific UI
        setGroup(cs, q(cs).Group)
        setPartnership(cs, q(cs).Partnership)
    End Sub
#End Region

#Region "setState()"
    ''' <summary>
    ''' Looks v up in aStateItems and selects its position in the State editor. Unlike the per-field
    ''' routines, it ignores cs and writes the chosen state into both records.
    ''' </summary>
    Private Sub setState(ByVal cs As Short, ByVal v As Enums.State)
        init += 1
        Dim i As Short
        Dim n As Short
        Dim b As Boolean = False
        ' The loop bound comes from the editor's item count, so aStateItems needs at least that
        ' many entries. The loop has no early exit, so if v appears twice the last matching index
        ' wins.
        For i = 0 To State.Properties.Items.Count - 1
            If aStateItems(i) = v Then
                b = True
                n = i
            End If
        Next i
        ' Fallback for a state that is not in the list: v becomes the first entry and the index
        ' becomes 0. For example, if v matches none of the items, State shows item 0 and both
        ' records receive aStateItems(0). With an empty item list the loop never runs, so this
        ' branch is taken as well.
        If b = False Then v = aStateItems(0) : n = 0
        ' Setting SelectedIndex can raise the editor's own change events while init is still
        ' raised.
        State.SelectedIndex = n
        ' Both records receive the same state, so the two sides never differ on state after this
        ' call.
        q(0).State = v
        q(1).State = v

        ' The counter is back at its entry value before recalc runs, because each increment in
        ' this class is paired with a decrement.
        init -= 1
        recalc()
    End Sub
#End Region

#Region "Peformance Routines"
    '************************************************************************************************** Rateclass
    Private Sub setRateclass(ByVal cs As Short, ByVal v As Enums.Rateclass)
        ' For cs = 0 it stores v in q(0) and checks the matching c-side box; for cs = 1 it does
        ' the same for q(1) and the s-side boxes. Any other cs writes nothing, but init still
        ' balances and recalc still runs.
        init += 1
        Select Case cs
            Case 0
                q(0).Rateclass = v
                ' A value with no box falls into the empty Case Else. The previously checked box
                ' then stays checked while q(0) holds the new value, so the record and the screen
                ' can disagree.
                Select Case v
                    Case Enums.Rateclass.ClassPreferred
                        ' If the box was off, this assignment raises
                        ' cRateclassClassPreferred_CheckChanged, which calls setRateclass(1, v)
                        ' and mirrors the class into slot 1. Traced from init = k: this routine
                        ' raises it to k+1, the handler to k+2 and the nested call to k+3. Each
                        ' level then steps it back down and calls recalc, so recalc runs three
                        ' times in all. If the box was already on, no mirroring happens here.
                        cRateclassClassPreferred.Checked = True
                    Case Enums.Rateclass.ClassSelect
                        cRateclassClassSelect.Checked = True
                    Case Enums.Rateclass.ClassI
                        cRateclassClassI.Checked = True
                    Case Enums.Rateclass.ClassII
                        cRateclassClassII.Checked = True
                    Case Else
                End Select
            Case 1
                q(1).Rateclass = v
                ' The cs = 1 branch updates only q(1) and the s-side boxes; q(0) and the c side
                ' are left untouched.
                Select Case v
                    Case Enums.Rateclass.ClassPreferred
                        sRateclassClassPreferred.Checked = True
                    Case Enums.Rateclass.ClassSelect
                        sRateclassClassSelect.Checked = True
                    Case Enums.Rateclass.ClassI
                        sRateclassClassI.Checked = True
                    Case Enums.Rateclass.ClassII
                        sRateclassClassII.Checked = True
                    Case Else
                End Select
        End Select
        init -= 1
        recalc()
    End Sub
    '************************************************************************************************** Mode
    Private Sub setMode(ByVal cs As Short, ByVal v As Enums.Mode)
        ' Maps the payment mode onto one of four boxes per side, routed by cs in the same way as
        ' setRateclass.
        init += 1
        Select Case cs
            Case 0
                q(0).Mode = v
                Select Case v
                    ' On the c side, turning cModeAnnual on raises its handler, which mirrors
                    ' Annual into slot 1 and clears modeOther.
                    Case Enums.Mode.Annual
                        cModeAnnual.Checked = True
                    Case Enums.Mode.SemiAnnual
                        cModeSemiAnnual.Checked = True
                    Case Enums.Mode.Quarterly
                        cModeQuarterly.Checked = True
                    Case Enums.Mode.Monthly
                        cModeMonthly.Checked = True
                    ' Unlike the other multi-box routines, an unlisted mode unchecks all four
                    ' boxes, so no mode appears selected. Because the handlers act only on a box
                    ' turning on, clearing them writes nothing into q.
                    Case Else
                        cModeAnnual.Checked = False
                        cModeSemiAnnual.Checked = False
                        cModeQuarterly.Checked = False
                        cModeMonthly.Checked = False
                End Select
            Case 1
                q(1).Mode = v
                Select Case v
                    Case Enums.Mode.Annual
                        sModeAnnual.Checked = True
                    Case Enums.Mode.SemiAnnual
                        sModeSemiAnnual.Checked = True
                    Case Enums.Mode.Quarterly
                        sModeQuarterly.Checked = True
                    Case Enums.Mode.Monthly
                        sModeMonthly.Checked = True
                    ' Same clearing for the s side when the mode has no matching box.
                    Case Else
                        sModeAnnual.Checked = False
                        sModeSemiAnnual.Checked = False
                        sModeQuarterly.Checked = False
                        sModeMonthly.Checked = False
                End Select
        End Select
        init -= 1
        recalc()
    End Sub
    '************************************************************************************************** Benefit
    Private Sub setBenefit(ByVal cs As Short, ByVal v As Enums.Benefit)
        ' Maps the benefit period onto seven boxes per side. A value outside the listed cases
        ' leaves the previous box checked while q still stores the new value.
        init += 1
        Select Case cs
            Case 0
                q(0).Benefit = v
                Select Case v
                    Case Enums.Benefit.Years2
                        cBenefitYears2.Checked = True
                    Case Enums.Benefit.Years3
                        cBenefitYears3.Checked = True
                    Case Enums.Benefit.Years4
                        cBenefitYears4.Checked = True
                    Case Enums.Benefit.Years5
                        cBenefitYears5.Checked = True
                    Case Enums.Benefit.Years6
                        cBenefitYears6.Checked = True
                    Case Enums.Benefit.Years8
                        cBenefitYears8.Checked = True
                    Case Enums.Benefit.Unlimited
                        cBenefitUnlimited.Checked = True
                    Case Else
                End Select
            Case 1
                q(1).Benefit = v
                Select Case v
                    Case Enums.Benefit.Years2
                        sBenefitYears2.Checked = True
                    Case Enums.Benefit.Years3
                        sBenefitYears3.Checked = True
                    Case Enums.Benefit.Years4
                        sBenefitYears4.Checked = True
                    Case Enums.Benefit.Years5
                        sBenefitYears5.Checked = True
                    Case Enums.Benefit.Years6
                        sBenefitYears6.Checked = True
                    Case Enums.Benefit.Years8
                        sBenefitYears8.Checked = True
                    Case Enums.Benefit.Unlimited
                        sBenefitUnlimited.Checked = True
                    Case Else
                End Select
        End Select
        init -= 1
        recalc()
    End Sub
    '************************************************************************************************** Elim
    Private Sub setElim(ByVal cs As Short, ByVal v As Enums.Elim)
        ' Maps the elimination period onto nine boxes per side (Days0 through Days365). Unmatched
        ' values leave the boxes unchanged.
        init += 1
        Select Case cs
            Case 0
                q(0).Elim = v
                Select Case v
                    Case Enums.Elim.Days0
                        cElimDays0.Checked = True
                    Case Enums.Elim.Days15
                        cElimDays15.Checked = True
                    Case Enums.Elim.Days20
                        cElimDays20.Checked = True
                    Case Enums.Elim.Days30
                        cElimDays30.Checked = True
                    Case Enums.Elim.Days60
                        cElimDays60.Checked = True
                    Case Enums.Elim.Days90
                        cElimDays90.Checked = True
                    Case Enums.Elim.Days100
                        cElimDays100.Checked = True
                    Case Enums.Elim.Days180
                        cElimDays180.Checked = True
                    Case Enums.Elim.Days365
                        cElimDays365.Checked = True
                    Case Else
                End Select
            Case 1
                q(1).Elim = v
                Select Case v
                    Case Enums.Elim.Days0
                        sElimDays0.Checked = True
                    Case Enums.Elim.Days15
                        sElimDays15.Checked = True
                    Case Enums.Elim.Days20
                        sElimDays20.Checked = True
                    Case Enums.Elim.Days30
                        sElimDays30.Checked = True
                    Case Enums.Elim.Days60
                        sElimDays60.Checked = True
                    Case Enums.Elim.Days90
                        sElimDays90.Checked = True
                    Case Enums.Elim.Days100
                        sElimDays100.Checked = True
                    Case Enums.Elim.Days180
                        sElimDays180.Checked = True
                    Case Enums.Elim.Days365
                        sElimDays365.Checked = True
                    Case Else
                End Select
        End Select
        init -= 1
        recalc()
    End Sub
    '************************************************************************************************** Restore
    Private Sub setRestore(ByVal cs As Short, ByVal v As Enums.Restore)
        ' Maps a two-value enum onto a single checkbox: None clears it and Yes checks it. Any
        ' other value leaves the box as it was. The ZeroDay, Sbpn, MonthlyHhc, Security, Cash,
        ' Ssb, Injury, War and RgBuiltInEnabled routines below follow the same shape.
        init += 1
        Select Case cs
            Case 0
                q(0).Restore = v
                Select Case v
                    Case Enums.Restore.None
                        cRestore.Checked = False
                    Case Enums.Restore.Yes
                        cRestore.Checked = True
                End Select
            Case 1
                q(1).Restore = v
                Select Case v
                    Case Enums.Restore.None
                        sRestore.Checked = False
                    Case Enums.Restore.Yes
                        sRestore.Checked = True
                End Select
        End Select
        init -= 1
        recalc()
    End Sub
    '************************************************************************************************** Inflation
    Private Sub setInflation(ByVal cs As Short, ByVal v As Enums.Inflation)
        ' Maps the inflation option onto fourteen boxes per side. This Select has no Case Else, so
        ' an unlisted value stores into q and leaves the boxes untouched.
        init += 1
        Select Case cs
            Case 0
                q(0).Inflation = v
                Select Case v
                    Case Enums.Inflation.None
                        cInflationNone.Checked = True
                    Case Enums.Inflation.Gpo
                        cInflationGPO.Checked = True
                    Case Enums.Inflation.Simple5
                        cInflationSimple5.Checked = True
                    Case Enums.Inflation.Compound5
                        cInflationCompound5.Checked = True
                    Case Enums.Inflation.Compound45
                        cInflationCompound45.Checked = True
                    Case Enums.Inflation.Compound4
                        cInflationCompound4.Checked = True
                    Case Enums.Inflation.Compound35
                        cInflationCompound35.Checked = True
                    Case Enums.Inflation.Compound3
                        cInflationCompound3.Checked = True
                    Case Enums.Inflation.Compound25
                        cInflationCompound25.Checked = True
                    Case Enums.Inflation.Years10Compound5
                        cInflationYears10Compound5.Checked = True
                    Case Enums.Inflation.Years20Compound5
                        cInflationYears20Compound5.Checked = True
                    Case Enums.Inflation.StepRate5
                        cInflationStepRate5.Checked = True
                    Case Enums.Inflation.StepRate4
                        cInflationStepRate4.Checked = True
                    Case Enums.Inflation.StepRate3
                        cInflationStepRate3.Checked = True
                End Select
            Case 1
                q(1).Inflation = v
                Select Case v
                    Case Enums.Inflation.None
                        sInflationNone.Checked = True
                    Case Enums.Inflation.Gpo
                        sInflationGPO.Checked = True
                    Case Enums.Inflation.Simple5
                        sInflationSimple5.Checked = True
                    Case Enums.Inflation.Compound5
                        sInflationCompound5.Checked = True
                    Case Enums.Inflation.Compound45
                        sInflationCompound45.Checked = True
                    Case Enums.Inflation.Compound4
                        sInflationCompound4.Checked = True
                    Case Enums.Inflation.Compound35
                        sInflationCompound35.Checked = True
                    Case Enums.Inflation.Compound3
                        sInflationCompound3.Checked = True
                    Case Enums.Inflation.Compound25
                        sInflationCompound25.Checked = True
                    Case Enums.Inflation.Years10Compound5
                        sInflationYears10Compound5.Checked = True
                    Case Enums.Inflation.Years20Compound5
                        sInflationYears20Compound5.Checked = True
                    Case Enums.Inflation.StepRate5
                        sInflationStepRate5.Checked = True
                    Case Enums.Inflation.StepRate4
                        sInflationStepRate4.Checked = True
                    Case Enums.Inflation.StepRate3
                        sInflationStepRate3.Checked = True
                End Select
        End Select
        init -= 1
        recalc()
    End Sub
    '************************************************************************************************** ZeroDay
    Private Sub setZeroDay(ByVal cs As Short, ByVal v As Enums.ZeroDay)
        ' Single-checkbox mapping for ZeroDay: None clears the box and Yes sets it.
        init += 1
        Select Case cs
            Case 0
                q(0).ZeroDay = v
                Select Case v
                    Case Enums.ZeroDay.None
                        cZeroDay.Checked = False
                    Case Enums.ZeroDay.Yes
                        cZeroDay.Checked = True
                End Select
            Case 1
                q(1).ZeroDay = v
                Select Case v
                    Case Enums.ZeroDay.None
                        sZeroDay.Checked = False
                    Case Enums.ZeroDay.Yes
                        sZeroDay.Checked = True
                End Select
        End Select
        init -= 1
        recalc()
    End Sub
    '************************************************************************************************** Sbpn
    Private Sub setSbpn(ByVal cs As Short, ByVal v As Enums.Sbpn)
        ' Single-checkbox mapping for Sbpn, routed by cs like the others.
        init += 1
        Select Case cs
            Case 0
                q(0).Sbpn = v
                Select Case v
                    Case Enums.Sbpn.None
                        cSbpn.Checked = False
                    Case Enums.Sbpn.Yes
                        cSbpn.Checked = True
                End Select
            Case 1
                q(1).Sbpn = v
                Select Case v
                    Case Enums.Sbpn.None
                        sSbpn.Checked = False
                    Case Enums.Sbpn.Yes
                        sSbpn.Checked = True
                End Select
        End Select
        init -= 1
        recalc()
    End Sub
    '************************************************************************************************** Survive
    Private Sub setSurvive(ByVal cs As Short, ByVal v As Enums.Survive)
        ' Here None has a box of its own (cSurviveNone / sSurviveNone), so choosing none checks a
        ' box rather than clearing one.
        init += 1
        Select Case cs
            Case 0
                q(0).Survive = v
                Select Case v
                    Case Enums.Survive.None
                        cSurviveNone.Checked = True
                    Case Enums.Survive.Years7
                        cSurviveYears7.Checked = True
                    Case Enums.Survive.Years8
                        cSurviveYears8.Checked = True
                    Case Enums.Survive.Years10
                        cSurviveYears10.Checked = True
                End Select
            Case 1
                q(1).Survive = v
                Select Case v
                    Case Enums.Survive.None
                        sSurviveNone.Checked = True
                    Case Enums.Survive.Years7
                        sSurviveYears7.Checked = True
                    Case Enums.Survive.Years8
                        sSurviveYears8.Checked = True
                    Case Enums.Survive.Years10
                        sSurviveYears10.Checked = True
                End Select
        End Select
        init -= 1
        recalc()
    End Sub
    '************************************************************************************************** Rop
    Private Sub setRop(ByVal cs As Short, ByVal v As Enums.Rop)
        ' Four boxes per side, with None as an explicit choice like setSurvive. Unlisted values
        ' leave the boxes unchanged.
        init += 1
        Select Case cs
            Case 0
                q(0).Rop = v
                Select Case v
                    Case Enums.Rop.None
                        cRopNone.Checked = True
                    Case Enums.Rop.Full
                        cRopFull.Checked = True
                    Case Enums.Rop.LessClaims
                        cRopLessClaims.Checked = True
                    Case Enums.Rop.BeforeAge65
                        cRopBeforeAge65.Checked = True
                End Select
            Case 1
                q(1).Rop = v
                Select Case v
                    Case Enums.Rop.None
                        sRopNone.Checked = True
                    Case Enums.Rop.Full
                        sRopFull.Checked = True
                    Case Enums.Rop.LessClaims
                        sRopLessClaims.Checked = True
                    Case Enums.Rop.BeforeAge65
                        sRopBeforeAge65.Checked = True
                End Select
        End Select
        init -= 1
        recalc()
    End Sub
    '************************************************************************************************** PayPeriod
    Private Sub setPayPeriod(ByVal cs As Short, ByVal v As Enums.PayPeriod)
        ' Four pay-period boxes per side. No Case Else, so an unmatched value only updates q.
        init += 1
        Select Case cs
            Case 0
                q(0).PayPeriod = v
                Select Case v
                    Case Enums.PayPeriod.Lifetime
                        cPayPeriodLifetime.Checked = True
                    Case Enums.PayPeriod.Pay10
                        cPayPeriodPay10.Checked = True
                    Case Enums.PayPeriod.Pay20
                        cPayPeriodPay20.Checked = True
                    Case Enums.PayPeriod.PayTo65
                        cPayPeriodPayto65.Checked = True
                End Select
            Case 1
                q(1).PayPeriod = v
                Select Case v
                    Case Enums.PayPeriod.Lifetime
                        sPayPeriodLifetime.Checked = True
                    Case Enums.PayPeriod.Pay10
                        sPayPeriodPay10.Checked = True
                    Case Enums.PayPeriod.Pay20
                        sPayPeriodPay20.Checked = True
                    Case Enums.PayPeriod.PayTo65
                        sPayPeriodPayto65.Checked = True
                End Select
        End Select
        init -= 1
        recalc()
    End Sub
    '************************************************************************************************** Monthlyhhc
    Private Sub setMonthlyHhc(ByVal cs As Short, ByVal v As Enums.MonthlyHhc)
        ' Single-checkbox mapping for MonthlyHhc.
        init += 1
        Select Case cs
            Case 0
                q(0).MonthlyHhc = v
                Select Case v
                    Case Enums.MonthlyHhc.None
                        cMonthlyHhc.Checked = False
                    Case Enums.MonthlyHhc.Yes
                        cMonthlyHhc.Checked = True
                End Select
            Case 1
                q(1).MonthlyHhc = v
                Select Case v
                    Case Enums.MonthlyHhc.None
                        sMonthlyHhc.Checked = False
                    Case Enums.MonthlyHhc.Yes
                        sMonthlyHhc.Checked = True
                End Select
        End Select
        init -= 1
        recalc()
    End Sub
    '************************************************************************************************** Indemnity
    Private Sub setIndemnity(ByVal cs As Short, ByVal v As Enums.Indemnity)
        ' Four indemnity boxes per side, with None as its own box.
        init += 1
        Select Case cs
            Case 0
                q(0).Indemnity = v
                Select Case v
                    Case Enums.Indemnity.None
                        cIndemnityNone.Checked = True
                    Case Enums.Indemnity.NhfOnly
                        cIndemnityNhfOnly.Checked = True
                    Case Enums.Indemnity.NhfAlf
                        cIndemnityNhfAlf.Checked = True
                    Case Enums.Indemnity.NhfAlfHhc
                        cIndemnityNhfAlfHhc.Checked = True
                End Select
            Case 1
                q(1).Indemnity = v
                Select Case v
                    Case Enums.Indemnity.None
                        sIndemnityNone.Checked = True
                    Case Enums.Indemnity.NhfOnly
                        sIndemnityNhfOnly.Checked = True
                    Case Enums.Indemnity.NhfAlf
                        sIndemnityNhfAlf.Checked = True
                    Case Enums.Indemnity.NhfAlfHhc
                        sIndemnityNhfAlfHhc.Checked = True
                End Select
        End Select
        init -= 1
        recalc()
    End Sub
    '************************************************************************************************** Security
    Private Sub setSecurity(ByVal cs As Short, ByVal v As Enums.Security)
        ' Single-checkbox mapping for Security.
        init += 1
        Select Case cs
            Case 0
                q(0).Security = v
                Select Case v
                    Case Enums.Security.None
                        cSecurity.Checked = False
                    Case Enums.Security.Yes
                        cSecurity.Checked = True
                End Select
            Case 1
                q(1).Security = v
                Select Case v
                    Case Enums.Security.None
                        sSecurity.Checked = False
                    Case Enums.Security.Yes
                        sSecurity.Checked = True
                End Select
        End Select
        init -= 1
        recalc()
    End Sub
    '************************************************************************************************** Cash
    Private Sub setCash(ByVal cs As Short, ByVal v As Enums.Cash)
        ' Single-checkbox mapping for Cash; SetControls calls it in its personal assets group.
        init += 1
        Select Case cs
            Case 0
                q(0).Cash = v
                Select Case v
                    Case Enums.Cash.None
                        cCash.Checked = False
                    Case Enums.Cash.Yes
                        cCash.Checked = True
                End Select
            Case 1
                q(1).Cash = v
                Select Case v
                    Case Enums.Cash.None
                        sCash.Checked = False
                    Case Enums.Cash.Yes
                        sCash.Checked = True
                End Select
        End Select
        init -= 1
        recalc()
    End Sub
    '************************************************************************************************** Ssb
    Private Sub setSsb(ByVal cs As Short, ByVal v As Enums.Ssb)
        ' Single-checkbox mapping for Ssb, the second field of that group.
        init += 1
        Select Case cs
            Case 0
                q(0).Ssb = v
                Select Case v
                    Case Enums.Ssb.None
                        cSsb.Checked = False
                    Case Enums.Ssb.Yes
                        cSsb.Checked = True
                End Select
            Case 1
                q(1).Ssb = v
                Select Case v
                    Case Enums.Ssb.None
                        sSsb.Checked = False
                    Case Enums.Ssb.Yes
                        sSsb.Checked = True
                End Select
        End Select
        init -= 1
        recalc()
    End Sub
    '************************************************************************************************** Injury
    Private Sub setInjury(ByVal cs As Short, ByVal v As Enums.Injury)
        ' Single-checkbox mapping for Injury; SetControls calls it in its accidental death group.
        init += 1
        Select Case cs
            Case 0
                q(0).Injury = v
                Select Case v
                    Case Enums.Injury.None
                        cInjury.Checked = False
                    Case Enums.Injury.Yes
                        cInjury.Checked = True
                End Select
            Case 1
                q(1).Injury = v
                Select Case v
                    Case Enums.Injury.None
                        sInjury.Checked = False
                    Case Enums.Injury.Yes
                        sInjury.Checked = True
                End Select
        End Select
        init -= 1
        recalc()
    End Sub
    '************************************************************************************************** War
    Private Sub setWar(ByVal cs As Short, ByVal v As Enums.War)
        ' Single-checkbox mapping for War, the second field of that group.
        init += 1
        Select Case cs
            Case 0
                q(0).War = v
                Select Case v
                    Case Enums.War.None
                        cWar.Checked = False
                    Case Enums.War.Yes
                        cWar.Checked = True
                End Select
            Case 1
                q(1).War = v
                Select Case v
                    Case Enums.War.None
                        sWar.Checked = False
                    Case Enums.War.Yes
                        sWar.Checked = True
                End Select
        End Select
        init -= 1
        recalc()
    End Sub

#Region "State Specific RG Functions"
    ''' <summary>
    ''' Maps RgYears onto eight boxes per side, with None as an explicit box (cRgNone / sRgNone). A
    ''' value with no listed case leaves the previous box checked.
    ''' </summary>
    Private Sub setRgYears(ByVal cs As Short, ByVal v As Enums.RgYears)
        init += 1
        Select Case cs
            Case 0
                q(0).RgYears = v
                Select Case v
                    Case Enums.RgYears.None
                        cRgNone.Checked = True
                    Case Enums.RgYears.Years3
                        cRgYears3.Checked = True
                    Case Enums.RgYears.Years5
                        cRgYears5.Checked = True
                    Case Enums.RgYears.Years6
                        cRgYears6.Checked = True
                    Case Enums.RgYears.Years7
                        cRgYears7.Checked = True
                    Case Enums.RgYears.Years8
                        cRgYears8.Checked = True
                    Case Enums.RgYears.Years9
                        cRgYears9.Checked = True
                    Case Enums.RgYears.Years10
                        cRgYears10.Checked = True
                End Select
            Case 1
                q(1).RgYears = v
                Select Case v
                    Case Enums.RgYears.None
                        sRgNone.Checked = True
                    Case Enums.RgYears.Years3
                        sRgYears3.Checked = True
                    Case Enums.RgYears.Years5
                        sRgYears5.Checked = True
                    Case Enums.RgYears.Years6
                        sRgYears6.Checked = True
                    Case Enums.RgYears.Years7
                        sRgYears7.Checked = True
                    Case Enums.RgYears.Years8
                        sRgYears8.Checked = True
                    Case Enums.RgYears.Years9
                        sRgYears9.Checked = True
                    Case Enums.RgYears.Years10
                        sRgYears10.Checked = True
                End Select
        End Select
        init -= 1
        recalc()
    End Sub
    ''' <summary>
    ''' Single-checkbox mapping: None clears the RG built-in box and Yes checks it.
    ''' </summary>
    Private Sub setRgBuiltInEnabled(ByVal cs As Short, ByVal v As Enums.RgBuiltInEnabled)
        init += 1
        Select Case cs
            Case 0
                q(0).RgBuiltInEnabled = v
                Select Case v
                    Case Enums.RgBuiltInEnabled.None
                        cRgBuiltIn.Checked = False
                    Case Enums.RgBuiltInEnabled.Yes
                        cRgBuiltIn.Checked = True
                End Select
            Case 1
                q(1).RgBuiltInEnabled = v
                Select Case v
                    Case Enums.RgBuiltInEnabled.None
                        sRgBuiltIn.Checked = False
                    Case Enums.RgBuiltInEnabled.Yes
                        sRgBuiltIn.Checked = True
                End Select
        End Select
        init -= 1
        recalc()
    End Sub
#End Region

#End Region

    ''' <summary>
    ''' Acts only when the box becomes checked, so the event raised when a box is cleared does
    ''' nothing. The handler writes q(0) directly, since the box already shows the value, and then
    ''' pushes the same class to slot 1.
    ''' </summary>
    Private Sub cRateclassClassPreferred_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cRateclassClassPreferred.CheckedChanged
        If cRateclassClassPreferred.Checked = False Then Exit Sub
        init += 1
        q(0).Rateclass = Enums.Rateclass.ClassPreferred
        ' Copies the class into q(1) and checks the matching s-side box. That call runs recalc
        ' once before this handler's own recalc.
        setRateclass(1, Enums.Rateclass.ClassPreferred)
        init -= 1
        ' By this point the counter has returned to its entry value, so init is unchanged overall
        ' by the handler.
        recalc()
    End Sub
    ''' <summary>
    ''' Same pattern for ClassSelect: ignore the uncheck event, store the class in q(0), mirror it
    ''' to slot 1, then recalc.
    ''' </summary>
    Private Sub cRateclassClassSelect_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cRateclassClassSelect.CheckedChanged
        If cRateclassClassSelect.Checked = False Then Exit Sub
        init += 1
        q(0).Rateclass = Enums.Rateclass.ClassSelect
        setRateclass(1, Enums.Rateclass.ClassSelect)
        init -= 1
        recalc()
    End Sub
    ''' <summary>
    ''' Same pattern for ClassI.
    ''' </summary>
    Private Sub cRateclassClassI_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cRateclassClassI.CheckedChanged
        If cRateclassClassI.Checked = False Then Exit Sub
        init += 1
        q(0).Rateclass = Enums.Rateclass.ClassI
        setRateclass(1, Enums.Rateclass.ClassI)
        init -= 1
        recalc()
    End Sub
    ''' <summary>
    ''' Same pattern for ClassII.
    ''' </summary>
    Private Sub cRateclassClassII_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cRateclassClassII.CheckedChanged
        If cRateclassClassII.Checked = False Then Exit Sub
        init += 1
        q(0).Rateclass = Enums.Rateclass.ClassII
        setRateclass(1, Enums.Rateclass.ClassII)
        init -= 1
        recalc()
    End Sub
    ''' <summary>
    ''' Annual handler: besides mirroring the mode to slot 1, it also clears the modeOther
    ''' selection.
    ''' </summary>
    Private Sub cModeAnnual_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cModeAnnual.CheckedChanged
        If cModeAnnual.Checked = False Then Exit Sub
        init += 1
        ' SelectedIndex = -1 leaves modeOther with no item selected, so the editor no longer shows
        ' a separate mode choice once Annual is picked.
        modeOther.SelectedIndex = -1
        q(0).Mode = Enums.Mode.Annual
        ' Mirrors Annual into q(1) and checks sModeAnnual; setMode runs its own recalc before this
        ' handler's.
        setMode(1, Enums.Mode.Annual)
        init -= 1
        recalc()
    End Sub
End Class
