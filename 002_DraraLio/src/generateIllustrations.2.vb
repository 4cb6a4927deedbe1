' Sets up a quote report for printing by showing or hiding its bands, table cells and labels and
' by restyling header colors, based on the quote's client inputs and on values read from the
' report's current data row. The single routine first runs a two-client branch or a one-client
' branch, then applies client 1 settings, state and product rules that can override those
' branches, and finally counts the optional-feature and discount bands still visible to decide
' whether their heading and footer show. Because the band counts read earlier visibility, the
' order of steps matters. Option Strict Off lets Object column values be compared with strings,
' and lets 0 and 1 be assigned to Boolean Visible and c1might.
#Region "Option Statements"

Option Strict Off
Option Explicit On

#End Region

#Region "Imports Statements"

Imports DevExpress.XtraReports.UI
Imports DrariNoRateEngine
Imports DrariNoRateEngine.Data
Imports DrariNoRateEngine.Rates
Imports DrariNoRateEngine.Calc
Imports DrariNoRateEngine.Enums
#End Region

Partial Module generateIllustrations

    ' this is the workhorse that does all the work of hiding rows and what not.
    Private Sub createReport_QuotePage(ByRef rpt As report_quote, ByVal qt As quoteToPrint)
        ' First do big stuff. The layout of the reports is set up so that if its a quote with just one client you only send
        ' one with the CX data set to empty.
        ' This should just work.
        Dim tblCell As XRTableCell
        ' Only hides, shows and restyles controls on the report passed in, and returns nothing;
        ' the rpt.GetCurrentColumnValue calls read the report's current data row, so a data source
        ' must be bound before this runs.
        Dim tblRow As XRTableRow
        Dim ctrl As XRControl
        Dim lbl As XRLabel
        Dim i As Integer
        Dim setC2HeaderLabel As Boolean
        Dim countFeatures As Integer

        ' c1might and c2might record whether each client's future-benefits band stayed visible;
        ' they later drive the shared future-benefits header and the same-plan check.
        Dim c1might As Boolean = False
        Dim c2might As Boolean = False
        ' Counts discount bands left visible; the discount footer shows only when this ends above
        ' 1.
        Dim countdiscounts As Integer = 0


        ' Much easier where the quote is a single client

        setC2HeaderLabel = True
        ' Two-client branch: each optional band is hidden only when neither client has the
        ' feature, so a single election by either client keeps it.
        If qt.quoteBoth Then

            ' Client 2 future benefits show only for an inflation option other than Gpo or None.
            ' Cells named yearsN show the value N-1 decades out, and any column whose age would
            ' pass 95 is hidden. Example: age 70 gives 70, 80, 90 for years1 to years3, then 100,
            ' 110 and 120, so years4, years5 and years6 are hidden.
            If qt.c2_input.Inflation <> Enums.Inflation.Gpo And qt.c2_input.Inflation <> Enums.Inflation.None Then

                For i = 1 To 6
                    If (qt.c2_input.Age + ((i - 1) * 10)) > 95 Then
                        For Each tblRow In rpt.c2table
                            For Each tblCell In tblRow
                                If InStr(tblCell.Name, "years" & CType(i, String)) > 0 Then
                                    tblCell.Visible = False
                                End If
                            Next
                        Next
                    End If
                Next
                c2might = True
            Else
                rpt.bandClient2FutureBenefits.Visible = False
            End If
            ' The max-benefit control is hidden for an Unlimited benefit.
            If qt.c1_input.Benefit = Enums.Benefit.Unlimited Then
                rpt.rc1max.Visible = False
            End If
            If qt.c2_input.Benefit = Enums.Benefit.Unlimited Then
                rpt.rc2max.Visible = False
            End If


            ' Only this check trims the column values before comparing them with notelected.
            If Trim(rpt.GetCurrentColumnValue("client_1_spouse_shared")) = notelected And Trim(rpt.GetCurrentColumnValue("client_2_spouse_shared")) = notelected Then

                rpt.bandOptionalSpouseShared.Visible = False

            End If
            ' Spouse security is always hidden for a two-client quote; only the one-client branch
            ' can show it.
            rpt.bandOptionalSpouseSecurity.Visible = False
            If rpt.GetCurrentColumnValue("client_1_spouse_waiver") = notelected And rpt.GetCurrentColumnValue("client_2_spouse_waiver") = notelected Then
                rpt.bandOptionalSpouseWaiver.Visible = False
            End If

            ' The rate guarantee band is hidden only when both clients have None or a built-in 3
            ' or 5 year guarantee, compared without regard to case.
            If (UCase(rpt.GetCurrentColumnValue("client_1_rate_guarantee")) = "NONE" Or UCase(rpt.GetCurrentColumnValue("client_1_rate_guarantee")) = "5 YRS BUILT-IN" Or UCase(rpt.GetCurrentColumnValue("client_1_rate_guarantee")) = "3 YRS BUILT-IN") And (UCase(rpt.GetCurrentColumnValue("client_2_rate_guarantee")) = "NONE" Or UCase(rpt.GetCurrentColumnValue("client_2_rate_guarantee")) = "5 YRS BUILT-IN" Or UCase(rpt.GetCurrentColumnValue("client_2_rate_guarantee")) = "3 YRS BUILT-IN") Then
                rpt.bandOptionalRateGuarantee.Visible = False
            End If
            If rpt.GetCurrentColumnValue("client_1_restoration") = notelected And rpt.GetCurrentColumnValue("client_2_restoration") = notelected Then
                rpt.bandOptionalRestoration.Visible = False
            End If
            ' Return of premium counts as absent when it is not elected or is the built-in
            ' before-age-65 option.
            If (UCase(rpt.GetCurrentColumnValue("client_1_return_of_premium")) = "BEFORE AGE 65 - BUILT-IN" Or rpt.GetCurrentColumnValue("client_1_return_of_premium") = notelected) And (UCase(rpt.GetCurrentColumnValue("client_2_return_of_premium")) = "BEFORE AGE 65 - BUILT-IN" Or rpt.GetCurrentColumnValue("client_2_return_of_premium") = notelected) Then
                rpt.bandOptionalReturnOfPremium.Visible = False
            End If
            If rpt.GetCurrentColumnValue("client_1_nonforfeiture") = notelected And rpt.GetCurrentColumnValue("client_2_nonforfeiture") = notelected Then
                rpt.bandOptionalNonforfeiture.Visible = False
            End If
            If rpt.GetCurrentColumnValue("client_1_cash_benefit") = notelected And rpt.GetCurrentColumnValue("client_2_cash_benefit") = notelected Then
                rpt.bandOptionalCash.Visible = False
            End If
            ' The injury band shows only when at least one client's value is exactly "Yes"; the
            ' one-client rule further down differs.
            If rpt.GetCurrentColumnValue("client_1_injury_benefit") <> "Yes" And rpt.GetCurrentColumnValue("client_2_injury_benefit") <> "Yes" Then
                rpt.bandOptionalInjury.Visible = False
            End If
            If rpt.GetCurrentColumnValue("client_1_removal_of_war") = notelected And rpt.GetCurrentColumnValue("client_2_removal_of_war") = notelected Then
                rpt.bandOptionalWar.Visible = False
            End If
            If rpt.GetCurrentColumnValue("client_1_indemnity") = notelected And rpt.GetCurrentColumnValue("client_2_indemnity") = notelected Then
                rpt.bandOptionalIndemnity.Visible = False
            End If
            ' The rate discount band is hidden when neither client is in the preferred rate class;
            ' the zero-discount check below can also hide it.
            If qt.c1_input.Rateclass <> Enums.Rateclass.ClassPreferred And qt.c2_input.Rateclass <> Enums.Rateclass.ClassPreferred Then
                rpt.bandRateDiscount.Visible = False
            End If
            ' A nonzero household discount counts toward the discount footer and hides
            ' bandHouseholdValues; only when both are "0.00" is the household discount band hidden
            ' instead.
            If rpt.GetCurrentColumnValue("client_1_marriage_household_discount") = "0.00" And rpt.GetCurrentColumnValue("client_2_marriage_household_discount") = "0.00" Then
                rpt.bandHouseholdDiscount.Visible = False
            Else
                countdiscounts = countdiscounts + 1
                rpt.bandHouseholdValues.Visible = False
            End If
            If rpt.GetCurrentColumnValue("client_1_rate_discount") = "0.00" And rpt.GetCurrentColumnValue("client_2_rate_discount") = "0.00" Then
                rpt.bandRateDiscount.Visible = False
            Else
                countdiscounts = countdiscounts + 1
            End If
            If rpt.GetCurrentColumnValue("client_1_group_discount") = "0.00" And rpt.GetCurrentColumnValue("client_2_group_discount") = "0.00" Then
                rpt.bandGroupDiscount.Visible = False
            Else
                countdiscounts = countdiscounts + 1
            End If
            ' The monthly HHC footer shows if either client has monthly HHC; Visible takes 1 or 0
            ' through implicit conversion.
            If qt.c1_input.MonthlyHhc = Enums.MonthlyHhc.Yes Or qt.c2_input.MonthlyHhc = Enums.MonthlyHhc.Yes Then
                rpt.monthlyHhcFooter.Visible = 1
            Else
                rpt.monthlyHhcFooter.Visible = 0
            End If
        End If


        ' One-client branch: each child control of each top-level control, except the two
        ' future-benefits bands, is hidden when its name contains C2 or COMBINED in any case,
        ' which removes client 2 and combined columns.
        If qt.quoteBoth = False Then
            For Each ctrl In rpt
                If ctrl.Name <> "bandClient1FutureBenefits" And ctrl.Name <> "bandClient2FutureBenefits" Then
                    For Each lbl In ctrl
                        If InStr(UCase(lbl.Name), "C2") > 0 Or InStr(UCase(lbl.Name), "COMBINED") > 0 Then
                            lbl.Visible = False
                        End If
                    Next lbl
                End If
            Next
            rpt.bandClient2FutureBenefits.Visible = False
            If qt.c1_input.Benefit = Enums.Benefit.Unlimited Then
                rpt.rc1max.Visible = False
            End If
            ' Spouse shared and spouse waiver are always hidden for one client; spouse security
            ' shows only when elected.
            rpt.bandOptionalSpouseShared.Visible = False
            If rpt.GetCurrentColumnValue("client_1_spouse_security") = notelected Then
                rpt.bandOptionalSpouseSecurity.Visible = False
            End If
            rpt.bandOptionalSpouseWaiver.Visible = False

            If (UCase(rpt.GetCurrentColumnValue("client_1_rate_guarantee")) = "NONE" Or UCase(rpt.GetCurrentColumnValue("client_1_rate_guarantee")) = "5 YRS BUILT-IN" Or UCase(rpt.GetCurrentColumnValue("client_1_rate_guarantee")) = "3 YRS BUILT-IN") Then
                rpt.bandOptionalRateGuarantee.Visible = False
            End If
            If rpt.GetCurrentColumnValue("client_1_restoration") = notelected Then
                rpt.bandOptionalRestoration.Visible = False
            End If
            If (UCase(rpt.GetCurrentColumnValue("client_1_return_of_premium")) = "BEFORE AGE 65 - BUILT-IN" Or rpt.GetCurrentColumnValue("client_1_return_of_premium") = notelected) Then
                rpt.bandOptionalReturnOfPremium.Visible = False
            End If
            If rpt.GetCurrentColumnValue("client_1_nonforfeiture") = notelected Then
                rpt.bandOptionalNonforfeiture.Visible = False
            End If
            If rpt.GetCurrentColumnValue("client_1_cash_benefit") = notelected Then
                rpt.bandOptionalCash.Visible = False
            End If
            ' For one client the injury band is hidden when not elected or "Built-In", unlike the
            ' two-client test for "Yes".
            If (rpt.GetCurrentColumnValue("client_1_injury_benefit")) = notelected Or (rpt.GetCurrentColumnValue("client_1_injury_benefit")) = "Built-In" Then
                rpt.bandOptionalInjury.Visible = False
            End If
            If rpt.GetCurrentColumnValue("client_1_removal_of_war") = notelected Then
                rpt.bandOptionalWar.Visible = False
            End If
            If rpt.GetCurrentColumnValue("client_1_indemnity") = notelected Then
                rpt.bandOptionalIndemnity.Visible = False
            End If
            If rpt.GetCurrentColumnValue("client_1_rate_discount") = "0.00" Then
                rpt.bandRateDiscount.Visible = False
            Else
                countdiscounts = countdiscounts + 1

            End If
            ' A nonzero household discount hides bandHouseholdValues and counts toward the
            ' discount footer, the same as in the two-client branch.
            If rpt.GetCurrentColumnValue("client_1_marriage_household_discount") = "0.00" Then
                rpt.bandHouseholdDiscount.Visible = False
            Else
                rpt.bandHouseholdValues.Visible = False
                countdiscounts = countdiscounts + 1

            End If
            If rpt.GetCurrentColumnValue("client_1_group_discount") = "0.00" Then
                rpt.bandGroupDiscount.Visible = False
            Else
                countdiscounts = countdiscounts + 1
            End If
            If qt.c1_input.MonthlyHhc = Enums.MonthlyHhc.Yes Then
                rpt.monthlyHhcFooter.Visible = True
            Else
                rpt.monthlyHhcFooter.Visible = False
            End If
        End If

        ' Runs for every quote: the same age-95 cell hiding as for client 2, applied to client 1's
        ' table.
        If qt.c1_input.Inflation <> Enums.Inflation.Gpo And qt.c1_input.Inflation <> Enums.Inflation.None Then

            For i = 1 To 6
                If (qt.c1_input.Age + ((i - 1) * 10)) > 95 Then
                    For Each tblRow In rpt.c1table
                        For Each tblCell In tblRow
                            If InStr(tblCell.Name, "years" & CType(i, String)) > 0 Then
                                tblCell.Visible = False
                            End If
                        Next
                    Next
                End If
            Next
            ' Assigning 1 sets c1might to True through implicit conversion.
            c1might = 1
        Else
            rpt.bandClient1FutureBenefits.Visible = False
        End If

        ' Wisconsin group quotes on WISE or PlanB hide both future-benefits bands and clear both
        ' flags, overriding the branches above.
        If qt.c1_input.State = State.Wisconsin And qt.c1_input.Group <> Enums.Group.None And (qt.c1_input.Product = Enums.Product.WISE Or qt.c1_input.Product = Enums.Product.PlanB) Then
            rpt.bandClient1FutureBenefits.Visible = False
            rpt.bandClient2FutureBenefits.Visible = False
            c1might = False
            c2might = False
        End If

        ' The shared future-benefits header shows if at least one client's band is still visible.
        If c1might = True Or c2might = True Then
            rpt.bandFutureBenefitsHeader.Visible = True
        Else
            rpt.bandFutureBenefitsHeader.Visible = False
        End If

        ' When both bands show but the clients share units, benefit and inflation, client 2's band
        ' is hidden, and the cc1nameandage foreground is set to white; otherwise it is black.
        If c1might = True And c2might = True Then
            If qt.c1_input.Units = qt.c2_input.Units And qt.c1_input.Benefit = qt.c2_input.Benefit And qt.c1_input.Inflation = qt.c2_input.Inflation Then
                rpt.bandClient2FutureBenefits.Visible = 0
                rpt.cc1nameandage.ForeColor = System.Drawing.Color.White
            Else
                rpt.cc1nameandage.ForeColor = System.Drawing.Color.Black
            End If
        End If

        If doesStateHasPartnership(qt.c1_input.State) = False Then rpt.bandPartnership.Visible = 0


        ' A header group discount of "None" hides the group discount band even if a client had a
        ' nonzero value.
        If rpt.GetCurrentColumnValue("header_group_discount") = "None" Then
            rpt.bandGroupDiscount.Visible = False
        End If

        ' These three optional bands are hidden before the count, so they never add to it.
        rpt.bandOptionalMonthlyHHC.Visible = False
        rpt.bandOptionalWaiverOfElimination.Visible = False
        rpt.bandOptionalDoubleProf.Visible = False
        countFeatures = 0
        ' Adjust the optional features heading
        For Each ctrl In rpt
            ' Counts visible controls whose name contains OPTIONAL but not HEADER, so the features
            ' heading is not counted. It relies on the visibility already set above.
            If InStr(UCase(ctrl.Name), "OPTIONAL") > 0 And InStr(UCase(ctrl.Name), "HEADER") = 0 Then
                If ctrl.Visible = True Then
                    countFeatures = countFeatures + 1
                End If
            End If
        Next

        ' In a built-in-cash state, for PlanA, PlanB, ASCA or WISE, the flag is cleared, which
        ' removes the cash band from the feature count and selects its other Level below.
        If doesStateHaveBuiltInCash(qt.c1_input.State) And (qt.c1_input.Product = Product.PlanA Or qt.c1_input.Product = Product.PlanB Or qt.c1_input.Product = Product.ASCA Or qt.c1_input.Product = Product.WISE) Then
            setC2HeaderLabel = False

        End If
        ' Example: Restoration and Cash visible in a built-in-cash PlanA state gives a count of 2,
        ' minus 1, so the heading still shows; with only Cash it drops to 0 and the heading is
        ' hidden.
        If rpt.bandOptionalCash.Visible = True And setC2HeaderLabel = False Then
            countFeatures = countFeatures - 1
        End If


        If countFeatures <= 0 Then
            rpt.bandOptionalFeaturesHeader.Visible = False
        End If

        ' Example: nonzero household and group discounts give 2, so the footer shows; a single
        ' discount leaves it hidden.
        If countdiscounts > 1 Then
            rpt.discountFooter.Visible = True
        Else
            rpt.discountFooter.Visible = False
        End If

        ' These payment-mode bands are hidden for every quote.
        rpt.band9Pay.Visible = 0
        rpt.band10Pay.Visible = 0
        rpt.band11Pay.Visible = 0
        rpt.band24Pay.Visible = 0
        rpt.band26Pay.Visible = 0
        rpt.band52Pay.Visible = 0

        ' The collect band shows only for California.
        If qt.c1_input.State <> State.California Then
            rpt.bandCollect.Visible = 0
        End If

        ' State-specific modifications.
        If qt.c1_input.State = State.Kansas Then
            rpt.bandAssistedLiving.Visible = 0
        End If

        ' Without black bands, the main headers and name labels get black text on a transparent
        ' background.
        If qt.showBlackBands = False Then
            rpt.mainhdrInflation.ForeColor = System.Drawing.Color.Black
            rpt.mainhdrOptional.ForeColor = System.Drawing.Color.Black
            rpt.mainhdrPlanDesign.ForeColor = System.Drawing.Color.Black
            rpt.mainhdrTotal.ForeColor = System.Drawing.Color.Black
            rpt.mainhdrOtherModes.ForeColor = System.Drawing.Color.Black
            rpt.c1nameandage.ForeColor = System.Drawing.Color.Black
            rpt.c2nameandage.ForeColor = System.Drawing.Color.Black
            rpt.c1FirstName.ForeColor = System.Drawing.Color.Black
            rpt.c2FirstName.ForeColor = System.Drawing.Color.Black
            rpt.hdrcombined.ForeColor = System.Drawing.Color.Black

            rpt.mainhdrInflation.BackColor = System.Drawing.Color.Transparent
            rpt.mainhdrOptional.BackColor = System.Drawing.Color.Transparent
            rpt.mainhdrPlanDesign.BackColor = System.Drawing.Color.Transparent
            rpt.mainhdrTotal.BackColor = System.Drawing.Color.Transparent
            rpt.mainhdrOtherModes.BackColor = System.Drawing.Color.Transparent

            rpt.c1nameandage.BackColor = System.Drawing.Color.Transparent
            rpt.c2nameandage.BackColor = System.Drawing.Color.Transparent
            rpt.c1FirstName.BackColor = System.Drawing.Color.Transparent
            rpt.c2FirstName.BackColor = System.Drawing.Color.Transparent
            rpt.hdrcombined.BackColor = System.Drawing.Color.Transparent

        End If
        ' The cash band's Level is set to one of two fixed values, chosen by the built-in-cash
        ' check above.
        If setC2HeaderLabel Then
            rpt.bandOptionalCash.Level = 24
        Else
            rpt.bandOptionalCash.Level = 39
        End If
        ' California also hides the professional HHC band, in addition to showing the collect band
        ' above.
        If qt.c1_input.State = Enums.State.California Then
            rpt.bandProfessionalHHC.Visible = False
        End If
    End Sub
End Module
