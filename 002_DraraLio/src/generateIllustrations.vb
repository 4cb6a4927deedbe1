' Builds the single data row for the quote page of an illustration. It runs the rate engine for
' client 1, and for client 2 when both are quoted. It turns each policy option into its display
' text through the get* helpers and fills in premiums for every payment mode, discounts, and
' benefit values projected with inflation. Each input object is snapshotted before Calculate and
' copied back right after, so any changes Calculate makes to the inputs do not reach the formatted
' text. For two clients, combined columns add the per-client values, and a count of discount kinds
' decides whether the discount headers get a "**" marker. The finished row is added to the
' quotePage table and the dataset's changes are accepted.
Imports System.Data.SqlClient

Partial Module generateIllustrations

    '******************************************************************************************
    'PAGE 1
    '******************************************************************************************
    Private Sub createData_QuotePage(ByRef ds As dsOneQuote, _
        ByVal qt As quoteToPrint)

        ' Snapshots of both clients' inputs are taken before any rate calculation. The client 2
        ' snapshot is made even when only one client is quoted.
        Dim c1_inputOrig As New DrariNoRateEngine.Inputs
        Dim c2_inputOrig As New DrariNoRateEngine.Inputs
        ' Each snapshot is paired with the reverse Copy that runs straight after that client's
        ' Calculate call.
        c1_inputOrig.Copy(qt.c1_input)
        c2_inputOrig.Copy(qt.c2_input)

        Dim c1_rates As New DrariNoRateEngine.Outputs
        Dim rateEngine As New DrariNoRateEngine
        ' Counts how many discount kinds apply, which decides the "**" header marker near the end.
        ' In the two-client case it is counted again from the combined columns.
        Dim c1_totalDiscount As Integer

        Dim pctIncrease As Decimal
        Dim inflationMethod As String
        Dim loop_count As Integer
        Dim maxLifeTimeBenefit As Decimal

        c1_rates = rateEngine.Calculate(qt.c1_input)
        ' Restores client 1's inputs from the snapshot, so every helper below reads the values as
        ' they were before Calculate ran.
        qt.c1_input.Copy(c1_inputOrig)
        ' Unless old rates are requested, the inflation-adjusted totals replace Total. Every later
        ' use of c1_rates then sees the adjusted figures: the modal premium column, the amount to
        ' collect, the other-mode premiums and the discounts.
        If Not qt.c1_input.PrintOldRates Then
            c1_rates.Total.Annualized = c1_rates.TotalWithInflationAdjustment.Annualized
            c1_rates.Total.Modal = c1_rates.TotalWithInflationAdjustment.Modal
        End If

        Dim dr As DataRow
        ' NewRow gives a row with the quotePage schema, but the row is not part of the table until
        ' Rows.Add at the end of the method.
        dr = ds.Tables("quotePage").NewRow

        ' Single-client form of the name line. When both clients are quoted it is overwritten with
        ' the two-name form.
        dr("designed_for") = getDesignedFor(False, getfullname(qt.client_1_first_name, qt.client_1_last_name, 1), "")

        dr("header_return_of_premium") = getROPdescription(qt.c1_input.State)
        ' Names the client 1 payment mode. In the two-client case this header is set again
        ' depending on whether the modes match.
        dr("header_modal_premium") = "Your " & getmode(qt.c1_input.Mode) & " Premium"

        ' Only client 1's state is checked, and the relabelled headers serve both client columns.
        ' In other states these header columns are left unset here.
        If qt.c1_input.State = DrariNoRateEngine.Enums.State.California Then
            dr("header_nursing_home_mdb") = "Nursing Facility Benefit"
            dr("header_assisted_living") = "Residential Care Facility Benefit"
            dr("header_monthly_home_health_care") = "Monthly Home Care"
            dr("header_waiver_of_elimination") = "Waiver of HC Elimination Period"
            dr("header_basic_services") = "Home Care Services Benefit"
            dr("disclaimer_footer_1") = "* The actual monthly maximum Home Care Services benefits are based on the actual " & _
                                "days of care received during that month, not to " & _
                                "exceed the Home Care Services Benefit amount listed."
        End If
        ' The age is appended unformatted after the first name, for example "John: Age 65".
        dr("client_1_name_and_age") = getfirstname(qt.client_1_first_name, 1) & ": Age " & qt.c1_input.Age
        dr("client_1_first_name") = getfirstname(qt.client_1_first_name, 1)

        dr("client_1_benefit_multiplier") = getbenefitmultiplier(qt.c1_input.Benefit)
        dr("client_1_nursing_home_mdb") = getnursinghomemdb(qt.c1_input.Units)
        dr("client_1_rate_class") = getrateclass(qt.c1_input.Rateclass)
        dr("client_1_elimination_period") = geteliminationperiod(qt.c1_input.Elim, qt.c1_input.ZeroDay, qt.c1_input.State)
        dr("client_1_inflation_protection") = getinflationprotection(qt.c1_input.Inflation, _
                                                                   qt.c1_input.Product, qt.c1_input.State, qt.c1_input.Ntq, _
                                                                   qt.c1_input.Group)
        dr("quoteName") = qt.quoteName
        ' Kept in a variable because the future-value loop below projects it as well as displaying
        ' it.
        maxLifeTimeBenefit = getmaximumlifetime(qt.c1_input.Benefit, qt.c1_input.Units)
        ' 999999 is treated as the unlimited case and shown as "Unlimited". Any other amount is
        ' formatted as currency, for example 150000 becomes "$150,000". The future-value
        ' projections still use the numeric value either way.
        If maxLifeTimeBenefit = 999999 Then
            dr("client_1_maximum_lifetime") = "Unlimited"
        Else
            dr("client_1_maximum_lifetime") = "$" & Format(maxLifeTimeBenefit, "##,##0")
        End If

        dr("client_1_assisted_living") = getassistedliving(qt.c1_input.Alf, qt.c1_input.Units)
        dr("client_1_professional_services") = getprofessionalservices(qt.c1_input.Units, qt.c1_input.Hhc, qt.c1_input.MonthlyHhc)
        dr("client_1_basic_services") = getbasicservices(qt.c1_input.Psb, qt.c1_input.Units, qt.c1_input.Hhc, qt.c1_input.MonthlyHhc)
        dr("client_1_monthly_home_health_care") = getmonthlyhomehealthcare(qt.c1_input.MonthlyHhc)
        dr("client_1_waiver_of_elimination") = getwaiverofelimination(qt.c1_input.ZeroDay)
        dr("client_1_spouse_shared") = getspouseshared(qt.c1_input.Ssb)
        dr("client_1_spouse_security") = getspousesecurity(qt.c1_input.Security)
        dr("client_1_spouse_waiver") = getspousewaiver(qt.c1_input.Survive)
        dr("client_1_rate_guarantee") = getrateguarantee(qt.c1_input.Rg, qt.c1_input.RgBuiltIn, qt.c1_input.RgBuiltInAdd, qt.c1_input.Product)
        dr("client_1_restoration") = getrestoration(qt.c1_input.Restore)
        dr("client_1_return_of_premium") = getreturnofpremium(qt.c1_input.Rop, qt.c1_input.Product)
        dr("client_1_nonforfeiture") = getnonforfeiture(qt.c1_input.Sbpn)
        dr("client_1_cash_benefit") = getcashbenefit(qt.c1_input.Cash, qt.c1_input.Hhc, qt.c1_input.Units)
        dr("client_1_injury_benefit") = getinjurybenefit(qt.c1_input.Injury, qt.c1_input.Product)
        dr("client_1_removal_of_war") = getremovalofwar(qt.c1_input.War)
        dr("client_1_indemnity") = getindemnity(qt.c1_input.Indemnity)
        dr("client_1_partnership") = getpartnership(qt.c1_input.Partnership)
        dr("client_1_premium_payment_period") = getpremiumpaymentperiod(qt.c1_input.PayPeriod)
        dr("client_1_marriage_household_value") = getmarriagestatus(qt.c1_input.Married)
        ' The modal premium is stored as formatted text with two decimals, for example 1234.5
        ' becomes "1,234.50".
        dr("client_1_modal_premium") = Format(c1_rates.Total.Modal, "#,##0.00")
        ' The amount to collect and the premium for each payment mode all come from the same
        ' c1_rates, so they reflect the PrintOldRates choice made above.
        dr("client_1_amount_to_collect") = getamounttocollect(qt.c1_input, c1_rates)
        dr("client_1_annual_premium") = getOtherModePremium(qt.c1_input, c1_rates, DrariNoRateEngine.Enums.Mode.Annual)
        dr("client_1_semi_annual_premium") = getOtherModePremium(qt.c1_input, c1_rates, DrariNoRateEngine.Enums.Mode.SemiAnnual)
        dr("client_1_quarterly_premium") = getOtherModePremium(qt.c1_input, c1_rates, DrariNoRateEngine.Enums.Mode.Quarterly)
        dr("client_1_monthly_premium") = getOtherModePremium(qt.c1_input, c1_rates, DrariNoRateEngine.Enums.Mode.Monthly)
        dr("client_1_pay_9_payments_premium") = getOtherModePremium(qt.c1_input, c1_rates, DrariNoRateEngine.Enums.Mode.Payments9)
        dr("client_1_pay_10_payments_premium") = getOtherModePremium(qt.c1_input, c1_rates, DrariNoRateEngine.Enums.Mode.Payments10)
        dr("client_1_pay_11_payments_premium") = getOtherModePremium(qt.c1_input, c1_rates, DrariNoRateEngine.Enums.Mode.Payments11)
        dr("client_1_pay_24_payments_premium") = getOtherModePremium(qt.c1_input, c1_rates, DrariNoRateEngine.Enums.Mode.Payments24)
        dr("client_1_pay_26_payments_premium") = getOtherModePremium(qt.c1_input, c1_rates, DrariNoRateEngine.Enums.Mode.Payments26)
        dr("client_1_pay_52_payments_premium") = getOtherModePremium(qt.c1_input, c1_rates, DrariNoRateEngine.Enums.Mode.Payments52)

        ' Each discount kind with a nonzero amount adds one to the count. In the single-client
        ' case this count alone decides the header marker.
        c1_totalDiscount = 0
        dr("client_1_group_discount") = getdiscount(qt.c1_input, c1_rates, "group")
        If dr("client_1_group_discount") <> 0 Then
            c1_totalDiscount += 1
        End If
        dr("client_1_marriage_household_discount") = getdiscount(qt.c1_input, c1_rates, "married")
        If dr("client_1_marriage_household_discount") <> 0 Then
            c1_totalDiscount += 1
        End If
        dr("client_1_rate_discount") = getdiscount(qt.c1_input, c1_rates, "rateclass")
        If dr("client_1_rate_discount") <> 0 Then
            c1_totalDiscount += 1
        End If

        ' The rate and method come from the inflation option, and all twelve projections below
        ' share them.
        pctIncrease = getinflationpercent(qt.c1_input.Inflation)
        inflationMethod = getinflationmethod(qt.c1_input.Inflation)
        ' Six projection points at 0, 10, 20, 30, 40 and 50 years. For example loop_count 1 gives
        ' 0 years and column suffix 1, and loop_count 6 gives 50 years and suffix 6. One column
        ' projects the daily Units amount and the other projects the lifetime maximum.
        For loop_count = 1 To 6
            dr("client_1_future_value_daily_years_" & loop_count) = getfuturevalue(qt.c1_input.Units, pctIncrease, (loop_count - 1) * 10, inflationMethod)
            dr("client_1_future_value_max_years_" & loop_count) = getfuturevalue(maxLifeTimeBenefit, pctIncrease, (loop_count - 1) * 10, inflationMethod)
        Next

        ' Second-client block. It reuses the same rateEngine and follows the same snapshot,
        ' calculate and restore order as client 1.
        If qt.quoteBoth Then

            Dim c2_rates As New DrariNoRateEngine.Outputs
            c2_rates = rateEngine.Calculate(qt.c2_input)
            ' Restores client 2's inputs before any client 2 text is built, matching the handling
            ' of client 1.
            qt.c2_input.Copy(c2_inputOrig)
            If Not qt.c2_input.PrintOldRates Then
                c2_rates.Total.Annualized = c2_rates.TotalWithInflationAdjustment.Annualized
                c2_rates.Total.Modal = c2_rates.TotalWithInflationAdjustment.Modal
            End If

            'We have both client 1 and 2 quoted here

            dr("designed_for") = getDesignedFor(True, getfullname(qt.client_1_first_name, qt.client_1_last_name, 1), getfullname(qt.client_2_first_name, qt.client_2_last_name, 2))

            ' The header names a mode only when both clients pay on the same mode; otherwise it
            ' uses the generic wording.
            If qt.c1_input.Mode = qt.c2_input.Mode Then
                dr("header_modal_premium") = "Your " & getmode(qt.c1_input.Mode) & " Premium"
            Else
                dr("header_modal_premium") = "Your Modal Premium"
            End If

            dr("client_2_name_and_age") = getfirstname(qt.client_2_first_name, 2) & ": Age " & qt.c2_input.Age
            dr("client_2_first_name") = getfirstname(qt.client_2_first_name, 2)
            dr("client_2_benefit_multiplier") = getbenefitmultiplier(qt.c2_input.Benefit)
            dr("client_2_nursing_home_mdb") = getnursinghomemdb(qt.c2_input.Units)
            dr("client_2_rate_class") = getrateclass(qt.c2_input.Rateclass)
            dr("client_2_elimination_period") = geteliminationperiod(qt.c2_input.Elim, qt.c2_input.ZeroDay, qt.c2_input.State)
            dr("client_2_inflation_protection") = getinflationprotection(qt.c2_input.Inflation, _
                                                                    qt.c2_input.Product, qt.c2_input.State, qt.c2_input.Ntq, _
                                                                    qt.c2_input.Group)
            ' Overwrites client 1's lifetime maximum. This is safe because client 1's projections
            ' have already been written, and client 2's projections below use the new value.
            maxLifeTimeBenefit = getmaximumlifetime(qt.c2_input.Benefit, qt.c2_input.Units)
            If maxLifeTimeBenefit = 999999 Then
                dr("client_2_maximum_lifetime") = "Unlimited"
            Else
                dr("client_2_maximum_lifetime") = "$" & Format(maxLifeTimeBenefit, "##,##0")
            End If
            dr("client_2_assisted_living") = getassistedliving(qt.c2_input.Alf, qt.c2_input.Units)
            dr("client_2_professional_services") = getprofessionalservices(qt.c2_input.Units, qt.c2_input.Hhc, qt.c2_input.MonthlyHhc)
            dr("client_2_basic_services") = getbasicservices(qt.c2_input.Psb, qt.c2_input.Units, qt.c2_input.Hhc, qt.c2_input.MonthlyHhc)
            dr("client_2_monthly_home_health_care") = getmonthlyhomehealthcare(qt.c2_input.MonthlyHhc)
            dr("client_2_waiver_of_elimination") = getwaiverofelimination(qt.c2_input.ZeroDay)
            dr("client_2_spouse_shared") = getspouseshared(qt.c2_input.Ssb)
            dr("client_2_spouse_security") = getspousesecurity(qt.c2_input.Security)
            dr("client_2_spouse_waiver") = getspousewaiver(qt.c2_input.Survive)
            dr("client_2_rate_guarantee") = getrateguarantee(qt.c2_input.Rg, qt.c2_input.RgBuiltIn, qt.c2_input.RgBuiltInAdd, qt.c2_input.Product)
            dr("client_2_restoration") = getrestoration(qt.c2_input.Restore)
            dr("client_2_return_of_premium") = getreturnofpremium(qt.c2_input.Rop, qt.c2_input.Product)
            dr("client_2_nonforfeiture") = getnonforfeiture(qt.c2_input.Sbpn)
            dr("client_2_cash_benefit") = getcashbenefit(qt.c2_input.Cash, qt.c2_input.Hhc, qt.c2_input.Units)
            dr("client_2_injury_benefit") = getinjurybenefit(qt.c2_input.Injury, qt.c2_input.Product)
            dr("client_2_removal_of_war") = getremovalofwar(qt.c2_input.War)
            dr("client_2_indemnity") = getindemnity(qt.c2_input.Indemnity)
            dr("client_2_partnership") = getpartnership(qt.c2_input.Partnership)
            dr("client_2_premium_payment_period") = getpremiumpaymentperiod(qt.c2_input.PayPeriod)
            dr("client_2_marriage_household_value") = getmarriagestatus(qt.c2_input.Married)
            dr("client_2_modal_premium") = Format(c2_rates.Total.Modal, "#,##0.00")
            dr("client_2_amount_to_collect") = getamounttocollect(qt.c2_input, c2_rates)
            dr("client_2_annual_premium") = getOtherModePremium(qt.c2_input, c2_rates, DrariNoRateEngine.Enums.Mode.Annual)
            dr("client_2_semi_annual_premium") = getOtherModePremium(qt.c2_input, c2_rates, DrariNoRateEngine.Enums.Mode.SemiAnnual)
            dr("client_2_quarterly_premium") = getOtherModePremium(qt.c2_input, c2_rates, DrariNoRateEngine.Enums.Mode.Quarterly)
            dr("client_2_monthly_premium") = getOtherModePremium(qt.c2_input, c2_rates, DrariNoRateEngine.Enums.Mode.Monthly)
            dr("client_2_pay_9_payments_premium") = getOtherModePremium(qt.c2_input, c2_rates, DrariNoRateEngine.Enums.Mode.Payments9)
            dr("client_2_pay_10_payments_premium") = getOtherModePremium(qt.c2_input, c2_rates, DrariNoRateEngine.Enums.Mode.Payments10)
            dr("client_2_pay_11_payments_premium") = getOtherModePremium(qt.c2_input, c2_rates, DrariNoRateEngine.Enums.Mode.Payments11)
            dr("client_2_pay_24_payments_premium") = getOtherModePremium(qt.c2_input, c2_rates, DrariNoRateEngine.Enums.Mode.Payments24)
            dr("client_2_pay_26_payments_premium") = getOtherModePremium(qt.c2_input, c2_rates, DrariNoRateEngine.Enums.Mode.Payments26)
            dr("client_2_pay_52_payments_premium") = getOtherModePremium(qt.c2_input, c2_rates, DrariNoRateEngine.Enums.Mode.Payments52)

            ' Client 2's discounts are not counted one by one. The count is rebuilt from the
            ' combined columns further down.
            dr("client_2_group_discount") = getdiscount(qt.c2_input, c2_rates, "group")
            dr("client_2_marriage_household_discount") = getdiscount(qt.c2_input, c2_rates, "married")
            dr("client_2_rate_discount") = getdiscount(qt.c2_input, c2_rates, "rateclass")

            pctIncrease = getinflationpercent(qt.c2_input.Inflation)
            inflationMethod = getinflationmethod(qt.c2_input.Inflation)
            For loop_count = 1 To 6
                dr("client_2_future_value_daily_years_" & loop_count) = getfuturevalue(qt.c2_input.Units, pctIncrease, (loop_count - 1) * 10, inflationMethod)
                dr("client_2_future_value_max_years_" & loop_count) = getfuturevalue(maxLifeTimeBenefit, pctIncrease, (loop_count - 1) * 10, inflationMethod)
            Next

            ' Each combined column is the sum of the two clients' column values for the same item.
            dr("combined_group_discount") = dr("client_1_group_discount") + dr("client_2_group_discount")
            dr("combined_marriage_household_discount") = dr("client_1_marriage_household_discount") + dr("client_2_marriage_household_discount")
            dr("combined_rate_discount") = dr("client_1_rate_discount") + dr("client_2_rate_discount")
            dr("combined_modal_premium") = dr("client_1_modal_premium") + dr("client_2_modal_premium")
            dr("combined_amount_to_collect") = dr("client_1_amount_to_collect") + dr("client_2_amount_to_collect")
            dr("combined_annual_premium") = dr("client_1_annual_premium") + dr("client_2_annual_premium")
            dr("combined_semi_annual_premium") = dr("client_1_semi_annual_premium") + dr("client_2_semi_annual_premium")
            dr("combined_quarterly_premium") = dr("client_1_quarterly_premium") + dr("client_2_quarterly_premium")
            dr("combined_monthly_premium") = dr("client_1_monthly_premium") + dr("client_2_monthly_premium")
            dr("combined_pay_9_payments_premium") = dr("client_1_pay_9_payments_premium") + dr("client_2_pay_9_payments_premium")
            dr("combined_pay_10_payments_premium") = dr("client_1_pay_10_payments_premium") + dr("client_2_pay_10_payments_premium")
            dr("combined_pay_11_payments_premium") = dr("client_1_pay_11_payments_premium") + dr("client_2_pay_11_payments_premium")
            dr("combined_pay_24_payments_premium") = dr("client_1_pay_24_payments_premium") + dr("client_2_pay_24_payments_premium")
            dr("combined_pay_26_payments_premium") = dr("client_1_pay_26_payments_premium") + dr("client_2_pay_26_payments_premium")
            dr("combined_pay_52_payments_premium") = dr("client_1_pay_52_payments_premium") + dr("client_2_pay_52_payments_premium")

            ' The count starts again from zero and uses the combined amounts, so a discount kind
            ' counts once if either client has it. For example, group discount for client 1 only
            ' plus household discount for client 2 only gives a count of 2, and the headers get
            ' the marker.
            c1_totalDiscount = 0
            If dr("combined_group_discount") <> 0 Then c1_totalDiscount = c1_totalDiscount + 1
            If dr("combined_marriage_household_discount") <> 0 Then c1_totalDiscount = c1_totalDiscount + 1
            If dr("combined_rate_discount") <> 0 Then c1_totalDiscount = c1_totalDiscount + 1

            ' Releases the client 2 results; only their values copied into the row are used after
            ' this point.
            c2_rates = Nothing
        End If

        ' Both discount headers follow client 1's Group and Married options, including when two
        ' clients are quoted.
        dr("header_group_discount") = getgroupdiscountheader(qt.c1_input.Group)

        dr("header_marriage_household_discount") = getmarriagehouseholdheader(qt.c1_input.Married)

        dr("header_rate_discount") = "Preferred Rate Discount"


        ' With more than one discount kind, all three discount headers get the "**" marker. The
        ' rate header is assigned outright, which gives the same text as appending to the value
        ' set just above.
        If c1_totalDiscount > 1 Then
            dr("header_group_discount") &= "**"
            dr("header_marriage_household_discount") &= "**"
            dr("header_rate_discount") = "Preferred Rate Discount**"
        End If

        ' Releases the engine, client 1 results and snapshots; the row already holds everything it
        ' needs.
        c1_rates = Nothing
        rateEngine = Nothing
        c1_inputOrig = Nothing
        c2_inputOrig = Nothing

        ' The row joins the table only after every column has been filled.
        ds.Tables("quotePage").Rows.Add(dr)
        dr = Nothing

        ' AcceptChanges applies to the whole dataset, so every row in every table of ds, not only
        ' this new row, is marked as unchanged.
        ds.AcceptChanges()

    End Sub

End Module
