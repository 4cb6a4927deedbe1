' Maps rate-engine enum selections from DrariNoRateEngine into the display text of an
' illustration, and derives the numbers shown beside that text. Most functions are plain lookups.
' When no case matches, they fall back to the shared notelected text, to an empty string, or to
' the type's default of 0. getinflationpercent and getinflationmethod turn one Inflation value
' into the rate and method that getfuturevalue needs to project a value forward.
' getOtherModePremium and getdiscount rerun DrariNoRateEngine.Calculate on the caller's Inputs:
' they snapshot Inputs and Outputs with Copy, change fields, recalculate, and copy the snapshots
' back before returning, so the caller's Inputs is altered while either call runs.
' getAvailableInflations uses the state predicates at the end to build the ordered list of
' inflation choices.
Partial Module generateIllustrations

    ''' <summary>
    ''' Builds the home health care percentage label. With Psb None both figures equal the chosen
    ''' percent; with any other Psb the second figure is doubled, so Percent150 gives "150% / 300%".
    ''' If hhcpercent matches no case the label stays empty.
    ''' </summary>
    Function getbasicprofessionalpercents(ByVal hhcpercent As DrariNoRateEngine.Enums.HhcPercent, ByVal input As DrariNoRateEngine.Inputs) As String

        Dim hhc As String

        Dim nhname As String = getNursingHomeName(input)

        Dim psb As DrariNoRateEngine.Enums.Psb = input.Psb
        hhc = ""
        ' Only None is tested, so every other Psb value, whatever it is, takes the doubled branch.
        If psb = DrariNoRateEngine.Enums.Psb.None Then
            Select Case hhcpercent
                Case DrariNoRateEngine.Enums.HhcPercent.Percent50
                    hhc = " 50% /  50%  of the " & nhname & " Maximum Daily Benefit"
                Case DrariNoRateEngine.Enums.HhcPercent.Percent100
                    hhc = "100% / 100%  of the " & nhname & " Maximum Daily Benefit"
                Case DrariNoRateEngine.Enums.HhcPercent.Percent150
                    hhc = "150% / 150%  of the " & nhname & " Maximum Daily Benefit"
            End Select
        Else
            Select Case hhcpercent
                Case DrariNoRateEngine.Enums.HhcPercent.Percent50
                    hhc = " 50% / 100%  of the " & nhname & " Maximum Daily Benefit"
                Case DrariNoRateEngine.Enums.HhcPercent.Percent100
                    hhc = "100% / 200%  of the " & nhname & " Maximum Daily Benefit"
                Case DrariNoRateEngine.Enums.HhcPercent.Percent150
                    hhc = "150% / 300%  of the " & nhname & " Maximum Daily Benefit"
            End Select
        End If

        ' ASCA keeps only the second figure. Each pattern includes its trailing " / ", and " 50% /
        ' " also has a leading space, so it cannot match inside "150% / ". Example: Psb set,
        ' Percent100, ASCA turns "100% / 200%  of the ..." into "200%  of the ...". The three
        ' Replace calls run one after another, but once one pattern has matched, none of the
        ' others remains in the text.
        If input.Product = DrariNoRateEngine.Enums.Product.ASCA Then
            hhc = Replace(hhc, " 50% / ", "")
            hhc = Replace(hhc, "100% / ", "")
            hhc = Replace(hhc, "150% / ", "")
        End If

        Return hhc

    End Function

    ''' <summary>
    ''' As in the other Yes/not-elected lookups below, only the Yes member yields "Yes"; every other
    ''' value of the enum returns the notelected text.
    ''' </summary>
    Function getmonthlyhomehealthcare(ByVal monthlyhhc As DrariNoRateEngine.Enums.MonthlyHhc) As String
        Select Case monthlyhhc
            Case DrariNoRateEngine.Enums.MonthlyHhc.Yes
                Return "Yes"
        End Select
        Return notelected
    End Function

    Function getwaiverofelimination(ByVal zeroday As DrariNoRateEngine.Enums.ZeroDay) As String
        Select Case zeroday
            Case DrariNoRateEngine.Enums.ZeroDay.Yes
                Return "Yes"
        End Select
        Return notelected
    End Function

    Function getspouseshared(ByVal spouseshared As DrariNoRateEngine.Enums.Ssb) As String
        Select Case spouseshared
            Case DrariNoRateEngine.Enums.Ssb.Yes
                Return "Yes"
        End Select
        Return notelected
    End Function

    Function getspousesecurity(ByVal security As DrariNoRateEngine.Enums.Security) As String
        Select Case security
            Case DrariNoRateEngine.Enums.Security.Yes
                Return "Yes"
        End Select
        Return notelected
    End Function

    ''' <summary>
    ''' Years10 prints plain "Yes", while Years7 and Years8 spell out their term. Any other Survive
    ''' value is shown as not elected.
    ''' </summary>
    Function getspousewaiver(ByVal survive As DrariNoRateEngine.Enums.Survive) As String
        Select Case survive
            Case DrariNoRateEngine.Enums.Survive.Years10
                Return "Yes"
            Case DrariNoRateEngine.Enums.Survive.Years7
                Return "Yes - 7 years"
            Case DrariNoRateEngine.Enums.Survive.Years8
                Return "Yes - 8 years"
        End Select
        Return notelected
    End Function

    ''' <summary>
    ''' rgbuiltinmethod picks the branch. A built-in period of 5 or 3 years has rgbuiltin extra
    ''' years added, so Years3 added to a 5-year built-in prints "8 yrs (5 yrs Built-In)". rg is
    ''' consulted only when there is no built-in period. product matters only when nothing is added:
    ''' Universal reads "N years" instead of "N yrs Built-In". Combinations that match no case
    ''' return the empty string.
    ''' </summary>
    Function getrateguarantee(ByVal rg As DrariNoRateEngine.Enums.Rg, _
                              ByVal rgbuiltinmethod As DrariNoRateEngine.Enums.RgBuiltIn, _
                              ByVal rgbuiltin As DrariNoRateEngine.Enums.RgBuiltInAdd, _
                              ByVal product As DrariNoRateEngine.Enums.Product) As String
        Dim returnstring As String
        returnstring = ""
        Select Case rgbuiltinmethod
            Case DrariNoRateEngine.Enums.RgBuiltIn.Years5
                Select Case rgbuiltin
                    Case DrariNoRateEngine.Enums.RgBuiltInAdd.None
                        If product = DrariNoRateEngine.Enums.Product.Universal Then
                            Return "5 years"
                        Else
                            Return "5 yrs Built-In"
                        End If
                    Case DrariNoRateEngine.Enums.RgBuiltInAdd.Years1
                        Return "6 yrs (5 yrs Built-In)"
                    Case DrariNoRateEngine.Enums.RgBuiltInAdd.Years2
                        Return "7 yrs (5 yrs Built-In)"
                    Case DrariNoRateEngine.Enums.RgBuiltInAdd.Years3
                        Return "8 yrs (5 yrs Built-In)"
                    Case DrariNoRateEngine.Enums.RgBuiltInAdd.Years4
                        Return "9 yrs (5 yrs Built-In)"
                    Case DrariNoRateEngine.Enums.RgBuiltInAdd.Years5
                        Return "10 yrs (5 yrs Built-In)"
                End Select
            Case DrariNoRateEngine.Enums.RgBuiltIn.Years3
                Select Case rgbuiltin
                    Case DrariNoRateEngine.Enums.RgBuiltInAdd.None
                        If product = DrariNoRateEngine.Enums.Product.Universal Then
                            Return "3 years"
                        Else
                            Return "3 yrs Built-In"
                        End If
                    Case DrariNoRateEngine.Enums.RgBuiltInAdd.Years1
                        Return "4 yrs (3 yrs Built-In)"
                    Case DrariNoRateEngine.Enums.RgBuiltInAdd.Years2
                        Return "5 yrs (3 yrs Built-In)"
                    Case DrariNoRateEngine.Enums.RgBuiltInAdd.Years3
                        Return "6 yrs (3 yrs Built-In)"
                    Case DrariNoRateEngine.Enums.RgBuiltInAdd.Years4
                        Return "7 yrs (3 yrs Built-In)"
                    Case DrariNoRateEngine.Enums.RgBuiltInAdd.Years5
                        Return "8 yrs (3 yrs Built-In)"
                End Select
            Case DrariNoRateEngine.Enums.RgBuiltIn.None
                Select Case rg
                    Case DrariNoRateEngine.Enums.Rg.None
                        Return "None"
                    Case DrariNoRateEngine.Enums.Rg.Years5
                        Return "5 years"
                    Case DrariNoRateEngine.Enums.Rg.Years6
                        Return "6 years"
                    Case DrariNoRateEngine.Enums.Rg.Years7
                        Return "7 years"
                    Case DrariNoRateEngine.Enums.Rg.Years8
                        Return "8 years"
                    Case DrariNoRateEngine.Enums.Rg.Years9
                        Return "9 years"
                    Case DrariNoRateEngine.Enums.Rg.Years10
                        Return "10 years"
                End Select
        End Select
        Return returnstring
    End Function

    ''' <summary>
    ''' Numeric counterpart of getrateguarantee: the same branches yield the total guarantee years,
    ''' built-in plus added. For example, a 3-year built-in with Years4 added gives 7. Rg.None gives
    ''' 0, and combinations that match no case fall through to the default Integer value 0.
    ''' </summary>
    Function getRateGuaranteeYears(ByVal rg As DrariNoRateEngine.Enums.Rg, _
                                  ByVal rgbuiltinmethod As DrariNoRateEngine.Enums.RgBuiltIn, _
                                  ByVal rgbuiltin As DrariNoRateEngine.Enums.RgBuiltInAdd, _
                                  ByVal product As DrariNoRateEngine.Enums.Product) As Integer
        Dim returnvalue As Integer
        Select Case rgbuiltinmethod
            Case DrariNoRateEngine.Enums.RgBuiltIn.Years5
                Select Case rgbuiltin
                    Case DrariNoRateEngine.Enums.RgBuiltInAdd.None
                        Return 5
                    Case DrariNoRateEngine.Enums.RgBuiltInAdd.Years1
                        Return 6
                    Case DrariNoRateEngine.Enums.RgBuiltInAdd.Years2
                        Return 7
                    Case DrariNoRateEngine.Enums.RgBuiltInAdd.Years3
                        Return 8
                    Case DrariNoRateEngine.Enums.RgBuiltInAdd.Years4
                        Return 9
                    Case DrariNoRateEngine.Enums.RgBuiltInAdd.Years5
                        Return 10
                End Select
            Case DrariNoRateEngine.Enums.RgBuiltIn.Years3
                Select Case rgbuiltin
                    Case DrariNoRateEngine.Enums.RgBuiltInAdd.None
                        Return 3
                    Case DrariNoRateEngine.Enums.RgBuiltInAdd.Years1
                        Return 4
                    Case DrariNoRateEngine.Enums.RgBuiltInAdd.Years2
                        Return 5
                    Case DrariNoRateEngine.Enums.RgBuiltInAdd.Years3
                        Return 6
                    Case DrariNoRateEngine.Enums.RgBuiltInAdd.Years4
                        Return 7
                    Case DrariNoRateEngine.Enums.RgBuiltInAdd.Years5
                        Return 8
                End Select
            Case DrariNoRateEngine.Enums.RgBuiltIn.None
                Select Case rg
                    Case DrariNoRateEngine.Enums.Rg.None
                        Return 0
                    Case DrariNoRateEngine.Enums.Rg.Years5
                        Return 5
                    Case DrariNoRateEngine.Enums.Rg.Years6
                        Return 6
                    Case DrariNoRateEngine.Enums.Rg.Years7
                        Return 7
                    Case DrariNoRateEngine.Enums.Rg.Years8
                        Return 8
                    Case DrariNoRateEngine.Enums.Rg.Years9
                        Return 9
                    Case DrariNoRateEngine.Enums.Rg.Years10
                        Return 10
                End Select
        End Select
        Return returnvalue
    End Function

    Function getrestoration(ByVal restore As DrariNoRateEngine.Enums.Restore) As String
        Select Case restore
            Case DrariNoRateEngine.Enums.Restore.Yes
                Return "Yes"
        End Select
        Return notelected
    End Function

    ''' <summary>
    ''' Starts from the empty string, so an Rop value not listed below returns "".
    ''' </summary>
    Function getreturnofpremium(ByVal rop As DrariNoRateEngine.Enums.Rop, ByVal product As DrariNoRateEngine.Enums.Product) As String
        Dim ropreturn As String = ""
        Select Case rop
            Case DrariNoRateEngine.Enums.Rop.None
                ropreturn = notelected
            Case DrariNoRateEngine.Enums.Rop.LessClaims
                ropreturn = "Less Claims"
            Case DrariNoRateEngine.Enums.Rop.BeforeAge65
                ' PlanB and WISE show the before-65 return of premium as built in; every other
                ' product gets the plain label.
                If product = DrariNoRateEngine.Enums.Product.PlanB Or product = DrariNoRateEngine.Enums.Product.WISE Then
                    ropreturn = "Before Age 65 - Built-In"
                Else
                    ropreturn = "Before Age 65"
                End If
            Case DrariNoRateEngine.Enums.Rop.Full
                ropreturn = "Full"
        End Select
        Return ropreturn
    End Function

    Function getnonforfeiture(ByVal sbp As DrariNoRateEngine.Enums.Sbpn) As String
        Select Case sbp
            Case DrariNoRateEngine.Enums.Sbpn.Yes
                Return "Yes"
        End Select
        Return notelected
    End Function

    ''' <summary>
    ''' Monthly cash benefit text: units, scaled by the home health care share (0.5, 1 or 1.5),
    ''' times dailybenefit 10. Example: 20 units with Basic150 gives 20 × 1.5 × 10 = 300, shown as
    ''' "$300 per month"; 150 units at 100% show "$1,500 per month". If hhc matches no case,
    ''' monthlybenefit stays 0 and the text reads "$0 per month".
    ''' </summary>
    Function getcashbenefit(ByVal cash As DrariNoRateEngine.Enums.Cash, ByVal hhc As DrariNoRateEngine.Enums.Hhc, ByVal units As Decimal) As String
        Dim dailybenefit As Decimal = 10
        Dim monthlybenefit As Decimal
        Select Case cash
            Case DrariNoRateEngine.Enums.Cash.Yes
                Select Case hhc
                    Case DrariNoRateEngine.Enums.Hhc.Basic50, DrariNoRateEngine.Enums.Hhc.Professional50
                        monthlybenefit = units * 0.5
                    Case DrariNoRateEngine.Enums.Hhc.Basic100, DrariNoRateEngine.Enums.Hhc.Professional100
                        monthlybenefit = units * 1
                    Case DrariNoRateEngine.Enums.Hhc.Basic150, DrariNoRateEngine.Enums.Hhc.Professional150
                        monthlybenefit = units * 1.5
                End Select
                ' The format pattern drops decimals and inserts thousands separators. Assigning to
                ' the function name sets the result, which is returned when the Select ends.
                getcashbenefit = "$" & Format(monthlybenefit * dailybenefit, "##,##0") & " per month"
            Case Else
                getcashbenefit = notelected
        End Select
    End Function

    ''' <summary>
    ''' PlanB and WISE report an elected injury benefit as "Built-In" and every other product as
    ''' "Yes"; an injury value other than Yes is not elected under both.
    ''' </summary>
    Function getinjurybenefit(ByVal injury As DrariNoRateEngine.Enums.Injury, ByVal product As DrariNoRateEngine.Enums.Product) As String
        If product = DrariNoRateEngine.Enums.Product.PlanB Or product = DrariNoRateEngine.Enums.Product.WISE Then
            Select Case injury
                Case DrariNoRateEngine.Enums.Injury.Yes
                    Return "Built-In"
            End Select
        Else
            Select Case injury
                Case DrariNoRateEngine.Enums.Injury.Yes
                    Return "Yes"
            End Select
        End If
        Return notelected
    End Function

    Function getremovalofwar(ByVal war As DrariNoRateEngine.Enums.War) As String
        Select Case war
            Case DrariNoRateEngine.Enums.War.Yes
                Return "Yes"
        End Select
        Return notelected
    End Function

    ''' <summary>
    ''' None maps to notelected, but a value matching no case returns the empty string instead.
    ''' </summary>
    Function getindemnity(ByVal indemnity As DrariNoRateEngine.Enums.Indemnity) As String
        Select Case indemnity
            Case DrariNoRateEngine.Enums.Indemnity.None
                Return notelected
            Case DrariNoRateEngine.Enums.Indemnity.NhfAlf
                Return "NH & ALF"
            Case DrariNoRateEngine.Enums.Indemnity.NhfAlfHhc
                Return "NH, ALF & HHC"
            Case DrariNoRateEngine.Enums.Indemnity.NhfOnly
                Return "NH only"
        End Select
        Return ""
    End Function

    ''' <summary>
    ''' Any Partnership value other than None reads "Yes", so new non-None members would also print
    ''' "Yes".
    ''' </summary>
    Function getpartnership(ByVal partnership As DrariNoRateEngine.Enums.Partnership) As String
        If partnership = DrariNoRateEngine.Enums.Partnership.None Then
            Return "No"
        Else
            Return "Yes"
        End If
    End Function

    ''' <summary>
    ''' Pay periods not listed return the empty string.
    ''' </summary>
    Function getpremiumpaymentperiod(ByVal ppp As DrariNoRateEngine.Enums.PayPeriod) As String
        Select Case ppp
            Case DrariNoRateEngine.Enums.PayPeriod.Lifetime
                Return "Lifetime"
            Case DrariNoRateEngine.Enums.PayPeriod.Pay10
                Return "10 Year Pay"
            Case DrariNoRateEngine.Enums.PayPeriod.Pay20
                Return "20 Year Pay"
            Case DrariNoRateEngine.Enums.PayPeriod.PayTo65
                Return "Pay to Age 65"
        End Select
        Return ""
    End Function


    ''' <summary>
    ''' Projects begvalue forward yeardesired years at percent. It returns begvalue unchanged when
    ''' years is 0, the method is "None" or percent is 0; a negative year count also skips the
    ''' loops. Each year's value is rounded to a whole number with Floor(x + 0.5) before the next
    ''' year, so the rounding carries forward. Example at 100 and 0.05 over 3 years: Compound gives
    ''' 105, 110, 116; Simple gives 105, 110, 115.
    ''' </summary>
    Function getfuturevalue(ByVal begvalue As Decimal, ByVal percent As Decimal, ByVal yeardesired As Integer, Optional ByVal method As String = "Compound") As Decimal
        Dim i As Integer
        Dim value As Decimal = begvalue
        If yeardesired = 0 Or method = "None" Or percent = 0 Then
            Return begvalue
        Else

            ' Compound10 and Compound20 stop growth after 10 or 20 years, so later years return
            ' the year-10 or year-20 value. yeardesired is passed ByVal, so capping it does not
            ' change the caller's variable.
            If method = "Compound10" And yeardesired > 10 Then
                yeardesired = 10
            End If

            If method = "Compound20" And yeardesired > 20 Then
                yeardesired = 20
            End If

            ' "Simple" adds the same begvalue × percent each year. Every other method, including
            ' "Compound10", "Compound20" and the "" that getinflationmethod returns for unlisted
            ' values, compounds on the running value.
            If method = "Simple" Then
                For i = 1 To yeardesired
                    value = Math.Floor(value + (begvalue * percent) + 0.5)
                Next
            Else
                For i = 1 To yeardesired
                    value = Math.Floor(value * (1 + percent) + 0.5)
                Next
            End If
            Return value
        End If

    End Function

    ''' <summary>
    ''' Rate half of an Inflation choice, used together with getinflationmethod. Step-rate and
    ''' limited-year options share the rate of their plain counterpart. None, Gpo and anything
    ''' unlisted give 0, which makes getfuturevalue return the starting value.
    ''' </summary>
    Function getinflationpercent(ByVal bio As DrariNoRateEngine.Enums.Inflation) As Decimal
        Select Case bio
            Case DrariNoRateEngine.Enums.Inflation.Simple5, DrariNoRateEngine.Enums.Inflation.Compound5, DrariNoRateEngine.Enums.Inflation.Years10Compound5, _
                 DrariNoRateEngine.Enums.Inflation.Years20Compound5, DrariNoRateEngine.Enums.Inflation.StepRate5
                Return 0.05D
            Case DrariNoRateEngine.Enums.Inflation.Compound45
                Return 0.045D
            Case DrariNoRateEngine.Enums.Inflation.Compound4, DrariNoRateEngine.Enums.Inflation.StepRate4
                Return 0.04D
            Case DrariNoRateEngine.Enums.Inflation.Compound35
                Return 0.035D
            Case DrariNoRateEngine.Enums.Inflation.Compound3, DrariNoRateEngine.Enums.Inflation.StepRate3
                Return 0.03D
            Case DrariNoRateEngine.Enums.Inflation.Compound25
                Return 0.025D
        End Select
        Return 0
    End Function

    ''' <summary>
    ''' Method string that getfuturevalue branches on. Step-rate options are projected as ordinary
    ''' compounding, and only the two limited-year options get the capped methods.
    ''' </summary>
    Function getinflationmethod(ByVal bio As DrariNoRateEngine.Enums.Inflation) As String
        Select Case bio
            Case DrariNoRateEngine.Enums.Inflation.None, DrariNoRateEngine.Enums.Inflation.Gpo
                Return "None"
            Case DrariNoRateEngine.Enums.Inflation.Simple5
                Return "Simple"
            Case DrariNoRateEngine.Enums.Inflation.Compound5, DrariNoRateEngine.Enums.Inflation.Compound45, DrariNoRateEngine.Enums.Inflation.Compound4, _
                 DrariNoRateEngine.Enums.Inflation.Compound35, DrariNoRateEngine.Enums.Inflation.Compound3, DrariNoRateEngine.Enums.Inflation.Compound25, _
                 DrariNoRateEngine.Enums.Inflation.StepRate5, DrariNoRateEngine.Enums.Inflation.StepRate4, DrariNoRateEngine.Enums.Inflation.StepRate3
                Return "Compound"
            Case DrariNoRateEngine.Enums.Inflation.Years10Compound5
                Return "Compound10"
            Case DrariNoRateEngine.Enums.Inflation.Years20Compound5
                Return "Compound20"
        End Select
        Return ""
    End Function

    ''' <summary>
    ''' Only the three known percentages carry a number; Case Else covers None and any other value
    ''' with a generic header.
    ''' </summary>
    Function getgroupdiscountheader(ByVal group As DrariNoRateEngine.Enums.Group) As String
        Select Case group
            Case DrariNoRateEngine.Enums.Group.Percent5
                Return "5% Association Group Discount"
            Case DrariNoRateEngine.Enums.Group.Percent10
                Return "10% Group Discount"
            Case DrariNoRateEngine.Enums.Group.Percent15
                Return "15% Group Discount"
            Case Else
                Return "Group Discount"
        End Select
    End Function


    Function getmarriagestatus(ByVal mh As DrariNoRateEngine.Enums.Married) As String
        Select Case mh
            Case DrariNoRateEngine.Enums.Married.HouseholdTwoInsured
                Return "Two Person Household"
            Case DrariNoRateEngine.Enums.Married.MarriedOneInsured
                Return "Married - One Insured"
            Case DrariNoRateEngine.Enums.Married.MarriedTwoInsured
                Return "Married - Both Insured"
            Case DrariNoRateEngine.Enums.Married.SingleOneInsured
                Return "Single"
            Case DrariNoRateEngine.Enums.Married.HouseholdOneInsuredMT
                Return "Two Person Household - One Insured"
            Case DrariNoRateEngine.Enums.Married.HouseholdTwoInsuredMT
                Return "Two Person Household - Both Insured"
        End Select
        Return ""
    End Function


    ''' <summary>
    ''' HouseholdTwoInsured and HouseholdTwoInsuredMT share the same header text here, although
    ''' getmarriagestatus labels them differently.
    ''' </summary>
    Function getmarriagehouseholdheader(ByVal mh As DrariNoRateEngine.Enums.Married) As String
        Select Case mh
            Case DrariNoRateEngine.Enums.Married.HouseholdTwoInsured
                Return "Two Person Household Discount-Both Insured"
            Case DrariNoRateEngine.Enums.Married.MarriedOneInsured
                Return "Married - One Insured Discount"
            Case DrariNoRateEngine.Enums.Married.MarriedTwoInsured
                Return "Married - Both Insured Discount"
            Case DrariNoRateEngine.Enums.Married.SingleOneInsured
                Return "Single Discount"
            Case DrariNoRateEngine.Enums.Married.HouseholdOneInsuredMT
                Return "Two Person Household Discount-One Insured"
            Case DrariNoRateEngine.Enums.Married.HouseholdTwoInsuredMT
                Return "Two Person Household Discount-Both Insured"
        End Select
        Return ""
    End Function

    ''' <summary>
    ''' Monthly carries the "BSP/PRD" suffix; modes not listed give the empty string.
    ''' </summary>
    Function getmode(ByVal mode As DrariNoRateEngine.Enums.Mode) As String
        Select Case mode
            Case DrariNoRateEngine.Enums.Mode.Annual
                Return "Annual"
            Case DrariNoRateEngine.Enums.Mode.SemiAnnual
                Return "Semi-Annual"
            Case DrariNoRateEngine.Enums.Mode.Quarterly
                Return "Quarterly"
            Case DrariNoRateEngine.Enums.Mode.Monthly
                Return "Monthly BSP/PRD"
            Case DrariNoRateEngine.Enums.Mode.Payments9
                Return "9 Payments per year"
            Case DrariNoRateEngine.Enums.Mode.Payments10
                Return "10 Payments per year"
            Case DrariNoRateEngine.Enums.Mode.Payments11
                Return "11 Payments per year"
            Case DrariNoRateEngine.Enums.Mode.Payments24
                Return "24 Payments per year"
            Case DrariNoRateEngine.Enums.Mode.Payments26
                Return "26 Payments per year"
            Case DrariNoRateEngine.Enums.Mode.Payments52
                Return "52 Payments per year"
        End Select
        Return ""
    End Function
    ''' <summary>
    ''' Converts the modal premium into a monthly equivalent. Monthly is returned as it stands;
    ''' every other mode is multiplied by its payments per year, divided by 12 and rounded to the
    ''' penny. Example: quarterly 300 gives 300 × 4 / 12 = 100; 26 payments of 50 give 108.33. A
    ''' mode not listed falls off the end and returns the Decimal default 0.
    ''' </summary>
    Function getamounttocollect(ByVal input As DrariNoRateEngine.Inputs, ByVal output As DrariNoRateEngine.Outputs) As Decimal
        If input.Mode = DrariNoRateEngine.Enums.Mode.Monthly Then
            Return output.Total.Modal
        End If
        Select Case input.Mode
            Case DrariNoRateEngine.Enums.Mode.Annual
                Return RoundToPenny(((output.Total.Modal * 1) / 12))
            Case DrariNoRateEngine.Enums.Mode.SemiAnnual
                Return RoundToPenny(((output.Total.Modal * 2) / 12))
            Case DrariNoRateEngine.Enums.Mode.Quarterly
                Return RoundToPenny(((output.Total.Modal * 4) / 12))
            Case DrariNoRateEngine.Enums.Mode.Payments9
                Return RoundToPenny(((output.Total.Modal * 9) / 12))
            Case DrariNoRateEngine.Enums.Mode.Payments10
                Return RoundToPenny(((output.Total.Modal * 10) / 12))
            Case DrariNoRateEngine.Enums.Mode.Payments11
                Return RoundToPenny(((output.Total.Modal * 11) / 12))
            Case DrariNoRateEngine.Enums.Mode.Payments24
                Return RoundToPenny(((output.Total.Modal * 24) / 12))
            Case DrariNoRateEngine.Enums.Mode.Payments26
                Return RoundToPenny(((output.Total.Modal * 26) / 12))
            Case DrariNoRateEngine.Enums.Mode.Payments52
                Return RoundToPenny(((output.Total.Modal * 52) / 12))
        End Select
    End Function

    ''' <summary>
    ''' Computes the premium for a different payment mode. It snapshots both objects, sets
    ''' input.Mode, runs a fresh engine, reads Total.Modal and copies the entry snapshots back
    ''' before returning.
    ''' </summary>
    Function getOtherModePremium(ByVal input As DrariNoRateEngine.Inputs, ByVal output As DrariNoRateEngine.Outputs, ByVal mode As DrariNoRateEngine.Enums.Mode) As Decimal
        Dim saveoutput As New DrariNoRateEngine.Outputs
        saveoutput.Copy(output)
        Dim saveinput As New DrariNoRateEngine.Inputs
        saveinput.Copy(input)

        input.Mode = mode
        Dim calc As New DrariNoRateEngine
        ' Rebinding output only changes the local parameter; the caller keeps its own Outputs
        ' reference.
        output = calc.Calculate(input)
        calc = Nothing

        ' With PrintOldRates False, the inflation-adjusted totals overwrite Total, so the Modal
        ' read below is the adjusted figure. The same step follows every Calculate in getdiscount.
        If input.PrintOldRates = False Then
            output.Total.Annualized = output.TotalWithInflationAdjustment.Annualized
            output.Total.Modal = output.TotalWithInflationAdjustment.Modal
        End If

        Dim modepremium As Decimal = output.Total.Modal

        input.Copy(saveinput)
        output.Copy(saveoutput)

        saveoutput = Nothing
        saveinput = Nothing
        Return modepremium

    End Function

    ''' <summary>
    ''' Returns one share of the premium difference produced by the group, rate-class and marital
    ''' discounts, chosen by whichOne: "married", "group" or "rateclass", with any other text giving
    ''' 0. It prices the policy with every applying discount removed at once, takes the difference
    ''' from the modal premium in output at entry, and splits that difference in proportion to each
    ''' discount's factor.
    ''' </summary>
    Function getdiscount(ByVal input As DrariNoRateEngine.Inputs, ByVal output As DrariNoRateEngine.Outputs, ByVal whichOne As String) As Decimal
        'variables for saving user's original selections
        Dim ddg As Decimal = 0
        Dim dgr As Decimal = 0
        Dim dmh As Decimal = 0
        Dim count As Integer = 0
        Dim discount As Decimal = 0

        Dim savegroup As DrariNoRateEngine.Enums.Group
        Dim savemarried As DrariNoRateEngine.Enums.Married
        Dim saveclass As DrariNoRateEngine.Enums.Rateclass
        Dim saveoutput As New DrariNoRateEngine.Outputs
        saveoutput.Copy(output)
        Dim saveinput As New DrariNoRateEngine.Inputs
        saveinput.Copy(input)

        ' The save* values start as the caller's selections and are reset to their no-discount
        ' value only for discounts found to apply, so the final Calculate removes exactly those.
        savegroup = saveinput.Group
        savemarried = saveinput.Married
        saveclass = saveinput.Rateclass

        'get no discount premium
        Dim calc As New DrariNoRateEngine
        ' Each probe changes one field, recalculates, then copies saveinput back, so the next
        ' probe starts from the original selections. A probe's result is used only for the nonzero
        ' premium check.
        input.Group = DrariNoRateEngine.Enums.Group.None
        output = calc.Calculate(input)
        input.Copy(saveinput)
        ' PrintOldRates is read after the restore, so this is the caller's setting.
        If input.PrintOldRates = False Then
            output.Total.Annualized = output.TotalWithInflationAdjustment.Annualized
            output.Total.Modal = output.TotalWithInflationAdjustment.Modal
        End If

        ' Group counts only when one was selected and the probe premium is nonzero; its weight
        ' comes from getgroupfactor.
        If output.Total.Modal <> 0 And saveinput.Group <> DrariNoRateEngine.Enums.Group.None Then
            ddg = getgroupfactor(saveinput.Group)
            count += 1
            savegroup = DrariNoRateEngine.Enums.Group.None
        End If

        ' ClassSelect is the undiscounted class; only ClassPreferred counts, with weight 0.15 from
        ' getrateclassfactor.
        input.Rateclass = DrariNoRateEngine.Enums.Rateclass.ClassSelect
        output = calc.Calculate(input)
        input.Copy(saveinput)
        If input.PrintOldRates = False Then
            output.Total.Annualized = output.TotalWithInflationAdjustment.Annualized
            output.Total.Modal = output.TotalWithInflationAdjustment.Modal
        End If

        If output.Total.Modal <> 0 And saveinput.Rateclass = DrariNoRateEngine.Enums.Rateclass.ClassPreferred Then
            dgr = getrateclassfactor(saveinput.Rateclass)
            count += 1
            saveclass = DrariNoRateEngine.Enums.Rateclass.ClassSelect
        End If

        ' SingleOneInsured is treated as no marital discount; any other status contributes its
        ' getmarriedfactor weight.
        input.Married = DrariNoRateEngine.Enums.Married.SingleOneInsured
        output = calc.Calculate(input)
        input.Copy(saveinput)
        If input.PrintOldRates = False Then
            output.Total.Annualized = output.TotalWithInflationAdjustment.Annualized
            output.Total.Modal = output.TotalWithInflationAdjustment.Modal
        End If

        If output.Total.Modal <> 0 And saveinput.Married <> DrariNoRateEngine.Enums.Married.SingleOneInsured Then
            dmh = getmarriedfactor(saveinput.Married)
            count += 1
            savemarried = DrariNoRateEngine.Enums.Married.SingleOneInsured
        End If

        ' The guard keeps the shared denominator dmh + dgr + ddg nonzero. Example: Percent10
        ' (0.1), ClassPreferred (0.15) and MarriedTwoInsured (0.35) sum to 0.6. If the entry modal
        ' is 800 and the undiscounted one 1200, the difference is -400. "married" then gets -400 ×
        ' 0.35 / 0.6 = -233.33, "group" gets -66.67 and "rateclass" gets -100. The shares are
        ' negative whenever removing discounts raises the premium.
        If count <> 0 And ddg + dgr + dmh <> 0 Then
            input.Rateclass = saveclass
            input.Married = savemarried
            input.Group = savegroup
            output = calc.Calculate(input)
            input.Copy(saveinput)
            If input.PrintOldRates = False Then
                output.Total.Annualized = output.TotalWithInflationAdjustment.Annualized
                output.Total.Modal = output.TotalWithInflationAdjustment.Modal
            End If
            Select Case whichOne
                Case "married"
                    discount = RoundToPenny(((saveoutput.Total.Modal - output.Total.Modal) * (dmh / (dmh + dgr + ddg))))
                Case "group"
                    discount = RoundToPenny(((saveoutput.Total.Modal - output.Total.Modal) * (ddg / (dmh + dgr + ddg))))
                Case "rateclass"
                    discount = RoundToPenny(((saveoutput.Total.Modal - output.Total.Modal) * (dgr / (dmh + dgr + ddg))))
            End Select
        Else
            discount = 0
        End If

        'replace original settings
        input.Copy(saveinput)

        output.Copy(saveoutput)
        saveoutput = Nothing
        saveinput = Nothing

        calc = Nothing

        Return discount

    End Function

    ''' <summary>
    ''' Discount weight per group; a Group value not listed falls off the end and returns the
    ''' Decimal default 0.
    ''' </summary>
    Function getgroupfactor(ByVal group As DrariNoRateEngine.Enums.Group) As Decimal
        Select Case group
            Case DrariNoRateEngine.Enums.Group.None
                Return 0
            Case DrariNoRateEngine.Enums.Group.Percent5
                Return 0.05D
            Case DrariNoRateEngine.Enums.Group.Percent10
                Return 0.1D
            Case DrariNoRateEngine.Enums.Group.Percent15
                Return 0.15D
        End Select
    End Function

    Function getrateclassfactor(ByVal rate As DrariNoRateEngine.Enums.Rateclass) As Decimal
        If rate = DrariNoRateEngine.Enums.Rateclass.ClassPreferred Then
            Return 0.15D
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Marital discount weights; SingleOneInsured and any unlisted value give 0, so they never add
    ''' to the split.
    ''' </summary>
    Function getmarriedfactor(ByVal marr As DrariNoRateEngine.Enums.Married) As Decimal
        Select Case marr
            Case DrariNoRateEngine.Enums.Married.SingleOneInsured
                Return 0
            Case DrariNoRateEngine.Enums.Married.HouseholdTwoInsured
                Return 0.1D
            Case DrariNoRateEngine.Enums.Married.MarriedOneInsured
                Return 0.15D
            Case DrariNoRateEngine.Enums.Married.MarriedTwoInsured
                Return 0.35D
            Case DrariNoRateEngine.Enums.Married.HouseholdOneInsuredMT
                Return 0.1D
            Case DrariNoRateEngine.Enums.Married.HouseholdTwoInsuredMT
                Return 0.2D
        End Select
    End Function
    ''' <summary>
    ''' Rounds half away from zero to two decimals by rounding the magnitude and reapplying the
    ''' sign. Example: 1.125 gives 1.13 and -1.125 gives -1.13. Without the sign step, Int would
    ''' take -112.5 + 0.5 = -112 and give -1.12.
    ''' </summary>
    Private Function RoundToPenny(ByVal d As Decimal) As Decimal
        Dim sign As Decimal = 1
        If d < 0 Then
            sign = -1
            d = d * -1.0
        End If
        d = Int((d * 100.0) + 0.5) / 100.0
        Return d * sign
    End Function

    ''' <summary>
    ''' Builds the inflation choices in display order; a Collection returns them in insertion order,
    ''' starting at index 1. Because And binds tighter than Or, the first test reads PlanA Or ((ASCA
    ''' Or PlanB) And (Ssb Yes Or a limited pay period)), so PlanA always starts with None. Other
    ''' products start with Gpo in states that canHaveGPO allows, otherwise with None.
    ''' </summary>
    Function getAvailableInflations(ByVal input As DrariNoRateEngine.Inputs) As Microsoft.VisualBasic.Collection
        Dim availableInflations As New Microsoft.VisualBasic.Collection
        If input.Product = DrariNoRateEngine.Enums.Product.PlanA Or (input.Product = DrariNoRateEngine.Enums.Product.ASCA Or input.Product = DrariNoRateEngine.Enums.Product.PlanB) _
            And (input.Ssb = DrariNoRateEngine.Enums.Ssb.Yes Or input.PayPeriod <> DrariNoRateEngine.Enums.PayPeriod.Lifetime) Then
            availableInflations.Add(DrariNoRateEngine.Enums.Inflation.None)
        ElseIf canHaveGPO(input.State) Then
            ' In a state that allows GPO, WISE gets no leading option at all, so its list starts
            ' with Simple5 or the compound rates.
            If input.Product <> DrariNoRateEngine.Enums.Product.WISE Then
                availableInflations.Add(DrariNoRateEngine.Enums.Inflation.Gpo)
            End If
        Else
            availableInflations.Add(DrariNoRateEngine.Enums.Inflation.None)
        End If

        If canHaveSimpleInflation(input.State) Then
            availableInflations.Add(DrariNoRateEngine.Enums.Inflation.Simple5)
        End If

        ' When canHaveNon5Inflation allows them, the lower compound rates are added in ascending
        ' order from 2.5% to 4.5%, ahead of 5%.
        If canHaveNon5Inflation(input.State) Then
            availableInflations.Add(DrariNoRateEngine.Enums.Inflation.Compound25)
            availableInflations.Add(DrariNoRateEngine.Enums.Inflation.Compound3)
            availableInflations.Add(DrariNoRateEngine.Enums.Inflation.Compound35)
            availableInflations.Add(DrariNoRateEngine.Enums.Inflation.Compound4)
            availableInflations.Add(DrariNoRateEngine.Enums.Inflation.Compound45)
        End If

        ' Compound5 is added unconditionally, so the collection is never empty.
        availableInflations.Add(DrariNoRateEngine.Enums.Inflation.Compound5)

        ' Years10Compound5 is withheld in Tennessee, Pennsylvania, Connecticut and Indiana and for
        ' ASCA; Years20Compound5 is withheld only in Connecticut and Indiana.
        If input.State <> DrariNoRateEngine.Enums.State.Tennessee And input.State <> DrariNoRateEngine.Enums.State.Pennsylvania _
            And input.State <> DrariNoRateEngine.Enums.State.Connecticut And input.State <> DrariNoRateEngine.Enums.State.Indiana _
            And input.Product <> DrariNoRateEngine.Enums.Product.ASCA Then
            availableInflations.Add(DrariNoRateEngine.Enums.Inflation.Years10Compound5)
        End If

        If input.State <> DrariNoRateEngine.Enums.State.Connecticut And input.State <> DrariNoRateEngine.Enums.State.Indiana Then
            availableInflations.Add(DrariNoRateEngine.Enums.Inflation.Years20Compound5)
        End If

        Return availableInflations
    End Function

    ''' <summary>
    ''' Returns False only for Oregon, Pennsylvania, Connecticut, Indiana and Florida; every other
    ''' state may offer GPO.
    ''' </summary>
    Function canHaveGPO(ByVal state As DrariNoRateEngine.Enums.State) As Boolean
        If state <> DrariNoRateEngine.Enums.State.Oregon And state <> DrariNoRateEngine.Enums.State.Pennsylvania _
            And state <> DrariNoRateEngine.Enums.State.Connecticut And state <> DrariNoRateEngine.Enums.State.Indiana _
            And state <> DrariNoRateEngine.Enums.State.Florida Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Only Delaware and Wisconsin lose the simple 5% option.
    ''' </summary>
    Function canHaveSimpleInflation(ByVal state As DrariNoRateEngine.Enums.State) As Boolean
        If state <> DrariNoRateEngine.Enums.State.Delaware And state <> DrariNoRateEngine.Enums.State.Wisconsin Then
            Return True
        End If
        Return False
    End Function

End Module
