Partial Public Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "Global Variable Declarations"
#End Region

#Region "Form Specific Methods"
#Region "Set Available Inputs"
    ''' <summary>
    ''' Shows only the allowed rate classes and stacks them top-down in a fixed order. Either column
    ''' left on a hidden class is moved to the first shown class in that same order. The a* fields
    ''' are stored before the early exit, so they always hold the latest caller values.
    ''' </summary>
    Public Sub setRateclassAvailable(ByVal pRateclassClassPreferred As Boolean, ByVal pRateclassClassSelect As Boolean, ByVal pRateclassClassI As Boolean, ByVal pRateclassClassII As Boolean)
        ' top is the Y position handed to the next shown row. It starts at 21 and grows by 15 for
        ' each allowed class, so with all four classes allowed the rows sit at 21, 36, 51 and 66,
        ' and with only two allowed they sit at 21 and 36.
        Dim top As Integer = 21
        ' Each a* field takes its parameter exactly as passed. No class here depends on another,
        ' so a call may allow any mix of the four, including none at all.
        aRateclassClassPreferred = pRateclassClassPreferred
        aRateclassClassSelect = pRateclassClassSelect
        aRateclassClassI = pRateclassClassI
        aRateclassClassII = pRateclassClassII
        ' With no class allowed, the whole panel is hidden and the method returns before layout
        ' and fallback, so both columns keep whatever class was checked.
        If pRateclassClassPreferred = True Or pRateclassClassSelect = True Or pRateclassClassI = True Or pRateclassClassII = True Then
            ' Only the panel is switched on here. Each row's own Visible is set further down,
            ' after every shown row has been given its new Top.
            RateclassPanel.Visible = True
        Else
            RateclassPanel.Visible = False
            Exit Sub
        End If
        If pRateclassClassPreferred Then
            ' The label, the c control and the s control all get the same Top, so each class reads
            ' as one row across both columns.
            RateclassClassPreferredLabel.Top = top
            cRateclassClassPreferred.Top = top
            sRateclassClassPreferred.Top = top
            ' The 15-pixel step is the row pitch used in every section of this class, and it must
            ' match the spacing the other sections use.
            top += 15
        End If
        If pRateclassClassSelect Then
            RateclassClassSelectLabel.Top = top
            cRateclassClassSelect.Top = top
            sRateclassClassSelect.Top = top
            top += 15
        End If
        If pRateclassClassI Then
            RateclassClassILabel.Top = top
            cRateclassClassI.Top = top
            sRateclassClassI.Top = top
            top += 15
        End If
        If pRateclassClassII Then
            RateclassClassIILabel.Top = top
            cRateclassClassII.Top = top
            sRateclassClassII.Top = top
            top += 15
        End If
        ' Visibility is set after layout and before the checks below, which read each label's
        ' Visible to decide whether a checked class is still offered.
        RateclassClassPreferredLabel.Visible = pRateclassClassPreferred
        ' The label and both column controls take the same flag. The checks further down test only
        ' the label, and they rely on this to mean the whole row.
        cRateclassClassPreferred.Visible = pRateclassClassPreferred
        sRateclassClassPreferred.Visible = pRateclassClassPreferred
        RateclassClassSelectLabel.Visible = pRateclassClassSelect
        cRateclassClassSelect.Visible = pRateclassClassSelect
        sRateclassClassSelect.Visible = pRateclassClassSelect
        RateclassClassILabel.Visible = pRateclassClassI
        cRateclassClassI.Visible = pRateclassClassI
        sRateclassClassI.Visible = pRateclassClassI
        RateclassClassIILabel.Visible = pRateclassClassII
        cRateclassClassII.Visible = pRateclassClassII
        sRateclassClassII.Visible = pRateclassClassII
        ' Starts True and turns False only when the c column has a class checked whose row is now
        ' hidden. Once False, later tests cannot set it back.
        Dim cCheapFound As Boolean = True
        ' Each test also requires cCheapFound to still be True. VB's And evaluates every operand,
        ' but once the flag is False no later test can change the result.
        If cCheapFound = True And cRateclassClassPreferred.Checked = True And RateclassClassPreferredLabel.Visible = False Then
            cCheapFound = False
        End If
        If cCheapFound = True And cRateclassClassSelect.Checked = True And RateclassClassSelectLabel.Visible = False Then
            cCheapFound = False
        End If
        If cCheapFound = True And cRateclassClassI.Checked = True And RateclassClassILabel.Visible = False Then
            cCheapFound = False
        End If
        If cCheapFound = True And cRateclassClassII.Checked = True And RateclassClassIILabel.Visible = False Then
            cCheapFound = False
        End If
        ' Same test for the s column, kept separate so each column is moved only when its own
        ' choice has gone.
        Dim sSimpleFound As Boolean = True
        ' The s checks test the label's Visible, not the s control's own. This works only because
        ' the label and both controls were given the same flag just above.
        If sSimpleFound = True And sRateclassClassPreferred.Checked = True And RateclassClassPreferredLabel.Visible = False Then
            sSimpleFound = False
        End If
        If sSimpleFound = True And sRateclassClassSelect.Checked = True And RateclassClassSelectLabel.Visible = False Then
            sSimpleFound = False
        End If
        If sSimpleFound = True And sRateclassClassI.Checked = True And RateclassClassILabel.Visible = False Then
            sSimpleFound = False
        End If
        If sSimpleFound = True And sRateclassClassII.Checked = True And RateclassClassIILabel.Visible = False Then
            sSimpleFound = False
        End If
        ' This block is reached only when some c box is checked on a row that is now hidden. A c
        ' column with nothing checked, or with its check on a shown row, is left exactly as it is.
        If cCheapFound = False Then
            ' Raised by 2 around the setRateclass calls and lowered by the same 2 after, so init
            ' ends where it began. Any new exit added inside this block must keep the pair
            ' balanced.
            init += 2
            'Find the next cheapest option available
            If (cCheapFound = False And RateclassClassPreferredLabel.Visible = True) Then
                ' Index 0 targets the c column, the same column whose check cleared cCheapFound.
                setRateclass(0, DrariNoRateEngine.Enums.Rateclass.ClassPreferred)
                cCheapFound = True
            End If
            If (cCheapFound = False And RateclassClassSelectLabel.Visible = True) Then
                setRateclass(0, DrariNoRateEngine.Enums.Rateclass.ClassSelect)
                cCheapFound = True
            End If
            If (cCheapFound = False And RateclassClassILabel.Visible = True) Then
                setRateclass(0, DrariNoRateEngine.Enums.Rateclass.ClassI)
                cCheapFound = True
            End If
            If (cCheapFound = False And RateclassClassIILabel.Visible = True) Then
                ' ClassII is tried last, so it is picked only when it is the sole class still
                ' shown.
                setRateclass(0, DrariNoRateEngine.Enums.Rateclass.ClassII)
                cCheapFound = True
            End If
            ' init is lowered only after the last possible setRateclass call, so every call in
            ' this block runs with init raised by 2.
            init -= 2
        End If
        ' The s flag was worked out before any fallback ran. So this test does not depend on what
        ' the c fallback just did, even though it runs after it.
        If sSimpleFound = False Then
            init += 2
            'Find the next cheapest option available
            If (sSimpleFound = False And RateclassClassPreferredLabel.Visible = True) Then
                ' Index 1 targets the s column, the same column whose check cleared sSimpleFound.
                setRateclass(1, DrariNoRateEngine.Enums.Rateclass.ClassPreferred)
                sSimpleFound = True
            End If
            ' The order is the same as for the c column. If both columns lost their checked
            ' classes, both therefore land on the same first shown class.
            If (sSimpleFound = False And RateclassClassSelectLabel.Visible = True) Then
                setRateclass(1, DrariNoRateEngine.Enums.Rateclass.ClassSelect)
                sSimpleFound = True
            End If
            If (sSimpleFound = False And RateclassClassILabel.Visible = True) Then
                setRateclass(1, DrariNoRateEngine.Enums.Rateclass.ClassI)
                sSimpleFound = True
            End If
            If (sSimpleFound = False And RateclassClassIILabel.Visible = True) Then
                setRateclass(1, DrariNoRateEngine.Enums.Rateclass.ClassII)
                sSimpleFound = True
            End If
            ' This lowering matches the raise at the start of the block, so after this method
            ' returns init holds the value it had on entry.
            init -= 2
        End If
    End Sub
    ''' <summary>
    ''' Same layout and fallback as for rate class, for the four regular modes. The six
    ''' payment-count flags collapse into aModeOther, which shows or hides modeOther as one unit.
    ''' There is no early exit here: with nothing allowed every row is hidden and no fallback is
    ''' made.
    ''' </summary>
    Public Sub setModeAvailable(ByVal pModeAnnual As Boolean, ByVal pModeSemiAnnual As Boolean, ByVal pModeQuarterly As Boolean, ByVal pModeMonthly As Boolean, ByVal pModePayments9 As Boolean, ByVal pModePayments10 As Boolean, ByVal pModePayments11 As Boolean, ByVal pModePayments24 As Boolean, ByVal pModePayments26 As Boolean, ByVal pModePayments52 As Boolean)
        ' With all four regular modes allowed, their rows sit at 21, 36, 51 and 66. The
        ' payment-count flags never move top.
        Dim top As Integer = 21
        ' Mode flags are stored as passed. Unlike waiting periods, no state rule narrows them
        ' first.
        aModeAnnual = pModeAnnual
        aModeSemiAnnual = pModeSemiAnnual
        aModeQuarterly = pModeQuarterly
        aModeMonthly = pModeMonthly
        aModePayments9 = pModePayments9
        aModePayments10 = pModePayments10
        aModePayments11 = pModePayments11
        aModePayments24 = pModePayments24
        aModePayments26 = pModePayments26
        aModePayments52 = pModePayments52
        ' True if any payment-count mode is allowed. For example, only 24 payments allowed gives
        ' aModeOther True while the four regular rows follow their own flags.
        aModeOther = pModePayments9 Or pModePayments10 Or pModePayments11 Or pModePayments24 Or pModePayments26 Or pModePayments52
        ' Only the four regular rows are stacked; modeOther keeps the position it already has.
        If pModeAnnual Then
            ' As with rate class, a hidden regular mode keeps its old Top. Only shown rows are
            ' packed upward, in the order Annual, SemiAnnual, Quarterly, Monthly.
            ModeAnnualLabel.Top = top
            cModeAnnual.Top = top
            sModeAnnual.Top = top
            top += 15
        End If
        If pModeSemiAnnual Then
            ModeSemiAnnualLabel.Top = top
            cModeSemiAnnual.Top = top
            sModeSemiAnnual.Top = top
            top += 15
        End If
        If pModeQuarterly Then
            ModeQuarterlyLabel.Top = top
            cModeQuarterly.Top = top
            sModeQuarterly.Top = top
            top += 15
        End If
        If pModeMonthly Then
            ModeMonthlyLabel.Top = top
            cModeMonthly.Top = top
            sModeMonthly.Top = top
            top += 15
        End If
        ' Visibility is applied after layout and before the checks below, which read each label's
        ' Visible to decide whether a checked mode is still offered.
        ModeAnnualLabel.Visible = pModeAnnual
        cModeAnnual.Visible = pModeAnnual
        sModeAnnual.Visible = pModeAnnual
        ModeSemiAnnualLabel.Visible = pModeSemiAnnual
        cModeSemiAnnual.Visible = pModeSemiAnnual
        sModeSemiAnnual.Visible = pModeSemiAnnual
        ModeQuarterlyLabel.Visible = pModeQuarterly
        cModeQuarterly.Visible = pModeQuarterly
        sModeQuarterly.Visible = pModeQuarterly
        ModeMonthlyLabel.Visible = pModeMonthly
        cModeMonthly.Visible = pModeMonthly
        sModeMonthly.Visible = pModeMonthly
        ' The label and list follow aModeOther together, so allowing any single payment count
        ' keeps the whole list shown. Which entries the list holds is not changed here.
        ModeOtherLabel.Visible = aModeOther
        modeOther.Visible = aModeOther
        ' This flag works the same way as in rate class. It turns False on the first checked c box
        ' whose regular mode row is now hidden, or when the list holds a selection while hidden.
        Dim cCheapFound As Boolean = True
        If cCheapFound = True And cModeAnnual.Checked = True And ModeAnnualLabel.Visible = False Then
            cCheapFound = False
        End If
        If cCheapFound = True And cModeSemiAnnual.Checked = True And ModeSemiAnnualLabel.Visible = False Then
            cCheapFound = False
        End If
        If cCheapFound = True And cModeQuarterly.Checked = True And ModeQuarterlyLabel.Visible = False Then
            cCheapFound = False
        End If
        If cCheapFound = True And cModeMonthly.Checked = True And ModeMonthlyLabel.Visible = False Then
            cCheapFound = False
        End If
        ' A selection in modeOther counts as no longer offered when the list is hidden.
        ' SelectedIndex of -1 means nothing is chosen there, so it never triggers a move.
        If cCheapFound = True And modeOther.SelectedIndex <> -1 And modeOther.Visible = False Then
            cCheapFound = False
        End If
        Dim sSimpleFound As Boolean = True
        ' The s column is checked against the same four regular rows, each by its own s box.
        If sSimpleFound = True And sModeAnnual.Checked = True And ModeAnnualLabel.Visible = False Then
            sSimpleFound = False
        End If
        If sSimpleFound = True And sModeSemiAnnual.Checked = True And ModeSemiAnnualLabel.Visible = False Then
            sSimpleFound = False
        End If
        If sSimpleFound = True And sModeQuarterly.Checked = True And ModeQuarterlyLabel.Visible = False Then
            sSimpleFound = False
        End If
        If sSimpleFound = True And sModeMonthly.Checked = True And ModeMonthlyLabel.Visible = False Then
            sSimpleFound = False
        End If
        ' The c and s tests read the same modeOther list. A selection in a hidden list therefore
        ' clears both flags at once and sends both columns through fallback.
        If sSimpleFound = True And modeOther.SelectedIndex <> -1 And modeOther.Visible = False Then
            sSimpleFound = False
        End If
        ' The fallback tries only the four regular modes and never picks modeOther. If none of the
        ' four is shown, for example when only payment-count modes are allowed, no setMode call is
        ' made, though init is still raised and lowered.
        If cCheapFound = False Then
            ' Same balanced raise and lower of init as for rate class.
            init += 2
            'Find the next cheapest option available
            If (cCheapFound = False And ModeAnnualLabel.Visible = True) Then
                setMode(0, DrariNoRateEngine.Enums.Mode.Annual)
                cCheapFound = True
            End If
            ' For example, with Annual hidden and SemiAnnual shown, the c column moves to
            ' SemiAnnual and the Quarterly and Monthly tests are then skipped.
            If (cCheapFound = False And ModeSemiAnnualLabel.Visible = True) Then
                setMode(0, DrariNoRateEngine.Enums.Mode.SemiAnnual)
                cCheapFound = True
            End If
            If (cCheapFound = False And ModeQuarterlyLabel.Visible = True) Then
                setMode(0, DrariNoRateEngine.Enums.Mode.Quarterly)
                cCheapFound = True
            End If
            If (cCheapFound = False And ModeMonthlyLabel.Visible = True) Then
                setMode(0, DrariNoRateEngine.Enums.Mode.Monthly)
                cCheapFound = True
            End If
            ' This lowers init by the same 2 it was raised by, so the count is back to its entry
            ' value before the s block starts.
            init -= 2
        End If
        ' The s fallback is decided by sSimpleFound alone. If only the c column lost its mode,
        ' this block does not run and the s column keeps its choice.
        If sSimpleFound = False Then
            init += 2
            'Find the next cheapest option available
            If (sSimpleFound = False And ModeAnnualLabel.Visible = True) Then
                ' Index 1 targets the s column.
                setMode(1, DrariNoRateEngine.Enums.Mode.Annual)
                sSimpleFound = True
            End If
            If (sSimpleFound = False And ModeSemiAnnualLabel.Visible = True) Then
                setMode(1, DrariNoRateEngine.Enums.Mode.SemiAnnual)
                sSimpleFound = True
            End If
            If (sSimpleFound = False And ModeQuarterlyLabel.Visible = True) Then
                setMode(1, DrariNoRateEngine.Enums.Mode.Quarterly)
                sSimpleFound = True
            End If
            If (sSimpleFound = False And ModeMonthlyLabel.Visible = True) Then
                ' Monthly is the last regular mode tried. If it is hidden too, the s column gets
                ' no new mode from this method.
                setMode(1, DrariNoRateEngine.Enums.Mode.Monthly)
                sSimpleFound = True
            End If
            ' This ends the s block with init restored, matching the c block above.
            init -= 2
        End If
    End Sub
    ''' <summary>
    ''' Same pattern for benefit periods, ordered 2, 3, 4, 5, 6 and 8 years, then Unlimited. With
    ''' all seven allowed, the rows sit at 21, 36, 51, 66, 81, 96 and 111.
    ''' </summary>
    Public Sub setBenefitAvailable(ByVal pBenefitYears2 As Boolean, ByVal pBenefitYears3 As Boolean, ByVal pBenefitYears4 As Boolean, ByVal pBenefitYears5 As Boolean, ByVal pBenefitYears6 As Boolean, ByVal pBenefitYears8 As Boolean, ByVal pBenefitUnlimited As Boolean)
        ' There is no early exit and no panel toggle here, unlike rate class. With all seven flags
        ' False every row is hidden and both fallback blocks find nothing shown to pick.
        Dim top As Integer = 21
        ' These fields are stored exactly as passed, with no state rule applied, unlike waiting
        ' periods.
        aBenefitYears2 = pBenefitYears2
        aBenefitYears3 = pBenefitYears3
        aBenefitYears4 = pBenefitYears4
        aBenefitYears5 = pBenefitYears5
        aBenefitYears6 = pBenefitYears6
        aBenefitYears8 = pBenefitYears8
        aBenefitUnlimited = pBenefitUnlimited
        ' Shown periods pack upward in year order. For example, allowing only 5 years, 8 years and
        ' Unlimited puts them at 21, 36 and 51, while the hidden rows keep their old Top.
        If pBenefitYears2 Then
            BenefitYears2Label.Top = top
            cBenefitYears2.Top = top
            sBenefitYears2.Top = top
            top += 15
        End If
        If pBenefitYears3 Then
            BenefitYears3Label.Top = top
            cBenefitYears3.Top = top
            sBenefitYears3.Top = top
            top += 15
        End If
        If pBenefitYears4 Then
            BenefitYears4Label.Top = top
            cBenefitYears4.Top = top
            sBenefitYears4.Top = top
            top += 15
        End If
        If pBenefitYears5 Then
            BenefitYears5Label.Top = top
            cBenefitYears5.Top = top
            sBenefitYears5.Top = top
            top += 15
        End If
        If pBenefitYears6 Then
            BenefitYears6Label.Top = top
            cBenefitYears6.Top = top
            sBenefitYears6.Top = top
            top += 15
        End If
        If pBenefitYears8 Then
            BenefitYears8Label.Top = top
            cBenefitYears8.Top = top
            sBenefitYears8.Top = top
            top += 15
        End If
        ' Unlimited is placed last, so it always takes the lowest shown position.
        If pBenefitUnlimited Then
            BenefitUnlimitedLabel.Top = top
            cBenefitUnlimited.Top = top
            sBenefitUnlimited.Top = top
            top += 15
        End If
        ' Visibility is set only after every shown row has its Top, and before the checks below
        ' read the labels.
        BenefitYears2Label.Visible = pBenefitYears2
        cBenefitYears2.Visible = pBenefitYears2
        sBenefitYears2.Visible = pBenefitYears2
        BenefitYears3Label.Visible = pBenefitYears3
        cBenefitYears3.Visible = pBenefitYears3
        sBenefitYears3.Visible = pBenefitYears3
        BenefitYears4Label.Visible = pBenefitYears4
        cBenefitYears4.Visible = pBenefitYears4
        sBenefitYears4.Visible = pBenefitYears4
        BenefitYears5Label.Visible = pBenefitYears5
        cBenefitYears5.Visible = pBenefitYears5
        sBenefitYears5.Visible = pBenefitYears5
        BenefitYears6Label.Visible = pBenefitYears6
        cBenefitYears6.Visible = pBenefitYears6
        sBenefitYears6.Visible = pBenefitYears6
        BenefitYears8Label.Visible = pBenefitYears8
        cBenefitYears8.Visible = pBenefitYears8
        sBenefitYears8.Visible = pBenefitYears8
        BenefitUnlimitedLabel.Visible = pBenefitUnlimited
        cBenefitUnlimited.Visible = pBenefitUnlimited
        sBenefitUnlimited.Visible = pBenefitUnlimited
        ' Only a checked box whose row is now hidden clears this flag. A column with nothing
        ' checked is left alone.
        Dim cCheapFound As Boolean = True
        ' The checks run in period order. Only the first checked box on a hidden row matters,
        ' because the flag cannot go back to True inside these tests.
        If cCheapFound = True And cBenefitYears2.Checked = True And BenefitYears2Label.Visible = False Then
            cCheapFound = False
        End If
        If cCheapFound = True And cBenefitYears3.Checked = True And BenefitYears3Label.Visible = False Then
            cCheapFound = False
        End If
        If cCheapFound = True And cBenefitYears4.Checked = True And BenefitYears4Label.Visible = False Then
            cCheapFound = False
        End If
        If cCheapFound = True And cBenefitYears5.Checked = True And BenefitYears5Label.Visible = False Then
            cCheapFound = False
        End If
        If cCheapFound = True And cBenefitYears6.Checked = True And BenefitYears6Label.Visible = False Then
            cCheapFound = False
        End If
        If cCheapFound = True And cBenefitYears8.Checked = True And BenefitYears8Label.Visible = False Then
            cCheapFound = False
        End If
        If cCheapFound = True And cBenefitUnlimited.Checked = True And BenefitUnlimitedLabel.Visible = False Then
            cCheapFound = False
        End If
        ' The s column is tested apart from c. A period checked in both columns that becomes
        ' hidden clears both flags.
        Dim sSimpleFound As Boolean = True
        If sSimpleFound = True And sBenefitYears2.Checked = True And BenefitYears2Label.Visible = False Then
            sSimpleFound = False
        End If
        If sSimpleFound = True And sBenefitYears3.Checked = True And BenefitYears3Label.Visible = False Then
            sSimpleFound = False
        End If
        If sSimpleFound = True And sBenefitYears4.Checked = True And BenefitYears4Label.Visible = False Then
            sSimpleFound = False
        End If
        If sSimpleFound = True And sBenefitYears5.Checked = True And BenefitYears5Label.Visible = False Then
            sSimpleFound = False
        End If
        If sSimpleFound = True And sBenefitYears6.Checked = True And BenefitYears6Label.Visible = False Then
            sSimpleFound = False
        End If
        If sSimpleFound = True And sBenefitYears8.Checked = True And BenefitYears8Label.Visible = False Then
            sSimpleFound = False
        End If
        If sSimpleFound = True And sBenefitUnlimited.Checked = True And BenefitUnlimitedLabel.Visible = False Then
            sSimpleFound = False
        End If
        ' The fallback picks the first shown period in the order 2, 3, 4, 5, 6, 8 years, then
        ' Unlimited. For example, with 2 years hidden and 3 years shown, the c column moves to
        ' Years3.
        If cCheapFound = False Then
            init += 2
            'Find the next cheapest option available
            If (cCheapFound = False And BenefitYears2Label.Visible = True) Then
                setBenefit(0, DrariNoRateEngine.Enums.Benefit.Years2)
                cCheapFound = True
            End If
            If (cCheapFound = False And BenefitYears3Label.Visible = True) Then
                setBenefit(0, DrariNoRateEngine.Enums.Benefit.Years3)
                cCheapFound = True
            End If
            If (cCheapFound = False And BenefitYears4Label.Visible = True) Then
                setBenefit(0, DrariNoRateEngine.Enums.Benefit.Years4)
                cCheapFound = True
            End If
            If (cCheapFound = False And BenefitYears5Label.Visible = True) Then
                setBenefit(0, DrariNoRateEngine.Enums.Benefit.Years5)
                cCheapFound = True
            End If
            If (cCheapFound = False And BenefitYears6Label.Visible = True) Then
                setBenefit(0, DrariNoRateEngine.Enums.Benefit.Years6)
                cCheapFound = True
            End If
            If (cCheapFound = False And BenefitYears8Label.Visible = True) Then
                setBenefit(0, DrariNoRateEngine.Enums.Benefit.Years8)
                cCheapFound = True
            End If
            ' Unlimited is picked only when none of the six year periods is shown.
            If (cCheapFound = False And BenefitUnlimitedLabel.Visible = True) Then
                setBenefit(0, DrariNoRateEngine.Enums.Benefit.Unlimited)
                cCheapFound = True
            End If
            ' This restores init to its entry value before the s column is handled.
            init -= 2
        End If
        ' This uses the same order as the c column, so two columns that both lost their periods
        ' end on the same shown period.
        If sSimpleFound = False Then
            init += 2
            'Find the next cheapest option available
            If (sSimpleFound = False And BenefitYears2Label.Visible = True) Then
                ' Index 1 targets the s column, mirroring the index 0 block above.
                setBenefit(1, DrariNoRateEngine.Enums.Benefit.Years2)
                sSimpleFound = True
            End If
            If (sSimpleFound = False And BenefitYears3Label.Visible = True) Then
                setBenefit(1, DrariNoRateEngine.Enums.Benefit.Years3)
                sSimpleFound = True
            End If
            If (sSimpleFound = False And BenefitYears4Label.Visible = True) Then
                setBenefit(1, DrariNoRateEngine.Enums.Benefit.Years4)
                sSimpleFound = True
            End If
            If (sSimpleFound = False And BenefitYears5Label.Visible = True) Then
                setBenefit(1, DrariNoRateEngine.Enums.Benefit.Years5)
                sSimpleFound = True
            End If
            If (sSimpleFound = False And BenefitYears6Label.Visible = True) Then
                setBenefit(1, DrariNoRateEngine.Enums.Benefit.Years6)
                sSimpleFound = True
            End If
            If (sSimpleFound = False And BenefitYears8Label.Visible = True) Then
                setBenefit(1, DrariNoRateEngine.Enums.Benefit.Years8)
                sSimpleFound = True
            End If
            If (sSimpleFound = False And BenefitUnlimitedLabel.Visible = True) Then
                setBenefit(1, DrariNoRateEngine.Enums.Benefit.Unlimited)
                sSimpleFound = True
            End If
            ' This lowers init by the same 2 it was raised by, so the method leaves init as it
            ' found it.
            init -= 2
        End If
    End Sub
    ''' <summary>
    ''' Same pattern for waiting periods, ordered 0 to 365 days, with state rules applied to the
    ''' parameters first.
    ''' </summary>
    Public Sub setElimAvailable(ByVal pElimDays0 As Boolean, ByVal pElimDays15 As Boolean, ByVal pElimDays20 As Boolean, ByVal pElimDays30 As Boolean, ByVal pElimDays60 As Boolean, ByVal pElimDays90 As Boolean, ByVal pElimDays100 As Boolean, ByVal pElimDays180 As Boolean, ByVal pElimDays365 As Boolean)
        ' Rows step 15 from 21, so with all nine shown the last row, 365 days, sits at 141.
        Dim top As Integer = 21

        ' State rules run before the a* fields are stored, so those fields, the layout and the
        ' fallback all use the narrowed set. They only clear flags and never turn an option on. In
        ' Florida, a caller allowing all nine ends with 30, 60, 90, 100 and 180 days shown at 21,
        ' 36, 51, 66 and 81.
        Select Case q(0).State
            ' These five states drop the 180 and 365 day options.
            Case DrariNoRateEngine.Enums.State.Connecticut, DrariNoRateEngine.Enums.State.Georgia, DrariNoRateEngine.Enums.State.Kansas, DrariNoRateEngine.Enums.State.South_Dakota, DrariNoRateEngine.Enums.State.Vermont
                ' Changing these ByVal parameters does not touch the caller's variables. For
                ' example, in Kansas with all nine allowed, seven rows show, 0 through 100 days,
                ' at 21, 36, 51, 66, 81, 96 and 111.
                pElimDays180 = False
                pElimDays365 = False
            ' Florida drops the 0, 15, 20 and 365 day options.
            Case DrariNoRateEngine.Enums.State.Florida
                ' In Florida, a caller that allows only 0 and 15 days ends with every
                ' waiting-period row hidden, and neither column then finds a shown period to fall
                ' back to.
                pElimDays0 = False
                pElimDays15 = False
                pElimDays20 = False
                pElimDays365 = False
        End Select

        ' For any state not named above, the flags reach this point exactly as the caller passed
        ' them.
        aElimDays0 = pElimDays0
        aElimDays15 = pElimDays15
        aElimDays20 = pElimDays20
        aElimDays30 = pElimDays30
        aElimDays60 = pElimDays60
        aElimDays90 = pElimDays90
        aElimDays100 = pElimDays100
        aElimDays180 = pElimDays180
        aElimDays365 = pElimDays365
        ' Layout follows the narrowed flags, so a period removed by a state rule takes no position
        ' and does not push later rows down.
        If pElimDays0 Then
            ElimDays0Label.Top = top
            cElimDays0.Top = top
            sElimDays0.Top = top
            top += 15
        End If
        If pElimDays15 Then
            ElimDays15Label.Top = top
            cElimDays15.Top = top
            sElimDays15.Top = top
            top += 15
        End If
        If pElimDays20 Then
            ElimDays20Label.Top = top
            cElimDays20.Top = top
            sElimDays20.Top = top
            top += 15
        End If
        If pElimDays30 Then
            ElimDays30Label.Top = top
            cElimDays30.Top = top
            sElimDays30.Top = top
            top += 15
        End If
        If pElimDays60 Then
            ElimDays60Label.Top = top
            cElimDays60.Top = top
            sElimDays60.Top = top
            top += 15
        End If
        If pElimDays90 Then
            ElimDays90Label.Top = top
            cElimDays90.Top = top
            sElimDays90.Top = top
            top += 15
        End If
        If pElimDays100 Then
            ElimDays100Label.Top = top
            cElimDays100.Top = top
            sElimDays100.Top = top
            top += 15
        End If
        If pElimDays180 Then
            ElimDays180Label.Top = top
            cElimDays180.Top = top
            sElimDays180.Top = top
            top += 15
        End If
        If pElimDays365 Then
            ElimDays365Label.Top = top
            cElimDays365.Top = top
            sElimDays365.Top = top
            top += 15
        End If
        ' A period removed by a state rule is hidden here like one the caller never allowed. A
        ' checked box on it is then caught by the tests below.
        ElimDays0Label.Visible = pElimDays0
        cElimDays0.Visible = pElimDays0
        sElimDays0.Visible = pElimDays0
        ElimDays15Label.Visible = pElimDays15
        cElimDays15.Visible = pElimDays15
        sElimDays15.Visible = pElimDays15
        ElimDays20Label.Visible = pElimDays20
        cElimDays20.Visible = pElimDays20
        sElimDays20.Visible = pElimDays20
        ElimDays30Label.Visible = pElimDays30
        cElimDays30.Visible = pElimDays30
        sElimDays30.Visible = pElimDays30
        ElimDays60Label.Visible = pElimDays60
        cElimDays60.Visible = pElimDays60
        sElimDays60.Visible = pElimDays60
        ElimDays90Label.Visible = pElimDays90
        cElimDays90.Visible = pElimDays90
        sElimDays90.Visible = pElimDays90
        ElimDays100Label.Visible = pElimDays100
        cElimDays100.Visible = pElimDays100
        sElimDays100.Visible = pElimDays100
        ElimDays180Label.Visible = pElimDays180
        cElimDays180.Visible = pElimDays180
        sElimDays180.Visible = pElimDays180
        ElimDays365Label.Visible = pElimDays365
        cElimDays365.Visible = pElimDays365
        sElimDays365.Visible = pElimDays365
        ' This is the same one-way flag as in the other sections. It turns False on the first
        ' checked c box whose period row is now hidden.
        Dim cCheapFound As Boolean = True
        If cCheapFound = True And cElimDays0.Checked = True And ElimDays0Label.Visible = False Then
            cCheapFound = False
        End If
        If cCheapFound = True And cElimDays15.Checked = True And ElimDays15Label.Visible = False Then
            cCheapFound = False
        End If
        If cCheapFound = True And cElimDays20.Checked = True And ElimDays20Label.Visible = False Then
            cCheapFound = False
        End If
        If cCheapFound = True And cElimDays30.Checked = True And ElimDays30Label.Visible = False Then
            cCheapFound = False
        End If
        If cCheapFound = True And cElimDays60.Checked = True And ElimDays60Label.Visible = False Then
            cCheapFound = False
        End If
        If cCheapFound = True And cElimDays90.Checked = True And ElimDays90Label.Visible = False Then
            cCheapFound = False
        End If
        If cCheapFound = True And cElimDays100.Checked = True And ElimDays100Label.Visible = False Then
            cCheapFound = False
        End If
        If cCheapFound = True And cElimDays180.Checked = True And ElimDays180Label.Visible = False Then
            cCheapFound = False
        End If
        If cCheapFound = True And cElimDays365.Checked = True And ElimDays365Label.Visible = False Then
            cCheapFound = False
        End If
        ' The s flag is tested against the same labels. A column with nothing checked leaves its
        ' flag True and is never moved.
        Dim sSimpleFound As Boolean = True
        If sSimpleFound = True And sElimDays0.Checked = True And ElimDays0Label.Visible = False Then
            sSimpleFound = False
        End If
        If sSimpleFound = True And sElimDays15.Checked = True And ElimDays15Label.Visible = False Then
            sSimpleFound = False
        End If
        If sSimpleFound = True And sElimDays20.Checked = True And ElimDays20Label.Visible = False Then
            sSimpleFound = False
        End If
        If sSimpleFound = True And sElimDays30.Checked = True And ElimDays30Label.Visible = False Then
            sSimpleFound = False
        End If
        If sSimpleFound = True And sElimDays60.Checked = True And ElimDays60Label.Visible = False Then
            sSimpleFound = False
        End If
        If sSimpleFound = True And sElimDays90.Checked = True And ElimDays90Label.Visible = False Then
            sSimpleFound = False
        End If
        If sSimpleFound = True And sElimDays100.Checked = True And ElimDays100Label.Visible = False Then
            sSimpleFound = False
        End If
        If sSimpleFound = True And sElimDays180.Checked = True And ElimDays180Label.Visible = False Then
            sSimpleFound = False
        End If
        If sSimpleFound = True And sElimDays365.Checked = True And ElimDays365Label.Visible = False Then
            sSimpleFound = False
        End If
        ' The fallback picks the first shown period from 0 days upward. For example, in Florida
        ' with the caller allowing all nine and c checked on 15 days, 15 is hidden, so c moves to
        ' 30 days.
        If cCheapFound = False Then
            init += 2
            'Find the next cheapest option available
            If (cCheapFound = False And ElimDays0Label.Visible = True) Then
                setElim(0, DrariNoRateEngine.Enums.Elim.Days0)
                cCheapFound = True
            End If
            If (cCheapFound = False And ElimDays15Label.Visible = True) Then
                setElim(0, DrariNoRateEngine.Enums.Elim.Days15)
                cCheapFound = True
            End If
            If (cCheapFound = False And ElimDays20Label.Visible = True) Then
                setElim(0, DrariNoRateEngine.Enums.Elim.Days20)
                cCheapFound = True
            End If
            If (cCheapFound = False And ElimDays30Label.Visible = True) Then
                setElim(0, DrariNoRateEngine.Enums.Elim.Days30)
                cCheapFound = True
            End If
            If (cCheapFound = False And ElimDays60Label.Visible = True) Then
                setElim(0, DrariNoRateEngine.Enums.Elim.Days60)
                cCheapFound = True
            End If
            If (cCheapFound = False And ElimDays90Label.Visible = True) Then
                setElim(0, DrariNoRateEngine.Enums.Elim.Days90)
                cCheapFound = True
            End If
            If (cCheapFound = False And ElimDays100Label.Visible = True) Then
                setElim(0, DrariNoRateEngine.Enums.Elim.Days100)
                cCheapFound = True
            End If
            If (cCheapFound = False And ElimDays180Label.Visible = True) Then
                setElim(0, DrariNoRateEngine.Enums.Elim.Days180)
                cCheapFound = True
            End If
            ' 365 days is tried last, so it is picked only when no shorter period is shown.
            If (cCheapFound = False And ElimDays365Label.Visible = True) Then
                setElim(0, DrariNoRateEngine.Enums.Elim.Days365)
                cCheapFound = True
            End If
            ' This lowers init by the same 2 it was raised by, before the s column is considered.
            init -= 2
        End If
        ' The s column is moved on its own, so the two columns can end on the same or different
        ' waiting periods.
        If sSimpleFound = False Then
            ' This block runs only when the s column's checked period is now hidden, whatever
            ' happened to the c column.
            init += 2
            'Find the next cheapest option available
            If (sSimpleFound = False And ElimDays0Label.Visible = True) Then
                setElim(1, DrariNoRateEngine.Enums.Elim.Days0)
                sSimpleFound = True
            End If
            If (sSimpleFound = False And ElimDays15Label.Visible = True) Then
                setElim(1, DrariNoRateEngine.Enums.Elim.Days15)
                sSimpleFound = True
            End If
            If (sSimpleFound = False And ElimDays20Label.Visible = True) Then
                setElim(1, DrariNoRateEngine.Enums.Elim.Days20)
                sSimpleFound = True
            End If
            If (sSimpleFound = False And ElimDays30Label.Visible = True) Then
                setElim(1, DrariNoRateEngine.Enums.Elim.Days30)
                sSimpleFound = True
            End If
            If (sSimpleFound = False And ElimDays60Label.Visible = True) Then
                setElim(1, DrariNoRateEngine.Enums.Elim.Days60)
                sSimpleFound = True
            End If
            If (sSimpleFound = False And ElimDays90Label.Visible = True) Then
                setElim(1, DrariNoRateEngine.Enums.Elim.Days90)
                sSimpleFound = True
            End If
            If (sSimpleFound = False And ElimDays100Label.Visible = True) Then
                setElim(1, DrariNoRateEngine.Enums.Elim.Days100)
                sSimpleFound = True
            End If
            If (sSimpleFound = False And ElimDays180Label.Visible = True) Then
                setElim(1, DrariNoRateEngine.Enums.Elim.Days180)
                sSimpleFound = True
            End If
            If (sSimpleFound = False And ElimDays365Label.Visible = True) Then
                setElim(1, DrariNoRateEngine.Enums.Elim.Days365)
                sSimpleFound = True
            End If
            ' This restores init, so each of the two blocks leaves it where it started.
            init -= 2
        End If
    End Sub

    ''' <summary>
    ''' Calls setInflationAvailable again with the last stored a* inflation flags, passed in that
    ''' method's parameter order. The caller does not need to supply them again. Reordering or
    ''' adding a flag there means updating this list to match.
    ''' </summary>
    Private Sub checkSsbInflation()
        ' The fourteen flags are passed by position. Because they are the values last stored, no
        ' inflation option is newly allowed or removed by this call.
        setInflationAvailable(aInflationNone, aInflationGPO, aInflationSimple5, aInflationCompound5, aInflationCompound45, aInflationCompound4, aInflationCompound35, aInflationCompound3, aInflationCompound25, aInflationYears10Compound5, aInflationYears20Compound5, aInflationStepRate5, aInflationStepRate4, aInflationStepRate3)
    End Sub


#End Region

#End Region

End Class
