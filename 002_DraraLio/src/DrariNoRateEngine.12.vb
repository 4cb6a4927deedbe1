' Adjusts a rating Inputs object in place so that its option fields agree with its State, Product,
' Age and related choices, and also holds a private rounding helper. SetupVerify makes a fixed
' series of passes over the same Inputs: Ntq and Partnership clearing by state, product defaults,
' the Hhc mapping from Psb and HhcPercent, per-state overrides, then the Rg, RgBuiltIn and
' RgBuiltInAdd derivation followed by state-specific Rg overrides. Each pass reads fields that
' earlier passes wrote, and later passes overwrite earlier ones, so changing their order changes
' results. RoundToPenny does not depend on SetupVerify.
#Region " User Object Rate Engine 32 "
Option Explicit On
Option Strict On

Partial Public Class DrariNoRateEngine

#Region " Rounding Functions - Private "

    'Rounding Functions needed for PlanA Benefit Calcs

    Private Function RoundToPenny(ByVal d As Decimal) As Decimal

        ' The sign is split off so the rounding below works on the magnitude only, which makes
        ' halves round away from zero for negative values as well as positive ones.
        Dim sign As Decimal

        If d < 0 Then
            sign = -1
            d = d * -1
        Else
            sign = 1
        End If

        ' Shifts two decimal places, adds one half, truncates with Int and shifts back. For -2.345
        ' the magnitude 2.345 gives 234.5 + 0.5 = 235, then 2.35, and restoring the sign returns
        ' -2.35.
        d = Int((d * 100) + 0.5D) / 100

        Return d * sign

    End Function

#End Region  'Rounding Functions

#Region " Setup Verify Validate and Causal Logic "

    ''' <summary>
    ''' Mutates the passed Inputs and returns nothing. Callers see the adjusted fields on the same
    ''' object.
    ''' </summary>
    Public Sub SetupVerify(ByVal i As Inputs)

        ' Runs before the Ntq check below, so for these states Ntq is already None there and
        ' Partnership is never cleared through the Ntq branch.
        Select Case i.State
            Case Enums.State.Kansas, Enums.State.Minnesota, Enums.State.Washington, _
                 Enums.State.California, Enums.State.Massachusetts
                i.Ntq = Enums.Ntq.None
        End Select

        If (i.Ntq = Enums.Ntq.Yes) Then 'Yes
            'Not to Qualify - Set all other items to no
            i.Partnership = Enums.Partnership.None
        Else
            ' The listed states fall into empty branches and keep the caller's Partnership. Only
            ' states not listed here lose it.
            Select Case i.State
                Case Enums.State.Idaho, Enums.State.South_Dakota
                Case Enums.State.Oregon, Enums.State.Pennsylvania, Enums.State.Virginia
                Case Enums.State.Nebraska, Enums.State.Florida, Enums.State.Kansas
                Case Enums.State.North_Dakota, Enums.State.Minnesota, Enums.State.Colorado
                Case Enums.State.Arkansas, Enums.State.Ohio, Enums.State.Missouri
                Case Else
                    i.Partnership = Enums.Partnership.None
            End Select
        End If

        ' Product defaults come before the state overrides further down, so a state rule such as
        ' Connecticut's Injury reset wins over a product default. Universal matches an empty
        ' branch and keeps the caller's values.
        Select Case i.Product
            Case Enums.Product.PlanA
                i.Psb = Enums.Psb.Yes
                ' For Connecticut and Massachusetts, Cash is not set here and keeps whatever value
                ' the caller supplied.
                If i.State <> Enums.State.Connecticut And _
                   i.State <> Enums.State.Massachusetts Then
                    i.Cash = Enums.Cash.Yes
                End If
                i.RgBuiltInEnabled = Enums.RgBuiltInEnabled.Yes
                i.RgYears = Enums.RgYears.Years5
                i.Indemnity = Enums.Indemnity.None
                i.Rop = Enums.Rop.None
                i.Survive = Enums.Survive.None
                i.Security = Enums.Security.None
                i.Injury = Enums.Injury.None
                i.Restore = Enums.Restore.None
                i.War = Enums.War.None

                ' Checked after Cash is set, so Ntq Yes always ends with Cash None for PlanA,
                ' whatever the state.
                If i.Ntq = Enums.Ntq.Yes Then 'Yes
                    'Not to Qualify - Set all other items to no
                    i.Cash = Enums.Cash.None
                End If
            Case Enums.Product.PlanB
                i.Psb = Enums.Psb.Yes
                If i.State <> Enums.State.Connecticut And _
                   i.State <> Enums.State.Massachusetts Then
                    i.Cash = Enums.Cash.Yes
                End If
                i.RgBuiltInEnabled = Enums.RgBuiltInEnabled.Yes
                i.Indemnity = Enums.Indemnity.None
                i.War = Enums.War.None
                ' The boundary is inclusive: Age 64 gives Injury Yes and Age 65 gives Injury None.
                ' WISE below uses the same threshold.
                If i.Age >= 65 Then
                    i.Injury = Enums.Injury.None
                Else
                    i.Injury = Enums.Injury.Yes
                End If

                If i.Ntq = Enums.Ntq.Yes Then 'Yes
                    'Not to Qualify - Set all other items to no
                    i.Cash = Enums.Cash.None
                End If
            Case Enums.Product.ASCA
                ' ASCA clears Ntq here, after the Partnership step has already used the earlier
                ' Ntq value.
                i.Ntq = Enums.Ntq.None
                i.Psb = Enums.Psb.None
                i.Cash = Enums.Cash.Yes
                i.RgBuiltInEnabled = Enums.RgBuiltInEnabled.Yes
                i.RgYears = Enums.RgYears.Years5
                i.Indemnity = Enums.Indemnity.None
                i.War = Enums.War.None
                i.Injury = Enums.Injury.None
                i.Alf = Enums.Alf.Percent100
            Case Enums.Product.WISE
                i.Ntq = Enums.Ntq.None
                i.Ssb = Enums.Ssb.None
                i.Psb = Enums.Psb.Yes
                i.Cash = Enums.Cash.Yes
                i.RgBuiltInEnabled = Enums.RgBuiltInEnabled.Yes
                i.Indemnity = Enums.Indemnity.None
                i.War = Enums.War.None
                If i.Age >= 65 Then
                    i.Injury = Enums.Injury.None
                Else
                    i.Injury = Enums.Injury.Yes
                End If
                If i.Ntq = Enums.Ntq.Yes Then 'Yes
                    'Not to Qualify - Set all other items to no
                    i.Cash = Enums.Cash.None
                End If
                i.Alf = Enums.Alf.Percent100
            Case Enums.Product.Universal
        End Select

        'HHC Percent = Hhc
        Select Case i.Psb
            ' Must follow the product pass because that pass sets Psb. An HhcPercent value other
            ' than the three listed leaves Hhc unchanged.
            Case Enums.Psb.None
                Select Case i.HhcPercent
                    Case Enums.HhcPercent.Percent50 : i.Hhc = Enums.Hhc.Basic50
                    Case Enums.HhcPercent.Percent100 : i.Hhc = Enums.Hhc.Basic100
                    Case Enums.HhcPercent.Percent150 : i.Hhc = Enums.Hhc.Basic150
                End Select
            Case Enums.Psb.Yes
                Select Case i.HhcPercent
                    Case Enums.HhcPercent.Percent50 : i.Hhc = Enums.Hhc.Professional50
                    Case Enums.HhcPercent.Percent100 : i.Hhc = Enums.Hhc.Professional100
                    Case Enums.HhcPercent.Percent150 : i.Hhc = Enums.Hhc.Professional150
                End Select
        End Select

        ' With zero elimination days, ZeroDay is cleared regardless of any other field.
        If i.Elim = Enums.Elim.Days0 Then i.ZeroDay = Enums.ZeroDay.None

        ' These per-state clears run after the product defaults and override them. For example, a
        ' Maryland WISE case keeps Alf at Percent100 and loses Security.
        Select Case i.State
            Case Enums.State.Connecticut
                i.Injury = Enums.Injury.None
                i.Security = Enums.Security.None
                i.Group = Enums.Group.None
            Case Enums.State.Florida
                i.ZeroDay = Enums.ZeroDay.None
            Case Enums.State.Kansas
                i.Alf = Enums.Alf.Percent100
            Case Enums.State.Maryland
                i.Alf = Enums.Alf.Percent100
                i.Security = Enums.Security.None
            Case Enums.State.Massachusetts
                i.Injury = Enums.Injury.None
            Case Enums.State.Montana
                i.Security = Enums.Security.None
                i.Ssb = Enums.Ssb.None
                i.Survive = Enums.Survive.None
            Case Enums.State.Pennsylvania
                i.Injury = Enums.Injury.None
                i.Rop = Enums.Rop.None
            Case Enums.State.North_Dakota
                i.Rop = Enums.Rop.None
            Case Enums.State.Texas
                i.Security = Enums.Security.None
        End Select

        ' With the built-in option off, Rg mirrors RgYears directly. RgYears Years3 has no case
        ' here, so in that branch Rg keeps its previous value.
        Select Case i.RgBuiltInEnabled
            Case Enums.RgBuiltInEnabled.None
                i.RgBuiltIn = Enums.RgBuiltIn.None
                i.RgBuiltInAdd = Enums.RgBuiltInAdd.None
                Select Case i.RgYears
                    Case Enums.RgYears.None : i.Rg = Enums.Rg.None
                    Case Enums.RgYears.Years5 : i.Rg = Enums.Rg.Years5
                    Case Enums.RgYears.Years6 : i.Rg = Enums.Rg.Years6
                    Case Enums.RgYears.Years7 : i.Rg = Enums.Rg.Years7
                    Case Enums.RgYears.Years8 : i.Rg = Enums.Rg.Years8
                    Case Enums.RgYears.Years9 : i.Rg = Enums.Rg.Years9
                    Case Enums.RgYears.Years10 : i.Rg = Enums.Rg.Years10
                End Select
            ' With the built-in option on, five years are taken as built in and RgBuiltInAdd holds
            ' the years beyond five. For example, RgYears Years8 gives RgBuiltIn Years5 plus
            ' RgBuiltInAdd Years3, and Years3 is treated like Years5 with nothing added.
            Case Enums.RgBuiltInEnabled.Yes
                i.Rg = Enums.Rg.None
                i.RgBuiltIn = Enums.RgBuiltIn.Years5
                Select Case i.RgYears
                    Case Enums.RgYears.None
                        i.RgBuiltIn = Enums.RgBuiltIn.None
                        i.RgBuiltInAdd = Enums.RgBuiltInAdd.None
                    Case Enums.RgYears.Years3, Enums.RgYears.Years5
                        i.RgBuiltInAdd = Enums.RgBuiltInAdd.None
                    Case Enums.RgYears.Years6 : i.RgBuiltInAdd = Enums.RgBuiltInAdd.Years1
                    Case Enums.RgYears.Years7 : i.RgBuiltInAdd = Enums.RgBuiltInAdd.Years2
                    Case Enums.RgYears.Years8 : i.RgBuiltInAdd = Enums.RgBuiltInAdd.Years3
                    Case Enums.RgYears.Years9 : i.RgBuiltInAdd = Enums.RgBuiltInAdd.Years4
                    Case Enums.RgYears.Years10 : i.RgBuiltInAdd = Enums.RgBuiltInAdd.Years5
                End Select
        End Select

        ' Runs after the derivation above and wipes every Rg-related field for these states,
        ' including RgYears and the enabled flag, so nothing from earlier passes survives.
        If (i.State = Enums.State.Florida _
                        Or i.State = Enums.State.Kentucky _
                        Or i.State = Enums.State.Illinois _
                        Or i.State = Enums.State.Pennsylvania _
                        Or i.State = Enums.State.Connecticut) Then
            'Selection is added to rate - Not included
            i.Rg = Enums.Rg.None
            i.RgBuiltIn = Enums.RgBuiltIn.None
            i.RgBuiltInAdd = Enums.RgBuiltInAdd.None
            i.RgYears = Enums.RgYears.None
            i.RgBuiltInEnabled = Enums.RgBuiltInEnabled.None
        End If

        ' For Universal, a missing RgYears clears the Rg fields, and an enabled built-in becomes
        ' three years with no add. If the built-in is not enabled, the values from the derivation
        ' above stay. Every other product is forced to a three-year built-in.
        If (i.State = Enums.State.Tennessee) Then
            ' Still been able to buy an RGE thought DrariNo
            If (i.Product = Enums.Product.Universal) Then
                ' DrariNo Product (which means capped)
                If (i.RgYears = Enums.RgYears.None) Then
                    i.Rg = Enums.Rg.None
                    i.RgBuiltIn = Enums.RgBuiltIn.None
                    i.RgBuiltInAdd = Enums.RgBuiltInAdd.None
                ElseIf (i.RgBuiltInEnabled = Enums.RgBuiltInEnabled.Yes) Then
                    i.Rg = Enums.Rg.None
                    i.RgBuiltIn = Enums.RgBuiltIn.Years3
                    i.RgBuiltInAdd = Enums.RgBuiltInAdd.None
                End If
            Else
                ' AMA Product (rate in, uncapped)
                i.Rg = Enums.Rg.None
                i.RgBuiltIn = Enums.RgBuiltIn.Years3
                i.RgBuiltInAdd = Enums.RgBuiltInAdd.None
                i.RgYears = Enums.RgYears.Years3
                i.RgBuiltInEnabled = Enums.RgBuiltInEnabled.Yes
            End If
        End If

        ' Same structure as the Tennessee block, but with five years instead of three. For a
        ' non-Universal product, RgYears and RgBuiltIn both end at Years5 and the enabled flag
        ' ends as Yes, whatever the caller sent.
        If (i.State = Enums.State.Washington) Then
            ' Still been able to buy an RGE thought DrariNo
            If (i.Product = Enums.Product.Universal) Then
                ' DrariNo Product (which means capped)
                If (i.RgYears = Enums.RgYears.None) Then
                    i.Rg = Enums.Rg.None
                    i.RgBuiltIn = Enums.RgBuiltIn.None
                    i.RgBuiltInAdd = Enums.RgBuiltInAdd.None
                ElseIf (i.RgBuiltInEnabled = Enums.RgBuiltInEnabled.Yes) Then
                    i.Rg = Enums.Rg.None
                    i.RgBuiltIn = Enums.RgBuiltIn.Years5
                    i.RgBuiltInAdd = Enums.RgBuiltInAdd.None
                End If
            Else
                ' AMA Product (rate in, uncapped)
                i.Rg = Enums.Rg.None
                i.RgBuiltIn = Enums.RgBuiltIn.Years5
                i.RgBuiltInAdd = Enums.RgBuiltInAdd.None
                i.RgYears = Enums.RgYears.Years5
                i.RgBuiltInEnabled = Enums.RgBuiltInEnabled.Yes
            End If
        End If
    End Sub


#End Region  'Setup Verify Validate and Causal Logic

End Class
#End Region
