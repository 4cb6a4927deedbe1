' Fills the "breakEven" table of a quote dataset and supplies helpers that turn DrariNoRateEngine
' enum values and amounts into the text and figures a DevExpress XtraReports illustration prints.
' createData_BreakEvenPage builds one row per illustrated year, using the rate engine's totals and
' the header strings from the helpers below. The remaining functions are stateless lookups or
' small formulas, called both from that method and from other report code. The break-even method
' snapshots its Inputs argument at entry and copies it back after each Calculate call and again at
' exit.
Imports DevExpress.XtraReports.UI

Partial Module generateIllustrations
    ''' <summary>
    ''' Adds rows to ds.Tables("breakEven") for years 1 to 5 and then 10 to 40 in steps of 5,
    ''' stopping at any year that would take the insured past age 95. Each row has the inflated
    ''' daily benefit for that year and the number of claim days needed to pay back the premiums
    ''' paid so far. A row is added only when those days fit within the benefit period from
    ''' getmaxdays. For example, at age 70 the years are 1–5, 10, 15, 20 and 25, since 70 + 30
    ''' exceeds 95.
    ''' </summary>
    Private Sub createData_BreakEvenPage(ByRef ds As dsOneQuote, ByVal first As String, ByVal last As String, ByVal input As DrariNoRateEngine.Inputs, ByVal whichone As Integer, ByVal quoteName As String)

        ' Snapshot of the caller's inputs, used for the header text and to restore input after
        ' every Calculate call.
        Dim origInput As New DrariNoRateEngine.Inputs
        origInput.Copy(input)
        Dim output As New DrariNoRateEngine.Outputs
        Dim R As New DrariNoRateEngine

        ' Text is the same on every row, so the report can bind the description from any row of
        ' the table.
        Dim report_description As String = "The ""Future Daily Benefit/Cost of Care"" shows the value of the policy's ""Nursing Home Daily Benefit"" over time based on the Nursing Home Daily Benefit and Inflation Option selected, as indicated at the top of this page. This illustration assumes that actual covered expenses are equal to or greater than your Nursing Home Daily Benefit and that the full Nursing Home Daily Benefit is paid for each day on claim.  The ""Days on Claim to Recover Premium Paid"" figures are calculated by taking the product of the ""Annualized Premium"" multiplied by the ""Years Premium Paid"" divided by the ""Future Daily Benefit/Cost of Care""."

        ' Headers are built once from the snapshot and copied into each row, since every row of
        ' one quote shows the same header block.
        Dim header_designed_for As String = "Designed for:  " & getfullname(first, last, whichone) & " - Age: " & origInput.Age.ToString()
        Dim header_benefit_multiplier As String = "Benefit Multiplier:  " & getbenefitmultiplier(origInput.Benefit)
        Dim header_nursing_home_mdb As String = getNursingHomeName(input) & " Daily Benefit:  Up to " & getnursinghomemdb(origInput.Units)
        Dim header_rate_class As String = "Rate Classification:  " & getrateclass(origInput.Rateclass)
        Dim header_elimination_period As String = "Elimination Period:  " & geteliminationperiod(origInput.Elim, origInput.ZeroDay, origInput.State)
        Dim header_inflation_protection As String = "Inflation Protection:  " & getinflationprotection(origInput.Inflation, origInput.Product, origInput.State, origInput.Ntq, origInput.Group)
        Dim header_mode As String = "Mode:  " & getmode(origInput.Mode)

        Dim inflatedVal As Decimal
        Dim inflationOption As DrariNoRateEngine.Enums.Inflation = input.Inflation
        ' Premium-paying years and the benefit-period limit in days do not change between years,
        ' so they are fetched once before the loops.
        Dim yearsLeftToPay As Integer = getYearsToPay(input.PayPeriod, input.Age)
        Dim maxDays As Integer = getmaxdays(input.Benefit)
        Dim daysToRecover As Decimal

        ' x is the number of years from now being illustrated; it feeds both the inflation
        ' projection and the premium total.
        Dim x As Integer = 1
        'do the first 5 years
        While x <= 5
            ' Years that would reach past age 95 are skipped entirely, so no row is created for
            ' them.
            If input.Age + x <= 95 Then
                Dim r2 As DataRow = ds.Tables("breakEven").NewRow()
                r2("header_designed_for") = header_designed_for
                r2("header_benefit_multiplier") = header_benefit_multiplier
                r2("header_nursing_home_mdb") = header_nursing_home_mdb
                r2("header_rate_class") = header_rate_class
                r2("header_elimination_period") = header_elimination_period
                r2("header_inflation_protection") = header_inflation_protection
                r2("header_mode") = header_mode
                r2("quoteName") = quoteName

                ' The premium is recalculated on every pass from the same input, and the input is
                ' then copied back from the snapshot so every pass starts from identical values.
                output = R.Calculate(input)
                input.Copy(origInput)  'bring it back to original value..
                ' When PrintOldRates is False, the inflation-adjusted totals replace the plain
                ' totals, so both the printed premium and the break-even days use the adjusted
                ' figures.
                If input.PrintOldRates = False Then
                    output.Total.Annualized = output.TotalWithInflationAdjustment.Annualized
                    output.Total.Modal = output.TotalWithInflationAdjustment.Modal
                End If

                ' Projects the daily benefit x years ahead from the starting units with the chosen
                ' inflation rate and method; the division below uses this unrounded value, while
                ' the row shows it rounded to whole dollars.
                inflatedVal = getfuturevalue(input.Units, getinflationpercent(inflationOption), x, getinflationmethod(inflationOption))
                r2("future_daily_benefit") = Format(inflatedVal, "$##,##0")
                ' While premiums are still being paid in year x, the premium total is annual
                ' premium times x. For example, 1,234.56 × 3 = 3,703.68, divided by a daily
                ' benefit of 180 gives 20.58, and Math.Ceiling makes it 21 days. A zero
                ' inflatedVal would make the Decimal division throw.
                If yearsLeftToPay >= x Then
                    'this person will pay their premiums as of "today"
                    'in "x" years.  We need to know the annual premium by looking at the "mode".
                    '* 12 by modal, * 6 by semi, * 3 by quarter, * 1 by annual
                    daysToRecover = Math.Ceiling(RoundToPenny(output.Total.Annualized * x) / inflatedVal)
                    r2("annualized_premium") = Format(output.Total.Annualized, "#,##0.00")
                Else
                    ' Once x passes the paying years, the total is frozen at annual premium times
                    ' yearsLeftToPay, and the premium cell is left blank to show that no more
                    ' premium is due.
                    daysToRecover = Math.Ceiling(RoundToPenny(output.Total.Annualized * yearsLeftToPay) / inflatedVal)
                    'or they've paid all the premiums they will ever pay.
                    r2("annualized_premium") = ""
                End If

                r2("days_to_recover") = daysToRecover.ToString()
                r2("years") = x.ToString()
                r2("yearsorder") = x
                r2("report_description") = report_description
                ' Rows whose payback needs more days than the benefit period allows are dropped.
                ' The row from NewRow is discarded without ever joining the table.
                If daysToRecover <= maxDays Then
                    ds.Tables("breakEven").Rows.Add(r2)
                End If

                r2 = Nothing
            End If
            x += 1
        End While
        'now do the next 35 years in increment of 5 years
        x = 10
        While x <= 40
            ' Same age-95 cut-off as in the first loop.
            If input.Age + x <= 95 Then
                Dim r2 As DataRow = ds.Tables("breakEven").NewRow()
                r2("header_designed_for") = header_designed_for
                r2("header_benefit_multiplier") = header_benefit_multiplier
                r2("header_nursing_home_mdb") = header_nursing_home_mdb
                r2("header_rate_class") = header_rate_class
                r2("header_elimination_period") = header_elimination_period
                r2("header_inflation_protection") = header_inflation_protection
                r2("header_mode") = header_mode
                r2("quoteName") = quoteName

                ' Same recalculate-and-restore step as in the first loop, so the first loop's
                ' calls leave nothing behind in input.
                output = R.Calculate(input)
                input.Copy(origInput)  'bring it back to original value..
                If input.PrintOldRates = False Then
                    output.Total.Annualized = output.TotalWithInflationAdjustment.Annualized
                    output.Total.Modal = output.TotalWithInflationAdjustment.Modal
                End If

                inflatedVal = getfuturevalue(input.Units, getinflationpercent(inflationOption), x, getinflationmethod(inflationOption))
                r2("future_daily_benefit") = Format(inflatedVal, "$##,##0")
                ' Same premium total rule as in the first loop: annual premium times x while
                ' paying, otherwise times yearsLeftToPay.
                If yearsLeftToPay >= x Then
                    'this person will pay their premiums as of "today"
                    'in "x" years.  We need to know the annual premium by looking at the "mode".
                    '* 12 by modal, * 6 by semi, * 3 by quarter, * 1 by annual
                    daysToRecover = Math.Ceiling(RoundToPenny(output.Total.Annualized * x) / inflatedVal)
                    r2("annualized_premium") = Format(output.Total.Annualized, "#,##0.00")
                Else
                    daysToRecover = Math.Ceiling(RoundToPenny(output.Total.Annualized * yearsLeftToPay) / inflatedVal)
                    'or they've paid all the premiums they will ever pay.
                    r2("annualized_premium") = ""
                End If

                r2("days_to_recover") = daysToRecover.ToString()
                r2("years") = x.ToString()
                r2("yearsorder") = x
                r2("report_description") = report_description
                ' Same benefit-period filter as in the first loop.
                If daysToRecover <= maxDays Then
                    ds.Tables("breakEven").Rows.Add(r2)
                End If

                r2 = Nothing
            End If
            x += 5
        End While

        ' Final restore leaves the caller's Inputs object holding the values it had on entry.
        input.Copy(origInput)
        origInput = Nothing
    End Sub
#Region "special LTC functions to get data needed on report"
    ''' <summary>
    ''' Adds up the Height of each visible XRControl found by enumerating the report; hidden
    ''' controls add nothing, and a report with no controls gives 0.
    ''' </summary>
    Private Function getReportHeight(ByVal report As XtraReport) As Integer
        Dim myheight As Integer = 0
        For Each c As XRControl In report
            If c.Visible = True Then myheight += c.Height
        Next
        getReportHeight = myheight
    End Function
    ''' <summary>
    ''' Counts the premium years left from currentAge. For Lifetime it is toAge minus currentAge,
    ''' which can be negative past toAge. For Pay10 and Pay20 it is the limit minus the years since
    ''' issue, never below 0; for example, issue age 60 and current age 63 on Pay10 gives 7. For
    ''' PayTo65 it counts down to 65. Any other pay period falls out of the Select with no Return,
    ''' so the function gives the Integer default of 0.
    ''' </summary>
    Public Function getYearsLeftToPay(ByVal payperiod As DrariNoRateEngine.Enums.PayPeriod, ByVal issueAge As Integer, ByVal currentAge As Integer, Optional ByVal toAge As Integer = 85) As Integer
        Select Case payperiod
            Case DrariNoRateEngine.Enums.PayPeriod.Lifetime
                Return toAge - currentAge
            Case DrariNoRateEngine.Enums.PayPeriod.Pay10
                If currentAge - issueAge >= 10 Then
                    Return 0
                Else
                    Return 10 - (currentAge - issueAge)
                End If
            Case DrariNoRateEngine.Enums.PayPeriod.Pay20
                If currentAge - issueAge >= 20 Then
                    Return 0
                Else
                    Return 20 - (currentAge - issueAge)
                End If
            Case DrariNoRateEngine.Enums.PayPeriod.PayTo65
                If currentAge >= 65 Then
                    Return 0
                Else
                    Return 65 - currentAge
                End If
            Case Else

        End Select
    End Function
    ''' <summary>
    ''' Steps one class down: Preferred to Select, Select to ClassI, ClassI to ClassII. ClassII and
    ''' any other value wrap back to Preferred.
    ''' </summary>
    Public Function getNextWorseRateClass(ByVal rate As DrariNoRateEngine.Enums.Rateclass) As DrariNoRateEngine.Enums.Rateclass
        Select Case rate
            Case DrariNoRateEngine.Enums.Rateclass.ClassPreferred
                Return DrariNoRateEngine.Enums.Rateclass.ClassSelect
            Case DrariNoRateEngine.Enums.Rateclass.ClassSelect
                Return DrariNoRateEngine.Enums.Rateclass.ClassI
            Case DrariNoRateEngine.Enums.Rateclass.ClassI
                Return DrariNoRateEngine.Enums.Rateclass.ClassII
            Case Else
                Return DrariNoRateEngine.Enums.Rateclass.ClassPreferred

        End Select
    End Function

    ''' <summary>
    ''' ASCA and PlanA share one display name; products not listed give an empty string.
    ''' </summary>
    Public Function getProductName(ByVal p As DrariNoRateEngine.Enums.Product) As String
        Select Case p
            Case DrariNoRateEngine.Enums.Product.ASCA, DrariNoRateEngine.Enums.Product.PlanA
                Return "Assured Solutions"
            Case DrariNoRateEngine.Enums.Product.PlanB
                Return "Assured Solutions Plus"
            Case DrariNoRateEngine.Enums.Product.Universal
                Return "Universal"
            Case DrariNoRateEngine.Enums.Product.WISE
                Return "Assured Solutions Plus - WI State Employees"
        End Select
        Return ""
    End Function


    ''' <summary>
    ''' Only Ntq.Yes gives the plain title; every other Ntq value gets the tax-qualified title.
    ''' </summary>
    Public Function getProductDescription(ByVal ntq As DrariNoRateEngine.Enums.Ntq) As String
        If (ntq = DrariNoRateEngine.Enums.Ntq.Yes) Then
            Return "Long-Term Care Insurance Proposal"
        Else
            Return "Tax Qualified Long-Term Care Insurance Proposal"
        End If
    End Function

    Public Function getDisclaimerGeneral() As String
        Return "This is a proposal, not an offer, and is subject to regular underwriting.  This policy may not cover all of the costs associated with long-term care incurred by you during the period of coverage.  Please carefully review the accompanying outline of coverage for a full description of policy benefits and policy limitations and exclusions."
    End Function
    ''' <summary>
    ''' Appends suffixes in a fixed order: group, NTQ/TQ, modular "-BR", Texas ten-pay, state code,
    ''' then Washington "-REV". For example, Group.Percent10, Ntq.Yes and Ohio give "Policy Form:
    ''' LTC06UI-G10-NTQ-BR-OH". Washington with TQ and no group suffix gives "Policy Form:
    ''' LTC06UI-TQ-WA-REV".
    ''' </summary>
    Public Function getPolicyForm(ByVal group As DrariNoRateEngine.Enums.Group, ByVal ntq As DrariNoRateEngine.Enums.Ntq, ByVal state As DrariNoRateEngine.Enums.State, ByVal payperiod As DrariNoRateEngine.Enums.PayPeriod) As String
        Dim retstr As String = "Policy Form: LTC06UI"
        ' Group values other than the three percent cases add no group suffix.
        Select Case group
            Case DrariNoRateEngine.Enums.Group.Percent5
                retstr &= "-G5"
            Case DrariNoRateEngine.Enums.Group.Percent10
                retstr &= "-G10"
            Case DrariNoRateEngine.Enums.Group.Percent15
                retstr &= "-G15"
        End Select
        ' Every Ntq value other than Yes is labelled TQ.
        If ntq = DrariNoRateEngine.Enums.Ntq.Yes Then
            retstr &= "-NTQ"
        Else
            retstr &= "-TQ"
        End If
        If isPolicyModular(state) Then retstr &= "-BR"
        ' The ten-pay marker is added only for the Texas and Pay10 pair; it sits before the state
        ' code.
        If state = DrariNoRateEngine.Enums.State.Texas And payperiod = DrariNoRateEngine.Enums.PayPeriod.Pay10 Then retstr &= "-10PAY"
        If isPolicyFormStateSpecific(state, ntq) Then retstr &= "-" & getStateAbb(state)
        If state = DrariNoRateEngine.Enums.State.Washington Then retstr &= "-" & "REV"
        getPolicyForm = retstr
    End Function
    ''' <summary>
    ''' Eight states return True here, and all of them are also state-specific, so their forms carry
    ''' both "-BR" and the state code.
    ''' </summary>
    Public Function isPolicyModular(ByVal state As DrariNoRateEngine.Enums.State) As Boolean
        Select Case state
            Case DrariNoRateEngine.Enums.State.Arizona, DrariNoRateEngine.Enums.State.Idaho, DrariNoRateEngine.Enums.State.Iowa, DrariNoRateEngine.Enums.State.Louisiana, DrariNoRateEngine.Enums.State.Maryland, DrariNoRateEngine.Enums.State.Massachusetts, DrariNoRateEngine.Enums.State.Ohio, DrariNoRateEngine.Enums.State.Oregon
                Return True
            Case Else
                Return False
        End Select
    End Function
    ''' <summary>
    ''' Georgia is the only state whose answer depends on ntq: it is state-specific only for
    ''' Ntq.Yes. States not listed give False.
    ''' </summary>
    Public Function isPolicyFormStateSpecific(ByVal state As DrariNoRateEngine.Enums.State, ByVal ntq As DrariNoRateEngine.Enums.Ntq) As Boolean
        Select Case state
            Case DrariNoRateEngine.Enums.State.Alaska
                Return True
            Case DrariNoRateEngine.Enums.State.Arizona
                Return True
            Case DrariNoRateEngine.Enums.State.Connecticut
                Return True
            Case DrariNoRateEngine.Enums.State.Delaware
                Return True
            Case DrariNoRateEngine.Enums.State.Florida
                Return True
            Case DrariNoRateEngine.Enums.State.Georgia
                If ntq = DrariNoRateEngine.Enums.Ntq.Yes Then
                    Return True
                Else
                    Return False
                End If
            Case DrariNoRateEngine.Enums.State.Idaho
                Return True
            Case DrariNoRateEngine.Enums.State.Illinois
                Return True
            Case DrariNoRateEngine.Enums.State.Indiana
                Return True
            Case DrariNoRateEngine.Enums.State.Iowa
                Return True
            Case DrariNoRateEngine.Enums.State.Kansas
                Return True
            Case DrariNoRateEngine.Enums.State.Kentucky
                Return True
            Case DrariNoRateEngine.Enums.State.Louisiana
                Return True
            Case DrariNoRateEngine.Enums.State.Maine
                Return True
            Case DrariNoRateEngine.Enums.State.Maryland
                Return True
            Case DrariNoRateEngine.Enums.State.Massachusetts
                Return True
            Case DrariNoRateEngine.Enums.State.Minnesota
                Return True
            Case DrariNoRateEngine.Enums.State.Montana
                Return True
            Case DrariNoRateEngine.Enums.State.New_Mexico
                Return True
            Case DrariNoRateEngine.Enums.State.North_Carolina
                Return True
            Case DrariNoRateEngine.Enums.State.North_Dakota
                Return True
            Case DrariNoRateEngine.Enums.State.Ohio
                Return True
            Case DrariNoRateEngine.Enums.State.Oklahoma
                Return True
            Case DrariNoRateEngine.Enums.State.Oregon
                Return True
            Case DrariNoRateEngine.Enums.State.South_Carolina
                Return True
            Case DrariNoRateEngine.Enums.State.Tennessee
                Return True
            Case DrariNoRateEngine.Enums.State.Texas
                Return True
            Case DrariNoRateEngine.Enums.State.Virginia
                Return True
            Case DrariNoRateEngine.Enums.State.Washington
                Return True
            Case DrariNoRateEngine.Enums.State.Wisconsin
                Return True
            Case Else
                Return False
        End Select
    End Function
    ''' <summary>
    ''' States without an abbreviation give an empty code, so the result becomes "LTC06-ILL--106".
    ''' </summary>
    Public Function getDrariNoFormNumber(ByVal state As DrariNoRateEngine.Enums.State) As String
        Return "LTC06-ILL-" & getStateAbb(state) & "-106"
    End Function
    ''' <summary>
    ''' Maps each state to its two-letter postal code, with DC included; any value not listed
    ''' returns an empty string.
    ''' </summary>
    Public Function getStateAbb(ByVal state As DrariNoRateEngine.Enums.State) As String
        Select Case state
            Case DrariNoRateEngine.Enums.State.Alabama
                Return "AL"
            Case DrariNoRateEngine.Enums.State.Alaska
                Return "AK"
            Case DrariNoRateEngine.Enums.State.Arizona
                Return "AZ"
            Case DrariNoRateEngine.Enums.State.Arkansas
                Return "AR"
            Case DrariNoRateEngine.Enums.State.California
                Return "CA"
            Case DrariNoRateEngine.Enums.State.Colorado
                Return "CO"
            Case DrariNoRateEngine.Enums.State.Connecticut
                Return "CT"
            Case DrariNoRateEngine.Enums.State.Delaware
                Return "DE"
            Case DrariNoRateEngine.Enums.State.District_of_Columbia
                Return "DC"
            Case DrariNoRateEngine.Enums.State.Florida
                Return "FL"
            Case DrariNoRateEngine.Enums.State.Georgia
                Return "GA"
            Case DrariNoRateEngine.Enums.State.Hawaii
                Return "HI"
            Case DrariNoRateEngine.Enums.State.Idaho
                Return "ID"
            Case DrariNoRateEngine.Enums.State.Illinois
                Return "IL"
            Case DrariNoRateEngine.Enums.State.Indiana
                Return "IN"
            Case DrariNoRateEngine.Enums.State.Iowa
                Return "IA"
            Case DrariNoRateEngine.Enums.State.Kansas
                Return "KS"
            Case DrariNoRateEngine.Enums.State.Kentucky
                Return "KY"
            Case DrariNoRateEngine.Enums.State.Louisiana
                Return "LA"
            Case DrariNoRateEngine.Enums.State.Maine
                Return "ME"
            Case DrariNoRateEngine.Enums.State.Maryland
                Return "MD"
            Case DrariNoRateEngine.Enums.State.Massachusetts
                Return "MA"
            Case DrariNoRateEngine.Enums.State.Michigan
                Return "MI"
            Case DrariNoRateEngine.Enums.State.Minnesota
                Return "MN"
            Case DrariNoRateEngine.Enums.State.Mississippi
                Return "MS"
            Case DrariNoRateEngine.Enums.State.Missouri
                Return "MO"
            Case DrariNoRateEngine.Enums.State.Montana
                Return "MT"
            Case DrariNoRateEngine.Enums.State.Nebraska
                Return "NE"
            Case DrariNoRateEngine.Enums.State.Nevada
                Return "NV"
            Case DrariNoRateEngine.Enums.State.New_Hampshire
                Return "NH"
            Case DrariNoRateEngine.Enums.State.New_Jersey
                Return "NJ"
            Case DrariNoRateEngine.Enums.State.New_Mexico
                Return "NM"
            Case DrariNoRateEngine.Enums.State.New_York
                Return "NY"
            Case DrariNoRateEngine.Enums.State.North_Carolina
                Return "NC"
            Case DrariNoRateEngine.Enums.State.North_Dakota
                Return "ND"
            Case DrariNoRateEngine.Enums.State.Ohio
                Return "OH"
            Case DrariNoRateEngine.Enums.State.Oklahoma
                Return "OK"
            Case DrariNoRateEngine.Enums.State.Oregon
                Return "OR"
            Case DrariNoRateEngine.Enums.State.Pennsylvania
                Return "PA"
            Case DrariNoRateEngine.Enums.State.Rhode_Island
                Return "RI"
            Case DrariNoRateEngine.Enums.State.South_Carolina
                Return "SC"
            Case DrariNoRateEngine.Enums.State.South_Dakota
                Return "SD"
            Case DrariNoRateEngine.Enums.State.Tennessee
                Return "TN"
            Case DrariNoRateEngine.Enums.State.Texas
                Return "TX"
            Case DrariNoRateEngine.Enums.State.Utah
                Return "UT"
            Case DrariNoRateEngine.Enums.State.Vermont
                Return "VT"
            Case DrariNoRateEngine.Enums.State.Virginia
                Return "VA"
            Case DrariNoRateEngine.Enums.State.Washington
                Return "WA"
            Case DrariNoRateEngine.Enums.State.West_Virginia
                Return "WV"
            Case DrariNoRateEngine.Enums.State.Wisconsin
                Return "WI"
            Case DrariNoRateEngine.Enums.State.Wyoming
                Return "WY"
        End Select
        Return ""
    End Function
    Public Function getUnderwrittenBy() As String
        Return "Underwritten by United of Norvinia Life Insurance Company – 100 Example Plaza – Example City, NE  00000"
    End Function

    ''' <summary>
    ''' The "Client1" and "Client2" placeholders match what getfullname returns for a blank name. If
    ''' either client still has its placeholder when quoting both, the generic plural greeting
    ''' replaces both names.
    ''' </summary>
    Public Function getDesignedFor(ByVal quotingBoth As Boolean, ByVal c1name As String, Optional ByVal c2name As String = "") As String
        If quotingBoth = True Then
            If c1name = "Client1" Or c2name = "Client2" Then
                Return "Valued Clients"
            Else
                Return c1name & " & " & c2name
            End If
        Else
            If c1name = "Client1" Then
                Return "Valued Client"
            Else
                Return c1name
            End If
        End If
    End Function
    ''' <summary>
    ''' With a blank last name, a blank first name or the word "client" in any case and spacing
    ''' becomes "Client" plus whichone, such as "Client2". Any other first name is returned
    ''' untrimmed. With a last name present, both parts are trimmed and joined, and the outer Trim
    ''' drops the leading space when first is blank.
    ''' </summary>
    Public Function getfullname(ByVal first As String, ByVal last As String, Optional ByVal whichone As Integer = 1) As String
        If Trim(last) = "" Then
            If Trim(first) = "" Then
                Return "Client" & whichone.ToString()
            ElseIf Trim(UCase(first)) = "CLIENT" Then
                Return "Client" & whichone.ToString()
            Else
                Return first
            End If
        Else
            Return Trim(Trim(first) & " " & _
                   Trim(last))
        End If
    End Function

    ''' <summary>
    ''' Day counts are 365 per year, for example 3 years gives 1,095 days; benefit values not listed
    ''' give an empty string.
    ''' </summary>
    Public Function getbenefitmultiplier(ByVal ben As DrariNoRateEngine.Enums.Benefit) As String
        Select Case ben
            Case DrariNoRateEngine.Enums.Benefit.Unlimited
                Return "Unlimited"
            Case DrariNoRateEngine.Enums.Benefit.Years2
                Return "730 Days - 2 years"
            Case DrariNoRateEngine.Enums.Benefit.Years3
                Return "1,095 Days - 3 years"
            Case DrariNoRateEngine.Enums.Benefit.Years4
                Return "1,460 Days - 4 years"
            Case DrariNoRateEngine.Enums.Benefit.Years5
                Return "1,825 Days - 5 years"
            Case DrariNoRateEngine.Enums.Benefit.Years6
                Return "2,190 Days - 6 years"
            Case DrariNoRateEngine.Enums.Benefit.Years8
                Return "2,920 Days - 8 years"
        End Select
        Return ""
    End Function
    ''' <summary>
    ''' Same cases as getbenefitmultiplier, showing only the years.
    ''' </summary>
    Public Function getbenefitmultiplierYrs(ByVal ben As DrariNoRateEngine.Enums.Benefit) As String
        Select Case ben
            Case DrariNoRateEngine.Enums.Benefit.Unlimited
                Return "Unlimited"
            Case DrariNoRateEngine.Enums.Benefit.Years2
                Return "2 years"
            Case DrariNoRateEngine.Enums.Benefit.Years3
                Return "3 years"
            Case DrariNoRateEngine.Enums.Benefit.Years4
                Return "4 years"
            Case DrariNoRateEngine.Enums.Benefit.Years5
                Return "5 years"
            Case DrariNoRateEngine.Enums.Benefit.Years6
                Return "6 years"
            Case DrariNoRateEngine.Enums.Benefit.Years8
                Return "8 years"
        End Select
        Return ""
    End Function
    ''' <summary>
    ''' Uses Decimal.ToString with no format string, so a value stored as 150.00 prints as "$150.00
    ''' per day" and 150 prints as "$150 per day".
    ''' </summary>
    Public Function getnursinghomemdb(ByVal units As Decimal) As String
        Return "$" & units.ToString & " per day"
    End Function
    ''' <summary>
    ''' Rate classes not listed give an empty string.
    ''' </summary>
    Public Function getrateclass(ByVal rc As DrariNoRateEngine.Enums.Rateclass) As String
        Select Case rc
            Case DrariNoRateEngine.Enums.Rateclass.ClassI
                Return "Class I"
            Case DrariNoRateEngine.Enums.Rateclass.ClassII
                Return "Class II"
            Case DrariNoRateEngine.Enums.Rateclass.ClassPreferred
                Return "Preferred"
            Case DrariNoRateEngine.Enums.Rateclass.ClassSelect
                Return "Select"

        End Select
        Return ""
    End Function

    ''' <summary>
    ''' Day counts are left-padded to three characters so they line up in the report. The zero-day
    ''' home-care suffix is added only when ZeroDay is Yes and the nursing-home period is not
    ''' already 0 days. For example, Days90 outside California gives " 90 days NH / 0 days HHC".
    ''' California uses the "NF"/"HC" wording instead.
    ''' </summary>
    Public Function geteliminationperiod(ByVal nhelim As DrariNoRateEngine.Enums.Elim, ByVal hhcZero As DrariNoRateEngine.Enums.ZeroDay, _
                                          ByVal state As DrariNoRateEngine.Enums.State) As String
        Dim retStr As String = ""
        Select Case nhelim
            Case DrariNoRateEngine.Enums.Elim.Days0
                retStr = "  0 days"
            Case DrariNoRateEngine.Enums.Elim.Days100
                retStr = "100 days"
            Case DrariNoRateEngine.Enums.Elim.Days15
                retStr = " 15 days"
            Case DrariNoRateEngine.Enums.Elim.Days180
                retStr = "180 days"
            Case DrariNoRateEngine.Enums.Elim.Days20
                retStr = " 20 days"
            Case DrariNoRateEngine.Enums.Elim.Days30
                retStr = " 30 days"
            Case DrariNoRateEngine.Enums.Elim.Days365
                retStr = "365 days"
            Case DrariNoRateEngine.Enums.Elim.Days60
                retStr = " 60 days"
            Case DrariNoRateEngine.Enums.Elim.Days90
                retStr = " 90 days"

        End Select
        If hhcZero = DrariNoRateEngine.Enums.ZeroDay.Yes And nhelim <> DrariNoRateEngine.Enums.Elim.Days0 Then
            If state = DrariNoRateEngine.Enums.State.California Then
                retStr &= " NF / 0 days HC"
            Else
                retStr &= " NH / 0 days HHC"
            End If
        End If

        Return retStr
    End Function

    Public Function getinflationprotection(ByVal inflation As DrariNoRateEngine.Enums.Inflation, ByVal product As DrariNoRateEngine.Enums.Product, ByVal state As DrariNoRateEngine.Enums.State, ByVal ntq As DrariNoRateEngine.Enums.Ntq, ByVal group As DrariNoRateEngine.Enums.Group) As String
        Select Case inflation
            Case DrariNoRateEngine.Enums.Inflation.Compound25
                Return "2.5% Compound Lifetime"
            Case DrariNoRateEngine.Enums.Inflation.Compound3
                Return "3% Compound Lifetime"
            Case DrariNoRateEngine.Enums.Inflation.Compound35
                Return "3.5% Compound Lifetime"
            Case DrariNoRateEngine.Enums.Inflation.Compound4
                Return "4% Compound Lifetime"
            Case DrariNoRateEngine.Enums.Inflation.Compound45
                Return "4.5% Compound Lifetime"
            Case DrariNoRateEngine.Enums.Inflation.Compound5
                ' The combined GPO label applies only to Wisconsin with Ntq.None, a group other
                ' than None, and the WISE or PlanB product. The same test is repeated for the 10-
                ' and 20-year compound options.
                If state = DrariNoRateEngine.Enums.State.Wisconsin And ntq = DrariNoRateEngine.Enums.Ntq.None And (group <> DrariNoRateEngine.Enums.Group.None) And (product = DrariNoRateEngine.Enums.Product.WISE Or product = DrariNoRateEngine.Enums.Product.PlanB) Then
                    Return "GPO & 5% Comp. Lifetime"
                End If
                Return "5% Compound Lifetime"
            Case DrariNoRateEngine.Enums.Inflation.Gpo
                Return "GPO"
            Case DrariNoRateEngine.Enums.Inflation.None
                Return "None"
            Case DrariNoRateEngine.Enums.Inflation.Simple5
                Return "5% Simple"
            Case DrariNoRateEngine.Enums.Inflation.StepRate3
                Return "3% Step Rated"
            Case DrariNoRateEngine.Enums.Inflation.StepRate4
                Return "4% Step Rated"
            Case DrariNoRateEngine.Enums.Inflation.StepRate5
                Return "5% Step Rated"
            Case DrariNoRateEngine.Enums.Inflation.Years10Compound5
                If state = DrariNoRateEngine.Enums.State.Wisconsin And ntq = DrariNoRateEngine.Enums.Ntq.None And (group <> DrariNoRateEngine.Enums.Group.None) And (product = DrariNoRateEngine.Enums.Product.WISE Or product = DrariNoRateEngine.Enums.Product.PlanB) Then
                    Return "GPO & 5% Comp. 10 Yrs"
                End If
                Return "5% Compound 10 Years"

            Case DrariNoRateEngine.Enums.Inflation.Years20Compound5
                If state = DrariNoRateEngine.Enums.State.Wisconsin And ntq = DrariNoRateEngine.Enums.Ntq.None And (group <> DrariNoRateEngine.Enums.Group.None) And (product = DrariNoRateEngine.Enums.Product.WISE Or product = DrariNoRateEngine.Enums.Product.PlanB) Then
                    Return "GPO & 5% Comp. 20 Yrs"
                End If
                Return "5% Compound 20 Years"

        End Select
        Return ""
    End Function

    ''' <summary>
    ''' Multiplies the daily units by the benefit days and rounds half up through Floor(x + 0.5);
    ''' for example, 123.45 × 730 = 90,118.5 becomes 90,119. Unlimited returns 999999. Any other
    ''' value falls out of the Select and returns the Decimal default, 0.
    ''' </summary>
    Public Function getmaximumlifetime(ByVal max As DrariNoRateEngine.Enums.Benefit, ByVal units As Decimal) As Decimal
        Select Case max
            Case DrariNoRateEngine.Enums.Benefit.Unlimited
                Return 999999
            Case DrariNoRateEngine.Enums.Benefit.Years2
                Return Math.Floor(CDbl(units * 730) + 0.5)
            Case DrariNoRateEngine.Enums.Benefit.Years3
                Return Math.Floor(CDbl(units * 1095) + 0.5)
            Case DrariNoRateEngine.Enums.Benefit.Years4
                Return Math.Floor(CDbl(units * 1460) + 0.5)
            Case DrariNoRateEngine.Enums.Benefit.Years5
                Return Math.Floor(CDbl(units * 1825) + 0.5)
            Case DrariNoRateEngine.Enums.Benefit.Years6
                Return Math.Floor(CDbl(units * 2190) + 0.5)
            Case DrariNoRateEngine.Enums.Benefit.Years8
                Return Math.Floor(CDbl(units * 2920) + 0.5)
        End Select

    End Function
    ''' <summary>
    ''' Rounds the daily units times the assisted-living factor half up to whole dollars; for
    ''' example, 150 at Percent75 is 112.5, shown as "$113 per day".
    ''' </summary>
    Public Function getassistedliving(ByVal alf As DrariNoRateEngine.Enums.Alf, ByVal units As Decimal) As String
        Return "$" & Math.Floor(CDbl(units * getalffactor(alf)) + 0.5).ToString() & " per day"
    End Function
    ''' <summary>
    ''' Alf values not listed return the Decimal default, 0, so getassistedliving would show "$0 per
    ''' day".
    ''' </summary>
    Public Function getalffactor(ByVal alf As DrariNoRateEngine.Enums.Alf) As Decimal
        Select Case alf
            Case DrariNoRateEngine.Enums.Alf.Percent50
                Return 0.5D
            Case DrariNoRateEngine.Enums.Alf.Percent60
                Return 0.6D
            Case DrariNoRateEngine.Enums.Alf.Percent70
                Return 0.7D
            Case DrariNoRateEngine.Enums.Alf.Percent75
                Return 0.75D
            Case DrariNoRateEngine.Enums.Alf.Percent80
                Return 0.8D
            Case DrariNoRateEngine.Enums.Alf.Percent100
                Return 1D
        End Select
    End Function
    ''' <summary>
    ''' Professional tiers pay twice the matching basic tier: Basic 0.5/1/1.5 times units,
    ''' Professional 1/2/3. In monthly mode the daily figure is multiplied by 31. For example, 150
    ''' units at Professional100 gives 300 per day, shown as "Up to $9,300 per month*". An Hhc value
    ''' not listed leaves retD at 0.
    ''' </summary>
    Public Function getprofessionalservices(ByVal units As Decimal, ByVal hhc As DrariNoRateEngine.Enums.Hhc, ByVal monthlyhhc As DrariNoRateEngine.Enums.MonthlyHhc) As String
        Dim MONTHLY_HHC As Integer = 31
        Dim retD As Decimal
        Select Case hhc
            Case DrariNoRateEngine.Enums.Hhc.Basic50
                retD = CDbl(units) * 0.5
            Case DrariNoRateEngine.Enums.Hhc.Basic100
                retD = units * 1
            Case DrariNoRateEngine.Enums.Hhc.Basic150
                retD = CDbl(units) * 1.5
            Case DrariNoRateEngine.Enums.Hhc.Professional50
                retD = units * 1
            Case DrariNoRateEngine.Enums.Hhc.Professional100
                retD = units * 2
            Case DrariNoRateEngine.Enums.Hhc.Professional150
                retD = units * 3
        End Select
        If monthlyhhc = DrariNoRateEngine.Enums.MonthlyHhc.Yes Then
            Return "Up to $" & Format(retD * MONTHLY_HHC, "##,##0").ToString() & " per month*"
        Else
            Return "$" & retD.ToString & " per day"
        End If
    End Function
    ''' <summary>
    ''' Treats each Basic and Professional tier alike, so the basic-services amount is 0.5, 1 or 1.5
    ''' times units whichever kind was chosen. The monthly and daily output is formatted the same
    ''' way as in getprofessionalservices.
    ''' </summary>
    Public Function getbasicservices(ByVal psb As DrariNoRateEngine.Enums.Psb, ByVal units As Decimal, ByVal hhc As DrariNoRateEngine.Enums.Hhc, ByVal monthlyhhc As DrariNoRateEngine.Enums.MonthlyHhc) As String
        Dim MONTHLY_HHC As Integer = 31
        Dim retD As Decimal
        Select Case hhc
            Case DrariNoRateEngine.Enums.Hhc.Basic50, DrariNoRateEngine.Enums.Hhc.Professional50
                retD = CDbl(units) * 0.5
            Case DrariNoRateEngine.Enums.Hhc.Basic100, DrariNoRateEngine.Enums.Hhc.Professional100
                retD = units * 1
            Case DrariNoRateEngine.Enums.Hhc.Basic150, DrariNoRateEngine.Enums.Hhc.Professional150
                retD = CDbl(units) * 1.5
        End Select
        If monthlyhhc = DrariNoRateEngine.Enums.MonthlyHhc.Yes Then
            Return "Up to $" & Format(retD * MONTHLY_HHC, "##,##0").ToString() & " per month*"
        Else
            Return "$" & retD.ToString & " per day"
        End If
    End Function
#End Region


End Module
