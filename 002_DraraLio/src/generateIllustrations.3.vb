' Builds the data rows and report adjustments for four optional quote pages: alternate inflation
' options, alternate home health care and assisted living options, inflation projections, and cost
' of waiting. Each createData routine first copies the quote's engine inputs into a snapshot and
' builds the shared header strings once. It then loops over option combinations. On each step it
' changes a few input fields, runs the rate engine's Calculate, and copies the snapshot back, so
' every calculation starts from the quoted settings. Rows go into named tables of the dsOneQuote
' dataset. The matching createReport routine then hides or restyles controls on the bound report,
' based on which columns came out empty or on the state, product and rate class.
Imports System.Reflection
Imports DevExpress.Data.PivotGrid
Imports DevExpress.PivotGrid
Imports DevExpress.PivotGrid.ServerMode
Imports DevExpress.PivotGrid.PrintingSystem
Imports System.Text.RegularExpressions

Partial Module generateIllustrations
#Region "Create Data - Alternate Inflation Options"
    ''' <summary>
    ''' Fills the alternateInflation table with one row per pair of inflation option and benefit
    ''' multiplier, and each row holds one premium per available elimination period. A pair is left
    ''' out entirely if any of its premiums comes out as zero. Input fields are changed only between
    ''' Calculate and the restore from tempinput, so input ends holding the values it arrived with.
    ''' </summary>
    Private Sub createData_AlternateInflationPage(ByRef ds As dsOneQuote, ByVal first As String, ByVal last As String, ByVal input As DrariNoRateEngine.Inputs, ByVal whichone As Integer, ByVal quoteName As String, ByVal quotepagenumber As Integer)
        Dim col As Integer
        Dim row As DataRow
        Dim designedfor As String, multipier As String
        Dim rateclass As String, eliminationperiod As String, inflationprotection As String, mode As String, disclaimer As String
        Dim output As New DrariNoRateEngine.Outputs()
        Dim tempinput As New DrariNoRateEngine.Inputs()
        ' tempinput is the snapshot of the quoted settings, and every restore below copies from
        ' it, so it must be taken before any field of input is changed.
        tempinput.Copy(input)
        Dim availinf As New Collection
        ' The three collections set the grid. Inflation options and multipliers give the rows, and
        ' elimination periods give the premium columns, indexed from 1.
        availinf = generateIllustrations.getAvailableInflations(input)
        Dim availdb As New Collection
        availdb = generateIllustrations.getAvailableMultipliers(input)
        Dim availelims As New Collection
        availelims = generateIllustrations.getAvailableElims(input)

        ' multcol numbers the rows within one inflation option and inflcol numbers the inflation
        ' options. Both are written to the row for ordering, and both advance whether or not the
        ' row is kept.
        Dim multcol As Integer = 1
        Dim inflcol As Integer = 1

        ' Header strings describe the quote as entered and are built from tempinput, so they are
        ' the same on every row.
        designedfor = "Designed for:  " & generateIllustrations.getfullname(first, last, whichone) & " - Age: " & tempinput.Age.ToString
        multipier = "Benefit Multiplier:  " & generateIllustrations.getbenefitmultiplier(tempinput.Benefit)
        Dim nhMdb As String = generateIllustrations.getNursingHomeName(input) & " Daily Benefit:  Up to " & generateIllustrations.getnursinghomemdb(tempinput.Units)
        rateclass = "Rate Classification:  " & generateIllustrations.getrateclass(tempinput.Rateclass)
        eliminationperiod = "Elimination Period:  " & generateIllustrations.geteliminationperiod(tempinput.Elim, tempinput.ZeroDay, tempinput.State)
        inflationprotection = "Inflation Protection:  " & generateIllustrations.getinflationprotection(tempinput.Inflation, tempinput.Product, tempinput.State, tempinput.Ntq, tempinput.Group)
        mode = "Mode:  " & generateIllustrations.getmode(tempinput.Mode)

        disclaimer = generateIllustrations.getPageDisclaimer(quotepagenumber)

        Dim uora As New DrariNoRateEngine

        For Each inf As DrariNoRateEngine.Enums.Inflation In availinf
            For Each mult As DrariNoRateEngine.Enums.Benefit In availdb
                row = ds.Tables("alternateInflation").NewRow()
                row("header_designed_for") = designedfor
                row("header_benefit_multiplier") = multipier
                row("header_nursing_home_mdb") = nhMdb
                row("header_rate_class") = rateclass
                row("header_elimination_period") = eliminationperiod
                row("header_inflation_protection") = inflationprotection
                row("header_mode") = mode
                row("quoteName") = quoteName
                row("inflation_protection_theader") = "Inflation Protection"
                row("benefit_multiplier_theader") = "Benefit " & vbLf & "Multiplier"
                row("disclaimer") = disclaimer
                ' The inflation label is written only on the first multiplier row of each option,
                ' and the other rows get a blank, so the option name appears once per group.
                If multcol = 1 Then
                    row("inflation_protection_value") = getinflationprotection(inf, input.Product, tempinput.State, tempinput.Ntq, tempinput.Group)
                Else
                    row("inflation_protection_value") = ""
                End If
                row("benefit_multiplier_value") = getbenefitmultiplierYrs(mult)
                Dim blankCells As Integer = 0
                ' Each column uses a different elimination period, and the header cell is filled
                ' with the same text on every row.
                For col = 1 To availelims.Count
                    row("elimination_period_theader_" & col) = geteliminationperiod(availelims.Item(col), input.ZeroDay, input.State)
                    ' Set the three varied fields, price them, then copy the snapshot back at
                    ' once, so the next column starts from the quoted values rather than from this
                    ' column's changes.
                    input.Elim = availelims.Item(col)
                    input.Benefit = mult
                    input.Inflation = inf
                    output = uora.Calculate(input)
                    input.Copy(tempinput)

                    ' Unless old rates are requested, the inflation-adjusted totals replace the
                    ' plain totals, so the premium shown is the adjusted one.
                    If input.PrintOldRates = False Then
                        output.Total.Annualized = output.TotalWithInflationAdjustment.Annualized
                        output.Total.Modal = output.TotalWithInflationAdjustment.Modal
                    End If

                    ' A modal premium of zero formats to 0.00 and is treated as not offered: the
                    ' cell shows N/A and is counted as blank.
                    row("premium_" & col) = Format(output.Total.Modal, "#,##0.00")
                    If row("premium_" & col) = "0.00" Then
                        blankCells += 1
                        row("premium_" & col) = "N/A"
                    End If
                    ' Input was just restored, so this compares the current option against the
                    ' quoted inflation, multiplier and elimination period. same_as_quote ends up
                    ' holding the number of the matching column, or stays unset when no column
                    ' matches.
                    If inf = input.Inflation And mult = input.Benefit And availelims.Item(col) = input.Elim Then
                        row("same_as_quote") = col.ToString
                    End If
                    row("inflationorder") = inflcol
                    row("multiplierorder") = multcol
                Next
                ' A row with even one N/A premium is not added, so the page lists only
                ' combinations that are priced in every column.
                If blankCells = 0 Then
                    ds.Tables("alternateinflation").Rows.Add(row)
                End If

                row = Nothing
                multcol = multcol + 1
            Next
            multcol = 1
            inflcol = inflcol + 1
        Next
        uora = Nothing

        input.Copy(tempinput)
        tempinput = Nothing
        output = Nothing

        availinf = Nothing
        availdb = Nothing
        availelims = Nothing
    End Sub
    ''' <summary>
    ''' Hides each of the six premium cells whose elimination period header label is empty, so
    ''' unused columns print nothing. The controls are looked up by name, as headerElim1 to
    ''' headerElim6 and premium1 to premium6.
    ''' </summary>
    Private Sub createReport_AlternateInflationPage(ByRef rpt As report_alternate_inflation)
        For x As Integer = 1 To 6
            If rpt.Bands("PageHeader").Controls("headerElim" & x).Text = "" Then
                rpt.Detail.Controls("premium" & x).Visible = False
            End If
        Next
    End Sub
#End Region
#Region "Create Data - Alternate ALF Page"
    ''' <summary>
    ''' Fills the alternatealf table with one row per pair of home health care percentage and
    ''' assisted living option, and each row holds one premium per available benefit multiplier. It
    ''' follows the same change, calculate and restore cycle as the alternate inflation page, and
    ''' leaves out any row with a zero premium.
    ''' </summary>
    Private Sub createData_AlternateAlfPage(ByRef ds As dsOneQuote, ByVal first As String, ByVal last As String, ByVal input As DrariNoRateEngine.Inputs, ByVal whichone As Integer, ByVal quoteName As String, ByVal quotepagenumber As Integer)
        Dim col As Integer
        Dim row As DataRow
        Dim designedfor As String, multipier As String
        Dim rateclass As String, eliminationperiod As String, inflationprotection As String, mode As String, disclaimer As String
        Dim output As New DrariNoRateEngine.Outputs()
        Dim tempinput As New DrariNoRateEngine.Inputs()
        tempinput.Copy(input)
        Dim availhhcp As New Collection
        availhhcp = generateIllustrations.getAvailableHHCs(input)
        Dim availdb As New Collection
        availdb = generateIllustrations.getAvailableMultipliers(input)
        Dim availalf As New Collection
        availalf = generateIllustrations.getAvailableALFs(input)

        Dim multcol As Integer = 1
        Dim hhcCount As Integer = 1

        designedfor = "Designed for:  " & generateIllustrations.getfullname(first, last, whichone) & " - Age: " & tempinput.Age.ToString
        multipier = "Benefit Multiplier:  " & generateIllustrations.getbenefitmultiplier(tempinput.Benefit)
        Dim nhMdb As String = generateIllustrations.getNursingHomeName(input) & " Daily Benefit:  Up to " & generateIllustrations.getnursinghomemdb(tempinput.Units)
        rateclass = "Rate Classification:  " & generateIllustrations.getrateclass(tempinput.Rateclass)
        eliminationperiod = "Elimination Period:  " & generateIllustrations.geteliminationperiod(tempinput.Elim, tempinput.ZeroDay, tempinput.State)
        inflationprotection = "Inflation Protection:  " & generateIllustrations.getinflationprotection(tempinput.Inflation, tempinput.Product, tempinput.State, tempinput.Ntq, tempinput.Group)
        mode = "Mode:  " & generateIllustrations.getmode(tempinput.Mode)

        disclaimer = generateIllustrations.getPageDisclaimer(quotepagenumber)

        Dim uora As New DrariNoRateEngine


        ' The outer loop groups rows by home health care percentage. hhcCount numbers the groups
        ' and multcol numbers the assisted living rows within a group.
        For Each hhcp As DrariNoRateEngine.Enums.HhcPercent In availhhcp
            For Each alf As DrariNoRateEngine.Enums.Alf In availalf
                row = ds.Tables("alternatealf").NewRow()
                row("header_designed_for") = designedfor
                row("header_benefit_multiplier") = multipier
                row("header_nursing_home_mdb") = nhMdb
                row("header_rate_class") = rateclass
                row("header_elimination_period") = eliminationperiod
                row("header_inflation_protection") = inflationprotection
                row("header_mode") = mode
                row("quoteName") = quoteName
                row("benefit_multiplier_theader") = "Benefit Multiplier"
                ' ASCA uses a single Home Care heading. Other products get a basic and
                ' professional heading, which matches the value from getbasicprofessionalpercents
                ' below.
                If input.Product = DrariNoRateEngine.Enums.Product.ASCA Then
                    row("hhc_theader") = "Home Care"
                Else
                    row("hhc_theader") = "Home" & vbLf & "Health Care" & vbLf & "Basic / Professional"
                End If

                row("alf_theader") = "Assisted" & vbLf & "Living"
                row("disclaimer") = disclaimer
                ' The Kansas title leaves out assisted living, which matches the assisted living
                ' column that createReport_AlternateAlfPage hides for Kansas. The California title
                ' names home care only.
                Select Case input.State
                    Case DrariNoRateEngine.Enums.State.Kansas
                        row("report_title") = "Alternate Home Health Care Options"
                    Case DrariNoRateEngine.Enums.State.California
                        row("report_title") = "Alternate Home Care Options"
                    Case Else
                        row("report_title") = "Alternate Home Health Care and Assisted Living Facility Options"
                End Select
                ' As on the inflation page, the percentage label appears only on the first row of
                ' each group.
                If multcol = 1 Then
                    row("hhc_value") = getbasicprofessionalpercents(hhcp, input)
                Else
                    row("hhc_value") = ""
                End If

                ' The factor is a fraction shown as a whole percent, so a factor of 0.5 prints as
                ' 50%.
                row("alf_value") = Format((generateIllustrations.getalffactor(alf) * 100), "##0") & "%"
                row("hhcorder") = hhcCount
                row("alforder") = multcol
                Dim blankCells As Integer = 0
                ' Here the columns are benefit multipliers. The loop sets the multiplier, the
                ' assisted living option and the home health care percent, prices them, and
                ' restores input before anything reads it again.
                For col = 1 To availdb.Count
                    row("benefit_multiplier_theader_" & col) = getbenefitmultiplierYrs(availdb.Item(col))
                    input.Benefit = availdb.Item(col)
                    input.Alf = alf
                    input.HhcPercent = hhcp
                    output = uora.Calculate(input)
                    input.Copy(tempinput)

                    If input.PrintOldRates = False Then
                        output.Total.Annualized = output.TotalWithInflationAdjustment.Annualized
                        output.Total.Modal = output.TotalWithInflationAdjustment.Modal
                    End If

                    row("premium_" & col) = Format(output.Total.Modal, "#,##0.00")
                    If row("premium_" & col) = "0.00" Then
                        blankCells += 1
                        row("premium_" & col) = "N/A"
                    End If
                    ' This compares against the restored input and marks the multiplier column
                    ' whose combination equals the quote.
                    If hhcp = input.HhcPercent And availdb.Item(col) = input.Benefit And alf = input.Alf Then
                        row("same_as_quote") = col.ToString
                    End If
                Next
                If blankCells = 0 Then
                    ds.Tables("alternatealf").Rows.Add(row)
                End If

                row = Nothing
                multcol = multcol + 1
            Next
            multcol = 1
            hhcCount = hhcCount + 1
        Next
        uora = Nothing

        input.Copy(tempinput)
        tempinput = Nothing
        output = Nothing

        availalf = Nothing
        availhhcp = Nothing
        availdb = Nothing
    End Sub
    ''' <summary>
    ''' Turns XrLabel20 into black text on a transparent background when black bands are off. It
    ''' also hides the assisted living header and value for Kansas or ASCA, both read from c1_input.
    ''' </summary>
    Private Sub createReport_AlternateAlfPage(ByRef rpt As report_alternate_alf, qt As quoteToPrint)
        If qt.showBlackBands = False Then
            rpt.XrLabel20.BackColor = Color.Transparent
            rpt.XrLabel20.ForeColor = Color.Black
        End If

        If qt.c1_input.State = DrariNoRateEngine.Enums.State.Kansas Or qt.c1_input.Product = DrariNoRateEngine.Enums.Product.ASCA Then
            rpt.alfheader.Visible = False
            rpt.alfvalue.Visible = False
        End If
    End Sub
#End Region
#Region "Create Data - Inflation Projection Page"
    ''' <summary>
    ''' Fills the inflationprojection table, which shows how a benefit amount grows under each
    ''' inflation option over 0 to 50 years. The rate engine is not called: the values come from
    ''' getfuturevalue alone, and the fields of input are only read.
    ''' </summary>
    Private Sub createData_InflationProjectionPage(ByRef ds As dsOneQuote, ByVal first As String, ByVal last As String, ByVal input As DrariNoRateEngine.Inputs, ByVal whichone As Integer, ByVal quoteName As String)
        Dim col As Integer
        Dim yrCol As Integer
        Dim nhCol As Integer
        Dim row As DataRow
        Dim designedfor As String, multipier As String
        Dim rateclass As String, eliminationperiod As String, inflationprotection As String, mode As String
        Dim tempinput As New DrariNoRateEngine.Inputs()
        tempinput.Copy(input)
        Dim availinf As New Collection
        availinf = generateIllustrations.getAvailableInflations(input)
        ' These three options are left out of the projection. The indexes are walked from last to
        ' first so that a removal doesn't shift items not yet checked.
        For x As Integer = availinf.Count To 1 Step -1
            If availinf.Item(x) = DrariNoRateEngine.Enums.Inflation.Years10Compound5 Or availinf.Item(x) = DrariNoRateEngine.Enums.Inflation.Gpo Or availinf.Item(x) = DrariNoRateEngine.Enums.Inflation.None Then
                availinf.Remove(x)
            End If
        Next
        Dim availdb As New Collection
        ' The amounts are keyed. Key 1 is the daily benefit units, and key 2 is the maximum
        ' lifetime benefit, which is added only when the multiplier is not Unlimited. The loop
        ' below reads them with nhCol as the key.
        availdb.Add(input.Units, "1")
        If input.Benefit <> DrariNoRateEngine.Enums.Benefit.Unlimited Then
            availdb.Add(generateIllustrations.getmaximumlifetime(input.Benefit, input.Units), "2")
        End If

        designedfor = "Designed for:  " & generateIllustrations.getfullname(first, last, whichone) & " - Age: " & tempinput.Age.ToString
        multipier = "Benefit Multiplier:  " & generateIllustrations.getbenefitmultiplier(tempinput.Benefit)
        Dim nhMdb As String = generateIllustrations.getNursingHomeName(input) & " Daily Benefit:  Up to " & generateIllustrations.getnursinghomemdb(tempinput.Units)
        rateclass = "Rate Classification:  " & generateIllustrations.getrateclass(tempinput.Rateclass)
        eliminationperiod = "Elimination Period:  " & generateIllustrations.geteliminationperiod(tempinput.Elim, tempinput.ZeroDay, tempinput.State)
        inflationprotection = "Inflation Protection:  " & generateIllustrations.getinflationprotection(tempinput.Inflation, tempinput.Product, tempinput.State, tempinput.Ntq, tempinput.Group)
        mode = "Mode:  " & generateIllustrations.getmode(tempinput.Mode)

        ' nhCol picks the amount to project (1 is the daily benefit, 2 the lifetime benefit).
        ' yrCol picks a 10-year step, so yrCol 1 to 6 gives 0, 10, 20, 30, 40 and 50 years.
        For nhCol = 1 To 2
            For yrCol = 1 To 6
                ' Steps past age 95 are skipped. For an insured aged 60 the rows are today and in
                ' 10, 20 and 30 years, because 60 + 40 = 100 exceeds 95.
                If (input.Age + (yrCol - 1) * 10) <= 95 Then
                    row = ds.Tables("inflationprojection").NewRow()
                    row("header_designed_for") = designedfor
                    row("header_benefit_multiplier") = multipier
                    row("header_nursing_home_mdb") = nhMdb
                    row("header_rate_class") = rateclass
                    row("header_elimination_period") = eliminationperiod
                    row("header_inflation_protection") = inflationprotection
                    row("header_mode") = mode
                    row("quoteName") = quoteName
                    If nhCol = 1 Then
                        row("nursing_home_header") = generateIllustrations.getNursingHomeName(input) & vbLf & "Daily Benefit"
                    ElseIf nhCol = 2 Then
                        row("nursing_home_header") = "Max Lifetime" & vbLf & "Benefit"
                    End If
                    For col = 1 To availinf.Count
                        ' Each inflation column grows the chosen amount for (yrCol - 1) * 10 years
                        ' at that option's percent and method, and prints it as whole dollars.
                        row("premium_" & col) = Format(getfuturevalue(availdb.Item(nhCol.ToString), getinflationpercent(availinf.Item(col)), ((yrCol - 1) * 10), getinflationmethod(availinf.Item(col))), "$##,##0")
                        row("inflation_protection_header_" & col) = getinflationprotection(availinf.Item(col), input.Product, tempinput.State, tempinput.Ntq, tempinput.Group)
                    Next
                    If yrCol = 1 Then
                        row("years") = "Today"
                    Else
                        row("years") = "In " & ((yrCol - 1) * 10).ToString & " years"
                    End If
                    ' yearsorder and nursinghomeorder give the report a sort key for each row.
                    row("yearsorder") = yrCol
                    row("nursinghomeorder") = nhCol
                    ds.Tables("inflationprojection").Rows.Add(row)
                    row = Nothing
                End If
            Next
        Next
        availdb = Nothing
        availinf = Nothing
        input.Copy(tempinput)
        tempinput = Nothing
    End Sub
    ''' <summary>
    ''' Only turns on the report title.
    ''' </summary>
    Private Sub createReport_InflationProjectionPage(ByRef rpt As report_inflation_projection)
        rpt.reportTitle.Visible = True
    End Sub
#End Region
#Region "Create Data - Cost Of Waiting Page"
    ''' <summary>
    ''' Fills the costofwaiting table with eight rows, for buying today or in 1 to 5, 10 or 20
    ''' years. Each row prices the quote at the older age with the benefit grown by inflation. It
    ''' does this for the quoted rate class and, when allowed, for the next worse class. It then
    ''' compares the total premium paid up to age 85 with the total for buying today.
    ''' </summary>
    Private Sub createData_CostOfWaitingPage(ByRef ds As dsOneQuote, ByVal first As String, ByVal last As String, ByVal input As DrariNoRateEngine.Inputs, ByVal whichone As Integer, ByVal quoteName As String, ByVal quotepagenumber As Integer)
        ' Years of delay are 0 through 5, then 10 and 20. The zero entry must come first because
        ' its pass sets cost85 for all later rows.
        Dim yearsAdded As New Collection
        For x As Integer = 0 To 5
            yearsAdded.Add(x)
        Next
        yearsAdded.Add(10)
        yearsAdded.Add(20)

        Dim row As DataRow
        Dim designedfor As String, multipier As String
        Dim rateclass As String, eliminationperiod As String, inflationprotection As String, mode As String, disclaimer As String
        Dim tempinput As New DrariNoRateEngine.Inputs()
        tempinput.Copy(input)
        ' The second rate class column uses the class one step worse than the quote's class.
        Dim rateclass2 As DrariNoRateEngine.Enums.Rateclass = getNextWorseRateClass(tempinput.Rateclass)
        Dim output As New DrariNoRateEngine.Outputs()
        Dim uora As New DrariNoRateEngine
        ' Base price of the quote as entered. Its totals feed cost85, the today figure, on the
        ' first pass of the loop.
        output = uora.Calculate(input)
        input.Copy(tempinput)
        If input.PrintOldRates = False Then
            output.Total.Annualized = output.TotalWithInflationAdjustment.Annualized
            output.Total.Modal = output.TotalWithInflationAdjustment.Modal
        End If
        Dim cost As Decimal = output.Total.Annualized
        ' Years covered by the rate guarantee, used to split the to-85 total between guaranteed
        ' and non-guaranteed premiums.
        Dim rgyears As Integer = generateIllustrations.getRateGuaranteeYears(input.Rg, input.RgBuiltIn, input.RgBuiltInAdd, input.Product)


        designedfor = "Designed for:  " & generateIllustrations.getfullname(first, last, whichone) & " - Age: " & tempinput.Age.ToString
        multipier = "Benefit Multiplier:  " & generateIllustrations.getbenefitmultiplier(tempinput.Benefit)
        Dim nhMdb As String = generateIllustrations.getNursingHomeName(input) & " Daily Benefit:  Up to " & generateIllustrations.getnursinghomemdb(tempinput.Units)
        rateclass = "Rate Classification:  " & generateIllustrations.getrateclass(tempinput.Rateclass)
        eliminationperiod = "Elimination Period:  " & generateIllustrations.geteliminationperiod(tempinput.Elim, tempinput.ZeroDay, tempinput.State)
        inflationprotection = "Inflation Protection:  " & generateIllustrations.getinflationprotection(tempinput.Inflation, tempinput.Product, tempinput.State, tempinput.Ntq, tempinput.Group)
        mode = "Mode:  " & generateIllustrations.getmode(tempinput.Mode)

        disclaimer = generateIllustrations.getPageDisclaimer(quotepagenumber)

        ' Inflation used to grow the daily benefit during the delay. GPO is projected as compound
        ' 5 in Delaware and as simple 5 elsewhere, and every other option is used as quoted.
        Dim ncinflation As DrariNoRateEngine.Enums.Inflation = input.Inflation
        If input.Inflation = DrariNoRateEngine.Enums.Inflation.Gpo Then
            If input.State = DrariNoRateEngine.Enums.State.Delaware Then
                ncinflation = DrariNoRateEngine.Enums.Inflation.Compound5
            Else
                ncinflation = DrariNoRateEngine.Enums.Inflation.Simple5
            End If
        End If


        For Each yearsadd As Integer In yearsAdded
            row = ds.Tables("costofwaiting").NewRow()
            row("header_designed_for") = designedfor
            row("header_benefit_multiplier") = multipier
            row("header_nursing_home_mdb") = nhMdb
            row("header_rate_class") = rateclass
            row("header_elimination_period") = eliminationperiod
            row("header_inflation_protection") = inflationprotection
            row("header_mode") = mode
            row("quoteName") = quoteName
            row("disclaimer") = disclaimer
            row("disclaimer_1_text") = generateIllustrations.getROPdescription(tempinput.State) & " at Death - new business rates do not extend beyond the maximum issue age of 65."
            row("report_description") = "What is the dollar cost of waiting? The chart below shows the increase in premium amounts if you delay purchasing coverage. These calculations assume that you would be insurable, the premiums have not changed, and you purchase the coverage amounts illustrated on page " & quotepagenumber.ToString & ". These factors can change, which could alter any of the results."
            If input.State = DrariNoRateEngine.Enums.State.California Then
                row("nursing_home_mdb_header") = "Daily NF Benefit"
            End If
            ' cost85 is declared without an initializer inside the loop, so in Visual Basic it
            ' keeps the value set on the yearsadd = 0 pass for every later row.
            Dim cost85 As Decimal
            If yearsadd = 0 Then
                row("years") = "Today"
                ' Without a built-in rate guarantee add-on, the to-85 total is the annual premium
                ' times the years left to pay. With one, the guaranteed premium covers rgyears and
                ' the premium without the guarantee covers the rest. For example, an annual
                ' premium of 1,000, a premium without the guarantee of 1,200, 20 years left and 10
                ' guaranteed give cost85 = 10,000 + 12,000 = 22,000.
                If input.RgBuiltInAdd = DrariNoRateEngine.Enums.RgBuiltInAdd.None Then
                    cost85 = output.Total.Annualized * generateIllustrations.getYearsLeftToPay(input.PayPeriod, tempinput.Age, tempinput.Age, 85)
                Else
                    cost85 = output.Total.Annualized * rgyears
                    cost85 += output.TotalWithoutRg.Annualized * (generateIllustrations.getYearsLeftToPay(input.PayPeriod, tempinput.Age, tempinput.Age, 85) - rgyears)
                End If
            ElseIf yearsadd = 1 Then
                row("years") = "In " & yearsadd & " year"
            Else
                row("years") = "In " & yearsadd & " years"
            End If
            row("age") = tempinput.Age + yearsadd
            ' The benefit shown is the quoted units grown for the delay at ncinflation, which is
            ' the same value priced below.
            row("nursing_home_mdb_value") = generateIllustrations.getfuturevalue(tempinput.Units, generateIllustrations.getinflationpercent(ncinflation), yearsadd, generateIllustrations.getinflationmethod(ncinflation))
            'rate class a
            row("rate_class_a_header") = "Rate Classification: " & generateIllustrations.getrateclass(input.Rateclass)
            ' Reset input to the snapshot, then move it to the delayed age and the grown benefit
            ' before pricing rate class a.
            input.Copy(tempinput)
            input.Age = tempinput.Age + yearsadd
            input.Units = generateIllustrations.getfuturevalue(tempinput.Units, generateIllustrations.getinflationpercent(ncinflation), yearsadd, generateIllustrations.getinflationmethod(ncinflation))
            output = uora.Calculate(input)

            If input.PrintOldRates = False Then
                output.Total.Annualized = output.TotalWithInflationAdjustment.Annualized
                output.Total.Modal = output.TotalWithInflationAdjustment.Modal
            End If

            ' A zero annual premium fills all three rate class a cells with N/A.
            If output.Total.Annualized = 0 Then
                row("rate_class_a_annual_premium_value") = "N/A"
                row("rate_class_a_total85_premium_value") = "N/A"
                row("rate_class_a_cost_of_waiting_value") = "N/A"
            Else
                row("rate_class_a_annual_premium_value") = Format(output.Total.Annualized, "##,##0.00")
                Dim total85 As Decimal = 0
                If input.RgBuiltInAdd = DrariNoRateEngine.Enums.RgBuiltInAdd.None Then
                    ' Same split as cost85, but counted from the delayed age, so later rows have
                    ' fewer years left to pay.
                    total85 = output.Total.Annualized * generateIllustrations.getYearsLeftToPay(input.PayPeriod, input.Age, input.Age, 85)
                Else
                    total85 = output.Total.Annualized * rgyears
                    total85 += output.TotalWithoutRg.Annualized * (generateIllustrations.getYearsLeftToPay(input.PayPeriod, input.Age, input.Age, 85) - rgyears)
                End If
                row("rate_class_a_total85_premium_value") = Format(total85, "##,##0.00")
                ' The cost of waiting is this row's to-85 total minus today's. For example, 26,000
                ' at five years' delay against 22,000 today shows 4,000. The today row shows 0.00.
                If yearsadd <> 0 Then
                    row("rate_class_a_cost_of_waiting_value") = Format(total85 - cost85, "##,##0.00")
                Else
                    row("rate_class_a_cost_of_waiting_value") = Format(0, "##,##0.00")
                End If
            End If
            'rate class b
            input.Rateclass = rateclass2
            If input.Rateclass <> DrariNoRateEngine.Enums.Rateclass.ClassPreferred Then
                ' The copy back resets the rate class, so it is set again after the age and units.
                input.Copy(tempinput)
                input.Age = tempinput.Age + yearsadd
                input.Units = generateIllustrations.getfuturevalue(tempinput.Units, generateIllustrations.getinflationpercent(ncinflation), yearsadd, generateIllustrations.getinflationmethod(ncinflation))
                input.Rateclass = rateclass2
                output = uora.Calculate(input)

                If input.PrintOldRates = False Then
                    output.Total.Annualized = output.TotalWithInflationAdjustment.Annualized
                    output.Total.Modal = output.TotalWithInflationAdjustment.Modal
                End If

                row("rate_class_b_header") = "Rate Classification: " & generateIllustrations.getrateclass(input.Rateclass)
                If output.Total.Annualized = 0 Then
                    row("rate_class_b_annual_premium_value") = "N/A"
                    row("rate_class_b_total85_premium_value") = "N/A"
                    row("rate_class_b_cost_of_waiting_value") = "N/A"
                Else
                    row("rate_class_b_annual_premium_value") = Format(output.Total.Annualized, "##,##0.00")
                    Dim total85 As Decimal = 0
                    If input.RgBuiltInAdd = DrariNoRateEngine.Enums.RgBuiltInAdd.None Then
                        total85 = output.Total.Annualized * generateIllustrations.getYearsLeftToPay(input.PayPeriod, input.Age, input.Age, 85)
                    Else
                        total85 = output.Total.Annualized * rgyears
                        total85 += output.TotalWithoutRg.Annualized * (generateIllustrations.getYearsLeftToPay(input.PayPeriod, input.Age, input.Age, 85) - rgyears)
                    End If
                    row("rate_class_b_total85_premium_value") = Format(total85, "##,##0.00")
                    If yearsadd <> 0 Then
                        row("rate_class_b_cost_of_waiting_value") = Format(total85 - cost85, "##,##0.00")
                    Else
                        row("rate_class_b_cost_of_waiting_value") = Format(0, "##,##0.00")
                    End If
                End If
            End If

            ' theorder holds the years of delay, so the rows sort as 0, 1 to 5, 10, 20.
            row("theorder") = yearsadd
            ds.Tables("costofwaiting").Rows.Add(row)
            row = Nothing
        Next

        input.Copy(tempinput)
        tempinput = Nothing
        output = Nothing
        yearsAdded = Nothing
        uora = Nothing
    End Sub
    ''' <summary>
    ''' For ClassII quotes, hides the rate class b headers and the XrLine2 and XrLine3 dividers, and
    ''' sets XrLine1's width to 500. For lifetime pay periods it also hides disclaimer3.
    ''' </summary>
    Private Sub createReport_CostOfWaitingPage(ByRef rpt As report_costOfWaiting, ByVal input As DrariNoRateEngine.Inputs)
        If input.Rateclass = DrariNoRateEngine.Enums.Rateclass.ClassII Then
            rpt.bheaderRateClass.Visible = False
            rpt.bheaderAnnualized.Visible = False
            rpt.bheaderCost.Visible = False
            rpt.bheaderTotal.Visible = False
            rpt.XrLine2.Visible = False
            rpt.XrLine3.Visible = False
            rpt.XrLine1.Width = 500
        End If

        If input.PayPeriod = DrariNoRateEngine.Enums.PayPeriod.Lifetime Then
            rpt.disclaimer3.Visible = False
        End If
    End Sub
#End Region
End Module
