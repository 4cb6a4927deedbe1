' Checks quote inputs for one or two insureds and flags the inputs involved in a conflict.
' checkForMarriedErrors and checkForSingleErrors compare the inputs and return the first error
' code they find, or Error_None. UpdateErrorMessage takes such a code, shows its text in
' ErrorLabel and calls the mark routines for every input tied to that code. Marks build up because
' UpdateErrorMessage never clears anything, so ResetErrorMessage must run before a new result is
' shown to wipe the label, premium colours and all marks. markSsbIdentical works on q(0) and q(1)
' and marks every field that differs between them, not just the first one.
Imports DrariNoRateEngine
Imports DrariNoRateEngine.ErrorCodeEnum


Partial Public Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "Set Error Messages"
    ''' <summary>
    ''' Turns an error code into a message plus marks. cs is passed unchanged to each per-insured
    ''' mark routine, while routines such as markMarried, markGroup and marksApplying take no
    ''' argument. Codes with no Case below still get the yellow label and message but mark no input.
    ''' </summary>
    Private Sub UpdateErrorMessage(ByVal cs As Short, ByVal code As DrariNoRateEngine.ErrorCodeEnum)
        ' Error_None returns before ErrorLabel is touched, so the label keeps whatever text and
        ' colour it already had.
        If code = ErrorCodeEnum.Error_None Then Exit Sub

        ' Yellow is the default background. The Error_SD_NhfMdb_100 branch later replaces it with
        ' LemonChiffon, which works only because that branch runs after this line.
        ErrorLabel.BackColor = Color.Yellow
        ErrorLabel.Text = DrariNoRateEngine.getErrorMessage(code)

        Select Case code
            ' The age conflict marks the age field and every inflation option, since any of them
            ' could be changed to clear the error.
            Case ErrorCodeEnum.Error_Inflation_Ages18to79
                markAge(cs)
                markInflationSimple5(cs)
                markInflationCompound5(cs)
                markInflationCompound45(cs)
                markInflationCompound4(cs)
                markInflationCompound35(cs)
                markInflationCompound3(cs)
                markInflationCompound25(cs)
                markInflationYears10Compound5(cs)
                markInflationYears20Compound5(cs)
                markInflationStepRate5(cs)
                markInflationStepRate4(cs)
                markInflationStepRate3(cs)
            Case ErrorCodeEnum.Error_Married_Security
                markMarried()
                markSecurity(cs)
            Case ErrorCodeEnum.Error_Married_Survive
                markMarried()
                markSurviveYears7(cs)
                markSurviveYears8(cs)
                markSurviveYears10(cs)
            Case ErrorCodeEnum.Error_Married_Ssb
                markMarried()
                markSsb(cs)
            Case ErrorCodeEnum.Error_ClassI_Security
                markRateclassClassI(cs)
                markSecurity(cs)
            Case ErrorCodeEnum.Error_ClassI_Ssb
                markRateclassClassI(cs)
                markSsb(cs)
            Case ErrorCodeEnum.Error_ClassI_Survive
                markRateclassClassI(cs)
                markSurviveYears7(cs)
                markSurviveYears8(cs)
                markSurviveYears10(cs)
            Case ErrorCodeEnum.Error_ClassI_Rg
                markRateclassClassI(cs)
                markRgYears6(cs)
                markRgYears7(cs)
                markRgYears8(cs)
                markRgYears9(cs)
                markRgYears10(cs)
            Case ErrorCodeEnum.Error_ClassI_Payto65
                markRateclassClassI(cs)
                markPayPeriodPayTo65(cs)
            Case ErrorCodeEnum.Error_ClassI_Pay20_Group
                markGroup()
                markRateclassClassI(cs)
                markPayPeriodPay20(cs)
            Case ErrorCodeEnum.Error_ClassI_Pay10
                markRateclassClassI(cs)
                markPayPeriodPay10(cs)
            Case ErrorCodeEnum.Error_ClassII_Security
                markRateclassClassII(cs)
                markSecurity(cs)
            Case ErrorCodeEnum.Error_ClassII_Ssb
                markRateclassClassII(cs)
                markSsb(cs)
            Case ErrorCodeEnum.Error_ClassII_Survive
                markRateclassClassII(cs)
                markSurviveYears7(cs)
                markSurviveYears8(cs)
                markSurviveYears10(cs)
            Case ErrorCodeEnum.Error_ClassII_Rg
                markRateclassClassII(cs)
                markRgYears6(cs)
                markRgYears7(cs)
                markRgYears8(cs)
                markRgYears9(cs)
                markRgYears10(cs)
            Case ErrorCodeEnum.Error_ClassII_Payto65
                markRateclassClassII(cs)
                markPayPeriodPayTo65(cs)
            Case ErrorCodeEnum.Error_ClassII_Pay20
                markRateclassClassII(cs)
                markPayPeriodPay20(cs)
            Case ErrorCodeEnum.Error_ClassII_Pay10
                markRateclassClassII(cs)
                markPayPeriodPay10(cs)
            Case ErrorCodeEnum.Error_Group_PayPeriod
                markGroup()
                markPayPeriodPay10(cs)
                markPayPeriodPay20(cs)
                markPayPeriodPayTo65(cs)
            Case ErrorCodeEnum.Error_Ntq_Cash
                markNtq(cs)
                markCash(cs)
            Case ErrorCodeEnum.Error_Ntq_Rg
                markNtq(cs)
                markRgYears6(cs)
                markRgYears7(cs)
                markRgYears8(cs)
                markRgYears9(cs)
                markRgYears10(cs)
            Case ErrorCodeEnum.Error_Ntq_Security
                markNtq(cs)
                markSecurity(cs)
            Case ErrorCodeEnum.Error_Survive_Security
                markSecurity(cs)
                markSurviveYears7(cs)
                markSurviveYears8(cs)
                markSurviveYears10(cs)
            Case ErrorCodeEnum.Error_Survive_PayPeriod
                markSurviveYears7(cs)
                markSurviveYears8(cs)
                markSurviveYears10(cs)
                markPayPeriodPay10(cs)
                markPayPeriodPay20(cs)
                markPayPeriodPayTo65(cs)
            Case ErrorCodeEnum.Error_Ssb_InflationGPO
                markSsb(cs)
                markInflationGpo(cs)
            Case ErrorCodeEnum.Error_Ssb_BenefitUnlimited
                markSsb(cs)
                markBenefitUnlimited(cs)
            Case ErrorCodeEnum.Error_Ssb_RopFullRopLessClaims
                markSsb(cs)
                markRopFull(cs)
                markRopLessClaims(cs)
            Case ErrorCodeEnum.Error_Ssb_Security
                markSsb(cs)
                markSecurity(cs)
            Case ErrorCodeEnum.Error_GPO_PayPeriod
                markInflationGpo(cs)
                markPayPeriodPay10(cs)
                markPayPeriodPay20(cs)
                markPayPeriodPayTo65(cs)
            Case ErrorCodeEnum.Error_Restore_BenefitUnlimited
                markRestore(cs)
                markBenefitUnlimited(cs)
            Case ErrorCodeEnum.Error_Security_Age69
                markSecurity(cs)
                markAge(cs)
            Case ErrorCodeEnum.Error_RopFullRopLessClaims_Age65
                markRopFull(cs)
                markRopLessClaims(cs)
                markAge(cs)
            Case ErrorCodeEnum.Error_PayPeriodPayto65_Age54
                markPayPeriodPayTo65(cs)
                markAge(cs)
            Case ErrorCodeEnum.Error_Injury_Age64
                markInjury(cs)
                markAge(cs)
            Case ErrorCodeEnum.Error_RopBeforeAge65_Age65
                markRopBeforeAge65(cs)
                markAge(cs)
            ' The Minnesota age-60 variant marks the same two inputs as the age-65 case; only the
            ' message from getErrorMessage differs.
            Case ErrorCodeEnum.Error_RopBeforeAge65_Age60_MN
                markRopBeforeAge65(cs)
                markAge(cs)

            ' All four home-care and facility code groups mark the same two inputs. They are kept
            ' as separate cases, and the _CA codes are paired with their plain codes, so each
            ' keeps its own message text.
            Case ErrorCodeEnum.Error_Hhc150_Nhf_200, ErrorCodeEnum.Error_Hhc150_Nhf_200_CA
                markHhc(cs)
                markNhf(cs)
            Case ErrorCodeEnum.Error_Hhc100_Nhf_300, ErrorCodeEnum.Error_Hhc100_Nhf_300_CA
                markHhc(cs)
                markNhf(cs)
            Case ErrorCodeEnum.Error_Hhc300_Nhf_200
                markHhc(cs)
                markNhf(cs)
            Case ErrorCodeEnum.Error_Hhc200_Nhf_300
                markHhc(cs)
                markNhf(cs)
            Case ErrorCodeEnum.Error_Survive_Both
                markSurviveAll(cs)
            Case ErrorCodeEnum.Error_Ssb_Both
                markSsb(cs)
            ' Both calls take no cs because the error concerns both insureds. markSsbIdentical
            ' then goes through q(0) and q(1) field by field to mark each mismatch.
            Case ErrorCodeEnum.Error_Ssb_Identical
                markSsbBoth()
                markSsbIdentical()
            Case ErrorCodeEnum.Error_RateclassPreferred_Age70
                markAge(cs)
                markRateclassClassPreferred(cs)
            Case ErrorCodeEnum.Error_Ssb_BothQuoted
                markSsb(cs)
                marksApplying()
            Case ErrorCodeEnum.Error_sAppling_Married
                markMarried()
                marksApplying()
            Case ErrorCodeEnum.Error_ApplicationAge
                markAge(cs)
            Case ErrorCodeEnum.Error_Survive_BothQuoted
                markSurviveYears7(cs)
                markSurviveYears8(cs)
                markSurviveYears10(cs)
                marksApplying()
            Case ErrorCodeEnum.Error_ClassI_Benefit
                markRateclassClassI(cs)
                markBenefitYears6(cs)
                markBenefitYears8(cs)
                markBenefitUnlimited(cs)
            Case ErrorCodeEnum.Error_ClassI_Elim
                markRateclassClassI(cs)
                markElimDays0(cs)
                markElimDays15(cs)
                markElimDays20(cs)
                markElimDays30(cs)
                markElimDays60(cs)
            Case ErrorCodeEnum.Error_ClassII_Benefit
                markRateclassClassII(cs)
                markBenefitYears6(cs)
                markBenefitYears8(cs)
                markBenefitUnlimited(cs)
            Case ErrorCodeEnum.Error_ClassII_Elim
                markRateclassClassII(cs)
                markElimDays0(cs)
                markElimDays15(cs)
                markElimDays20(cs)
                markElimDays30(cs)
                markElimDays60(cs)
            ' The _GA elimination cases mark the same options as the plain ones except 60 days,
            ' which is left unmarked.
            Case ErrorCodeEnum.Error_ClassI_Elim_GA
                markRateclassClassI(cs)
                markElimDays0(cs)
                markElimDays15(cs)
                markElimDays20(cs)
                markElimDays30(cs)
            Case ErrorCodeEnum.Error_ClassII_Elim_GA
                markRateclassClassII(cs)
                markElimDays0(cs)
                markElimDays15(cs)
                markElimDays20(cs)
                markElimDays30(cs)
            Case ErrorCodeEnum.Error_PayPeriod_Nonforfeiture
                markSbpn(cs)
                markPayPeriodPay10(cs)
                markPayPeriodPay20(cs)
                markPayPeriodPayTo65(cs)
            Case ErrorCodeEnum.Error_Nhf_60_WI, ErrorCodeEnum.Error_Nhf_100_CA
                markNhf(cs)
            Case ErrorCodeEnum.Error_Rg_RgBuiltIn
                markRgBuiltIn(cs)
                markRgYears3(cs)
                markRgYears5(cs)
            ' The zero-day conflict marks the 90, 100, 180 and 365 day elimination options, not
            ' the shorter periods.
            Case ErrorCodeEnum.Error_ZeroDay_Elim_60_GA
                markZeroDay(cs)
                markElimDays90(cs)
                markElimDays100(cs)
                markElimDays180(cs)
                markElimDays365(cs)
            Case ErrorCodeEnum.Error_ClassI_Zeroday
                markZeroDay(cs)
                markRateclassClassI(cs)
            Case ErrorCodeEnum.Error_ClassII_Zeroday
                markZeroDay(cs)
                markRateclassClassII(cs)
            Case ErrorCodeEnum.Error_Partnership_InflationSimple5_Age61Plus
                markPartnership(cs)
                markInflationSimple5(cs)
                markAge(cs)
            Case ErrorCodeEnum.Error_Partnership_InflationCompound5Years20_Age61Plus
                markPartnership(cs)
                markInflationYears20Compound5(cs)
                markAge(cs)
            Case ErrorCodeEnum.Error_Partnership_Must_Pick_Inflation
                markAge(cs)
                markPartnership(cs)

                ' The inflation options marked depend on the state of q(0). Idaho marks only three
                ' options. Minnesota marks the full list except Compound3 and Compound25. The
                ' listed states and all other states mark the same full twelve-option list.
                Select Case q(0).State
                    Case Enums.State.Idaho
                        markInflationCompound5(cs)
                        markInflationSimple5(cs)
                        markInflationYears20Compound5(cs)
                    Case Enums.State.Oregon, Enums.State.Pennsylvania, Enums.State.Florida, Enums.State.Virginia, Enums.State.North_Dakota, Enums.State.Nebraska, Enums.State.Kansas, Enums.State.South_Dakota
                        markInflationSimple5(cs)
                        markInflationCompound5(cs)
                        markInflationCompound45(cs)
                        markInflationCompound4(cs)
                        markInflationCompound35(cs)
                        markInflationCompound3(cs)
                        markInflationCompound25(cs)
                        markInflationYears10Compound5(cs)
                        markInflationYears20Compound5(cs)
                        markInflationStepRate5(cs)
                        markInflationStepRate4(cs)
                        markInflationStepRate3(cs)
                    Case Enums.State.Minnesota
                        markInflationSimple5(cs)
                        markInflationCompound5(cs)
                        markInflationCompound45(cs)
                        markInflationCompound4(cs)
                        markInflationCompound35(cs)
                        markInflationYears10Compound5(cs)
                        markInflationYears20Compound5(cs)
                        markInflationStepRate5(cs)
                        markInflationStepRate4(cs)
                        markInflationStepRate3(cs)
                    Case Else
                        markInflationSimple5(cs)
                        markInflationCompound5(cs)
                        markInflationCompound45(cs)
                        markInflationCompound4(cs)
                        markInflationCompound35(cs)
                        markInflationCompound3(cs)
                        markInflationCompound25(cs)
                        markInflationYears10Compound5(cs)
                        markInflationYears20Compound5(cs)
                        markInflationStepRate5(cs)
                        markInflationStepRate4(cs)
                        markInflationStepRate3(cs)
                End Select
            ' The four partnership age cases, for ages under 56, 61, 66 and 76, mark the same
            ' inputs. They differ only in the message text.
            Case ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_56
                markPartnership(cs)
                markAge(cs)
                markInflationSelected(cs)
            Case ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_66
                markPartnership(cs)
                markAge(cs)
                markInflationSelected(cs)
            Case ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_61
                markPartnership(cs)
                markAge(cs)
                markInflationSelected(cs)
            Case ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_76
                markPartnership(cs)
                markAge(cs)
                markInflationSelected(cs)
            Case ErrorCodeEnum.Error_Partnership_Qualified
                markPartnership(cs)
            Case ErrorCodeEnum.Error_SD_NhfMdb_100
                ' This overrides the yellow set at the top of the method, so this code shows in a
                ' paler colour than the other errors.
                ErrorLabel.BackColor = Color.LemonChiffon
                markNhfSD(cs)
            ' The New Jersey nonforfeiture case marks the same four inputs as
            ' Error_PayPeriod_Nonforfeiture, only in a different order.
            Case ErrorCodeEnum.Error_PayPeriod_Nonforfeiture_NJ
                markPayPeriodPay10(cs)
                markPayPeriodPay20(cs)
                markPayPeriodPayTo65(cs)
                markSbpn(cs)
        End Select
    End Sub


    ''' <summary>
    ''' Checks a two-insured quote, c against s, and returns the first conflict in a fixed order:
    ''' the married setting, then Survive, then Ssb, then an Ssb field-by-field match. Because it
    ''' stops at the first difference, it returns Error_Ssb_Identical without saying which field
    ''' differs.
    ''' </summary>
    Private Function checkForMarriedErrors(ByVal c As DrariNoRateEngine.Inputs, ByVal s As DrariNoRateEngine.Inputs) As DrariNoRateEngine.ErrorCodeEnum
        Dim noError As Boolean = True

        ' Either one-insured setting on c is an error here, whatever the other fields hold.
        If (c.Married = Enums.Married.MarriedOneInsured) Or (c.Married = Enums.Married.SingleOneInsured) Then
            Return DrariNoRateEngine.ErrorCodeEnum.Error_sAppling_Married
        ElseIf c.Married = Enums.Married.MarriedTwoInsured Then
            ' Survive must match once either side has it. Example: c.Survive = None with s.Survive
            ' set gives Error_Survive_Both, while both None passes.
            If (c.Survive <> Enums.Survive.None Or s.Survive <> Enums.Survive.None) And (c.Survive <> s.Survive) Then Return DrariNoRateEngine.ErrorCodeEnum.Error_Survive_Both
            ' Ssb must match once either side is Yes. Yes on only one insured returns
            ' Error_Ssb_Both before any field comparison.
            If (c.Ssb = Enums.Ssb.Yes Or s.Ssb = Enums.Ssb.Yes) And (c.Ssb <> s.Ssb) Then Return DrariNoRateEngine.ErrorCodeEnum.Error_Ssb_Both
            ' With shared benefit on both insureds, every coverage field must match. Each line
            ' runs only while noError is still True, so the first mismatch stops all later
            ' comparisons.
            If (c.Ssb = Enums.Ssb.Yes) And (s.Ssb = Enums.Ssb.Yes) Then
                If noError Then noError = (c.Alf = s.Alf)
                If noError Then noError = (c.Benefit = s.Benefit)
                If noError Then noError = (c.Cash = s.Cash)
                If noError Then noError = (c.Elim = s.Elim)
                If noError Then noError = (c.HhcPercent = s.HhcPercent)
                If noError Then noError = (c.Indemnity = s.Indemnity)
                If noError Then noError = (c.Inflation = s.Inflation)
                ' And binds tighter than Or, so Injury is compared only when both insureds are 64
                ' or under, or when no insured aged 64 or under has Injury = Yes. Example: c is 60
                ' with Yes and s is 70 with No, so the comparison is skipped and noError stays
                ' True.
                If noError AndAlso (((c.Age <= 64) And (s.Age <= 64)) Or (Not ((c.Age <= 64) And (c.Injury = Enums.Injury.Yes) Or (s.Age <= 64) And (s.Injury = Enums.Injury.Yes)))) Then noError = (c.Injury = s.Injury)
                If noError Then noError = (c.MonthlyHhc = s.MonthlyHhc)
                If noError Then noError = (c.Ntq = s.Ntq)
                ' This follows the same pattern as Injury, with age 54 and PayTo65. Example: c is
                ' 50 with PayTo65 and s is 58 with Pay10, so the pay periods are not compared.
                If noError AndAlso (((c.Age <= 54) And (s.Age <= 54)) Or (Not ((c.Age <= 54) And (c.PayPeriod = Enums.PayPeriod.PayTo65) Or (s.Age <= 54) And (s.PayPeriod = Enums.PayPeriod.PayTo65)))) Then noError = (c.PayPeriod = s.PayPeriod)
                If noError Then noError = (c.Psb = s.Psb)
                If noError Then noError = (c.Restore = s.Restore)
                If noError Then noError = (c.RgYears = s.RgYears)
                If noError Then noError = (c.RgBuiltInEnabled = s.RgBuiltInEnabled)
                ' The Rop age limit follows c's state only: 59/60 for Minnesota and 64/65
                ' elsewhere. Rop is skipped when either insured is at or under the limit with
                ' BeforeAge65, or over it with None, unless both are at or under the limit.
                ' Example outside Minnesota: c is 62 with BeforeAge65 and s is 67 with None, so
                ' Rop is not compared.
                If c.State = Enums.State.Minnesota Then
                    If ((c.Age <= 59) And (s.Age <= 59)) Or (Not (((c.Age <= 59) And (c.Rop = Enums.Rop.BeforeAge65)) Or ((c.Age >= 60) And (c.Rop = Enums.Rop.None)) Or ((s.Age <= 59) And (s.Rop = Enums.Rop.BeforeAge65)) Or ((s.Age >= 60) And (s.Rop = Enums.Rop.None)))) Then
                        If noError Then noError = (c.Rop = s.Rop)
                    End If
                Else
                    If ((c.Age <= 64) And (s.Age <= 64)) Or (Not (((c.Age <= 64) And (c.Rop = Enums.Rop.BeforeAge65)) Or ((c.Age >= 65) And (c.Rop = Enums.Rop.None)) Or ((s.Age <= 64) And (s.Rop = Enums.Rop.BeforeAge65)) Or ((s.Age >= 65) And (s.Rop = Enums.Rop.None)))) Then
                        If noError Then noError = (c.Rop = s.Rop)
                    End If
                End If
                ' Units is compared like the other fields; markSsbIdentical reports a Units
                ' mismatch through markNhfBoth.
                If noError Then noError = (c.Sbpn = s.Sbpn)
                If noError Then noError = (c.Security = s.Security)
                If noError Then noError = (c.Survive = s.Survive)
                If noError Then noError = (c.Units = s.Units)
                If noError Then noError = (c.War = s.War)
                If noError Then noError = (c.ZeroDay = s.ZeroDay)

                If Not noError Then Return DrariNoRateEngine.ErrorCodeEnum.Error_Ssb_Identical

            End If
        End If

        ' Reached for any other Married value, and for two insureds when no check above failed.
        Return DrariNoRateEngine.ErrorCodeEnum.Error_None
    End Function

    ''' <summary>
    ''' Checks a quote where only one insured is rated. Survive or shared benefit can't be chosen,
    ''' and Survive is checked first, so having both returns Error_Survive_BothQuoted.
    ''' </summary>
    Private Function checkForSingleErrors(ByVal c As DrariNoRateEngine.Inputs) As DrariNoRateEngine.ErrorCodeEnum
        Dim noError As Boolean = True

        If (c.Survive <> Enums.Survive.None) Then Return DrariNoRateEngine.ErrorCodeEnum.Error_Survive_BothQuoted
        If (c.Ssb = Enums.Ssb.Yes) Then Return DrariNoRateEngine.ErrorCodeEnum.Error_Ssb_BothQuoted

        Return DrariNoRateEngine.ErrorCodeEnum.Error_None
    End Function

    ''' <summary>
    ''' Mirrors the Ssb field checks in checkForMarriedErrors, but marks every differing field
    ''' instead of stopping at the first. It reads the two insureds through copies made with
    ''' Inputs.Copy from q(0) and q(1).
    ''' </summary>
    Private Sub markSsbIdentical()
        Dim cTemp As New DrariNoRateEngine.Inputs
        Dim sTemp As New DrariNoRateEngine.Inputs
        cTemp.Copy(Me.q(0))
        sTemp.Copy(Me.q(1))

        ' Nothing is marked unless c is MarriedTwoInsured and both insureds chose shared benefit,
        ' the same condition that can produce Error_Ssb_Identical.
        If (cTemp.Married = Enums.Married.MarriedTwoInsured) AndAlso (cTemp.Ssb = Enums.Ssb.Yes And sTemp.Ssb = Enums.Ssb.Yes) Then
            If cTemp.Alf <> sTemp.Alf Then markAlfBoth()
            If cTemp.Benefit <> sTemp.Benefit Then markBenefitBoth()
            If cTemp.Cash <> sTemp.Cash Then markCashBoth()
            If cTemp.Elim <> sTemp.Elim Then markElimBoth()
            If cTemp.HhcPercent <> sTemp.HhcPercent Then markHhcBoth()
            If cTemp.Indemnity <> sTemp.Indemnity Then markIndemnityBoth()
            If cTemp.Inflation <> sTemp.Inflation Then markInflationBoth()
            ' Injury mismatches are marked only when both insureds are 64 or younger.
            If (cTemp.Age <= 64) And (sTemp.Age <= 64) Then
                If cTemp.Injury <> sTemp.Injury Then markInjuryBoth()
            End If
            If cTemp.MonthlyHhc <> sTemp.MonthlyHhc Then markMonthlyHhcBoth()
            If cTemp.Ntq <> sTemp.Ntq Then markNtqBoth()
            ' The pay period uses the same age-54 and PayTo65 rule as checkForMarriedErrors, so
            ' the marks agree with the check that raised the error.
            If (((cTemp.Age <= 54) And (sTemp.Age <= 54)) Or (Not (((cTemp.Age <= 54) And (cTemp.PayPeriod = Enums.PayPeriod.PayTo65)) Or ((sTemp.Age <= 54) And (sTemp.PayPeriod = Enums.PayPeriod.PayTo65))))) Then
                If cTemp.PayPeriod <> sTemp.PayPeriod Then markPayPeriodBoth()
            End If
            If cTemp.Psb <> sTemp.Psb Then markPsbBoth()
            If cTemp.Restore <> sTemp.Restore Then markRestoreBoth()
            If cTemp.RgYears <> sTemp.RgYears Then markRgBoth()
            If cTemp.RgBuiltInEnabled <> sTemp.RgBuiltInEnabled Then markRgBuiltInBoth()
            ' ropAge + 1 gives 60 for Minnesota and 65 elsewhere, the same limits as the Rop
            ' branches in checkForMarriedErrors, written once.
            Dim ropAge As Integer = If(cTemp.State = Enums.State.Minnesota, 59, 64)
            If ((cTemp.Age <= ropAge) And (sTemp.Age <= ropAge)) Or (Not (((cTemp.Age <= ropAge) And (cTemp.Rop = Enums.Rop.BeforeAge65)) Or ((cTemp.Age >= ropAge + 1) And (cTemp.Rop = Enums.Rop.None)) Or ((sTemp.Age <= ropAge) And (sTemp.Rop = Enums.Rop.BeforeAge65)) Or ((sTemp.Age >= ropAge + 1) And (sTemp.Rop = Enums.Rop.None)))) Then
                If cTemp.Rop <> sTemp.Rop Then markRopBoth()
            End If
            If cTemp.Sbpn <> sTemp.Sbpn Then markSbpnBoth()
            If cTemp.Security <> sTemp.Security Then markSecurityBoth()
            If cTemp.Survive <> sTemp.Survive Then markSurviveBoth()
            ' A Units difference is shown on the facility (Nhf) input through markNhfBoth.
            If cTemp.Units <> sTemp.Units Then markNhfBoth()
            If cTemp.War <> sTemp.War Then markWarBoth()
            If cTemp.ZeroDay <> sTemp.ZeroDay Then markZeroDayBoth()
        End If

        cTemp = Nothing
        sTemp = Nothing
    End Sub

    ''' <summary>
    ''' Returns the form to its unflagged state. It makes the label transparent and empty, sets the
    ''' six premium boxes (current and old, for c, s and total) to white, then calls a clear routine
    ''' for each input group that the mark routines above can flag.
    ''' </summary>
    Private Sub ResetErrorMessage()
        ErrorLabel.BackColor = Color.Transparent
        ErrorLabel.Text = ""

        cPremium.BackColor = Color.White
        sPremium.BackColor = Color.White
        tPremium.BackColor = Color.White

        cPremiumOld.BackColor = Color.White
        sPremiumOld.BackColor = Color.White
        tPremiumOld.BackColor = Color.White

        clearsApplying()
        clearInjury()
        clearNhf()
        clearHhc()
        clearNtq()
        clearBenefit()
        clearCash()
        clearIndemnity()
        clearPayPeriod()
        clearMarried()
        clearGroup()
        clearSecurity()
        clearSsb()
        clearRateclass()
        clearRg()
        clearSurvive()
        clearRop()
        clearAge()
        clearInflation()
        clearElim()
        clearRestore()
        clearAlf()
        clearPsb()
        clearZeroDay()
        clearMonthlyHhc()
        clearSbpn()
        clearWar()
        clearRgBuiltIn()
        clearPartnership()
    End Sub

#End Region
End Class
