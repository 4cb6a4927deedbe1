' Shows or hides the quote form's rider, group, product and other option controls by state. Each
' setXAvailable method takes availability flags from its caller and overrides some of them by
' q(0).State, and a few also by product or Ntq. It stores the result in a-prefixed fields. It then
' either stacks rows of label and c/s controls from y=21 in 15-pixel steps, or rebuilds a combo
' whose parallel aXItems array maps each index to its enum. The combo builders keep the current q
' value if it is still offered and otherwise fall back to the first item, calling the setters
' while init is raised. Changing the State or Product combo writes into q(0), mirrors the value to
' the spouse side and then calls recalc once init is restored.
Imports DrariNoRateEngine

Partial Public Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "showOptions"
    ''' <summary>
    ''' Stacks the spouse-benefit rows after applying state overrides: Connecticut, Maryland and
    ''' Texas drop Security, and Montana drops both rows, which hides SpouseBenefitsPanel. Rows
    ''' start at y=21 and each shown row takes 15 pixels. With both shown, Ssb sits at 21 and
    ''' Security at 36; with only Security it moves up to 21. A hidden row keeps its old Top.
    ''' </summary>
    Private Sub setSpouseOptionsAvailable(ByVal pSsb As Boolean, ByVal pSecurity As Boolean)
        Dim y As Integer = 21
        Select Case q(0).State
            Case Enums.State.Connecticut : pSecurity = False
            Case Enums.State.Maryland : pSecurity = False
            Case Enums.State.Montana : pSsb = False : pSecurity = False
            Case Enums.State.Texas : pSecurity = False
        End Select
        If pSsb = False And pSecurity = False Then
            SpouseBenefitsPanel.Visible = False
        Else
            SpouseBenefitsPanel.Visible = True
        End If
        ' The a-fields keep the availability after the state overrides, not what the caller
        ' passed.
        Me.aSsb = pSsb : Me.aSecurity = pSecurity
        If pSsb = True Then SsbGridButton.Top = y : SsbLabel.Top = y : cSsb.Top = y : sSsb.Top = y : y += 15
        If pSecurity = True Then SecurityGridButton.Top = y : SecurityLabel.Top = y : cSecurity.Top = y : sSecurity.Top = y : y += 15
        ' A grid button needs both the option and gridbuttonsenabled; the label and the c/s
        ' controls follow only the option.
        SsbGridButton.Visible = pSsb And Me.gridbuttonsenabled : SsbLabel.Visible = pSsb : cSsb.Visible = pSsb : sSsb.Visible = pSsb
        SecurityGridButton.Visible = pSecurity And Me.gridbuttonsenabled : SecurityLabel.Visible = pSecurity : cSecurity.Visible = pSecurity : sSecurity.Visible = pSecurity
    End Sub

    ''' <summary>
    ''' Uses the same stacking scheme in the fixed order Partnership, Injury, Restore, Sbpn, War.
    ''' Overrides can also switch an option on: Pennsylvania and the listed states force Partnership
    ''' on when Ntq is None. Pennsylvania, Connecticut and Massachusetts force Injury off. With all
    ''' five shown, War lands at 21 + 4×15 = 81.
    ''' </summary>
    Private Sub setOtherOptionsAvailable(ByVal pInjury As Boolean, ByVal pRestore As Boolean, ByVal pSbpn As Boolean, ByVal pWar As Boolean, ByVal pPartnership As Boolean)
        Dim y As Integer = 21
        Select Case q(0).State
            Case Enums.State.Connecticut, Enums.State.Massachusetts
                pInjury = False
            Case Enums.State.Pennsylvania
                pInjury = False
                If q(0).Ntq = Enums.Ntq.None Then pPartnership = True
            Case Enums.State.Arkansas, Enums.State.Colorado, Enums.State.Florida, Enums.State.Idaho, Enums.State.Kansas, Enums.State.Minnesota, Enums.State.Missouri, Enums.State.Nebraska, Enums.State.North_Dakota, Enums.State.Ohio, Enums.State.Oregon, Enums.State.South_Dakota, Enums.State.Virginia
                If q(0).Ntq = Enums.Ntq.None Then pPartnership = True
        End Select
        Me.aPartnership = pPartnership : Me.aInjury = pInjury : Me.aRestore = pRestore : Me.aSbpn = pSbpn : Me.aWar = pWar
        If pPartnership = True Then PartnershipGridButton.Top = y : PartnershipLabel.Top = y : cPartnership.Top = y : sPartnership.Top = y : y += 15
        If pInjury = True Then InjuryGridButton.Top = y : InjuryLabel.Top = y : cInjury.Top = y : sInjury.Top = y : y += 15
        If pRestore = True Then RestoreGridButton.Top = y : RestoreLabel.Top = y : cRestore.Top = y : sRestore.Top = y : y += 15
        If pSbpn = True Then SbpnGridButton.Top = y : SbpnLabel.Top = y : cSbpn.Top = y : sSbpn.Top = y : y += 15
        If pWar = True Then WarGridButton.Top = y : WarLabel.Top = y : cWar.Top = y : sWar.Top = y : y += 15
        PartnershipGridButton.Visible = pPartnership And Me.gridbuttonsenabled : PartnershipLabel.Visible = pPartnership : cPartnership.Visible = pPartnership : sPartnership.Visible = pPartnership
        InjuryGridButton.Visible = pInjury And Me.gridbuttonsenabled : InjuryLabel.Visible = pInjury : cInjury.Visible = pInjury : sInjury.Visible = pInjury
        RestoreGridButton.Visible = pRestore And Me.gridbuttonsenabled : RestoreLabel.Visible = pRestore : cRestore.Visible = pRestore : sRestore.Visible = pRestore
        SbpnGridButton.Visible = pSbpn And Me.gridbuttonsenabled : SbpnLabel.Visible = pSbpn : cSbpn.Visible = pSbpn : sSbpn.Visible = pSbpn
        WarGridButton.Visible = pWar And Me.gridbuttonsenabled : WarLabel.Visible = pWar : cWar.Visible = pWar : sWar.Visible = pWar
    End Sub

    ''' <summary>
    ''' Stacks the home-health-care rows. Connecticut and Massachusetts with Ntq None force Cash on,
    ''' and Florida drops ZeroDay. California drops Cash and adds the CFBI row instead; cfbi is only
    ''' set by that California branch.
    ''' </summary>
    Private Sub setHhcOptionsAvailable(ByVal pPsb As Boolean, ByVal pZeroDay As Boolean, ByVal pMonthlyHhc As Boolean, ByVal pCash As Boolean)
        Dim y As Integer = 21
        Dim cfbi As Boolean = False
        If q(0).State = Enums.State.Connecticut Or q(0).State = Enums.State.Massachusetts Then
            If q(0).Ntq = Enums.Ntq.None Then pCash = True
        End If
        If q(0).State = Enums.State.Florida Then pZeroDay = False
        If q(0).State = Enums.State.California Then pCash = False : cfbi = True
        Me.aPsb = pPsb : Me.aZeroDay = pZeroDay : Me.aMonthlyHhc = pMonthlyHhc : Me.aCash = pCash
        If pPsb = True Then PsbGridButton.Top = y : PsbLabel.Top = y : cPsb.Top = y : sPsb.Top = y : y += 15
        ' The ZeroDay row also positions its cZeroDayAlways/sZeroDayAlways pair on the same line.
        If pZeroDay = True Then ZeroDayGridButton.Top = y : ZeroDayLabel.Top = y : cZeroDay.Top = y : sZeroDay.Top = y : cZeroDayAlways.Top = y : sZeroDayAlways.Top = y : y += 15
        If pMonthlyHhc = True Then MonthlyHhcGridButton.Top = y : MonthlyHhcLabel.Top = y : cMonthlyHhc.Top = y : sMonthlyHhc.Top = y : y += 15
        If cfbi = True Then CFBIGridButton.Top = y : CFBILabel.Top = y : cCFBI.Top = y : sCFBI.Top = y : y += 15
        ' Outside California the Cash row takes a slot and fixed Left positions even when pCash is
        ' False. That slot also holds the cCashAlways/sCashAlways pair, which is shown in that
        ' case.
        If Not q(0).State = Enums.State.California Then
            CashGridButton.Top = y : CashLabel.Top = y : cCash.Top = y : sCash.Top = y : cCash.Left = 165 : sCash.Left = 180 : cCashAlways.Left = 165 : sCashAlways.Left = 180 : cCashAlways.Top = y : sCashAlways.Top = y : y += 15
        End If
        PsbGridButton.Visible = pPsb And Me.gridbuttonsenabled : PsbLabel.Visible = pPsb : cPsb.Visible = pPsb : sPsb.Visible = pPsb
        ZeroDayGridButton.Visible = pZeroDay And Me.gridbuttonsenabled : ZeroDayLabel.Visible = pZeroDay : cZeroDay.Visible = pZeroDay : sZeroDay.Visible = pZeroDay
        MonthlyHhcGridButton.Visible = pMonthlyHhc And Me.gridbuttonsenabled : MonthlyHhcLabel.Visible = pMonthlyHhc : cMonthlyHhc.Visible = pMonthlyHhc : sMonthlyHhc.Visible = pMonthlyHhc
        ' CashLabel follows Ntq and state, not pCash: it shows only for Ntq None outside
        ' California.
        CashGridButton.Visible = pCash And Me.gridbuttonsenabled : CashLabel.Visible = q(0).Ntq = Enums.Ntq.None And Not q(0).State = Enums.State.California
        cCash.Visible = pCash And Not q(0).State = Enums.State.California : sCash.Visible = pCash And Not q(0).State = Enums.State.California
        ' Outside California, cCash/sCash show when Cash is offered, and cCashAlways/sCashAlways
        ' show when it is not and Ntq is None. With Ntq Yes and no Cash, neither pair shows.
        cCashAlways.Visible = Not pCash And q(0).Ntq = Enums.Ntq.None And Not q(0).State = Enums.State.California : sCashAlways.Visible = Not pCash And q(0).Ntq = Enums.Ntq.None And Not q(0).State = Enums.State.California
        ' CFBI visibility comes straight from the state rather than from the cfbi flag.
        CFBIGridButton.Visible = q(0).State = Enums.State.California And Me.gridbuttonsenabled : CFBILabel.Visible = q(0).State = Enums.State.California : cCFBI.Visible = q(0).State = Enums.State.California : sCFBI.Visible = q(0).State = Enums.State.California
    End Sub

    ''' <summary>
    ''' Rebuilds the NTQ combo, with aNtqItems(i) holding the enum for item i and c the last filled
    ''' index. Florida, Kansas, Massachusetts, Minnesota, Washington and Wisconsin's WISE product
    ''' drop "Non-Tax Qualified".
    ''' </summary>
    Private Sub setNtqAvailable(ByVal pNtqNone As Boolean, ByVal pNtqYes As Boolean)
        Dim c As Short = -1
        Select Case q(0).State
            Case Enums.State.Florida, Enums.State.Kansas, Enums.State.Massachusetts, Enums.State.Minnesota, Enums.State.Washington : pNtqYes = False
        End Select
        If q(0).State = Enums.State.Wisconsin AndAlso q(0).Product = Enums.Product.WISE Then pNtqYes = False
        NTQ.Properties.Items.Clear()
        If pNtqNone = True Then NTQ.Properties.Items.Add("Tax Qualified") : c += 1 : aNtqItems(c) = Enums.Ntq.None
        If pNtqYes = True Then NTQ.Properties.Items.Add("Non-Tax Qualified") : c += 1 : aNtqItems(c) = Enums.Ntq.Yes
        Dim i As Short
        Dim fnd As Boolean = False
        ' Keeps q(0).Ntq if it is still listed; otherwise both insureds get the first item. For
        ' example, a Yes quote moved to Kansas with Tax Qualified offered leaves only that item,
        ' so both sides become None.
        For i = 0 To c
            If q(0).Ntq = aNtqItems(i) Then fnd = True
        Next
        ' init is raised only across the setter calls and is restored right after them.
        init += 1
        If fnd = True Then
            setNtq(0, q(0).Ntq)
            setNtq(1, q(0).Ntq)
        Else
            setNtq(0, aNtqItems(0))
            setNtq(1, aNtqItems(0))
        End If
        init -= 1
    End Sub

    ''' <summary>
    ''' Washington drops the 10% and 15% rows. Connecticut drops all four, so the panel hides and
    ''' the method returns before any layout. In Wisconsin, WISE loses None, while other products
    ''' get exactly None and 5%, switched on even if the caller passed False.
    ''' </summary>
    Private Sub setGroupAvailable(ByVal pGroupNone As Boolean, ByVal pGroup5Percent As Boolean, ByVal pGroup10Percent As Boolean, ByVal pGroup15Percent As Boolean)
        Dim y As Integer = 21
        If q(0).State = Enums.State.Washington Then pGroup10Percent = False : pGroup15Percent = False
        If q(0).State = Enums.State.Connecticut Then pGroupNone = False : pGroup5Percent = False : pGroup10Percent = False : pGroup15Percent = False
        If q(0).State = Enums.State.Wisconsin Then
            If q(0).Product = Enums.Product.WISE Then
                pGroupNone = False
            Else
                pGroupNone = True : pGroup5Percent = True : pGroup10Percent = False : pGroup15Percent = False
            End If
        End If
        Me.aGroupNone = pGroupNone : Me.aGroup5Percent = pGroup5Percent : Me.aGroup10Percent = pGroup10Percent : Me.aGroup15Percent = pGroup15Percent
        If pGroupNone = True Or pGroup5Percent = True Or pGroup10Percent = True Or pGroup15Percent = True Then
            GroupPanel.Visible = True
        Else
            GroupPanel.Visible = False
            ' Returning here leaves the rows' visibility and any existing checks as they were.
            Exit Sub
        End If
        If pGroupNone = True Then GroupNoneLabel.Top = y : cGroupNone.Top = y : sGroupNone.Top = y : y += 15
        If pGroup5Percent = True Then Group5PercentLabel.Top = y : cGroup5Percent.Top = y : sGroup5Percent.Top = y : y += 15
        If pGroup10Percent = True Then Group10PercentLabel.Top = y : cGroup10Percent.Top = y : sGroup10Percent.Top = y : y += 15
        If pGroup15Percent = True Then Group15PercentLabel.Top = y : cGroup15Percent.Top = y : sGroup15Percent.Top = y : y += 15
        GroupNoneLabel.Visible = pGroupNone : cGroupNone.Visible = pGroupNone : sGroupNone.Visible = pGroupNone
        Group5PercentLabel.Visible = pGroup5Percent : cGroup5Percent.Visible = pGroup5Percent : sGroup5Percent.Visible = pGroup5Percent
        Group10PercentLabel.Visible = pGroup10Percent : cGroup10Percent.Visible = pGroup10Percent : sGroup10Percent.Visible = pGroup10Percent
        Group15PercentLabel.Visible = pGroup15Percent : cGroup15Percent.Visible = pGroup15Percent : sGroup15Percent.Visible = pGroup15Percent
        ' bNoneLabel tracks the primary (c-) side and bSpouseLabel the spouse (s-) side. Each
        ' turns False when a checked box sits on a row whose label is now hidden.
        Dim bNoneLabel As Boolean = True
        If bNoneLabel = True And cGroupNone.Checked = True And GroupNoneLabel.Visible = False Then bNoneLabel = False
        If bNoneLabel = True And cGroup5Percent.Checked = True And Group5PercentLabel.Visible = False Then bNoneLabel = False
        If bNoneLabel = True And cGroup10Percent.Checked = True And Group10PercentLabel.Visible = False Then bNoneLabel = False
        If bNoneLabel = True And cGroup15Percent.Checked = True And Group15PercentLabel.Visible = False Then bNoneLabel = False
        Dim bSpouseLabel As Boolean = True
        If bSpouseLabel = True And sGroupNone.Checked = True And GroupNoneLabel.Visible = False Then bSpouseLabel = False
        If bSpouseLabel = True And sGroup5Percent.Checked = True And Group5PercentLabel.Visible = False Then bSpouseLabel = False
        If bSpouseLabel = True And sGroup10Percent.Checked = True And Group10PercentLabel.Visible = False Then bSpouseLabel = False
        If bSpouseLabel = True And sGroup15Percent.Checked = True And Group15PercentLabel.Visible = False Then bSpouseLabel = False
        ' Moves the primary selection to the first visible row in the order None, 5, 10, 15. For
        ' example, a Washington quote with cGroup15Percent checked finds Group15PercentLabel
        ' hidden and, if None is offered, calls setGroup(0, None). Setting bNoneLabel back to True
        ' stops the later lines from firing.
        If bNoneLabel = False Then
            init += 2
            If bNoneLabel = False And GroupNoneLabel.Visible = True Then setGroup(0, Enums.Group.None) : bNoneLabel = True
            If bNoneLabel = False And Group5PercentLabel.Visible = True Then setGroup(0, Enums.Group.Percent5) : bNoneLabel = True
            If bNoneLabel = False And Group10PercentLabel.Visible = True Then setGroup(0, Enums.Group.Percent10) : bNoneLabel = True
            If bNoneLabel = False And Group15PercentLabel.Visible = True Then setGroup(0, Enums.Group.Percent15) : bNoneLabel = True
            init -= 2
        End If
        ' Repairs the spouse side the same way with setGroup(1, …), independently of the primary
        ' side.
        If bSpouseLabel = False Then
            init += 2
            If bSpouseLabel = False And GroupNoneLabel.Visible = True Then setGroup(1, Enums.Group.None) : bSpouseLabel = True
            If bSpouseLabel = False And Group5PercentLabel.Visible = True Then setGroup(1, Enums.Group.Percent5) : bSpouseLabel = True
            If bSpouseLabel = False And Group10PercentLabel.Visible = True Then setGroup(1, Enums.Group.Percent10) : bSpouseLabel = True
            If bSpouseLabel = False And Group15PercentLabel.Visible = True Then setGroup(1, Enums.Group.Percent15) : bSpouseLabel = True
            init -= 2
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the Product combo in the order PlanA, ASCA, PlanB, WISE, Universal. California
    ''' swaps PlanA and PlanB for ASCA, which shows the same text as PlanA. WISE appears only in
    ''' Wisconsin and only when the main form enables it. Universal appears only when the config
    ''' setting converts to True.
    ''' </summary>
    Private Sub setProductAvailable()
        Dim pA As Boolean = True
        Dim pMf As Boolean = True
        Dim pWise As Boolean = False
        Dim pSsii = False
        Dim pUniversal As Boolean = False
        Dim c As Short = -1
        ' MainformRef is filled lazily from ParentForm so that getEnableProductWISE below has a
        ' form to call.
        If IsNothing(MainformRef) Then MainformRef = Me.ParentForm
        If q(0).State = Enums.State.California Then pA = False : pMf = False : pSsii = True
        ' The AppSettings string is implicitly converted to Boolean; any conversion failure lands
        ' in the Catch and leaves Universal off.
        Try
            pUniversal = System.Configuration.ConfigurationManager.AppSettings("UniversalProductEnabled")
        Catch
            pUniversal = False
        End Try
        If q(0).State = Enums.State.Wisconsin Then pWise = MainformRef.getEnableProductWISE()
        Product.Properties.Items.Clear()
        If pA = True Then c += 1 : Product.Properties.Items.Add("Assured Solutions") : aProductItems(c) = Enums.Product.PlanA 'PBH-2206
        If pSsii = True Then c += 1 : Product.Properties.Items.Add("Assured Solutions") : aProductItems(c) = Enums.Product.ASCA 'PBH-2206
        If pMf = True Then c += 1 : Product.Properties.Items.Add("Assured Solutions Plus") : aProductItems(c) = Enums.Product.PlanB 'PBH-2206
        If pWise = True Then c += 1 : Product.Properties.Items.Add("WI State Employee") : aProductItems(c) = Enums.Product.WISE
        If pUniversal = True Then c += 1 : Product.Properties.Items.Add("Universal") : aProductItems(c) = Enums.Product.Universal
        Dim i As Short
        Dim fnd As Boolean = False
        ' Only the primary side is set here; Product_SelectedIndexChanged mirrors the product to
        ' the spouse side. For example, California with Universal on gives ASCA(0) and
        ' Universal(1), so a PlanA quote is not found and setProduct(0, ASCA) runs.
        For i = 0 To c
            If q(0).Product = aProductItems(i) Then fnd = True
        Next
        init += 1
        If fnd = True Then
            setProduct(0, q(0).Product)
        Else
            setProduct(0, aProductItems(0))
        End If
        init -= 1
    End Sub

    ''' <summary>
    ''' Rebuilds the Married combo. Montana replaces every standard choice with the two MT household
    ''' choices and Single, forced on regardless of the arguments. New Jersey drops "Two Person
    ''' Household".
    ''' </summary>
    Private Sub setMarriedAvailable(ByVal pMarriedTwoInsured As Boolean, ByVal pMarriedOneInsured As Boolean, ByVal pHouseholdTwoInsured As Boolean, ByVal pSingleOneInsured As Boolean, ByVal pHouseholdTwoInsuredMT As Boolean, ByVal pHouseholdOneInsuredMT As Boolean)
        Dim c As Short = -1
        If q(0).State = Enums.State.Montana Then pMarriedTwoInsured = False : pMarriedOneInsured = False : pHouseholdTwoInsured = False : pSingleOneInsured = True : pHouseholdTwoInsuredMT = True : pHouseholdOneInsuredMT = True
        If q(0).State = Enums.State.New_Jersey Then pHouseholdTwoInsured = False
        Married.Properties.Items.Clear()
        If pMarriedTwoInsured = True Then c += 1 : Married.Properties.Items.Add("Married, Both Insured") : aMarriedItems(c) = Enums.Married.MarriedTwoInsured
        If pMarriedOneInsured = True Then c += 1 : Married.Properties.Items.Add("Married, One Insured") : aMarriedItems(c) = Enums.Married.MarriedOneInsured
        If pHouseholdTwoInsured = True Then c += 1 : Married.Properties.Items.Add("Two Person Household") : aMarriedItems(c) = Enums.Married.HouseholdTwoInsured
        If pHouseholdTwoInsuredMT = True Then c += 1 : Married.Properties.Items.Add("Two Household, Both Insured") : aMarriedItems(c) = Enums.Married.HouseholdTwoInsuredMT
        If pHouseholdOneInsuredMT = True Then c += 1 : Married.Properties.Items.Add("Two Household, One Insured") : aMarriedItems(c) = Enums.Married.HouseholdOneInsuredMT
        If pSingleOneInsured = True Then c += 1 : Married.Properties.Items.Add("Single") : aMarriedItems(c) = Enums.Married.SingleOneInsured
        Dim i As Short
        Dim fnd As Boolean = False
        ' Both insureds get the same married value. For example, a MarriedTwoInsured quote moved
        ' to Montana is not in the list, so both sides fall back to aMarriedItems(0),
        ' HouseholdTwoInsuredMT.
        For i = 0 To c
            If q(0).Married = aMarriedItems(i) Then fnd = True
        Next
        init += 1
        If fnd = True Then
            setMarried(0, q(0).Married)
            setMarried(1, q(0).Married)
        Else
            setMarried(0, aMarriedItems(0))
            setMarried(1, aMarriedItems(0))
        End If
        init -= 1
    End Sub

    ''' <summary>
    ''' Fills the primary and spouse ALF combos with identical items and no state overrides, so one
    ''' aAlfItems array maps indexes for both.
    ''' </summary>
    Private Sub setAlfAvailable(ByVal pAlf50 As Boolean, ByVal pAlf60 As Boolean, ByVal pAlf70 As Boolean, ByVal pAlf75 As Boolean, ByVal pAlf80 As Boolean, ByVal pAlf100 As Boolean)
        Dim fnd As Boolean
        Dim c As Short = -1
        cAlf.Properties.Items.Clear() : sAlf.Properties.Items.Clear()
        If pAlf50 = True Then cAlf.Properties.Items.Add(" 50%") : sAlf.Properties.Items.Add(" 50%") : c += 1 : aAlfItems(c) = Enums.Alf.Percent50
        If pAlf60 = True Then cAlf.Properties.Items.Add(" 60%") : sAlf.Properties.Items.Add(" 60%") : c += 1 : aAlfItems(c) = Enums.Alf.Percent60
        If pAlf70 = True Then cAlf.Properties.Items.Add(" 70%") : sAlf.Properties.Items.Add(" 70%") : c += 1 : aAlfItems(c) = Enums.Alf.Percent70
        If pAlf75 = True Then cAlf.Properties.Items.Add(" 75%") : sAlf.Properties.Items.Add(" 75%") : c += 1 : aAlfItems(c) = Enums.Alf.Percent75
        If pAlf80 = True Then cAlf.Properties.Items.Add(" 80%") : sAlf.Properties.Items.Add(" 80%") : c += 1 : aAlfItems(c) = Enums.Alf.Percent80
        If pAlf100 = True Then cAlf.Properties.Items.Add("100%") : sAlf.Properties.Items.Add("100%") : c += 1 : aAlfItems(c) = Enums.Alf.Percent100
        fnd = False
        Dim i As Short
        Dim fnd0 As Boolean = False
        ' Unlike NTQ and Married, each side is matched against its own q entry and falls back on
        ' its own. With only 70% and 100% offered, a primary at 70% keeps it while a spouse at 50%
        ' drops to 70%.
        For i = 0 To c
            If q(0).Alf = aAlfItems(i) Then fnd = True
            If q(1).Alf = aAlfItems(i) Then fnd0 = True
        Next
        init += 1
        If fnd = True Then
            setAlf(0, q(0).Alf)
        Else
            setAlf(0, aAlfItems(0))
        End If
        If fnd0 = True Then
            setAlf(1, q(1).Alf)
        Else
            setAlf(1, aAlfItems(0))
        End If
        init -= 1
    End Sub

    ''' <summary>
    ''' Rhode Island drops the first HHC option and Florida the third. isProfessional changes the
    ''' texts: professional items read 100/200/300% but store Percent50/100/150, so the shown figure
    ''' is twice the stored enum's percentage. Basic items read 50/100/150%, and California's basic
    ''' mode uses "Home Care" titles.
    ''' </summary>
    Private Sub setHhcPercentAvailable(ByVal isProfessional As Boolean, ByVal p1 As Boolean, ByVal p2 As Boolean, ByVal p3 As Boolean)
        Dim fnd As Boolean
        Dim c As Short = -1
        cHhc.Properties.Items.Clear() : sHhc.Properties.Items.Clear()
        If q(0).State = Enums.State.Rhode_Island Then p1 = False
        If q(0).State = Enums.State.Florida Then p3 = False
        If isProfessional Then
            HhcPanel.Text = "Home Health Care"
            HhcLabel.Text = "Home Health Care (Professional)"
            If p1 = True Then cHhc.Properties.Items.Add("100%") : sHhc.Properties.Items.Add("100%") : c += 1 : aHhcPercentItems(c) = Enums.HhcPercent.Percent50
            If p2 = True Then cHhc.Properties.Items.Add("200%") : sHhc.Properties.Items.Add("200%") : c += 1 : aHhcPercentItems(c) = Enums.HhcPercent.Percent100
            If p3 = True Then cHhc.Properties.Items.Add("300%") : sHhc.Properties.Items.Add("300%") : c += 1 : aHhcPercentItems(c) = Enums.HhcPercent.Percent150
        Else
            If q(0).State = Enums.State.California Then
                HhcPanel.Text = "Home Care"
                HhcLabel.Text = "Home Care Benefit Increase Option"
            Else
                HhcPanel.Text = "Home Health Care"
                HhcLabel.Text = "Home Health Care (Basic)"
            End If

            If p1 = True Then cHhc.Properties.Items.Add("  50%") : sHhc.Properties.Items.Add("  50%") : c += 1 : aHhcPercentItems(c) = Enums.HhcPercent.Percent50
            If p2 = True Then cHhc.Properties.Items.Add("100%") : sHhc.Properties.Items.Add("100%") : c += 1 : aHhcPercentItems(c) = Enums.HhcPercent.Percent100
            If p3 = True Then cHhc.Properties.Items.Add("150%") : sHhc.Properties.Items.Add("150%") : c += 1 : aHhcPercentItems(c) = Enums.HhcPercent.Percent150
        End If
        fnd = False
        Dim i As Short
        Dim fnd0 As Boolean = False
        ' Uses the same per-side matching and independent fallback as the ALF lists.
        For i = 0 To c
            If q(0).HhcPercent = aHhcPercentItems(i) Then fnd = True
            If q(1).HhcPercent = aHhcPercentItems(i) Then fnd0 = True
        Next
        init += 1
        If fnd = True Then
            setHhcPercent(0, q(0).HhcPercent)
        Else
            setHhcPercent(0, aHhcPercentItems(0))
        End If
        If fnd0 = True Then
            setHhcPercent(1, q(1).HhcPercent)
        Else
            setHhcPercent(1, aHhcPercentItems(0))
        End If
        init -= 1
    End Sub

    ''' <summary>
    ''' Returns True for every pState, so changeState always shows DisabledStatesPanel.
    ''' </summary>
    Friend Function isDisabledState(ByVal pState As Enums.State) As Boolean
        Return True
    End Function

#End Region
#Region "changeOptions"
    ''' <summary>
    ''' The product list is rebuilt before changeProduct runs, so the combo already holds the new
    ''' state's products when changeProduct is called with q(0).Product. Both calls run while init
    ''' is raised.
    ''' </summary>
    Private Sub changeState(ByVal pState As Enums.State)
        init += 1
        DisabledStatesPanel.Visible = isDisabledState(pState)
        setProductAvailable()
        changeProduct(q(0).Product)
        init -= 1
    End Sub
#End Region
#Region "ItemChanged"
    ''' <summary>
    ''' Maps SelectedIndex through aProductItems, stores the product on q(0) and mirrors it to the
    ''' spouse side. recalc runs only after init is back down.
    ''' </summary>
    Private Sub Product_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Product.SelectedIndexChanged
        init += 1 : q(0).Product = aProductItems(Product.SelectedIndex) : setProduct(1, aProductItems(Product.SelectedIndex)) : init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' Stores the new state, mirrors it to the spouse side and reapplies state availability through
    ''' changeState, all under raised init. recalc runs once, after init is restored.
    ''' </summary>
    Private Sub State_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles State.SelectedIndexChanged
        init += 1 : q(0).State = aStateItems(State.SelectedIndex) : setState(1, aStateItems(State.SelectedIndex)) : changeState(q(0).State) : init -= 1
        recalc()
    End Sub
#End Region

End Class
