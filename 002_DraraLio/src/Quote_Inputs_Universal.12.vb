' Filters and lays out the inflation-protection and survivorship option rows of a quote input
' control, where each row has a label and two check boxes: the c column for quote 1 and the s
' column for quote 2. Each setter takes availability flags from its caller and narrows them by
' product, state, SSB and pay period read from q. It stores the result in the a-prefixed fields,
' stacks the available rows 15 units apart from a top of 21, and shows or hides each row. If a box
' that is currently checked sits on a row that is now hidden, it selects the first visible option
' through setInflation or setSurvive, with init raised by 2 for the duration of those calls. q(0),
' and for inflation also q(1), must be populated before either setter runs.
Imports DrariNoRateEngine

Partial Public Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "Survive Variables"
#End Region

#Region "Inflation / Protection Options"

    ''' <summary>
    ''' Takes one availability flag per inflation option, applies the product and state rules to
    ''' those local copies, then places rows, sets visibility and repairs each quote's selection.
    ''' The order matters: the rules change the flags, the flags drive layout and visibility, and
    ''' the repair step reads label visibility, so it must run last.
    ''' </summary>
    Public Sub setInflationAvailable(ByVal pInflationNone As Boolean, ByVal pInflationGpo As Boolean, ByVal pInflationSimple5 As Boolean, ByVal pInflationCompound5 As Boolean, ByVal pInflationCompound45 As Boolean, ByVal pInflationCompound4 As Boolean, ByVal pInflationCompound35 As Boolean, ByVal pInflationCompound3 As Boolean, ByVal pInflationCompound25 As Boolean, ByVal pInflationYears10Compound5 As Boolean, ByVal pInflationYears20Compound5 As Boolean, ByVal pInflationStepRate5 As Boolean, ByVal pInflationStepRate4 As Boolean, ByVal pInflationStepRate3 As Boolean)

        'Setup
        Dim cont As Boolean
        ' Each visible row adds 15 to top, and a group divider adds only 1. For example, with only
        ' None and Compound5 available, None sits at 21, the divider at 36, and the compound
        ' header and Compound5 row share 37, which leaves top at 52.
        Dim top As Short = 21


        'Percentage of lifetime quotes that have a modifier need to verify that the modifier is not limited pay
        If q(0).Product = Enums.Product.PlanB Or q(0).State = Enums.State.California Then
            ' For Plan B or California, None is forced on when quote 1 is SSB or not lifetime pay,
            ' or when two quotes are shown and quote 2 is. Otherwise None is forced off, whatever
            ' the caller passed. VB And/Or do not short-circuit, so q(1).Ssb and q(1).PayPeriod
            ' are read even when qt is not QuoteType.Two, and q(1) must exist whenever this branch
            ' runs.
            If q(0).Ssb = Enums.Ssb.Yes Or q(0).PayPeriod <> Enums.PayPeriod.Lifetime Or (qt = QuoteType.Two And (q(1).Ssb = Enums.Ssb.Yes Or q(1).PayPeriod <> Enums.PayPeriod.Lifetime)) Then
                pInflationNone = True
            Else
                ' Example: a single Plan B quote with lifetime pay and SSB No reaches this line,
                ' so the None row is hidden even if the caller passed True.
                pInflationNone = False
            End If
        End If

        'State restrictions
        Select Case q(0).State
            ' The state rules run after the product rule, so a state that sets None here overrides
            ' the result above. Connecticut, Indiana, Pennsylvania, Oregon and Florida all force
            ' None on and GPO off. California has no case and keeps the product rule's result.
            Case Enums.State.Connecticut
                pInflationYears20Compound5 = False
                pInflationYears10Compound5 = False
                pInflationNone = True
                pInflationGpo = False
            ' Florida keeps the compound and year-limited options as passed but removes all three
            ' step-rate options.
            Case Enums.State.Florida
                pInflationNone = True
                pInflationGpo = False
                pInflationStepRate5 = False
                pInflationStepRate4 = False
                pInflationStepRate3 = False
            Case Enums.State.Indiana
                pInflationYears20Compound5 = False
                pInflationYears10Compound5 = False
                pInflationNone = True
                pInflationGpo = False
            ' These four states remove the compound rates below 5 and step rates 4 and 3. Simple5,
            ' Compound5, StepRate5, GPO, None and the 10/20-year compounds stay as the caller
            ' passed them.
            Case Enums.State.Arizona, Enums.State.Idaho, Enums.State.New_Mexico, Enums.State.Texas
                pInflationCompound45 = False
                pInflationCompound4 = False
                pInflationCompound35 = False
                pInflationCompound3 = False
                pInflationCompound25 = False
                pInflationStepRate4 = False
                pInflationStepRate3 = False
            ' Pennsylvania combines the reductions of the group above with the removal of the
            ' 10-year compound and forces None on and GPO off.
            Case Enums.State.Pennsylvania
                pInflationCompound45 = False
                pInflationCompound4 = False
                pInflationCompound35 = False
                pInflationCompound3 = False
                pInflationCompound25 = False
                pInflationStepRate4 = False
                pInflationStepRate3 = False
                pInflationYears10Compound5 = False
                pInflationNone = True
                pInflationGpo = False
            ' Delaware and Wisconsin apply the same reductions as the four-state group and also
            ' drop Simple5.
            Case Enums.State.Delaware, Enums.State.Wisconsin
                pInflationSimple5 = False
                pInflationCompound45 = False
                pInflationCompound4 = False
                pInflationCompound35 = False
                pInflationCompound3 = False
                pInflationCompound25 = False
                pInflationStepRate4 = False
                pInflationStepRate3 = False
            Case Enums.State.Oregon
                pInflationNone = True
                pInflationGpo = False
            ' Tennessee removes only the 10-year compound option. Every other flag passes through
            ' unchanged.
            Case Enums.State.Tennessee
                pInflationYears10Compound5 = False
        End Select

        'Initialization
        aInflationNone = pInflationNone
        ' The a-prefixed fields receive the filtered flags, not the caller's originals, so any
        ' code reading them sees what is actually offered after the product and state rules.
        aInflationGPO = pInflationGpo
        aInflationSimple5 = pInflationSimple5
        aInflationCompound5 = pInflationCompound5
        aInflationCompound45 = pInflationCompound45
        aInflationCompound4 = pInflationCompound4
        aInflationCompound35 = pInflationCompound35
        aInflationCompound3 = pInflationCompound3
        aInflationCompound25 = pInflationCompound25
        aInflationYears10Compound5 = pInflationYears10Compound5
        aInflationYears20Compound5 = pInflationYears20Compound5
        aInflationStepRate5 = pInflationStepRate5
        aInflationStepRate4 = pInflationStepRate4
        aInflationStepRate3 = pInflationStepRate3

        'Determine where the controls go
        If pInflationNone = True Then
            ' Only available rows get a new Top. A hidden row keeps its old position, which does
            ' not matter because it is hidden further down. The label and both check boxes share
            ' one Top so they line up as a single row.
            InflationNoneLabel.Top = top
            cInflationNone.Top = top
            sInflationNone.Top = top
            top += 15
        End If
        If pInflationGpo = True Then
            InflationGPOLabel.Top = top
            cInflationGPO.Top = top
            sInflationGPO.Top = top
            top += 15
        End If
        If pInflationSimple5 = True Then
            InflationSimple5Label.Top = top
            cInflationSimple5.Top = top
            sInflationSimple5.Top = top
            top += 15
        End If
        ' The 10-year and 20-year compound options count toward the compound group. So the divider
        ' and "compound" header appear if any of the eight compound-style flags is set. The header
        ' takes the same Top as the first compound row, and only the divider advances top, by 1.
        If (pInflationCompound5 Or pInflationCompound45 Or pInflationCompound4 Or pInflationCompound35 Or pInflationCompound3 Or pInflationCompound25 Or pInflationYears10Compound5 Or pInflationYears20Compound5) = True Then
            InflationDivider1.Top = top
            InflationDivider1.Visible = True
            top += 1
            InflationCompoundLabel.Top = top
            InflationCompoundLabel.Visible = True
        Else
            InflationDivider1.Visible = False
            InflationCompoundLabel.Visible = False
        End If
        ' The compound rows follow in fixed order: 5, 4.5, 4, 3.5, 3, 2.5, then the 10-year and
        ' 20-year variants. Each one advances top by 15 only if it is shown.
        If pInflationCompound5 = True Then
            InflationCompound5Label.Top = top
            cInflationCompound5.Top = top
            sInflationCompound5.Top = top
            top += 15
        End If
        If pInflationCompound45 = True Then
            InflationCompound45Label.Top = top
            cInflationCompound45.Top = top
            sInflationCompound45.Top = top
            top += 15
        End If
        If pInflationCompound4 = True Then
            InflationCompound4Label.Top = top
            cInflationCompound4.Top = top
            sInflationCompound4.Top = top
            top += 15
        End If
        If pInflationCompound35 = True Then
            InflationCompound35Label.Top = top
            cInflationCompound35.Top = top
            sInflationCompound35.Top = top
            top += 15
        End If
        If pInflationCompound3 = True Then
            InflationCompound3Label.Top = top
            cInflationCompound3.Top = top
            sInflationCompound3.Top = top
            top += 15
        End If
        If pInflationCompound25 = True Then
            InflationCompound25Label.Top = top
            cInflationCompound25.Top = top
            sInflationCompound25.Top = top
            top += 15
        End If
        If pInflationYears10Compound5 = True Then
            InflationYears10Compound5Label.Top = top
            cInflationYears10Compound5.Top = top
            sInflationYears10Compound5.Top = top
            top += 15
        End If
        If pInflationYears20Compound5 = True Then
            InflationYears20Compound5Label.Top = top
            cInflationYears20Compound5.Top = top
            sInflationYears20Compound5.Top = top
            top += 15
        End If
        ' The step-rate group works like the compound group: the divider advances top by 1, and
        ' the header shares the first step-rate row's Top. When no step rate is available, both
        ' the divider and the header are hidden.
        If (pInflationStepRate5 Or pInflationStepRate4 Or pInflationStepRate3) = True Then
            InflationDivider2.Top = top
            InflationDivider2.Visible = True
            top += 1
            InflationStepRateLabel.Top = top
            InflationStepRateLabel.Visible = True
        Else
            InflationDivider2.Visible = False
            InflationStepRateLabel.Visible = False
        End If
        If pInflationStepRate5 = True Then
            InflationStepRate5Label.Top = top
            cInflationStepRate5.Top = top
            sInflationStepRate5.Top = top
            top += 15
        End If
        If pInflationStepRate4 = True Then
            InflationStepRate4Label.Top = top
            cInflationStepRate4.Top = top
            sInflationStepRate4.Top = top
            top += 15
        End If
        If pInflationStepRate3 = True Then
            InflationStepRate3Label.Top = top
            cInflationStepRate3.Top = top
            sInflationStepRate3.Top = top
            top += 15
        End If

        'Show the controls
        Dim bothQuotes As Boolean = qt = QuoteType.Two
        ' The labels and quote-1 boxes follow the filtered flags alone. A quote-2 box also needs
        ' bothQuotes, which is set when qt is QuoteType.Two, so a single-quote view shows only the
        ' c column.
        InflationNoneLabel.Visible = pInflationNone
        cInflationNone.Visible = pInflationNone
        sInflationNone.Visible = pInflationNone And bothQuotes
        InflationGPOLabel.Visible = pInflationGpo
        cInflationGPO.Visible = pInflationGpo
        sInflationGPO.Visible = pInflationGpo And bothQuotes
        InflationSimple5Label.Visible = pInflationSimple5
        cInflationSimple5.Visible = pInflationSimple5
        sInflationSimple5.Visible = pInflationSimple5 And bothQuotes
        InflationCompound5Label.Visible = pInflationCompound5
        cInflationCompound5.Visible = pInflationCompound5
        sInflationCompound5.Visible = pInflationCompound5 And bothQuotes
        InflationCompound45Label.Visible = pInflationCompound45
        cInflationCompound45.Visible = pInflationCompound45
        sInflationCompound45.Visible = pInflationCompound45 And bothQuotes
        InflationCompound4Label.Visible = pInflationCompound4
        cInflationCompound4.Visible = pInflationCompound4
        sInflationCompound4.Visible = pInflationCompound4 And bothQuotes
        InflationCompound35Label.Visible = pInflationCompound35
        cInflationCompound35.Visible = pInflationCompound35
        sInflationCompound35.Visible = pInflationCompound35 And bothQuotes
        InflationCompound3Label.Visible = pInflationCompound3
        cInflationCompound3.Visible = pInflationCompound3
        sInflationCompound3.Visible = pInflationCompound3 And bothQuotes
        InflationCompound25Label.Visible = pInflationCompound25
        cInflationCompound25.Visible = pInflationCompound25
        sInflationCompound25.Visible = pInflationCompound25 And bothQuotes
        InflationYears10Compound5Label.Visible = pInflationYears10Compound5
        cInflationYears10Compound5.Visible = pInflationYears10Compound5
        sInflationYears10Compound5.Visible = pInflationYears10Compound5 And bothQuotes
        InflationYears20Compound5Label.Visible = pInflationYears20Compound5
        cInflationYears20Compound5.Visible = pInflationYears20Compound5
        sInflationYears20Compound5.Visible = pInflationYears20Compound5 And bothQuotes
        InflationStepRate5Label.Visible = pInflationStepRate5
        cInflationStepRate5.Visible = pInflationStepRate5
        sInflationStepRate5.Visible = pInflationStepRate5 And bothQuotes
        InflationStepRate4Label.Visible = pInflationStepRate4
        cInflationStepRate4.Visible = pInflationStepRate4
        sInflationStepRate4.Visible = pInflationStepRate4 And bothQuotes
        InflationStepRate3Label.Visible = pInflationStepRate3
        cInflationStepRate3.Visible = pInflationStepRate3
        sInflationStepRate3.Visible = pInflationStepRate3 And bothQuotes

        'Pick a check box
        cont = True
        'Quote 1
        If cont = True And cInflationNone.Checked = True And InflationNoneLabel.Visible = False Then cont = False
        ' cont stays True unless some checked quote-1 box is on a row whose label is now hidden,
        ' meaning the current choice was just withdrawn. The first match turns cont False and the
        ' later tests are skipped. Availability is read from the label rather than the box because
        ' the box's own visibility also depends on the quote count.
        If cont = True And cInflationGPO.Checked = True And InflationGPOLabel.Visible = False Then cont = False
        If cont = True And cInflationSimple5.Checked = True And InflationSimple5Label.Visible = False Then cont = False
        If cont = True And cInflationCompound5.Checked = True And InflationCompound5Label.Visible = False Then cont = False
        If cont = True And cInflationCompound45.Checked = True And InflationCompound45Label.Visible = False Then cont = False
        If cont = True And cInflationCompound4.Checked = True And InflationCompound4Label.Visible = False Then cont = False
        If cont = True And cInflationCompound35.Checked = True And InflationCompound35Label.Visible = False Then cont = False
        If cont = True And cInflationCompound3.Checked = True And InflationCompound3Label.Visible = False Then cont = False
        If cont = True And cInflationCompound25.Checked = True And InflationCompound25Label.Visible = False Then cont = False
        If cont = True And cInflationYears10Compound5.Checked = True And InflationYears10Compound5Label.Visible = False Then cont = False
        If cont = True And cInflationYears20Compound5.Checked = True And InflationYears20Compound5Label.Visible = False Then cont = False
        If cont = True And cInflationStepRate5.Checked = True And InflationStepRate5Label.Visible = False Then cont = False
        If cont = True And cInflationStepRate4.Checked = True And InflationStepRate4Label.Visible = False Then cont = False
        If cont = True And cInflationStepRate3.Checked = True And InflationStepRate3Label.Visible = False Then cont = False
        'Quote 2
        Dim cont2 As Boolean = True
        ' Quote 2 is checked against label visibility too, not the s box's own Visible. So a
        ' quote-2 selection on a withdrawn option is detected and replaced even in single-quote
        ' mode, where the s column is hidden.
        If cont2 = True And sInflationNone.Checked = True And InflationNoneLabel.Visible = False Then cont2 = False
        If cont2 = True And sInflationGPO.Checked = True And InflationGPOLabel.Visible = False Then cont2 = False
        If cont2 = True And sInflationSimple5.Checked = True And InflationSimple5Label.Visible = False Then cont2 = False
        If cont2 = True And sInflationCompound5.Checked = True And InflationCompound5Label.Visible = False Then cont2 = False
        If cont2 = True And sInflationCompound45.Checked = True And InflationCompound45Label.Visible = False Then cont2 = False
        If cont2 = True And sInflationCompound4.Checked = True And InflationCompound4Label.Visible = False Then cont2 = False
        If cont2 = True And sInflationCompound35.Checked = True And InflationCompound35Label.Visible = False Then cont2 = False
        If cont2 = True And sInflationCompound3.Checked = True And InflationCompound3Label.Visible = False Then cont2 = False
        If cont2 = True And sInflationCompound25.Checked = True And InflationCompound25Label.Visible = False Then cont2 = False
        If cont2 = True And sInflationYears10Compound5.Checked = True And InflationYears10Compound5Label.Visible = False Then cont2 = False
        If cont2 = True And sInflationYears20Compound5.Checked = True And InflationYears20Compound5Label.Visible = False Then cont2 = False
        If cont2 = True And sInflationStepRate5.Checked = True And InflationStepRate5Label.Visible = False Then cont2 = False
        If cont2 = True And sInflationStepRate4.Checked = True And InflationStepRate4Label.Visible = False Then cont2 = False
        If cont2 = True And sInflationStepRate3.Checked = True And InflationStepRate3Label.Visible = False Then cont2 = False
        'Initialzation
        If cont = False Then
            ' When quote 1's choice was withdrawn, the first visible option in display order is
            ' selected: None, GPO, Simple5, compounds from 5 down to 2.5, 10-year, 20-year, then
            ' step rates 5, 4, 3. Setting cont back to True after one call stops the rest.
            ' Example: in Pennsylvania with Compound4 checked, that row is hidden, None is forced
            ' visible, so setInflation(0, None) runs. If no label is visible, no option is set.
            ' init is raised by 2 around these calls and restored afterwards.
            init = init + 2
            If cont = False And InflationNoneLabel.Visible = True Then setInflation(0, Enums.Inflation.None) : cont = True
            If cont = False And InflationGPOLabel.Visible = True Then setInflation(0, Enums.Inflation.Gpo) : cont = True
            If cont = False And InflationSimple5Label.Visible = True Then setInflation(0, Enums.Inflation.Simple5) : cont = True
            If cont = False And InflationCompound5Label.Visible = True Then setInflation(0, Enums.Inflation.Compound5) : cont = True
            If cont = False And InflationCompound45Label.Visible = True Then setInflation(0, Enums.Inflation.Compound45) : cont = True
            If cont = False And InflationCompound4Label.Visible = True Then setInflation(0, Enums.Inflation.Compound4) : cont = True
            If cont = False And InflationCompound35Label.Visible = True Then setInflation(0, Enums.Inflation.Compound35) : cont = True
            If cont = False And InflationCompound3Label.Visible = True Then setInflation(0, Enums.Inflation.Compound3) : cont = True
            If cont = False And InflationCompound25Label.Visible = True Then setInflation(0, Enums.Inflation.Compound25) : cont = True
            If cont = False And InflationYears10Compound5Label.Visible = True Then setInflation(0, Enums.Inflation.Years10Compound5) : cont = True
            If cont = False And InflationYears20Compound5Label.Visible = True Then setInflation(0, Enums.Inflation.Years20Compound5) : cont = True
            If cont = False And InflationStepRate5Label.Visible = True Then setInflation(0, Enums.Inflation.StepRate5) : cont = True
            If cont = False And InflationStepRate4Label.Visible = True Then setInflation(0, Enums.Inflation.StepRate4) : cont = True
            If cont = False And InflationStepRate3Label.Visible = True Then setInflation(0, Enums.Inflation.StepRate3) : cont = True
            init = init - 2
        End If
        ' The same fallback runs for quote 2, using index 1 and the same display order. It is
        ' independent of quote 1, so each quote can end up with a different replacement.
        If cont2 = False Then
            init = init + 2
            If cont2 = False And InflationNoneLabel.Visible = True Then setInflation(1, Enums.Inflation.None) : cont2 = True
            If cont2 = False And InflationGPOLabel.Visible = True Then setInflation(1, Enums.Inflation.Gpo) : cont2 = True
            If cont2 = False And InflationSimple5Label.Visible = True Then setInflation(1, Enums.Inflation.Simple5) : cont2 = True
            If cont2 = False And InflationCompound5Label.Visible = True Then setInflation(1, Enums.Inflation.Compound5) : cont2 = True
            If cont2 = False And InflationCompound45Label.Visible = True Then setInflation(1, Enums.Inflation.Compound45) : cont2 = True
            If cont2 = False And InflationCompound4Label.Visible = True Then setInflation(1, Enums.Inflation.Compound4) : cont2 = True
            If cont2 = False And InflationCompound35Label.Visible = True Then setInflation(1, Enums.Inflation.Compound35) : cont2 = True
            If cont2 = False And InflationCompound3Label.Visible = True Then setInflation(1, Enums.Inflation.Compound3) : cont2 = True
            If cont2 = False And InflationCompound25Label.Visible = True Then setInflation(1, Enums.Inflation.Compound25) : cont2 = True
            If cont2 = False And InflationYears10Compound5Label.Visible = True Then setInflation(1, Enums.Inflation.Years10Compound5) : cont2 = True
            If cont2 = False And InflationYears20Compound5Label.Visible = True Then setInflation(1, Enums.Inflation.Years20Compound5) : cont2 = True
            If cont2 = False And InflationStepRate5Label.Visible = True Then setInflation(1, Enums.Inflation.StepRate5) : cont2 = True
            If cont2 = False And InflationStepRate4Label.Visible = True Then setInflation(1, Enums.Inflation.StepRate4) : cont2 = True
            If cont2 = False And InflationStepRate3Label.Visible = True Then setInflation(1, Enums.Inflation.StepRate3) : cont2 = True
            init = init - 2
        End If

    End Sub

#End Region

#Region "Survivorship"

    'Sets control visibility for survivorship options
    Public Sub setSurviveAvailable(ByVal pSurviveNone As Boolean, ByVal pSurviveYears7 As Boolean, ByVal pSurviveYears8 As Boolean, ByVal pSurviveYears10 As Boolean)

        Dim cont As Boolean
        ' Survivorship rows use the same layout as inflation rows: they start at 21 and each
        ' visible row adds 15. This section has no group dividers.
        Dim top As Integer = 21

        ' Montana turns off all four survivorship options, so the panel is hidden and the method
        ' returns before any layout or selection work.
        If q(0).State = Enums.State.Montana Then pSurviveNone = False : pSurviveYears7 = False : pSurviveYears8 = False : pSurviveYears10 = False

        'Initialization
        aSurviveNone = pSurviveNone
        ' The fields are set before the early exit below, so even when nothing is offered they
        ' record the all-False result.
        aSurviveYears7 = pSurviveYears7
        aSurviveYears8 = pSurviveYears8
        aSurviveYears10 = pSurviveYears10

        'Determine where the controls go
        If (pSurviveNone Or pSurviveYears7 Or pSurviveYears8 Or pSurviveYears10) = True Then SurvivePanel.Visible = True Else SurvivePanel.Visible = False : Exit Sub
        ' Reaching this line means at least one option is available and the panel is shown. When
        ' none is, the single-line If above hides the panel and exits, so layout, visibility and
        ' selection repair are skipped and the check boxes keep whatever they held.
        If pSurviveNone = True Then
            SurviveNoneLabel.Top = top
            cSurviveNone.Top = top
            sSurviveNone.Top = top
            top += 15
        End If
        ' Rows stack in the order None, 7 years, 8 years, 10 years. Only available ones take a
        ' slot, so for example only 7 and 10 years would sit at 21 and 36.
        If pSurviveYears7 = True Then
            SurviveYears7Label.Top = top
            cSurviveYears7.Top = top
            sSurviveYears7.Top = top
            top += 15
        End If
        If pSurviveYears8 = True Then
            SurviveYears8Label.Top = top
            cSurviveYears8.Top = top
            sSurviveYears8.Top = top
            top += 15
        End If
        If pSurviveYears10 = True Then
            SurviveYears10Label.Top = top
            cSurviveYears10.Top = top
            sSurviveYears10.Top = top
            top += 15
        End If

        'Show the controls
        SurviveNoneLabel.Visible = pSurviveNone
        ' Unlike the inflation rows, the quote-2 survivorship box is shown whenever its option is
        ' available, without regard to qt.
        cSurviveNone.Visible = pSurviveNone
        sSurviveNone.Visible = pSurviveNone
        SurviveYears7Label.Visible = pSurviveYears7
        cSurviveYears7.Visible = pSurviveYears7
        sSurviveYears7.Visible = pSurviveYears7
        SurviveYears8Label.Visible = pSurviveYears8
        cSurviveYears8.Visible = pSurviveYears8
        sSurviveYears8.Visible = pSurviveYears8
        SurviveYears10Label.Visible = pSurviveYears10
        cSurviveYears10.Visible = pSurviveYears10
        sSurviveYears10.Visible = pSurviveYears10

        'Set appropriate option
        'Quote 1
        cont = True
        ' As with inflation, cont turns False only when a checked quote-1 box is on a row whose
        ' label is now hidden. The first match stops further tests.
        If cont = True And cSurviveNone.Checked = True And SurviveNoneLabel.Visible = False Then cont = False
        If cont = True And cSurviveYears7.Checked = True And SurviveYears7Label.Visible = False Then cont = False
        If cont = True And cSurviveYears8.Checked = True And SurviveYears8Label.Visible = False Then cont = False
        If cont = True And cSurviveYears10.Checked = True And SurviveYears10Label.Visible = False Then cont = False
        'Quote 2
        Dim cont2 As Boolean = True
        ' Quote 2's survivorship choice is validated separately, again against label visibility.
        If cont2 = True And sSurviveNone.Checked = True And SurviveNoneLabel.Visible = False Then cont2 = False
        If cont2 = True And sSurviveYears7.Checked = True And SurviveYears7Label.Visible = False Then cont2 = False
        If cont2 = True And sSurviveYears8.Checked = True And SurviveYears8Label.Visible = False Then cont2 = False
        If cont2 = True And sSurviveYears10.Checked = True And SurviveYears10Label.Visible = False Then cont2 = False
        'Initialization
        If cont = False Then
            ' The replacement is the first visible option in the order None, 7, 8, 10 years.
            ' Because the early exit guarantees at least one visible row, a withdrawn choice
            ' always gets a replacement here. init is raised by 2 around the setSurvive call and
            ' restored.
            init = init + 2
            If cont = False And SurviveNoneLabel.Visible = True Then setSurvive(0, Enums.Survive.None) : cont = True
            If cont = False And SurviveYears7Label.Visible = True Then setSurvive(0, Enums.Survive.Years7) : cont = True
            If cont = False And SurviveYears8Label.Visible = True Then setSurvive(0, Enums.Survive.Years8) : cont = True
            If cont = False And SurviveYears10Label.Visible = True Then setSurvive(0, Enums.Survive.Years10) : cont = True
            init = init - 2
        End If
        ' The same fallback runs for quote 2 with index 1, independent of what quote 1 received.
        If cont2 = False Then
            init = init + 2
            If cont2 = False And SurviveNoneLabel.Visible = True Then setSurvive(1, Enums.Survive.None) : cont2 = True
            If cont2 = False And SurviveYears7Label.Visible = True Then setSurvive(1, Enums.Survive.Years7) : cont2 = True
            If cont2 = False And SurviveYears8Label.Visible = True Then setSurvive(1, Enums.Survive.Years8) : cont2 = True
            If cont2 = False And SurviveYears10Label.Visible = True Then setSurvive(1, Enums.Survive.Years10) : cont2 = True
            init = init - 2
        End If

    End Sub

#End Region

End Class
