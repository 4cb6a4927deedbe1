' Decides which coverage choices the quote form offers in each option group (ROP, pay period,
' indemnity, Rg years and Rg built-in), after overriding the caller's flags based on the state and
' product of q(0). Each setXAvailable method stores the final flags in a-prefixed fields. If
' nothing is offered, it hides the group's panel and returns. Otherwise it stacks the offered rows
' 15 apart from Top 21 and shows the c boxes, which pair with index 0, and the s boxes, which pair
' with index 1. Finally, any checked box left on a hidden row is replaced by the first visible
' option through setRop, setPayPeriod, setIndemnity or setRgYears, with init raised by 2 around
' those calls.
Imports DrariNoRateEngine
Imports DrariNoRateEngine.Enums

Partial Public Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

    'This method shows all available ROP coverages
    Public Sub setRopAvailable(ByVal pRopNone As Boolean, ByVal pRopFull As Boolean, ByVal pRopLessClaims As Boolean, ByVal pRopBeforeAge65 As Boolean)
        ' Rows are laid out top-down from 21, and each offered row moves the next one down by 15,
        ' so with None and Full offered None sits at 21 and Full at 36. Rows that are not offered
        ' keep their old Top and are hidden further down.
        Dim CurrentTop As Integer = 21
        ' State rules override the caller's flags before anything is stored or shown; states not
        ' listed keep the flags exactly as passed.
        Select Case q(0).State
            Case DrariNoRateEngine.Enums.State.North_Dakota, DrariNoRateEngine.Enums.State.Pennsylvania ' ND & PA
                ' With all four cleared, the fields are stored as False, the panel is hidden and
                ' the method returns before any checkbox is touched.
                pRopNone = False
                pRopFull = False
                pRopLessClaims = False
                pRopBeforeAge65 = False
            ' Oregon and Arkansas drop Full and LessClaims but leave None and BeforeAge65 as the
            ' caller passed them.
            Case DrariNoRateEngine.Enums.State.Oregon, DrariNoRateEngine.Enums.State.Arkansas
                pRopFull = False
                pRopLessClaims = False
            Case DrariNoRateEngine.Enums.State.Wisconsin
                ' For WISE in Wisconsin, BeforeAge65 becomes the single offering and is set to
                ' True even if the caller passed False; other Wisconsin products keep their flags.
                If q(0).Product = DrariNoRateEngine.Enums.Product.WISE Then
                    pRopNone = False
                    pRopFull = False
                    pRopLessClaims = False
                    pRopBeforeAge65 = True
                End If
        End Select

        ' Age limit for the BeforeAge65 option: 60 in Minnesota and 65 in every other state.
        Dim age65 As Integer
        If q(0).State = DrariNoRateEngine.Enums.State.Minnesota Then
            age65 = 60
        Else
            age65 = 65
        End If

        ' These flags mark that person 1 or person 2 has already reached the limit, so that
        ' person's BeforeAge65 box is hidden and a None box is shown instead. Example: in
        ' Minnesota, a q(0) aged 62 with BeforeAge65 offered and None not offered gives
        ' a65Disable1 = True, because 62 >= 60.
        Dim a65Disable1 As Boolean = False
        Dim a65Disable2 As Boolean = False
        ' When None is offered, both flags stay False, so the BeforeAge65 boxes stay visible
        ' whatever the ages are.
        If pRopBeforeAge65 AndAlso Not pRopNone Then
            If q(0).Age >= age65 Then
                a65Disable1 = True
            End If
            ' q(1) is read only for QuoteType.Two.
            If Me.qt = QuoteType.Two AndAlso q(1).Age >= age65 Then
                a65Disable2 = True
            End If
        End If

        ' Stored after the state overrides and before the early exit, so these fields hold the
        ' final offering even when the panel ends up hidden; the age flags are not part of them.
        aRopNone = pRopNone
        aRopFull = pRopFull
        aRopLessClaims = pRopLessClaims
        aRopBeforeAge65 = pRopBeforeAge65

        ' When nothing is offered, the panel is hidden and the method returns without re-checking
        ' boxes, so a box that was checked stays checked.
        If pRopNone Or pRopFull Or pRopLessClaims Or pRopBeforeAge65 Then
            Me.RopPanel.Visible = True
        Else
            Me.RopPanel.Visible = False
            Exit Sub
        End If

        ' The None row is also placed when either person is over the age limit, giving that person
        ' a choice in place of BeforeAge65. The layout order (None, BeforeAge65, Full, LessClaims)
        ' matches the fallback order used below.
        If pRopNone Or a65Disable1 Or a65Disable2 Then
            RopNoneLabel.Top = CurrentTop
            cRopNone.Top = CurrentTop
            sRopNone.Top = CurrentTop
            CurrentTop += 15
        End If
        If pRopBeforeAge65 Then
            RopBeforeAge65Label.Top = CurrentTop
            cRopBeforeAge65.Top = CurrentTop
            sRopBeforeAge65.Top = CurrentTop
            CurrentTop += 15
        End If
        If pRopFull Then
            RopFullLabel.Top = CurrentTop
            cRopFull.Top = CurrentTop
            sRopFull.Top = CurrentTop
            CurrentTop += 15
        End If
        If pRopLessClaims Then
            RopLessClaimsLabel.Top = CurrentTop
            cRopLessClaims.Top = CurrentTop
            sRopLessClaims.Top = CurrentTop
            CurrentTop += 15
        End If

        ' The label shows if anyone needs the None row, but each box follows its own person.
        ' Example: on a two-person quote with only BeforeAge65 offered and q(1) aged 70, the
        ' label, sRopNone and cRopBeforeAge65 are visible, while cRopNone and sRopBeforeAge65 are
        ' hidden.
        RopNoneLabel.Visible = pRopNone Or a65Disable1 Or a65Disable2
        cRopNone.Visible = pRopNone Or a65Disable1
        sRopNone.Visible = (pRopNone Or a65Disable2) And Me.qt = QuoteType.Two

        ' Full and LessClaims follow the offered flag alone, and their s boxes appear only on
        ' two-person quotes.
        RopFullLabel.Visible = pRopFull
        cRopFull.Visible = pRopFull
        sRopFull.Visible = pRopFull And Me.qt = QuoteType.Two
        RopLessClaimsLabel.Visible = pRopLessClaims
        cRopLessClaims.Visible = pRopLessClaims
        sRopLessClaims.Visible = pRopLessClaims And Me.qt = QuoteType.Two

        RopBeforeAge65Label.Visible = pRopBeforeAge65
        cRopBeforeAge65.Visible = pRopBeforeAge65 And Not a65Disable1
        sRopBeforeAge65.Visible = pRopBeforeAge65 And Not a65Disable2 And Me.qt = QuoteType.Two

        ' aOk turns False when person 1's checked box sits on a row that is now hidden. Each test
        ' is skipped once aOk is False, so the first such box is enough. The Full and LessClaims
        ' rows are tested by their label, which was set to the same value as their c box.
        Dim aOk As Boolean = True
        If aOk And cRopNone.Checked And (Not cRopNone.Visible) Then aOk = False
        If aOk And cRopBeforeAge65.Checked And (Not cRopBeforeAge65.Visible) Then aOk = False
        If aOk And cRopFull.Checked And (Not RopFullLabel.Visible) Then aOk = False
        If aOk And cRopLessClaims.Checked And (Not RopLessClaimsLabel.Visible) Then aOk = False

        ' Person 2 is tested only for QuoteType.Two; on other quotes sOk stays True and no s box
        ' is changed.
        Dim sOk As Boolean = True
        If qt = QuoteType.Two Then
            If sOk And sRopNone.Checked And (Not sRopNone.Visible) Then sOk = False
            If sOk And sRopBeforeAge65.Checked And (Not sRopBeforeAge65.Visible) Then sOk = False
            If sOk And sRopFull.Checked And (Not RopFullLabel.Visible) Then sOk = False
            If sOk And sRopLessClaims.Checked And (Not RopLessClaimsLabel.Visible) Then sOk = False
        End If

        ' Picks the first visible option in the order None, BeforeAge65, Full, LessClaims; each
        ' branch resets aOk, so later branches are skipped. Example: in Oregon, a person 1 who had
        ' Full checked gets None if the caller offered it, else BeforeAge65. init returns to its
        ' entry value after the calls.
        If Not aOk Then
            init += 2
            If Not aOk And cRopNone.Visible Then
                Call setRop(0, Rop.None)
                aOk = True
            End If

            If Not aOk And cRopBeforeAge65.Visible Then
                Call setRop(0, Rop.BeforeAge65)
                aOk = True
            End If
            If Not aOk And RopFullLabel.Visible Then
                Call setRop(0, Rop.Full)
                aOk = True
            End If

            If Not aOk And RopLessClaimsLabel.Visible Then
                Call setRop(0, Rop.LessClaims)
                aOk = True
            End If
            init -= 2
        End If

        ' Same fallback for index 1. None and BeforeAge65 are judged by the s boxes, which depend
        ' on a65Disable2, while Full and LessClaims are judged by their shared labels.
        If Not sOk Then
            init += 2
            If Not sOk And sRopNone.Visible Then
                Call setRop(1, Rop.None)
                sOk = True
            End If
            If Not sOk And sRopBeforeAge65.Visible Then
                Call setRop(1, Rop.BeforeAge65)
                sOk = True
            End If
            If Not sOk And RopFullLabel.Visible Then
                Call setRop(1, Rop.Full)
                sOk = True
            End If
            If Not sOk And RopLessClaimsLabel.Visible Then
                Call setRop(1, Rop.LessClaims)
                sOk = True
            End If
            init -= 2
        End If

        ' These copy the visibility of the s boxes, so on a single-person quote both are False.
        Me.aRopBeforeAge65Spouse = sRopBeforeAge65.Visible
        Me.aRopNoneSpouse = sRopNone.Visible

    End Sub


    'This method shows all available Pay Period coverages
    Public Sub setPayPeriodAvailable(ByVal pPayPeriodLifetime As Boolean, ByVal pPayPeriodPay10 As Boolean, ByVal pPayPeriodPay20 As Boolean, ByVal pPayPeriodPayTo65 As Boolean)
        ' Same layout as the ROP group: with all four options offered, the rows sit at 21, 36, 51
        ' and 66.
        Dim CurrentTop As Integer = 21
        ' Pennsylvania, and WISE in Wisconsin, make Lifetime the single offering and set it to
        ' True even if the caller passed False; every other state and product keeps the caller's
        ' flags.
        Select Case q(0).State
            Case DrariNoRateEngine.Enums.State.Pennsylvania
                pPayPeriodLifetime = True
                pPayPeriodPay10 = False
                pPayPeriodPay20 = False
                pPayPeriodPayTo65 = False
            Case DrariNoRateEngine.Enums.State.Wisconsin
                If q(0).Product = DrariNoRateEngine.Enums.Product.WISE Then
                    pPayPeriodLifetime = True
                    pPayPeriodPay10 = False
                    pPayPeriodPay20 = False
                    pPayPeriodPayTo65 = False
                End If
        End Select

        ' Stored before the early exit, so the fields match the final offering even when the panel
        ' is hidden.
        aPayPeriodLifetime = pPayPeriodLifetime
        aPayPeriodPay10 = pPayPeriodPay10
        aPayPeriodPay20 = pPayPeriodPay20
        aPayPeriodPayto65 = pPayPeriodPayTo65

        ' When nothing is offered, the panel is hidden and the method returns with the checkboxes
        ' untouched.
        If pPayPeriodLifetime Or pPayPeriodPay10 Or pPayPeriodPay20 Or pPayPeriodPayTo65 Then
            Me.PayPeriodPanel.Visible = True
        Else
            Me.PayPeriodPanel.Visible = False
            Exit Sub
        End If

        If pPayPeriodLifetime Then
            PayPeriodLifetimeLabel.Top = CurrentTop
            cPayPeriodLifetime.Top = CurrentTop
            sPayPeriodLifetime.Top = CurrentTop
            CurrentTop += 15
        End If
        If pPayPeriodPay10 Then
            PayPeriodPay10Label.Top = CurrentTop
            cPayPeriodPay10.Top = CurrentTop
            sPayPeriodPay10.Top = CurrentTop
            CurrentTop += 15
        End If
        If pPayPeriodPay20 Then
            PayPeriodPay20Label.Top = CurrentTop
            cPayPeriodPay20.Top = CurrentTop
            sPayPeriodPay20.Top = CurrentTop
            CurrentTop += 15
        End If
        If pPayPeriodPayTo65 Then
            PayPeriodPayto65Label.Top = CurrentTop
            cPayPeriodPayto65.Top = CurrentTop
            sPayPeriodPayto65.Top = CurrentTop
            CurrentTop += 15
        End If

        ' Unlike the ROP group, the c and s boxes follow the same flag, with no quote-type or age
        ' test.
        PayPeriodLifetimeLabel.Visible = pPayPeriodLifetime
        cPayPeriodLifetime.Visible = pPayPeriodLifetime
        sPayPeriodLifetime.Visible = pPayPeriodLifetime

        PayPeriodPay10Label.Visible = pPayPeriodPay10
        cPayPeriodPay10.Visible = pPayPeriodPay10
        sPayPeriodPay10.Visible = pPayPeriodPay10

        PayPeriodPay20Label.Visible = pPayPeriodPay20
        cPayPeriodPay20.Visible = pPayPeriodPay20
        sPayPeriodPay20.Visible = pPayPeriodPay20

        PayPeriodPayto65Label.Visible = pPayPeriodPayTo65
        cPayPeriodPayto65.Visible = pPayPeriodPayTo65
        sPayPeriodPayto65.Visible = pPayPeriodPayTo65

        ' A checked box on a hidden row is detected through its label, whose visibility equals the
        ' box's in this group.
        Dim aOk As Boolean = True
        If aOk And cPayPeriodLifetime.Checked And (Not PayPeriodLifetimeLabel.Visible) Then aOk = False
        If aOk And cPayPeriodPay10.Checked And (Not PayPeriodPay10Label.Visible) Then aOk = False
        If aOk And cPayPeriodPay20.Checked And (Not PayPeriodPay20Label.Visible) Then aOk = False
        If aOk And cPayPeriodPayto65.Checked And (Not PayPeriodPayto65Label.Visible) Then aOk = False

        ' This test runs whatever the quote type, so the index 1 fallback below can also run on a
        ' single-person quote.
        Dim sOk As Boolean = True
        If sOk And sPayPeriodLifetime.Checked And (Not PayPeriodLifetimeLabel.Visible) Then sOk = False
        If sOk And sPayPeriodPay10.Checked And (Not PayPeriodPay10Label.Visible) Then sOk = False
        If sOk And sPayPeriodPay20.Checked And (Not PayPeriodPay20Label.Visible) Then sOk = False
        If sOk And sPayPeriodPayto65.Checked And (Not PayPeriodPayto65Label.Visible) Then sOk = False

        ' The first visible option in the order Lifetime, Pay10, Pay20, PayTo65 is chosen.
        ' Example: in Pennsylvania, a person 1 who had Pay20 checked is moved to Lifetime. init is
        ' raised by 2 around the calls and restored after.
        If Not aOk Then
            init += 2
            If Not aOk And PayPeriodLifetimeLabel.Visible Then
                Call setPayPeriod(0, PayPeriod.Lifetime)
                aOk = True
            End If

            If Not aOk And PayPeriodPay10Label.Visible Then
                Call setPayPeriod(0, PayPeriod.Pay10)
                aOk = True
            End If

            If Not aOk And PayPeriodPay20Label.Visible Then
                Call setPayPeriod(0, PayPeriod.Pay20)
                aOk = True
            End If

            If Not aOk And PayPeriodPayto65Label.Visible Then
                Call setPayPeriod(0, PayPeriod.PayTo65)
                aOk = True
            End If
            init -= 2
        End If

        ' Same fallback for index 1, in the same order.
        If Not sOk Then
            init += 2
            If Not sOk And PayPeriodLifetimeLabel.Visible Then
                Call setPayPeriod(1, PayPeriod.Lifetime)
                sOk = True
            End If

            If Not sOk And PayPeriodPay10Label.Visible Then
                Call setPayPeriod(1, PayPeriod.Pay10)
                sOk = True
            End If

            If Not sOk And PayPeriodPay20Label.Visible Then
                Call setPayPeriod(1, PayPeriod.Pay20)
                sOk = True
            End If

            If Not sOk And PayPeriodPayto65Label.Visible Then
                Call setPayPeriod(1, PayPeriod.PayTo65)
                sOk = True
            End If

            init -= 2
        End If
    End Sub


    'This method shows all available Indemnity coverages
    Public Sub setIndemnityAvailable(ByVal pIndemnityNone As Boolean, ByVal pIndemnityNhfOnly As Boolean, ByVal pIndemnityNhfAlf As Boolean, ByVal pIndemnityNhfAlfHhc As Boolean)
        ' Same stacking from Top 21 in steps of 15, in the order None, NhfOnly, NhfAlf, NhfAlfHhc.
        Dim CurrentTop As Integer = 21
        ' Florida is the single state override here: it removes NhfAlf and NhfAlfHhc and leaves
        ' None and NhfOnly as passed.
        Select Case q(0).State
            Case DrariNoRateEngine.Enums.State.Florida
                pIndemnityNhfAlf = False
                pIndemnityNhfAlfHhc = False
        End Select

        ' Stored before the early exit, so the fields match the final offering even when the panel
        ' is hidden.
        aIndemnityNone = pIndemnityNone
        aIndemnityNhfOnly = pIndemnityNhfOnly
        aIndemnityNhfAlf = pIndemnityNhfAlf
        aIndemnityNhfAlfHhc = pIndemnityNhfAlfHhc

        ' When nothing is offered, the panel is hidden and the method returns without touching the
        ' checkboxes.
        If pIndemnityNone Or pIndemnityNhfOnly Or pIndemnityNhfAlf Or pIndemnityNhfAlfHhc Then
            Me.IndemnityPanel.Visible = True
        Else
            Me.IndemnityPanel.Visible = False
            Exit Sub
        End If

        If pIndemnityNone Then
            IndemnityNoneLabel.Top = CurrentTop
            cIndemnityNone.Top = CurrentTop
            sIndemnityNone.Top = CurrentTop
            CurrentTop += 15
        End If
        If pIndemnityNhfOnly Then
            IndemnityNhfOnlyLabel.Top = CurrentTop
            cIndemnityNhfOnly.Top = CurrentTop
            sIndemnityNhfOnly.Top = CurrentTop
            CurrentTop += 15
        End If
        If pIndemnityNhfAlf Then
            IndemnityNhfAlfLabel.Top = CurrentTop
            cIndemnityNhfAlf.Top = CurrentTop
            sIndemnityNhfAlf.Top = CurrentTop
            CurrentTop += 15
        End If
        If pIndemnityNhfAlfHhc Then
            IndemnityNhfAlfHhcLabel.Top = CurrentTop
            cIndemnityNhfAlfHhc.Top = CurrentTop
            sIndemnityNhfAlfHhc.Top = CurrentTop
            CurrentTop += 15
        End If

        ' The c and s boxes follow the same flag, with no quote-type test.
        IndemnityNoneLabel.Visible = pIndemnityNone
        cIndemnityNone.Visible = pIndemnityNone
        sIndemnityNone.Visible = pIndemnityNone

        IndemnityNhfOnlyLabel.Visible = pIndemnityNhfOnly
        cIndemnityNhfOnly.Visible = pIndemnityNhfOnly
        sIndemnityNhfOnly.Visible = pIndemnityNhfOnly

        IndemnityNhfAlfLabel.Visible = pIndemnityNhfAlf
        cIndemnityNhfAlf.Visible = pIndemnityNhfAlf
        sIndemnityNhfAlf.Visible = pIndemnityNhfAlf

        IndemnityNhfAlfHhcLabel.Visible = pIndemnityNhfAlfHhc
        cIndemnityNhfAlfHhc.Visible = pIndemnityNhfAlfHhc
        sIndemnityNhfAlfHhc.Visible = pIndemnityNhfAlfHhc

        ' aOk and sOk turn False when a checked box lies on a hidden row; the label visibility
        ' stands for the row, since it equals the box visibility here.
        Dim aOk As Boolean = True
        If aOk And cIndemnityNone.Checked And (Not IndemnityNoneLabel.Visible) Then aOk = False
        If aOk And cIndemnityNhfOnly.Checked And (Not IndemnityNhfOnlyLabel.Visible) Then aOk = False
        If aOk And cIndemnityNhfAlf.Checked And (Not IndemnityNhfAlfLabel.Visible) Then aOk = False
        If aOk And cIndemnityNhfAlfHhc.Checked And (Not IndemnityNhfAlfHhcLabel.Visible) Then aOk = False

        Dim sOk As Boolean = True
        If sOk And sIndemnityNone.Checked And (Not IndemnityNoneLabel.Visible) Then sOk = False
        If sOk And sIndemnityNhfOnly.Checked And (Not IndemnityNhfOnlyLabel.Visible) Then sOk = False
        If sOk And sIndemnityNhfAlf.Checked And (Not IndemnityNhfAlfLabel.Visible) Then sOk = False
        If sOk And sIndemnityNhfAlfHhc.Checked And (Not IndemnityNhfAlfHhcLabel.Visible) Then sOk = False

        ' The first visible option in the order None, NhfOnly, NhfAlf, NhfAlfHhc is chosen.
        ' Example: in Florida, a person 1 who had NhfAlfHhc checked, with NhfOnly offered and None
        ' not offered, is moved to NhfOnly.
        If Not aOk Then
            init += 2
            If Not aOk And IndemnityNoneLabel.Visible Then
                Call setIndemnity(0, Indemnity.None)
                aOk = True
            End If

            If Not aOk And IndemnityNhfOnlyLabel.Visible Then
                Call setIndemnity(0, Indemnity.NhfOnly)
                aOk = True
            End If

            If Not aOk And IndemnityNhfAlfLabel.Visible Then
                Call setIndemnity(0, Indemnity.NhfAlf)
                aOk = True
            End If

            If Not aOk And IndemnityNhfAlfHhcLabel.Visible Then
                Call setIndemnity(0, Indemnity.NhfAlfHhc)
                aOk = True
            End If
            init -= 2
        End If

        ' Same fallback for index 1; it runs whatever the quote type.
        If Not sOk Then
            init += 2
            If Not sOk And IndemnityNoneLabel.Visible Then
                Call setIndemnity(1, Indemnity.None)
                sOk = True
            End If

            If Not sOk And IndemnityNhfOnlyLabel.Visible Then
                Call setIndemnity(1, Indemnity.NhfOnly)
                sOk = True
            End If

            If Not sOk And IndemnityNhfAlfLabel.Visible Then
                Call setIndemnity(1, Indemnity.NhfAlf)
                sOk = True
            End If

            If Not sOk And IndemnityNhfAlfHhcLabel.Visible Then
                Call setIndemnity(1, Indemnity.NhfAlfHhc)
                sOk = True
            End If
            init -= 2
        End If
    End Sub


    ''' <summary>
    ''' Handles eight Rg options (None plus 3, 5, 6, 7, 8, 9 and 10 years) with the same override,
    ''' store, layout, show and fallback steps as the other groups.
    ''' </summary>
    Public Sub setRgAvailable(ByVal pRgNone As Boolean, ByVal pRgYears3 As Boolean, ByVal pRgYears5 As Boolean, ByVal pRgYears6 As Boolean, ByVal pRgYears7 As Boolean, ByVal pRgYears8 As Boolean, ByVal pRgYears9 As Boolean, ByVal pRgYears10 As Boolean)
        ' With all eight offered, the rows sit at 21, 36 and so on, up to 21 + 7 × 15 = 126 for
        ' Years10.
        Dim CurrentTop As Integer = 21
        Select Case q(0).State
            ' These five states clear every option, so the panel is hidden and the method returns
            ' after storing the fields.
            Case DrariNoRateEngine.Enums.State.Connecticut, DrariNoRateEngine.Enums.State.Florida, DrariNoRateEngine.Enums.State.Illinois, DrariNoRateEngine.Enums.State.Kentucky, DrariNoRateEngine.Enums.State.Pennsylvania
                pRgNone = False
                pRgYears3 = False
                pRgYears5 = False
                pRgYears6 = False
                pRgYears7 = False
                pRgYears8 = False
                pRgYears9 = False
                pRgYears10 = False
            ' In Tennessee, PlanB clears every option, and Universal gets exactly None and Years3
            ' whatever the caller passed; other products keep the caller's flags.
            Case DrariNoRateEngine.Enums.State.Tennessee
                Select Case q(0).Product
                    Case DrariNoRateEngine.Enums.Product.PlanB
                        pRgNone = False
                        pRgYears3 = False
                        pRgYears5 = False
                        pRgYears6 = False
                        pRgYears7 = False
                        pRgYears8 = False
                        pRgYears9 = False
                        pRgYears10 = False
                    Case DrariNoRateEngine.Enums.Product.Universal
                        pRgNone = True
                        pRgYears3 = True
                        pRgYears5 = False
                        pRgYears6 = False
                        pRgYears7 = False
                        pRgYears8 = False
                        pRgYears9 = False
                        pRgYears10 = False
                End Select

            ' Washington follows the same pattern, except that Universal gets None and Years5.
            Case DrariNoRateEngine.Enums.State.Washington
                Select Case q(0).Product
                    Case DrariNoRateEngine.Enums.Product.PlanB
                        pRgNone = False
                        pRgYears3 = False
                        pRgYears5 = False
                        pRgYears6 = False
                        pRgYears7 = False
                        pRgYears8 = False
                        pRgYears9 = False
                        pRgYears10 = False
                    Case DrariNoRateEngine.Enums.Product.Universal
                        pRgNone = True
                        pRgYears3 = False
                        pRgYears5 = True
                        pRgYears6 = False
                        pRgYears7 = False
                        pRgYears8 = False
                        pRgYears9 = False
                        pRgYears10 = False
                End Select
        End Select

        ' Stored before the early exit, so the fields match the final offering even when the panel
        ' is hidden.
        aRgNone = pRgNone
        aRgYears3 = pRgYears3
        aRgYears5 = pRgYears5
        aRgYears6 = pRgYears6
        aRgYears7 = pRgYears7
        aRgYears8 = pRgYears8
        aRgYears9 = pRgYears9
        aRgYears10 = pRgYears10

        ' When nothing is offered, the panel is hidden and the method returns with the checkboxes
        ' untouched.
        If pRgNone Or pRgYears3 Or pRgYears5 Or pRgYears6 Or pRgYears7 Or pRgYears8 Or pRgYears9 Or pRgYears10 Then
            Me.RgPanel.Visible = True
        Else
            Me.RgPanel.Visible = False
            Exit Sub
        End If

        If pRgNone Then
            RgNoneLabel.Top = CurrentTop
            cRgNone.Top = CurrentTop
            sRgNone.Top = CurrentTop
            CurrentTop += 15
        End If
        If pRgYears3 Then
            RgYears3Label.Top = CurrentTop
            cRgYears3.Top = CurrentTop
            sRgYears3.Top = CurrentTop
            CurrentTop += 15
        End If
        If pRgYears5 Then
            RgYears5Label.Top = CurrentTop
            cRgYears5.Top = CurrentTop
            sRgYears5.Top = CurrentTop
            CurrentTop += 15
        End If
        If pRgYears6 Then
            RgYears6Label.Top = CurrentTop
            cRgYears6.Top = CurrentTop
            sRgYears6.Top = CurrentTop
            CurrentTop += 15
        End If
        If pRgYears7 Then
            RgYears7Label.Top = CurrentTop
            cRgYears7.Top = CurrentTop
            sRgYears7.Top = CurrentTop
            CurrentTop += 15
        End If
        If pRgYears8 Then
            RgYears8Label.Top = CurrentTop
            cRgYears8.Top = CurrentTop
            sRgYears8.Top = CurrentTop
            CurrentTop += 15
        End If
        If pRgYears9 Then
            RgYears9Label.Top = CurrentTop
            cRgYears9.Top = CurrentTop
            sRgYears9.Top = CurrentTop
            CurrentTop += 15
        End If
        If pRgYears10 Then
            RgYears10Label.Top = CurrentTop
            cRgYears10.Top = CurrentTop
            sRgYears10.Top = CurrentTop
            CurrentTop += 15
        End If

        ' Each option's label, c box and s box follow one flag, with no quote-type test.
        RgNoneLabel.Visible = pRgNone
        cRgNone.Visible = pRgNone
        sRgNone.Visible = pRgNone

        RgYears3Label.Visible = pRgYears3
        cRgYears3.Visible = pRgYears3
        sRgYears3.Visible = pRgYears3

        RgYears5Label.Visible = pRgYears5
        cRgYears5.Visible = pRgYears5
        sRgYears5.Visible = pRgYears5

        RgYears6Label.Visible = pRgYears6
        cRgYears6.Visible = pRgYears6
        sRgYears6.Visible = pRgYears6

        RgYears7Label.Visible = pRgYears7
        cRgYears7.Visible = pRgYears7
        sRgYears7.Visible = pRgYears7

        RgYears8Label.Visible = pRgYears8
        cRgYears8.Visible = pRgYears8
        sRgYears8.Visible = pRgYears8

        RgYears9Label.Visible = pRgYears9
        cRgYears9.Visible = pRgYears9
        sRgYears9.Visible = pRgYears9

        RgYears10Label.Visible = pRgYears10
        cRgYears10.Visible = pRgYears10
        sRgYears10.Visible = pRgYears10

        ' A checked box on a hidden row is detected through the row's label.
        Dim aOk As Boolean = True
        If aOk And cRgNone.Checked And (Not RgNoneLabel.Visible) Then aOk = False
        If aOk And cRgYears3.Checked And (Not RgYears3Label.Visible) Then aOk = False
        If aOk And cRgYears5.Checked And (Not RgYears5Label.Visible) Then aOk = False
        If aOk And cRgYears6.Checked And (Not RgYears6Label.Visible) Then aOk = False
        If aOk And cRgYears7.Checked And (Not RgYears7Label.Visible) Then aOk = False
        If aOk And cRgYears8.Checked And (Not RgYears8Label.Visible) Then aOk = False
        If aOk And cRgYears9.Checked And (Not RgYears9Label.Visible) Then aOk = False
        If aOk And cRgYears10.Checked And (Not RgYears10Label.Visible) Then aOk = False

        Dim sOk As Boolean = True
        If sOk And sRgNone.Checked And (Not RgNoneLabel.Visible) Then sOk = False
        If sOk And sRgYears3.Checked And (Not RgYears3Label.Visible) Then sOk = False
        If sOk And sRgYears5.Checked And (Not RgYears5Label.Visible) Then sOk = False
        If sOk And sRgYears6.Checked And (Not RgYears6Label.Visible) Then sOk = False
        If sOk And sRgYears7.Checked And (Not RgYears7Label.Visible) Then sOk = False
        If sOk And sRgYears8.Checked And (Not RgYears8Label.Visible) Then sOk = False
        If sOk And sRgYears9.Checked And (Not RgYears9Label.Visible) Then sOk = False
        If sOk And sRgYears10.Checked And (Not RgYears10Label.Visible) Then sOk = False

        ' The first visible option in ascending order, from None up to Years10, is chosen.
        ' Example: for Washington Universal, a person 1 who had Years10 checked is moved to None.
        ' init is restored to its entry value after the calls.
        If Not aOk Then
            init += 2
            If Not aOk And RgNoneLabel.Visible Then
                Call setRgYears(0, RgYears.None)
                aOk = True
            End If

            If Not aOk And RgYears3Label.Visible Then
                Call setRgYears(0, RgYears.Years3)
                aOk = True
            End If

            If Not aOk And RgYears5Label.Visible Then
                Call setRgYears(0, RgYears.Years5)
                aOk = True
            End If

            If Not aOk And RgYears6Label.Visible Then
                Call setRgYears(0, RgYears.Years6)
                aOk = True
            End If

            If Not aOk And RgYears7Label.Visible Then
                Call setRgYears(0, RgYears.Years7)
                aOk = True
            End If

            If Not aOk And RgYears8Label.Visible Then
                Call setRgYears(0, RgYears.Years8)
                aOk = True
            End If

            If Not aOk And RgYears9Label.Visible Then
                Call setRgYears(0, RgYears.Years9)
                aOk = True
            End If

            If Not aOk And RgYears10Label.Visible Then
                Call setRgYears(0, RgYears.Years10)
                aOk = True
            End If
            init -= 2
        End If

        ' Same fallback for index 1; it runs whatever the quote type.
        If Not sOk Then
            init += 2
            If Not sOk And RgNoneLabel.Visible Then
                Call setRgYears(1, RgYears.None)
                sOk = True
            End If

            If Not sOk And RgYears3Label.Visible Then
                Call setRgYears(1, RgYears.Years3)
                sOk = True
            End If

            If Not sOk And RgYears5Label.Visible Then
                Call setRgYears(1, RgYears.Years5)
                sOk = True
            End If

            If Not sOk And RgYears6Label.Visible Then
                Call setRgYears(1, RgYears.Years6)
                sOk = True
            End If

            If Not sOk And RgYears7Label.Visible Then
                Call setRgYears(1, RgYears.Years7)
                sOk = True
            End If

            If Not sOk And RgYears8Label.Visible Then
                Call setRgYears(1, RgYears.Years8)
                sOk = True
            End If

            If Not sOk And RgYears9Label.Visible Then
                Call setRgYears(1, RgYears.Years9)
                sOk = True
            End If

            If Not sOk And RgYears10Label.Visible Then
                Call setRgYears(1, RgYears.Years10)
                sOk = True
            End If
            init -= 2
        End If
    End Sub
    ''' <summary>
    ''' Shows or hides the built-in Rg label and both boxes from one flag and stores that flag in
    ''' aRgBuiltin. There is no state override, layout, panel toggle or fallback here, so a checked
    ''' box stays checked when it is hidden.
    ''' </summary>
    Private Sub setRgBuiltInAvailable(ByVal pRgBuiltIn As Boolean)
        Me.aRgBuiltin = pRgBuiltIn
        rgBuiltInLabel.Visible = pRgBuiltIn
        cRgBuiltIn.Visible = pRgBuiltIn
        sRgBuiltIn.Visible = pRgBuiltIn
    End Sub
End Class
