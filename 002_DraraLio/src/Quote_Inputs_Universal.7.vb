' Keeps a two-person premium quote screen in step with a rate engine. Input handlers raise the
' shared counter init, write the new choice into q(0) or q(1), lower init and then call recalc, so
' nested control events fired along the way skip the work. recalc copies q into v, runs
' re.Calculate into o, adds single or married-pair checks by quote type, and fills the premium
' boxes and error messages. It then refreshes the zero-day controls and the policy-max and
' cash-benefit labels, which UpdatePolicyMax derives from v, q and the selected tab. Mark and
' clear helpers color input rows yellow or back to normal.
Partial Public Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "Enums"

#End Region

#Region "Code"
    ''' <summary>
    ''' Rebuilds every output from q. The engine works on fresh copies in v, so q keeps the user's
    ''' raw choices and o holds only this pass's results.
    ''' </summary>
    Private Sub recalc()
        ' Any nonzero init means a handler is midway through changing controls, so the outermost
        ' caller does the single real recalculation.
        If init Then Exit Sub

        v(0) = New DrariNoRateEngine.Inputs()
        v(1) = New DrariNoRateEngine.Inputs()

        v(0).Copy(q(0))
        v(1).Copy(q(1))

        ' Error codes and the message area are cleared up front, so errors from an earlier pass
        ' don't carry into this one.
        o(0).ResetErrorCode()
        o(1).ResetErrorCode()
        ResetErrorMessage()

        Select Case qt
            ' Census quotes show no premium here, so both outputs are zeroed.
            Case QuoteType.Census
                o(0).Reset()
                o(1).Reset()
                o(0).ResetErrorCode()
                o(1).ResetErrorCode()
            ' Both sides are calculated, but slot 1 is reset right away, so the spouse premium
            ' shows zero for a one-person quote.
            Case QuoteType.One
                o(0) = re.Calculate(v(0))
                o(1) = re.Calculate(v(1))
                o(1).Reset()
                o(1).ResetErrorCode()
                ' The extra single-person check runs only when the engine reported no error, so an
                ' engine error is never overwritten.
                If o(0).ErrorMessage.Code = DrariNoRateEngine.ErrorCodeEnum.Error_None Then
                    o(0).ErrorMessage.Code = checkForSingleErrors(v(0))
                End If
                UpdateErrorMessage(0, o(0).ErrorMessage.Code)
                ' On any error the output is reset, so the premium boxes show zero rather than a
                ' figure from invalid input.
                If o(0).ErrorMessage.Code <> DrariNoRateEngine.ErrorCodeEnum.Error_None Then
                    o(0).Reset()
                End If
            Case QuoteType.Two
                o(0) = re.Calculate(v(0))
                o(1) = re.Calculate(v(1))
                ' The pair check runs only when both engine results are clean, and its code is
                ' copied to both slots, so both sides show the same result.
                If o(0).ErrorMessage.Code = DrariNoRateEngine.ErrorCodeEnum.Error_None And o(1).ErrorMessage.Code = DrariNoRateEngine.ErrorCodeEnum.Error_None Then
                    o(0).ErrorMessage.Code = checkForMarriedErrors(v(0), v(1))
                    o(1).ErrorMessage.Code = o(0).ErrorMessage.Code
                End If
                UpdateErrorMessage(0, o(0).ErrorMessage.Code)
                ' Slot 1's message is posted when slot 0 is clean or both share a code. When only
                ' slot 0 failed, slot 1's message is skipped.
                If o(0).ErrorMessage.Code = DrariNoRateEngine.ErrorCodeEnum.Error_None Or o(0).ErrorMessage.Code = o(1).ErrorMessage.Code Then
                    UpdateErrorMessage(1, o(1).ErrorMessage.Code)
                End If
                If o(0).ErrorMessage.Code <> DrariNoRateEngine.ErrorCodeEnum.Error_None Then
                    o(0).Reset()
                End If
                If o(1).ErrorMessage.Code <> DrariNoRateEngine.ErrorCodeEnum.Error_None Then
                    o(1).Reset()
                End If
        End Select

        ' The t boxes sum the two sides. In a one-person quote, o(1) was reset, so the total
        ' equals the first side's premium.
        Me.cPremium.Text = cPremium.Properties.DisplayFormat.GetDisplayText(CObj(o(0).TotalWithInflationAdjustment.Modal))
        Me.sPremium.Text = sPremium.Properties.DisplayFormat.GetDisplayText(CObj(o(1).TotalWithInflationAdjustment.Modal))
        Me.tPremium.Text = tPremium.Properties.DisplayFormat.GetDisplayText(CObj(o(0).TotalWithInflationAdjustment.Modal + o(1).TotalWithInflationAdjustment.Modal))
        Me.cPremiumOld.Text = cPremiumOld.Properties.DisplayFormat.GetDisplayText(CObj(o(0).Total.Modal))
        Me.sPremiumOld.Text = sPremiumOld.Properties.DisplayFormat.GetDisplayText(CObj(o(1).Total.Modal))
        Me.tPremiumOld.Text = tPremiumOld.Properties.DisplayFormat.GetDisplayText(CObj(o(0).Total.Modal + o(1).Total.Modal))
        'set premium box back color to yellow
        If o(0).Total.Modal = 0 Then
            Me.cPremium.BackColor = Color.Yellow
            Me.cPremiumOld.BackColor = Color.Yellow
        End If
        If o(1).Total.Modal = 0 Then
            Me.sPremium.BackColor = Color.Yellow
            Me.sPremiumOld.BackColor = Color.Yellow
        End If
        If o(0).Total.Modal + o(1).Total.Modal = 0 Then
            Me.tPremium.BackColor = Color.Yellow
            Me.tPremiumOld.BackColor = Color.Yellow
        End If
        ' In a two-person quote, the totals turn yellow when either side is zero, even if the sum
        ' isn't zero.
        If qt = QuoteType.Two And (o(0).Total.Modal = 0 Or o(1).Total.Modal = 0) Then
            Me.tPremium.BackColor = Color.Yellow
            Me.tPremiumOld.BackColor = Color.Yellow
        End If
        'special error, South Dakota and monthly deduction benefit at less than $100
        If o(0).Total.Modal <> 0 AndAlso (qt = QuoteType.One Or qt = QuoteType.Two And o(1).Total.Modal <> 0) AndAlso v(0).State = DrariNoRateEngine.Enums.State.South_Dakota Then
            ' In a two-person quote, the spouse is checked first, then the first insured. Each
            ' side under 100 units gets its own message slot.
            If qt = QuoteType.Two AndAlso v(1).Units < 100 Then
                UpdateErrorMessage(1, DrariNoRateEngine.ErrorCodeEnum.Error_SD_NhfMdb_100)
            End If
            If v(0).Units < 100 Then
                UpdateErrorMessage(0, DrariNoRateEngine.ErrorCodeEnum.Error_SD_NhfMdb_100)
            End If
        End If
        ' The debug view is optional and gets the inputs and outputs after all resets above.
        If DebugInputOutput IsNot Nothing Then
            DebugInputOutput.UpdateData(True, v(0), v(1), o(0), o(1))
        End If

        ' These run last because they read v and the tab selection, not the engine output.
        UpdateZeroDayAlways(v(0), v(1))
        UpdatePolicyMax()
    End Sub
    ''' <summary>
    ''' Shows the Always control instead of the ZeroDay control when that person's Elim is Days0.
    ''' The spouse pair is changed only for two-person quotes and is otherwise left as it was.
    ''' </summary>
    Private Sub UpdateZeroDayAlways(ByVal c As DrariNoRateEngine.Inputs, ByVal s As DrariNoRateEngine.Inputs)
        Dim j As Boolean = (c.Elim = DrariNoRateEngine.Enums.Elim.Days0)

        cZeroDay.Visible = Not j
        cZeroDayAlways.Visible = j
        If qt = QuoteType.Two Then
            j = (s.Elim = DrariNoRateEngine.Enums.Elim.Days0)

            sZeroDay.Visible = Not j
            sZeroDayAlways.Visible = j
        End If
    End Sub

    ''' <summary>
    ''' Switching between the policy-max, monthly and daily tabs needs only the labels redone, not a
    ''' new engine run.
    ''' </summary>
    Private Sub MaxTabControl_SelectedPageChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles MaxTabControl.SelectedPageChanged
        UpdatePolicyMax()
    End Sub
    ''' <summary>
    ''' Builds the benefit-limit and cash-benefit labels for each side and their total. Example on
    ''' tab 0 with Years3 and 100 units: 3 * 365 * 100 = 109,500.
    ''' </summary>
    Private Sub UpdatePolicyMax()
        Dim cb As Decimal = 0
        Dim cm, cy As Decimal
        Dim sb As Decimal = 0
        Dim sm, sy As Decimal

        cm = 0 : cy = 0
        sm = 0 : sy = 0

        ' Benefit becomes a year count. Unlimited maps to -1 so that every product below goes
        ' negative and shows as unlimited. Values not listed stay 0.
        Select Case v(0).Benefit
            Case DrariNoRateEngine.Enums.Benefit.Years2 : cy = 2
            Case DrariNoRateEngine.Enums.Benefit.Years3 : cy = 3
            Case DrariNoRateEngine.Enums.Benefit.Years4 : cy = 4
            Case DrariNoRateEngine.Enums.Benefit.Years5 : cy = 5
            Case DrariNoRateEngine.Enums.Benefit.Years6 : cy = 6
            Case DrariNoRateEngine.Enums.Benefit.Years8 : cy = 8
            Case DrariNoRateEngine.Enums.Benefit.Unlimited : cy = -1
        End Select
        Select Case v(1).Benefit
            Case DrariNoRateEngine.Enums.Benefit.Years2 : sy = 2
            Case DrariNoRateEngine.Enums.Benefit.Years3 : sy = 3
            Case DrariNoRateEngine.Enums.Benefit.Years4 : sy = 4
            Case DrariNoRateEngine.Enums.Benefit.Years5 : sy = 5
            Case DrariNoRateEngine.Enums.Benefit.Years6 : sy = 6
            Case DrariNoRateEngine.Enums.Benefit.Years8 : sy = 8
            Case DrariNoRateEngine.Enums.Benefit.Unlimited : sy = -1
        End Select

        cb = 0 : sb = 0

        ' Cash benefit starts at ten per unit when Cash is Yes, for example 150 units gives 1,500.
        ' Otherwise it stays 0 and shows as $0.
        If v(0).Cash = DrariNoRateEngine.Enums.Cash.Yes Then
            cb = v(0).Units * 10
        End If
        If v(1).Cash = DrariNoRateEngine.Enums.Cash.Yes Then
            sb = v(1).Units * 10
        End If

        ' HhcPercent scales the cash figure: 1,500 becomes 750 at 50% and 2,250 at 150%. At 100%
        ' it is unchanged.
        Select Case v(0).HhcPercent
            Case DrariNoRateEngine.Enums.HhcPercent.Percent50 : cb /= 2
            Case DrariNoRateEngine.Enums.HhcPercent.Percent100
            Case DrariNoRateEngine.Enums.HhcPercent.Percent150 : cb *= 1.5D
        End Select
        Select Case v(1).HhcPercent
            Case DrariNoRateEngine.Enums.HhcPercent.Percent50 : sb /= 2
            Case DrariNoRateEngine.Enums.HhcPercent.Percent100
            Case DrariNoRateEngine.Enums.HhcPercent.Percent150 : sb *= 1.5D
        End Select

        ' Tab 0 multiplies by the year count and so carries the -1 sign for Unlimited. Tab 1 uses
        ' one year. Tab 2 divides the yearly figure by 12 and leaves the cash figure unscaled.
        Select Case Me.MaxTabControl.SelectedTabPageIndex
            Case 0 'policy max
                ' Units come from q, while the year count and the cash figure come from v. Both
                ' were copied by recalc, so they agree after a recalculation.
                cm = cy * 365 * q(0).Units
                sm = sy * 365 * q(1).Units
                cb = cb * cy * 12
                sb = sb * sy * 12
            Case 1 'monthly
                cm = 365 * q(0).Units
                sm = 365 * q(1).Units
                cb = cb * 12
                sb = sb * 12
            Case 2 'daily
                cm = 365 * q(0).Units / 12
                sm = 365 * q(1).Units / 12
        End Select
        ' A negative amount only arises on tab 0 with Unlimited. It is shown with the
        ' state-specific wording from Quote_Strings instead of a dollar figure.
        If cm < 0 Then
            Me.cPolicyMaxLabel.Text = Quote_Strings.getTextUnlimited(q(0).State)
        Else
            Me.cPolicyMaxLabel.Text = Format$(cm, "$#,##0")
        End If
        If sm < 0 Then
            Me.sPolicyMaxLabel.Text = Quote_Strings.getTextUnlimited(q(1).State)
        Else
            Me.sPolicyMaxLabel.Text = Format$(sm, "$#,##0")
        End If
        ' If either side is unlimited, the total is shown as unlimited, using the first insured's
        ' state.
        If cm < 0 Or sm < 0 Then
            Me.tPolicyMaxLabel.Text = Quote_Strings.getTextUnlimited(q(0).State)
        Else
            Me.tPolicyMaxLabel.Text = Format$(cm + sm, "$#,##0")
        End If

        If cb < 0 Then
            Me.cCashBenefitLabel.Text = Quote_Strings.getTextUnlimited(q(0).State)
        Else
            Me.cCashBenefitLabel.Text = Format$(cb, "$#,##0")
        End If
        If sb < 0 Then
            Me.sCashBenefitLabel.Text = Quote_Strings.getTextUnlimited(q(1).State)
        Else
            Me.sCashBenefitLabel.Text = Format$(sb, "$#,##0")
        End If
        If cb < 0 Or sb < 0 Then
            Me.tCashBenefitLabel.Text = Quote_Strings.getTextUnlimited(q(0).State)
        Else
            Me.tCashBenefitLabel.Text = Format$(cb + sb, "$#,##0")
        End If
        ' On the policy-max tab, any nonzero cash figure, including an unlimited one, is replaced
        ' by the text "Policy Max."
        If Me.MaxTabControl.SelectedTabPageIndex = 0 Then
            '2015.17 ticket 668, for maxtabcontrol.selectedtabpage.text=policy max, cash benefit should be 'policy max'
            If cb <> 0 Then Me.cCashBenefitLabel.Text = "Policy Max."
            If sb <> 0 Then Me.sCashBenefitLabel.Text = "Policy Max."
            If cb <> 0 Or sb <> 0 Then Me.tCashBenefitLabel.Text = "Policy Max."
        End If
    End Sub
    ''' <summary>
    ''' Sets one side's units and its dropdown together. The index is (v - 50) / 10, so 80 units
    ''' selects index 3, the reverse of the handlers' index * 10 + 50.
    ''' </summary>
    Private Sub setNhf(ByVal cs As Short, ByVal v As Short)

        ' Raising init makes the SelectedIndexChanged event fired by the index change skip its
        ' recalc. Only the recalc at the end runs, and only if no caller still holds init up.
        init += 1
        Select Case cs
            Case 0
                q(0).Units = CDec(v)
                Me.cNhf.SelectedIndex = (v - 50) / 10
            Case 1
                q(1).Units = CDec(v)
                Me.sNhf.SelectedIndex = (v - 50) / 10
        End Select
        init -= 1
        recalc()

    End Sub
    ''' <summary>
    ''' A change on the first side also pushes the same units to the spouse through setNhf. The
    ''' recalcs inside setNhf and sNhf's handler are skipped because init is still raised, so only
    ''' the recalc at the end runs.
    ''' </summary>
    Private Sub cNhf_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cNhf.SelectedIndexChanged
        init += 1
        ' Index 0 gives 50 units and each step adds 10, so index 5 gives 100.
        Dim v As Short = cNhf.SelectedIndex * 10 + 50
        q(0).Units = CDec(v)
        setNhf(1, v)
        init -= 1
        recalc()
    End Sub
    ''' <summary>
    ''' A spouse-side change affects only q(1). Nothing is copied back to the first insured.
    ''' </summary>
    Private Sub sNhf_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sNhf.SelectedIndexChanged
        init += 1
        Dim v As Short = sNhf.SelectedIndex * 10 + 50
        q(1).Units = CDec(v)
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' Alf items are looked up by dropdown position in aAlfItems. The first side's choice is also
    ''' passed to setAlf for slot 1.
    ''' </summary>
    Private Sub cAlf_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cAlf.SelectedIndexChanged
        init += 1
        q(0).Alf = aAlfItems(cAlf.SelectedIndex)
        setAlf(1, aAlfItems(cAlf.SelectedIndex))
        init -= 1
        recalc()
    End Sub
    Private Sub sAlf_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sAlf.SelectedIndexChanged
        init += 1
        q(1).Alf = aAlfItems(sAlf.SelectedIndex)
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' The first side's choice goes through setHhcPercent for both slots. The spouse handler below
    ''' passes it only for slot 1.
    ''' </summary>
    Private Sub cHhc_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cHhc.SelectedIndexChanged
        init += 1
        q(0).HhcPercent = aHhcPercentItems(cHhc.SelectedIndex)
        setHhcPercent(0, aHhcPercentItems(cHhc.SelectedIndex))
        setHhcPercent(1, aHhcPercentItems(cHhc.SelectedIndex))
        init -= 1
        recalc()
    End Sub
    Private Sub sHhc_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sHhc.SelectedIndexChanged
        init += 1
        q(1).HhcPercent = aHhcPercentItems(sHhc.SelectedIndex)
        setHhcPercent(1, aHhcPercentItems(sHhc.SelectedIndex))
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' Three Married values give a two-person quote and three give a one-person quote. Any other
    ''' value, such as a census household, leaves qt unchanged.
    ''' </summary>
    Private Sub setQuoteType()
        'figure out which quote type this should be
        If q(0).Married = DrariNoRateEngine.Enums.Married.HouseholdTwoInsured Or q(0).Married = DrariNoRateEngine.Enums.Married.HouseholdTwoInsuredMT Or q(0).Married = DrariNoRateEngine.Enums.Married.MarriedTwoInsured Then
            qt = QuoteType.Two
        ElseIf q(0).Married = DrariNoRateEngine.Enums.Married.SingleOneInsured Or q(0).Married = DrariNoRateEngine.Enums.Married.HouseholdOneInsuredMT Or q(0).Married = DrariNoRateEngine.Enums.Married.MarriedOneInsured Then
            qt = QuoteType.One
        End If
    End Sub

    ''' <summary>
    ''' setQuoteType runs before SpouseChangeCheck and setRopAvailable, so those calls and the final
    ''' recalc use the updated quote type.
    ''' </summary>
    Private Sub Married_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Married.SelectedIndexChanged
        init += 1
        q(0).Married = aMarriedItems(Married.SelectedIndex)
        setMarried(1, aMarriedItems(Married.SelectedIndex))
        setQuoteType()
        SpouseChangeCheck()
        setRopAvailable(aRopNone, aRopFull, aRopLessClaims, aRopBeforeAge65)
        init -= 1
        recalc()
    End Sub
    ''' <summary>
    ''' Age is the dropdown position plus Minage, so index 0 is the minimum age. The ROP options are
    ''' refreshed because they are recomputed whenever an age changes.
    ''' </summary>
    Private Sub cAge_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cAge.SelectedIndexChanged
        init += 1
        q(0).Age = cAge.SelectedIndex + Minage
        setRopAvailable(aRopNone, aRopFull, aRopLessClaims, aRopBeforeAge65)
        init -= 1
        recalc()
    End Sub
    Private Sub sAge_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sAge.SelectedIndexChanged
        init += 1
        q(1).Age = sAge.SelectedIndex + Minage
        setRopAvailable(aRopNone, aRopFull, aRopLessClaims, aRopBeforeAge65)
        init -= 1
        recalc()
    End Sub
    ''' <summary>
    ''' Out-of-range ages are clamped to Minage or Maxage before use, so the computed SelectedIndex
    ''' always falls within the age list's range.
    ''' </summary>
    Private Sub setAge(ByVal cs As Short, ByVal v As Short)
        init += 1

        Select Case cs
            Case 0
                If v < Minage Then
                    v = Minage
                ElseIf v > Maxage Then
                    v = Maxage
                End If
                q(0).Age = v
                cAge.SelectedIndex = v - Minage
            Case 1
                If v < Minage Then
                    v = Minage
                ElseIf v > Maxage Then
                    v = Maxage
                End If
                q(1).Age = v
                sAge.SelectedIndex = v - Minage
        End Select

        setRopAvailable(aRopNone, aRopFull, aRopLessClaims, aRopBeforeAge65)

        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' SelectedIndex is -1 when nothing is chosen, and that case is ignored. Otherwise the list
    ''' position is stored directly as Mode for both people.
    ''' </summary>
    Private Sub modeOther_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles modeOther.SelectedIndexChanged
        If modeOther.SelectedIndex > -1 Then
            init += 1
            'reset both sets of radio buttons
            cModeAnnual.Checked = False
            cModeSemiAnnual.Checked = False
            cModeQuarterly.Checked = False
            cModeMonthly.Checked = False
            sModeAnnual.Checked = False
            sModeSemiAnnual.Checked = False
            sModeQuarterly.Checked = False
            sModeMonthly.Checked = False

            q(0).Mode = modeOther.SelectedIndex
            q(1).Mode = modeOther.SelectedIndex
            init -= 1
            recalc()
        End If
    End Sub

    ''' <summary>
    ''' Marks both sides' rows. markNhfAll only forwards to markNhf.
    ''' </summary>
    Private Sub markNhfBoth()
        markNhfAll(0)
        markNhfAll(1)
    End Sub
    Private Sub markNhfAll(ByVal cs As Short)
        markNhf(cs)
    End Sub
    ''' <summary>
    ''' Highlights the shared row label and one side's editor. A cs of 0 means the first insured,
    ''' and any other value means the spouse.
    ''' </summary>
    Private Sub markNhf(ByVal cs As Short)
        Me.NhfLabel.BackColor = Color.Yellow
        If cs = 0 Then
            Me.cNhf.BackColor = Color.Yellow
        Else
            Me.sNhf.BackColor = Color.Yellow
        End If
    End Sub
    ''' <summary>
    ''' Same layout as markNhf, but uses LemonChiffon so this highlight reads differently from the
    ''' yellow one.
    ''' </summary>
    Private Sub markNhfSD(ByVal cs As Short)
        Me.NhfLabel.BackColor = Color.LemonChiffon
        If cs = 0 Then
            Me.cNhf.BackColor = Color.LemonChiffon
        Else
            Me.sNhf.BackColor = Color.LemonChiffon
        End If
    End Sub
    ''' <summary>
    ''' Editors go back to the Window system color rather than Transparent, which puts their normal
    ''' background back.
    ''' </summary>
    Private Sub clearNhf()
        Me.NhfLabel.BackColor = Color.Transparent
        Me.cNhf.BackColor = Color.FromKnownColor(KnownColor.Window)
        Me.sNhf.BackColor = Color.FromKnownColor(KnownColor.Window)
    End Sub

    Private Sub markAgeBoth()
        markAgeAll(0)
        markAgeAll(1)
    End Sub
    Private Sub markAgeAll(ByVal cs As Short)
        markAge(cs)
    End Sub
    ''' <summary>
    ''' The age label is shared by both sides, so marking either side colors it.
    ''' </summary>
    Private Sub markAge(ByVal cs As Short)
        Me.AgeLabel.BackColor = Color.Yellow
        If cs = 0 Then
            Me.cAge.BackColor = Color.Yellow
        Else
            Me.sAge.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub clearAge()
        Me.AgeLabel.BackColor = Color.Transparent
        Me.cAge.BackColor = Color.FromKnownColor(KnownColor.Window)
        Me.sAge.BackColor = Color.FromKnownColor(KnownColor.Window)
    End Sub

    ''' <summary>
    ''' Married is a single control shared by both people, so these wrappers take no side argument
    ''' and all end in markMarried.
    ''' </summary>
    Private Sub markMarriedBoth()
        markMarriedAll()
    End Sub
    Private Sub markMarriedAll()
        markMarried()
    End Sub
    Private Sub markMarried()
        Me.MarriedLabel.BackColor = Color.Yellow
        Me.Married.BackColor = Color.Yellow
    End Sub
    Private Sub clearMarried()
        Me.MarriedLabel.BackColor = Color.Transparent
        Me.Married.BackColor = Color.FromKnownColor(KnownColor.Window)
    End Sub

    Private Sub markGroupBoth()
        markGroupAll(0)
        markGroupAll(1)
    End Sub
    ''' <summary>
    ''' Covers the 5, 10 and 15 percent rows but not the None row, which only markGroupNone colors.
    ''' </summary>
    Private Sub markGroupAll(ByVal cs As Short)
        markGroup5Percent(cs)
        markGroup10Percent(cs)
        markGroup15Percent(cs)
    End Sub
    ''' <summary>
    ''' Colors only the three percent labels and leaves the per-side controls unchanged.
    ''' </summary>
    Private Sub markGroup()
        Me.Group5PercentLabel.BackColor = Color.Yellow
        Me.Group10PercentLabel.BackColor = Color.Yellow
        Me.Group15PercentLabel.BackColor = Color.Yellow
    End Sub
    Private Sub markGroupNone(ByVal cs As Short)
        Me.GroupNoneLabel.BackColor = Color.Yellow
        If cs = 0 Then
            Me.cGroupNone.BackColor = Color.Yellow
        Else
            Me.sGroupNone.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub markGroup5Percent(ByVal cs As Short)
        Me.Group5PercentLabel.BackColor = Color.Yellow
        If cs = 0 Then
            Me.cGroup5Percent.BackColor = Color.Yellow
        Else
            Me.sGroup5Percent.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub markGroup10Percent(ByVal cs As Short)
        Me.Group10PercentLabel.BackColor = Color.Yellow
        If cs = 0 Then
            Me.cGroup10Percent.BackColor = Color.Yellow
        Else
            Me.sGroup10Percent.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub markGroup15Percent(ByVal cs As Short)
        Me.Group15PercentLabel.BackColor = Color.Yellow
        If cs = 0 Then
            Me.cGroup15Percent.BackColor = Color.Yellow
        Else
            Me.sGroup15Percent.BackColor = Color.Yellow
        End If
    End Sub
    ''' <summary>
    ''' Resets every group label and both sides' controls to Transparent, whichever of them had been
    ''' marked.
    ''' </summary>
    Private Sub clearGroup()
        Me.GroupNoneLabel.BackColor = Color.Transparent
        Me.Group5PercentLabel.BackColor = Color.Transparent
        Me.Group10PercentLabel.BackColor = Color.Transparent
        Me.Group15PercentLabel.BackColor = Color.Transparent
        Me.cGroupNone.BackColor = Color.Transparent
        Me.cGroup5Percent.BackColor = Color.Transparent
        Me.cGroup10Percent.BackColor = Color.Transparent
        Me.cGroup15Percent.BackColor = Color.Transparent
        Me.sGroupNone.BackColor = Color.Transparent
        Me.sGroup5Percent.BackColor = Color.Transparent
        Me.sGroup10Percent.BackColor = Color.Transparent
        Me.sGroup15Percent.BackColor = Color.Transparent
    End Sub

    Private Sub markRateclassBoth()
        markRateclassAll(0)
        markRateclassAll(1)
    End Sub
    ''' <summary>
    ''' Marks all four rate-class rows for the given side. Each row's label is shared by both sides.
    ''' </summary>
    Private Sub markRateclassAll(ByVal cs As Short)
        markRateclassClassPreferred(cs)
        markRateclassClassSelect(cs)
        markRateclassClassI(cs)
        markRateclassClassII(cs)
    End Sub
    Private Sub markRateclassClassPreferred(ByVal cs As Short)
        Me.RateclassClassPreferredLabel.BackColor = Color.Yellow
        If cs = 0 Then
            Me.cRateclassClassPreferred.BackColor = Color.Yellow
        Else
            Me.sRateclassClassPreferred.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub markRateclassClassSelect(ByVal cs As Short)
        Me.RateclassClassSelectLabel.BackColor = Color.Yellow
        If cs = 0 Then
            Me.cRateclassClassSelect.BackColor = Color.Yellow
        Else
            Me.sRateclassClassSelect.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub markRateclassClassI(ByVal cs As Short)
        Me.RateclassClassILabel.BackColor = Color.Yellow
        If cs = 0 Then
            Me.cRateclassClassI.BackColor = Color.Yellow
        Else
            Me.sRateclassClassI.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub markRateclassClassII(ByVal cs As Short)
        Me.RateclassClassIILabel.BackColor = Color.Yellow
        If cs = 0 Then
            Me.cRateclassClassII.BackColor = Color.Yellow
        Else
            Me.sRateclassClassII.BackColor = Color.Yellow
        End If
    End Sub
    ''' <summary>
    ''' Resets the rate-class label and both sides' controls for each of the four classes.
    ''' </summary>
    Private Sub clearRateclass()
        Me.RateclassClassPreferredLabel.BackColor = Color.Transparent
        Me.cRateclassClassPreferred.BackColor = Color.Transparent
        Me.sRateclassClassPreferred.BackColor = Color.Transparent
        Me.RateclassClassSelectLabel.BackColor = Color.Transparent
        Me.cRateclassClassSelect.BackColor = Color.Transparent
        Me.sRateclassClassSelect.BackColor = Color.Transparent
        Me.RateclassClassILabel.BackColor = Color.Transparent
        Me.cRateclassClassI.BackColor = Color.Transparent
        Me.sRateclassClassI.BackColor = Color.Transparent
        Me.RateclassClassIILabel.BackColor = Color.Transparent
        Me.cRateclassClassII.BackColor = Color.Transparent
        Me.sRateclassClassII.BackColor = Color.Transparent
    End Sub

    Private Sub markModeBoth()
        markModeAll(0)
        markModeAll(1)
    End Sub
    ''' <summary>
    ''' Marks all four payment-mode rows for one side. modeOther has no mark helper here.
    ''' </summary>
    Private Sub markModeAll(ByVal cs As Short)
        markModeAnnual(cs)
        markModeSemiAnnual(cs)
        markModeQuarterly(cs)
        markModeMonthly(cs)
    End Sub
    Private Sub markModeAnnual(ByVal cs As Short)
        Me.ModeAnnualLabel.BackColor = Color.Yellow
        If cs = 0 Then
            Me.cModeAnnual.BackColor = Color.Yellow
        Else
            Me.sModeAnnual.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub markModeSemiAnnual(ByVal cs As Short)
        Me.ModeSemiAnnualLabel.BackColor = Color.Yellow
        If cs = 0 Then
            Me.cModeSemiAnnual.BackColor = Color.Yellow
        Else
            Me.sModeSemiAnnual.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub markModeQuarterly(ByVal cs As Short)
        Me.ModeQuarterlyLabel.BackColor = Color.Yellow
        If cs = 0 Then
            Me.cModeQuarterly.BackColor = Color.Yellow
        Else
            Me.sModeQuarterly.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub markModeMonthly(ByVal cs As Short)
        Me.ModeMonthlyLabel.BackColor = Color.Yellow
        If cs = 0 Then
            Me.cModeMonthly.BackColor = Color.Yellow
        Else
            Me.sModeMonthly.BackColor = Color.Yellow
        End If
    End Sub
    ''' <summary>
    ''' Resets each mode label and both sides' radio buttons to Transparent.
    ''' </summary>
    Private Sub clearMode()
        Me.ModeAnnualLabel.BackColor = Color.Transparent
        Me.cModeAnnual.BackColor = Color.Transparent
        Me.sModeAnnual.BackColor = Color.Transparent
        Me.ModeSemiAnnualLabel.BackColor = Color.Transparent
        Me.cModeSemiAnnual.BackColor = Color.Transparent
        Me.sModeSemiAnnual.BackColor = Color.Transparent
        Me.ModeQuarterlyLabel.BackColor = Color.Transparent
        Me.cModeQuarterly.BackColor = Color.Transparent
        Me.sModeQuarterly.BackColor = Color.Transparent
        Me.ModeMonthlyLabel.BackColor = Color.Transparent
        Me.cModeMonthly.BackColor = Color.Transparent
        Me.sModeMonthly.BackColor = Color.Transparent
    End Sub

#End Region

End Class
