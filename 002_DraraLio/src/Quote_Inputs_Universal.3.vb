' Keeps the client and spouse quote inputs for this control, changes which options are offered
' when the product changes, and loads and exports whole quotes. The arrays q, o, v and qs hold
' client data at index 0 and spouse data at index 1: q is the live inputs, o the outputs, v the
' options, and qs a snapshot of q taken when a quote is loaded. setQuote copies a stored quote
' into q, normalizes it with CheckQuote, pushes the values through the setters and into the
' controls, recalculates, and then snapshots q into qs. ChangedSinceLoaded compares q with that
' snapshot, and GetQuote packs q, o and v back into a new Quote. The init counter is raised around
' each batch of setter calls and lowered before the single recalc that follows.
Imports DrariNoRateEngine

Partial Public Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "Variables"
    ''' <summary>
    ''' The getter uses the property name as its result variable. It starts at True, meaning "all
    ''' equal", and each comparison runs only while every earlier field still matched, so the first
    ''' difference skips all later checks. The final negation turns "all equal" into "changed". For
    ''' example, if only the spouse Age differs, all the client checks pass, the spouse Age check
    ''' sets False, and the property returns True. The setter ignores the value it is given:
    ''' assigning True or False alike makes the current q the new baseline.
    ''' </summary>
    Public Property ChangedSinceLoaded As Boolean
        Get
            ChangedSinceLoaded = True
            ' Index 0 is the client and index 1 is the spouse, so a change on either person
            ' counts.
            For c As Integer = 0 To 1
                If ChangedSinceLoaded Then ChangedSinceLoaded = q(c).PrintOldRates = qs(c).PrintOldRates
                If ChangedSinceLoaded Then ChangedSinceLoaded = q(c).Age = qs(c).Age
                If ChangedSinceLoaded Then ChangedSinceLoaded = q(c).Alf = qs(c).Alf
                If ChangedSinceLoaded Then ChangedSinceLoaded = q(c).Benefit = qs(c).Benefit
                If ChangedSinceLoaded Then ChangedSinceLoaded = q(c).Cash = qs(c).Cash
                If ChangedSinceLoaded Then ChangedSinceLoaded = q(c).Elim = qs(c).Elim
                If ChangedSinceLoaded Then ChangedSinceLoaded = q(c).Group = qs(c).Group
                If ChangedSinceLoaded Then ChangedSinceLoaded = q(c).HhcPercent = qs(c).HhcPercent
                If ChangedSinceLoaded Then ChangedSinceLoaded = q(c).Indemnity = qs(c).Indemnity
                If ChangedSinceLoaded Then ChangedSinceLoaded = q(c).Inflation = qs(c).Inflation
                If ChangedSinceLoaded Then ChangedSinceLoaded = q(c).Injury = qs(c).Injury
                If ChangedSinceLoaded Then ChangedSinceLoaded = q(c).Married = qs(c).Married
                If ChangedSinceLoaded Then ChangedSinceLoaded = q(c).Mode = qs(c).Mode
                If ChangedSinceLoaded Then ChangedSinceLoaded = q(c).MonthlyHhc = qs(c).MonthlyHhc
                If ChangedSinceLoaded Then ChangedSinceLoaded = q(c).Ntq = qs(c).Ntq
                If ChangedSinceLoaded Then ChangedSinceLoaded = q(c).PayPeriod = qs(c).PayPeriod
                If ChangedSinceLoaded Then ChangedSinceLoaded = q(c).Product = qs(c).Product
                If ChangedSinceLoaded Then ChangedSinceLoaded = q(c).Psb = qs(c).Psb
                If ChangedSinceLoaded Then ChangedSinceLoaded = q(c).Rateclass = qs(c).Rateclass
                If ChangedSinceLoaded Then ChangedSinceLoaded = q(c).Restore = qs(c).Restore
                If ChangedSinceLoaded Then ChangedSinceLoaded = q(c).RgBuiltInEnabled = qs(c).RgBuiltInEnabled
                If ChangedSinceLoaded Then ChangedSinceLoaded = q(c).RgYears = qs(c).RgYears
                If ChangedSinceLoaded Then ChangedSinceLoaded = q(c).Rop = qs(c).Rop
                If ChangedSinceLoaded Then ChangedSinceLoaded = q(c).Sbpn = qs(c).Sbpn
                If ChangedSinceLoaded Then ChangedSinceLoaded = q(c).Security = qs(c).Security
                If ChangedSinceLoaded Then ChangedSinceLoaded = q(c).Ssb = qs(c).Ssb
                If ChangedSinceLoaded Then ChangedSinceLoaded = q(c).State = qs(c).State
                If ChangedSinceLoaded Then ChangedSinceLoaded = q(c).Survive = qs(c).Survive
                If ChangedSinceLoaded Then ChangedSinceLoaded = q(c).Units = qs(c).Units
                If ChangedSinceLoaded Then ChangedSinceLoaded = q(c).War = qs(c).War
                If ChangedSinceLoaded Then ChangedSinceLoaded = q(c).ZeroDay = qs(c).ZeroDay
                If ChangedSinceLoaded Then ChangedSinceLoaded = q(c).Partnership = qs(c).Partnership
            Next
            ' The loop worked out "unchanged", so the result is inverted to mean "changed".
            ChangedSinceLoaded = Not ChangedSinceLoaded
        End Get
        Set(value As Boolean)
            ' Copy direction is from q into qs, so q stays as it is and becomes the baseline that
            ' later reads compare against.
            qs(0).Copy(q(0))
            qs(1).Copy(q(1))
        End Set
    End Property
#End Region
#Region "Change Product"
    ''' <summary>
    ''' Each product branch calls the same set of setX Available methods, each with its own
    ''' positional Boolean pattern. The meaning of each position is set by the parameter order of
    ''' those setters, so a new product needs a full set of these calls in the same style. init is
    ''' raised for the whole batch, and SpouseChangeCheck and checkSsbInflation also run while it is
    ''' raised. That includes the recalc inside SpouseChangeCheck. After init is lowered, one more
    ''' recalc runs. A product that matches no case leaves the availability flags unchanged, but the
    ''' spouse and SSB checks and the recalc still run.
    ''' </summary>
    Private Sub changeProduct(ByVal product As Enums.Product)
        ' MainformRef is resolved lazily from the parent form. CType gives Nothing when there is
        ' no parent form yet, which is why each background call below is guarded by IsNothing.
        If IsNothing(MainformRef) Then MainformRef = CType(Me.ParentForm, Mainform)
        init += 1
        Select Case product
            Case Enums.Product.PlanA
                ' Tab background indexes are not unique per product: PlanA and ASCA both pass 0,
                ' PlanB passes 1, Universal passes 2 and WISE passes 3.
                If Not IsNothing(MainformRef) Then MainformRef.changeTabControlBackground(0)
                setGroupAvailable(True, True, False, False)
                setMarriedAvailable(True, True, True, True, False, False)
                setRateclassAvailable(True, True, True, True)
                setPayPeriodAvailable(True, False, False, False)
                setMdbAvailable(True, True, True)
                setAlfAvailable(True, False, True, False, False, True)
                setHhcPercentAvailable(True, True, True, True)
                setHhcOptionsAvailable(False, True, True, False)
                setBenefitAvailable(True, True, True, True, True, True, True)
                setElimAvailable(False, False, False, True, True, True, False, False, False)
                setRgAvailable(False, False, False, False, False, False, False, False)
                setRgBuiltInAvailable(False)
                setIndemnityAvailable(False, False, False, False)
                setRopAvailable(False, False, False, False)
                setInflationAvailable(True, False, True, True, True, True, True, True, True, True, True, False, False, False)
                setSurviveAvailable(False, False, False, False)
                setSpouseOptionsAvailable(True, False)
                setOtherOptionsAvailable(False, False, True, False, False)
                setNtqAvailable(True, True)
                setModeAvailable(True, True, True, True, False, False, False, False, False, False)
            Case Enums.Product.PlanB
                If Not IsNothing(MainformRef) Then MainformRef.changeTabControlBackground(1)
                setGroupAvailable(True, True, False, False)
                setMarriedAvailable(True, True, True, True, False, False)
                setRateclassAvailable(True, True, True, True)
                setPayPeriodAvailable(True, True, True, True)
                setMdbAvailable(True, True, True)
                setAlfAvailable(True, True, True, False, True, True)
                setHhcPercentAvailable(True, True, True, True)
                setHhcOptionsAvailable(False, True, True, False)
                setBenefitAvailable(True, True, True, True, True, True, True)
                setElimAvailable(True, False, False, True, True, True, False, True, True)
                setRgAvailable(False, False, True, True, True, True, True, True)
                setRgBuiltInAvailable(False)
                setIndemnityAvailable(False, False, False, False)
                setRopAvailable(False, True, True, True)
                setInflationAvailable(False, True, True, True, True, True, True, True, True, True, True, False, False, False)
                setSurviveAvailable(True, False, False, True)
                setSpouseOptionsAvailable(True, True)
                setOtherOptionsAvailable(False, True, True, False, False)
                setModeAvailable(True, True, True, True, False, False, False, False, False, False)
                setNtqAvailable(True, True)
            Case Enums.Product.WISE
                If Not IsNothing(MainformRef) Then MainformRef.changeTabControlBackground(3)
                setGroupAvailable(True, True, False, False)
                setMarriedAvailable(True, True, True, True, False, False)
                setRateclassAvailable(True, True, True, True)
                setPayPeriodAvailable(True, True, True, True)
                setMdbAvailable(True, True, True)
                setAlfAvailable(True, True, True, False, True, True)
                setHhcPercentAvailable(True, False, True, True)
                setHhcOptionsAvailable(False, True, True, False)
                setBenefitAvailable(True, True, True, True, True, True, True)
                setElimAvailable(True, False, False, True, True, True, False, True, True)
                setRgAvailable(False, False, True, True, True, True, True, True)
                setRgBuiltInAvailable(False)
                setIndemnityAvailable(False, False, False, False)
                setRopAvailable(False, True, True, True)
                setInflationAvailable(False, False, False, True, False, False, False, False, False, True, True, False, False, False)
                setSurviveAvailable(True, False, False, True)
                setSpouseOptionsAvailable(False, True)
                setOtherOptionsAvailable(False, True, True, False, False)
                setModeAvailable(True, True, True, True, False, False, False, False, False, False)
                setNtqAvailable(True, True)
            Case Enums.Product.ASCA
                If Not IsNothing(MainformRef) Then MainformRef.changeTabControlBackground(0)
                setGroupAvailable(True, True, False, False)
                setMarriedAvailable(True, True, True, True, False, False)
                setRateclassAvailable(True, True, True, True)
                setPayPeriodAvailable(True, True, True, True)
                setMdbAvailable(True, True, True)
                setAlfAvailable(False, False, False, False, False, True)
                setHhcPercentAvailable(False, False, True, True)
                setHhcOptionsAvailable(False, True, True, False)
                setBenefitAvailable(True, True, True, True, True, True, True)
                setElimAvailable(True, False, False, True, True, True, False, True, True)
                setRgAvailable(False, False, False, False, False, False, False, False)
                setRgBuiltInAvailable(False)
                setIndemnityAvailable(False, False, False, False)
                setRopAvailable(True, False, True, False)
                setInflationAvailable(False, True, True, True, True, True, True, True, True, False, True, False, False, False)
                setSurviveAvailable(True, False, False, True)
                setSpouseOptionsAvailable(True, True)
                setOtherOptionsAvailable(False, True, True, False, False)
                setModeAvailable(True, True, True, True, False, False, False, False, False, False)
                ' ASCA is the only product here that passes False as the second flag to
                ' setNtqAvailable. The other four pass True, True.
                setNtqAvailable(True, False)
            ' Universal enables the widest set. Only a few flags stay False: the second Rg flag,
            ' the last two Married flags and the last OtherOptions flag.
            Case Enums.Product.Universal
                If Not IsNothing(MainformRef) Then MainformRef.changeTabControlBackground(2)
                setGroupAvailable(True, True, True, True)
                setMarriedAvailable(True, True, True, True, False, False)
                setRateclassAvailable(True, True, True, True)
                setPayPeriodAvailable(True, True, True, True)
                setMdbAvailable(True, True, True)
                setAlfAvailable(True, True, True, True, True, True)
                setHhcPercentAvailable(False, True, True, True)
                setHhcOptionsAvailable(True, True, True, True)
                setBenefitAvailable(True, True, True, True, True, True, True)
                setElimAvailable(True, True, True, True, True, True, True, True, True)
                setRgAvailable(True, False, True, True, True, True, True, True)
                setRgBuiltInAvailable(True)
                setIndemnityAvailable(True, True, True, True)
                setRopAvailable(True, True, True, True)
                setInflationAvailable(True, True, True, True, True, True, True, True, True, True, True, True, True, True)
                setSurviveAvailable(True, True, True, True)
                setSpouseOptionsAvailable(True, True)
                setOtherOptionsAvailable(True, True, True, True, False)
                setModeAvailable(True, True, True, True, True, True, True, True, True, True)
                setNtqAvailable(True, True)
        End Select
        SpouseChangeCheck()
        checkSsbInflation()
        init -= 1
        recalc()
    End Sub
#End Region
#Region "Pubic Subs"
    ''' <summary>
    ''' The debug window is created only the first time and reused after that. It is moved to the
    ''' right edge of the primary screen after Show, so the width used is the window's actual shown
    ''' width. The recalc then runs while the window already exists.
    ''' </summary>
    Public Sub DisplayDebugInputOutput()
        If IsNothing(DebugInputOutput) Then DebugInputOutput = New Quote_Debug_Input_Output
        DebugInputOutput.Show()
        DebugInputOutput.Left = Screen.PrimaryScreen.Bounds.Width - DebugInputOutput.Width

        recalc()
    End Sub
#End Region
#Region "My Subs"
    ''' <summary>
    ''' Allocates every slot of q, o, v and qs. This must run before anything indexes those arrays:
    ''' for example, reading ChangedSinceLoaded or calling setQuote before it would dereference
    ''' Nothing.
    ''' </summary>
    Private Sub MyInit()
        q(0) = New Inputs
        q(1) = New Inputs
        o(0) = New Outputs
        o(1) = New Outputs
        v(0) = New Inputs
        v(1) = New Inputs
        qs(0) = New Inputs
        qs(1) = New Inputs

        ' Each premium box starts out showing zero as rendered by its own display format, so it
        ' matches the formatting later values will use.
        cPremium.Text = cPremium.Properties.DisplayFormat.GetDisplayText(0)
        sPremium.Text = sPremium.Properties.DisplayFormat.GetDisplayText(0)
        tPremium.Text = tPremium.Properties.DisplayFormat.GetDisplayText(0)
        cPremiumOld.Text = cPremiumOld.Properties.DisplayFormat.GetDisplayText(0)
        sPremiumOld.Text = sPremiumOld.Properties.DisplayFormat.GetDisplayText(0)
        tPremiumOld.Text = tPremiumOld.Properties.DisplayFormat.GetDisplayText(0)

        ' The index order of aAlfItems runs from 50 to 100 percent. Code that maps a list position
        ' to an Alf value depends on this order.
        aAlfItems(0) = Enums.Alf.Percent50
        aAlfItems(1) = Enums.Alf.Percent60
        aAlfItems(2) = Enums.Alf.Percent70
        aAlfItems(3) = Enums.Alf.Percent75
        aAlfItems(4) = Enums.Alf.Percent80
        aAlfItems(5) = Enums.Alf.Percent100

        ' aHhcPercentItems gets three entries in ascending order, 50, 100 and 150 percent.
        aHhcPercentItems(0) = Enums.HhcPercent.Percent50
        aHhcPercentItems(1) = Enums.HhcPercent.Percent100
        aHhcPercentItems(2) = Enums.HhcPercent.Percent150

        setStateAvailable()
        setProductAvailable()

    End Sub

    ''' <summary>
    ''' The local q is a Bitmap that shadows the class's q input array inside this method. QuoteType
    ''' One and Two both take the client image, and Census takes the census image. qt must already
    ''' be one of these three, otherwise q stays Nothing before the Clone calls; setQuote meets this
    ''' by calling setQuoteType first.
    ''' </summary>
    Private Sub SetClientImages()
        Dim q As System.Drawing.Bitmap = Nothing

        Select Case qt
            Case QuoteType.One
                q = CType(ClientImage.Image.Clone(), System.Drawing.Bitmap)
            Case QuoteType.Two
                q = CType(ClientImage.Image.Clone(), System.Drawing.Bitmap)
            Case QuoteType.Census
                q = CType(CensusImage.Image.Clone(), System.Drawing.Bitmap)
        End Select

        ' Each picture box gets its own clone, so no two controls hold the same Bitmap instance.
        cRateclassImage.Image = CType(q.Clone(), System.Drawing.Bitmap)
        cPayPeriodImage.Image = CType(q.Clone(), System.Drawing.Bitmap)
        cInflationImage.Image = CType(q.Clone(), System.Drawing.Bitmap)
        cDailyBenefitImage.Image = CType(q.Clone(), System.Drawing.Bitmap)
        cHhcImage.Image = CType(q.Clone(), System.Drawing.Bitmap)
        cBenefitImage.Image = CType(q.Clone(), System.Drawing.Bitmap)
        cElimImage.Image = CType(q.Clone(), System.Drawing.Bitmap)
        cRgImage.Image = CType(q.Clone(), System.Drawing.Bitmap)
        cIndemnityImage.Image = CType(q.Clone(), System.Drawing.Bitmap)
        cRopImage.Image = CType(q.Clone(), System.Drawing.Bitmap)
        cSurviveImage.Image = CType(q.Clone(), System.Drawing.Bitmap)
        cSpouseBenefitsImage.Image = CType(q.Clone(), System.Drawing.Bitmap)
        cOtherBenefitsImage.Image = CType(q.Clone(), System.Drawing.Bitmap)
        cModeImage.Image = CType(q.Clone(), System.Drawing.Bitmap)
        cPremiumImage.Image = CType(q.Clone(), System.Drawing.Bitmap)
        cPremiumOldImage.Image = CType(q.Clone(), System.Drawing.Bitmap)
        cPolicyMaxImage.Image = CType(q.Clone(), System.Drawing.Bitmap)
    End Sub

    ''' <summary>
    ''' Before copying, the current PrintOldRates state is written into all four input objects, so
    ''' the returned Quote carries it at every level. This changes q itself. PrintOldRates is the
    ''' first field ChangedSinceLoaded compares, so if the checkbox differs from its loaded value,
    ''' ChangedSinceLoaded reports True after this call.
    ''' </summary>
    Friend Function GetQuote() As Quote
        Dim cdq As New Quote()
        cdq.Id = qid
        q(0).PrintOldRates = getPrintOldRates()
        q(1).PrintOldRates = getPrintOldRates()
        v(0).PrintOldRates = getPrintOldRates()
        v(1).PrintOldRates = getPrintOldRates()
        ' The Quote gets copies of q, o and v rather than references to them, through its own Copy
        ' methods.
        cdq.ClientInputs.Copy(q(0))
        cdq.SpouseInputs.Copy(q(1))
        cdq.ClientPremium.Copy(o(0))
        cdq.SpousePremium.Copy(o(1))
        cdq.ClientOptions.Copy(v(0))
        cdq.SpouseOptions.Copy(v(1))
        cdq.PrintOldRates = getPrintOldRates()

        Return cdq
    End Function
    ''' <summary>
    ''' Requires MainformRef to be set, because it is dereferenced without a guard; setQuote
    ''' resolves it just before calling here. WISE falls back to PlanA when the main form reports
    ''' WISE as disabled. All decisions read only the client's values in q(0).
    ''' </summary>
    Private Sub CheckQuote()
        If (q(0).Product = Enums.Product.WISE) And Not MainformRef.getEnableProductWISE Then
            q(0).Product = Enums.Product.PlanA
            q(0).Product = Enums.Product.PlanA
        End If

        ' For Montana, the two married statuses are swapped for their MT household variants. Any
        ' other state maps those variants back. Both people get the same value, so client and
        ' spouse stay consistent.
        If q(0).State = Enums.State.Montana Then
            If q(0).Married = Enums.Married.MarriedTwoInsured Then
                q(0).Married = Enums.Married.HouseholdTwoInsuredMT
                q(1).Married = Enums.Married.HouseholdTwoInsuredMT
            ElseIf q(0).Married = Enums.Married.MarriedOneInsured Then
                q(0).Married = Enums.Married.HouseholdOneInsuredMT
                q(1).Married = Enums.Married.HouseholdOneInsuredMT
            End If
        Else
            If q(0).Married = Enums.Married.HouseholdTwoInsuredMT Then
                q(0).Married = Enums.Married.MarriedTwoInsured
                q(1).Married = Enums.Married.MarriedTwoInsured
            ElseIf q(0).Married = Enums.Married.HouseholdOneInsuredMT Then
                q(0).Married = Enums.Married.MarriedOneInsured
                q(1).Married = Enums.Married.MarriedOneInsured
            End If
        End If
    End Sub



    ''' <summary>
    ''' Loads a stored quote into the control. init is raised for the whole load, and the recalc
    ''' runs only after it is lowered again.
    ''' </summary>
    Friend Sub setQuote(ByVal cdq As Quote)
        ' In VB, each variable in a Dim with As New gets its own new instance. cq and sq therefore
        ' keep separate saved copies of the normalized client and spouse inputs.
        Dim cq, sq As New Inputs

        init += 1

        setPrintOldRates(cdq.PrintOldRates)
        ClientPanel.Visible = True

        qid = cdq.Id
        q(0).Copy(cdq.ClientInputs)
        q(1).Copy(cdq.SpouseInputs)

        ' The main form must be resolved before CheckQuote, which reads the WISE setting from it.
        If IsNothing(MainformRef) Then MainformRef = CType(Me.ParentForm, Mainform)
        CheckQuote()

        ' The copies are taken after CheckQuote, so the saved values already carry any product or
        ' married-status correction.
        cq.Copy(q(0))
        sq.Copy(q(1))
        setQuoteType()
        SetClientImages()

        'Set Client
        setState(0, q(0).State)
        setMarried(0, q(0).Married)
        setProduct(0, q(0).Product)
        setNtq(0, q(0).Ntq)
        q(0).Copy(cq)
        SetControls(0)

        'Set Spouse
        q(1).Copy(sq)
        q(1).State = q(0).State
        q(1).Product = q(0).Product
        q(1).Married = q(0).Married
        q(1).Ntq = q(0).Ntq
        SetControls(1)

        init -= 1
        recalc()
        cq = Nothing
        sq = Nothing

        ' The baseline is taken last, after the recalc, so right after a load q equals qs and
        ' ChangedSinceLoaded reads False.
        qs(0).Copy(q(0))
        qs(1).Copy(q(1))
    End Sub

    ''' <summary>
    ''' Despite the parameter name, passing True shows the spouse images and controls, and False
    ''' hides them. SpouseChangeCheck passes True only for a two-person quote.
    ''' </summary>
    Private Sub ShowHideSpouse(ByVal hide As Boolean)
        ShowHideSpouseImages(hide)
        ShowHideSpouseControls(hide)
    End Sub

    Private Sub ShowHideSpouseImages(ByVal hide As Boolean)
        sRateclassImage.Visible = hide
        sPayPeriodImage.Visible = hide
        sInflationImage.Visible = hide
        sDailyBenefitImage.Visible = hide
        sHhcImage.Visible = hide
        sBenefitImage.Visible = hide
        sElimImage.Visible = hide
        sRgImage.Visible = hide
        sIndemnityImage.Visible = hide
        sRopImage.Visible = hide
        sSurviveImage.Visible = hide
        sSpouseBenefitsImage.Visible = hide
        sOtherBenefitsImage.Visible = hide
        sModeImage.Visible = hide
        sPremiumImage.Visible = hide
        sPremiumOldImage.Visible = hide
        sPolicyMaxImage.Visible = hide
        sGroupImage.Visible = hide
    End Sub

    ''' <summary>
    ''' Every control is ANDed with hide, so False hides all of them. True shows a control only if
    ''' its matching availability flag is set, and those flags come from the setX Available calls in
    ''' changeProduct.
    ''' </summary>
    Private Sub ShowHideSpouseControls(ByVal hide As Boolean)
        sPremium.Visible = hide
        sPremiumOld.Visible = hide
        sBenefitUnlimited.Visible = hide And aBenefitUnlimited
        sBenefitYears2.Visible = hide And aBenefitYears2
        sBenefitYears3.Visible = hide And aBenefitYears3
        sBenefitYears4.Visible = hide And aBenefitYears4
        sBenefitYears5.Visible = hide And aBenefitYears5
        sBenefitYears6.Visible = hide And aBenefitYears6
        sBenefitYears8.Visible = hide And aBenefitYears8
        sAge.Visible = hide And aAge
        sName.Visible = hide And aName
        sClientImage.Visible = hide And aName
        sAlf.Visible = hide And aAlf
        sHhc.Visible = hide And aHhc
        sNhf.Visible = hide And aNhf
        sElimDays0.Visible = hide And aElimDays0
        sElimDays100.Visible = hide And aElimDays100
        sElimDays15.Visible = hide And aElimDays15
        sElimDays180.Visible = hide And aElimDays180
        sElimDays20.Visible = hide And aElimDays20
        sElimDays30.Visible = hide And aElimDays30
        sElimDays365.Visible = hide And aElimDays365
        sElimDays60.Visible = hide And aElimDays60
        sElimDays90.Visible = hide And aElimDays90
        sPsb.Visible = hide And aPsb
        sCash.Visible = hide And aCash
        ' The always-cash indicator appears only when the cash option is not offered, the client
        ' has no Ntq selection, and the state is not California.
        sCashAlways.Visible = hide And Not aCash And q(0).Ntq = Enums.Ntq.None And Not q(0).State = Enums.State.California
        sMonthlyHhc.Visible = hide And aMonthlyHhc
        sZeroDay.Visible = hide And aZeroDay
        sZeroDayAlways.Visible = hide And aZeroDay
        ' This California-only control follows the monthly HHC availability flag.
        sCFBI.Visible = hide And aMonthlyHhc And q(0).State = Enums.State.California
        sIndemnityNhfAlfHhc.Visible = hide And aIndemnityNhfAlfHhc
        sIndemnityNhfAlf.Visible = hide And aIndemnityNhfAlf
        sIndemnityNhfOnly.Visible = hide And aIndemnityNhfOnly
        sIndemnityNone.Visible = hide And aIndemnityNone
        sInflationCompound25.Visible = hide And aInflationCompound25
        sInflationCompound35.Visible = hide And aInflationCompound35
        sInflationCompound3.Visible = hide And aInflationCompound3
        sInflationCompound45.Visible = hide And aInflationCompound45
        sInflationCompound4.Visible = hide And aInflationCompound4
        sInflationCompound5.Visible = hide And aInflationCompound5
        sInflationGPO.Visible = hide And aInflationGPO
        sInflationNone.Visible = hide And aInflationNone
        sInflationSimple5.Visible = hide And aInflationSimple5
        sInflationStepRate3.Visible = hide And aInflationStepRate3
        sInflationStepRate4.Visible = hide And aInflationStepRate4
        sInflationStepRate5.Visible = hide And aInflationStepRate5
        sInflationYears10Compound5.Visible = hide And aInflationYears10Compound5
        sInflationYears20Compound5.Visible = hide And aInflationYears20Compound5
        sModeAnnual.Visible = hide And aModeAnnual
        sModeMonthly.Visible = hide And aModeMonthly
        sModeQuarterly.Visible = hide And aModeQuarterly
        sModeSemiAnnual.Visible = hide And aModeSemiAnnual
        sInjury.Visible = hide And aInjury
        sRestore.Visible = hide And aRestore
        sSbpn.Visible = hide And aSbpn
        sWar.Visible = hide And aWar
        sPayPeriodLifetime.Visible = hide And aPayPeriodLifetime
        sPayPeriodPay10.Visible = hide And aPayPeriodPay10
        sPayPeriodPay20.Visible = hide And aPayPeriodPay20
        sPayPeriodPayto65.Visible = hide And aPayPeriodPayto65
        sRateclassClassII.Visible = hide And aRateclassClassII
        sRateclassClassI.Visible = hide And aRateclassClassI
        sRateclassClassPreferred.Visible = hide And aRateclassClassPreferred
        sRateclassClassSelect.Visible = hide And aRateclassClassSelect
        sRgNone.Visible = hide And aRgNone
        sRgYears10.Visible = hide And aRgYears10
        sRgYears5.Visible = hide And aRgYears5
        sRgYears6.Visible = hide And aRgYears6
        sRgYears7.Visible = hide And aRgYears7
        sRgYears8.Visible = hide And aRgYears8
        sRgYears9.Visible = hide And aRgYears9
        ' The return-of-premium choices Before Age 65 and None use spouse-specific availability
        ' flags, while Full and Less Claims share the common ones.
        sRopBeforeAge65.Visible = hide And aRopBeforeAge65Spouse
        sRopFull.Visible = hide And aRopFull
        sRopLessClaims.Visible = hide And aRopLessClaims
        sRopNone.Visible = hide And aRopNoneSpouse
        sSecurity.Visible = hide And aSecurity
        sSsb.Visible = hide And aSsb
        sSurviveNone.Visible = hide And aSurviveNone
        sSurviveYears10.Visible = hide And aSurviveYears10
        sSurviveYears7.Visible = hide And aSurviveYears7
        sSurviveYears8.Visible = hide And aSurviveYears8
        ' The policy-maximum and cash-benefit labels, images and dividers, including the
        ' t-prefixed controls, are all driven by aPolicyMax and the hide flag together.
        sPolicyMaxLabel.Visible = hide And aPolicyMax
        sCashBenefitLabel.Visible = hide And aPolicyMax
        sCashImage.Visible = hide And aPolicyMax
        CashBenefitDivider.Visible = hide And aPolicyMax
        CashBenefitDivider1.Visible = hide And aPolicyMax
        tPolicyMaxLabel.Visible = hide And aPolicyMax
        tPolicyMaxImage.Visible = hide And aPolicyMax
        tCashBenefitLabel.Visible = hide And aPolicyMax
        tCashImage.Visible = hide And aPolicyMax
        sRgBuiltIn.Visible = hide And aRgBuiltin
        sGroupNone.Visible = hide And aGroupNone
        sGroup5Percent.Visible = hide And aGroup5Percent
        sGroup10Percent.Visible = hide And aGroup10Percent
        sGroup15Percent.Visible = hide And aGroup15Percent
        sPartnership.Visible = hide And aPartnership
    End Sub
#End Region
#Region "Changed Events"
    ''' <summary>
    ''' For QuoteType Two, the client premium boxes are shown, the total premium images switch to
    ''' the combined client and spouse image, and the spouse controls are shown. Every other quote
    ''' type hides the client premium boxes, puts the client image on the totals, and hides the
    ''' spouse controls. The method ends with a recalc of its own, even when a caller such as
    ''' changeProduct follows it with another recalc.
    ''' </summary>
    Private Sub SpouseChangeCheck()
        If qt = QuoteType.Two Then
            cPremium.Visible = True
            cPremiumImage.Visible = True
            tPremiumImage.Image = CType(ClientSpouseImage.Image.Clone(), System.Drawing.Bitmap)

            cPremiumOld.Visible = True
            cPremiumOldImage.Visible = True
            tPremiumOldImage.Image = CType(ClientSpouseImage.Image.Clone(), System.Drawing.Bitmap)

            ShowHideSpouse(True)
        Else
            cPremium.Visible = False
            cPremiumImage.Visible = False
            tPremiumImage.Image = CType(ClientImage.Image.Clone(), System.Drawing.Bitmap)
            cPremiumOld.Visible = False
            cPremiumOldImage.Visible = False
            tPremiumOldImage.Image = CType(ClientImage.Image.Clone(), System.Drawing.Bitmap)

            ShowHideSpouse(False)
        End If
        recalc()
    End Sub
#End Region
#Region "FUBAR"
    Private Sub debugcontrolnames()
        'First Level Controls - captures Client,Spouse and Tp
        For Each ctrl As Control In Me.Controls
            'Are the children any groupboxes or panels?
            For Each ctrl_child As Control In ctrl.Controls
            Next
        Next
    End Sub

#End Region
End Class
