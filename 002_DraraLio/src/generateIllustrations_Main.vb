Option Explicit On

Imports MyMapiClassLibrary
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPrinting

Partial Module generateIllustrations

    Private Const notelected As String = "Not Elected"
    ''' <summary>
    ''' This is the page height budget. Each subreport band height is derived by subtracting
    ''' rendered content heights from this value.
    ''' </summary>
    Private Const reportHeight As Integer = 825

    ''' <summary>
    ''' Each quote becomes one group header and footer pair in the returned report. The footer holds
    ''' the quote's report_main as a subreport. quoteID numbers quotes from 1, in collection order.
    ''' </summary>
    Public Function assembleALLReports(ByVal all_quotes As Collection, Optional ByVal pb As Quote_Progress_Bar = Nothing) As report_all_quotes

        'This is a group report.
        'For every band/page, run a subreport.
        Dim assembled_report As report_all_quotes
        assembled_report = New report_all_quotes()

        'need a dataset that will be appended to with all elements of quotet
        'use group reports - add one group report per group
        Dim ds_all As dsAllQuotes
        ds_all = New dsAllQuotes()
        Dim onegroup As Integer
        onegroup = 0

        ' This 1-based id is written both to the quotes row and to the quote's main row.
        Dim quoteID As Integer = 0

        Dim cquote As quoteToPrint
        For Each cquote In all_quotes

            'update the progress bar here
            If (Not pb Is Nothing) Then
                pb.statuslabel.Text = "Adding " & cquote.quoteName & "..."
                pb.statuslabel.Update()
                ' Each quote advances the bar three times, so a bar sized at three steps per quote
                ' ends full.
                pb.ReportProgressBar.PerformStep()
                pb.ReportProgressBar.Update()
            End If

            'increment the number of completed quotes
            quoteID = quoteID + 1


            ' quote to print contains all the information needed to generate the quote
            Dim oneQuoteDS As dsOneQuote
            oneQuoteDS = New dsOneQuote()

            'depending on cquote.showwatermark is true, then display the watermark
            If (cquote.showWatermark) Then
                ' The watermark belongs to the assembled report, not to one quote, so once a quote
                ' sets it, no later quote clears it.
                assembled_report.Watermark.Text = "NO LONGER AVAILABLE FOR SALE"
            ElseIf (quoteID = 1) Then
                'must make sure the text is set to nothing at the first quote, otherwise the designer's watermark will remain
                assembled_report.Watermark.Text = ""
            End If

            Dim onerow As DataRow
            ' One row is added per quote so the assembled report has a record to drive each
            ' quote's group.
            onerow = ds_all.Tables("quotes").NewRow()
            onerow("quote_id") = quoteID
            ds_all.Tables("quotes").Rows.Add(onerow)
            onerow = Nothing
            ds_all.AcceptChanges()

            'there is a band for every page
            'create the group header
            Dim newBand As DevExpress.XtraReports.UI.GroupHeaderBand
            newBand = New DevExpress.XtraReports.UI.GroupHeaderBand()
            newBand.Name = "groupheader" & onegroup
            ' Header and footer share the level, so each quote gets its own group pair. The level
            ' rises by one with each quote.
            newBand.Level = onegroup
            ' Breaking after the footer band starts each quote on a new page.
            newBand.PageBreak = PageBreak.None
            assembled_report.Bands.Add(newBand)

            'create the dataset and then pass it to the individual report
            Dim thegroupband As DevExpress.XtraReports.UI.GroupFooterBand
            thegroupband = New DevExpress.XtraReports.UI.GroupFooterBand()
            Const footerheight As Integer = 33
            thegroupband.Name = "groupfooter" & onegroup
            thegroupband.Level = onegroup
            thegroupband.PageBreak = PageBreak.AfterBand
            assembled_report.Bands.Add(thegroupband)

            Dim subreportband As XRSubreport = New XRSubreport()
            thegroupband.Controls.AddRange(New XRControl() {subreportband})
            ' This matches the default band height in addBandWithSubreport. The subreport content
            ' is laid out from the band's top-left corner.
            thegroupband.Height = footerheight
            subreportband.Location = New System.Drawing.Point(0, 0)

            'update the progress bar
            If (Not pb Is Nothing) Then
                pb.ReportProgressBar.PerformStep()
                pb.ReportProgressBar.Update()
            End If

            Dim onereport As report_main
            onereport = New report_main()
            'add data here to the main table and add a row
            createData_MainReport(oneQuoteDS, cquote, quoteID)
            'then on the report you just need to set the data source as the one quote DS
            createReport_Main(onereport, oneQuoteDS, cquote)
            onereport.CreateDocument()
            subreportband.ReportSource = onereport

            assembled_report.DataSource = ds_all

            'dispose of the usual items for each loop
            onereport = Nothing
            subreportband = Nothing
            newBand = Nothing
            oneQuoteDS = Nothing

            'update the group counter
            onegroup = onegroup + 1

            If (Not pb Is Nothing) Then
                pb.ReportProgressBar.PerformStep()
                pb.ReportProgressBar.Update()

                ' DoEvents lets a pending Cancel click set DialogResult before it is checked.
                System.Windows.Forms.Application.DoEvents()
                ' The cast requires Quote_Progress_Bar to be a Form, and it throws otherwise.
                ' Cancel is checked only after a quote is fully added, so a cancelled run returns
                ' every quote completed so far.
                If (CType(pb, Form).DialogResult = System.Windows.Forms.DialogResult.Cancel) Then
                    'exit loop  
                    Exit For
                End If

            End If

        Next

        ds_all = Nothing
        Return assembled_report
    End Function

    ''' <summary>
    ''' Adds exactly one row to the main table of the quote's dataset.
    ''' </summary>
    Private Sub createData_MainReport(ByRef ds As dsOneQuote, ByVal qt As quoteToPrint, ByVal quoteId As Integer)
        'add data here to the main table and add a row
        Dim onerow As DataRow
        onerow = ds.Tables("main").NewRow()
        onerow("product") = getProductName(qt.c1_input.Product)
        onerow("description") = getProductDescription(qt.c1_input.Ntq)

        ' VB treats Nothing as equal to "", so a missing phone also leaves only the name.
        If (qt.agent_phone <> "") Then
            onerow("agent_name_and_number") = qt.agent_name & " - " & qt.agent_phone
        Else
            onerow("agent_name_and_number") = qt.agent_name
        End If

        onerow("state") = removeUnderscores(qt.c1_input.State.ToString())
        onerow("disclaimer_general") = getDisclaimerGeneral()
        onerow("policy_form") = getPolicyForm(qt.c1_input.Group, qt.c1_input.Ntq, qt.c1_input.State, qt.c1_input.PayPeriod)
        ' The date is the run date, not a quote date. The cover page uses a long date format
        ' instead.
        onerow("date") = Format(Now(), "MM/dd/yyyy")
        onerow("drarino_form_number") = getDrariNoFormNumber(qt.c1_input.State)
        onerow("underwritten_by") = getUnderwrittenBy()
        onerow("logo") = "uoologo.jpg"
        ' The version shown is the running application's ProductVersion.
        onerow("software_version") = "Ver. " & System.Windows.Forms.Application.ProductVersion
        onerow("quoteName") = qt.quoteName
        onerow("quote_id") = quoteId

        ds.Tables("main").Rows.Add(onerow)
        onerow = Nothing
        ds.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Pages are added as uniquely named group footer bands, in this order: cover, quote, then for
    ''' each client alternate inflation, alternate ALF, inflation projection, cost of waiting and
    ''' break-even. Second client pages are added only when quoteBoth is set. currentBand tracks the
    ''' last band added so its page break can be cleared at the end.
    ''' </summary>
    Private Sub createReport_Main(ByRef oneReport As report_main, ByRef ds As dsOneQuote, ByVal qt As quoteToPrint, Optional ByVal ds2 As dsOneQuote = Nothing)

        oneReport.DataSource = ds
        Dim firstname As String
        Dim lastname As String
        Dim currentBand As String
        Dim demographics As DrariNoRateEngine.Inputs
        Dim pageInAllReports As Integer
        Const firstClient As Integer = 1
        currentBand = "Detail"
        ' This value is 1, or 2 when a cover page precedes the pages. It is passed to the page
        ' data builders.
        pageInAllReports = 1
        Dim bandCount As Integer

        bandCount = 1
        If (qt.show_cover_page = True) Then
            'generate the cover page
            createData_CoverPage(ds, qt)
            Dim cover_report As report_cover
            cover_report = New report_cover()
            cover_report.DataSource = ds
            cover_report.CreateDocument()
            addBandWithSubreport(oneReport, cover_report, "bandgroupfooter" & bandCount.ToString())
            currentBand = "bandgroupfooter" & bandCount.ToString()
            bandCount = bandCount + 1
            cover_report = Nothing
            'have to increment this if the cover page is shown
            pageInAllReports = 2
        End If

        Dim bandheight As Integer
        If (qt.show_quote_page = True) Then
            createData_QuotePage(ds, qt)
            Dim quote_report As report_quote
            quote_report = New report_quote()
            quote_report.DataSource = ds
            quote_report.CreateDocument()
            createReport_QuotePage(quote_report, qt)

            ' The band height is the page budget minus the rendered subreport height. Example:
            ' 825 - 600 = 225.
            bandheight = reportHeight - getReportHeight(quote_report)
            addBandWithSubreport(oneReport, quote_report, "bandgroupfooter" & bandCount.ToString(), bandheight)
            currentBand = "bandgroupfooter" & bandCount.ToString()
            bandCount = bandCount + 1
            quote_report = Nothing
        End If

        demographics = qt.c1_input
        firstname = qt.client_1_first_name
        lastname = qt.client_1_last_name
        'create the columns for the first client
        If (qt.show_alternate_1 = True) Then

            'alternate inflation page
            createData_AlternateInflationPage(ds, firstname, lastname, demographics, firstClient, qt.quoteName, pageInAllReports)
            'create the report if there is any data
            If (ds.Tables("alternateinflation").Rows.Count > 0) Then
                Dim inflationPage As report_alternate_inflation
                inflationPage = New report_alternate_inflation()
                inflationPage.DataSource = ds
                inflationPage.CreateDocument()
                createReport_AlternateInflationPage(inflationPage)
                Dim pageheight As Integer
                pageheight = getReportHeight(inflationPage)

                Dim inflationreportheight As Integer
                ' This is the space left on the page after the page's fixed parts. It is the
                ' starting budget for the paging simulation below.
                inflationreportheight = reportHeight - pageheight

                'loop to see what number the counter should be set to
                Dim counter As Integer
                Dim orderrow As DataRow
                counter = 1
                Dim groupOrder As Integer
                groupOrder = 1
                Dim remainingHeight As Integer
                remainingHeight = inflationreportheight
                Dim totaldetailheight As Integer
                totaldetailheight = 0
                ' This loop simulates paging. Rows are read in table order, so groups must arrive
                ' in ascending inflationorder. When a row starts a new group, one group footer is
                ' placed before it. A footer or detail row that does not fit starts a new page and
                ' raises counter. totaldetailheight ends as the height used on the last page.
                For Each orderrow In ds.Tables("alternateinflation").Rows
                    If (orderrow("inflationorder") > groupOrder) Then
                        'make sure that if need to insert the footer it can fit on the current page
                        'otherwise, need to move to a new page and track an increase in the footer height
                        'make sure to account for the header height once the page is about to turn
                        If (remainingHeight > inflationPage.GroupFooter1.Height) Then
                            remainingHeight = remainingHeight - inflationPage.GroupFooter1.Height
                            totaldetailheight = totaldetailheight + inflationPage.GroupFooter1.Height
                        Else

                            remainingHeight = inflationreportheight
                            remainingHeight = remainingHeight - inflationPage.GroupFooter1.Height
                            totaldetailheight = 0
                            totaldetailheight = totaldetailheight + inflationPage.GroupFooter1.Height
                            counter = counter + 1
                        End If
                        groupOrder = groupOrder + 1
                    End If

                    If (remainingHeight > inflationPage.Detail.Height) Then
                        remainingHeight = remainingHeight - inflationPage.Detail.Height
                        totaldetailheight = totaldetailheight + inflationPage.Detail.Height
                    Else

                        remainingHeight = inflationreportheight
                        remainingHeight = remainingHeight - inflationPage.Detail.Height
                        totaldetailheight = 0
                        totaldetailheight = totaldetailheight + inflationPage.Detail.Height
                        counter = counter + 1
                    End If
                Next

                'footer
                remainingHeight = remainingHeight - inflationPage.GroupFooter1.Height
                totaldetailheight = totaldetailheight + inflationPage.GroupFooter1.Height

                'when adding the report have the band height equal to the report page height
                'minus the reportheight + smaller of headerheight/footerheight

                'and don't account for the headerheight if  counter = 1, show the total height since it should be viable on the page
                'if counter = 1 the footer for the overall report can actually be slightly bigger so set it to be smaller
                If (counter = 1) Then
                    ' Example with a budget of 825, a rendered height of 400, a detail height of
                    ' 20, a footer height of 30 and three rows in one group. inflationreportheight
                    ' is 425 and totaldetailheight ends at 90. The result is 425 - 90 + 30 + 20 =
                    ' 385.
                    pageheight = inflationreportheight - totaldetailheight + inflationPage.GroupFooter1.Height + inflationPage.Detail.Height
                Else
                    ' When more than one page is simulated, only one footer height is added back,
                    ' not the detail height.
                    pageheight = inflationreportheight - totaldetailheight + inflationPage.GroupFooter1.Height
                End If
                addBandWithSubreport(oneReport, inflationPage, "bandgroupfooter" & bandCount.ToString(), pageheight)
                currentBand = "bandgroupfooter" & bandCount.ToString()
                bandCount = bandCount + 1
                inflationPage = Nothing
            End If
        End If

        If (qt.show_alternate_2 = True) Then
            'alternate alf page
            createData_AlternateAlfPage(ds, firstname, lastname, demographics, firstClient, qt.quoteName, pageInAllReports)
            If (ds.Tables("alternatealf").Rows.Count > 0) Then
                Dim alfPage As report_alternate_alf
                alfPage = New report_alternate_alf()
                alfPage.DataSource = ds
                alfPage.CreateDocument()
                createReport_AlternateAlfPage(alfPage, qt)

                'find out what the group order number is
                Dim maxgroupinorder As Integer
                Dim rowingroup As DataRow
                maxgroupinorder = 1
                For Each rowingroup In ds.Tables("alternatealf").Rows
                    ' hhcorder is compared late-bound. Starting at 1 means an empty table or a
                    ' single group subtracts no header or footer heights.
                    If (rowingroup("hhcorder") > maxgroupinorder) Then
                        maxgroupinorder = CInt(rowingroup("hhcorder"))
                    End If
                Next

                Dim hhcheight As Integer
                ' Band height is the page budget minus the rendered page height, one detail row
                ' per row beyond the first, and one header and footer per group beyond the first.
                ' Example: 825 - 500 - (5 - 1) * 20 - 15 * (2 - 1) - 25 * (2 - 1) = 205.
                hhcheight = reportHeight - getReportHeight(alfPage) - ((ds.Tables("alternateAlf").Rows.Count - 1) * alfPage.Detail.Height) - (alfPage.GroupFooter1.Height * (maxgroupinorder - 1)) - (alfPage.GroupHeader1.Height * (maxgroupinorder - 1))
                addBandWithSubreport(oneReport, alfPage, "bandgroupfooter" & bandCount.ToString(), hhcheight)
                currentBand = "bandgroupfooter" & bandCount.ToString()
                bandCount = bandCount + 1
                alfPage = Nothing
            End If
        End If

        'inflation projection
        If (qt.show_inflation_projection = True And canHaveInflationProjectionReport(qt.c1_input.State, qt.c1_input.Benefit)) Then
            createData_InflationProjectionPage(ds, firstname, lastname, demographics, firstClient, qt.quoteName)
            If (ds.Tables("inflationprojection").Rows.Count > 0) Then
                Dim ipPage As report_inflation_projection
                ipPage = New report_inflation_projection()
                ipPage.DataSource = ds
                ipPage.CreateDocument()
                createReport_InflationProjectionPage(ipPage)

                Dim hhcheight As Integer
                ' Exactly one group header is subtracted here, whatever the row count.
                hhcheight = reportHeight - getReportHeight(ipPage) - (ds.Tables("inflationProjection").Rows.Count - 1) * ipPage.Detail.Height - ipPage.GroupHeader1.Height
                addBandWithSubreport(oneReport, ipPage, "bandgroupfooter" & bandCount.ToString(), hhcheight)
                currentBand = "bandgroupfooter" & bandCount.ToString()
                bandCount = bandCount + 1
                ipPage = Nothing
            End If
        End If

        'cost of waiting
        If (qt.show_cost_of_waiting = True And canHaveCostOfWaitingReport(qt.c1_input.Age, qt.c1_input.Inflation, qt.c1_input.Product, qt.c1_input.State, qt.c1_input.Ntq, qt.c1_input.Group)) Then
            createData_CostOfWaitingPage(ds, firstname, lastname, demographics, firstClient, qt.quoteName, pageInAllReports)
            If (ds.Tables("costofwaiting").Rows.Count > 0) Then
                Dim cowPage As report_costOfWaiting
                cowPage = New report_costOfWaiting()
                cowPage.DataSource = ds
                cowPage.CreateDocument()
                createReport_CostOfWaitingPage(cowPage, qt.c1_input)

                Dim hhcheight As Integer
                ' This page has no group bands, so only the extra detail rows beyond the first are
                ' subtracted.
                hhcheight = reportHeight - getReportHeight(cowPage) - (ds.Tables("costofwaiting").Rows.Count - 1) * cowPage.Detail.Height
                addBandWithSubreport(oneReport, cowPage, "bandgroupfooter" & bandCount.ToString(), hhcheight)
                currentBand = "bandgroupfooter" & bandCount.ToString()
                bandCount = bandCount + 1
                cowPage = Nothing
            End If
        End If

        'break even
        If (qt.show_break_even = True And canHaveBreakEvenReport(qt.c1_input.Inflation, qt.c1_input.Product, qt.c1_input.State, qt.c1_input.Ntq, qt.c1_input.Group)) Then
            createData_BreakEvenPage(ds, firstname, lastname, demographics, firstClient, qt.quoteName)
            If (ds.Tables("breakEven").Rows.Count > 0) Then
                Dim cowPage As report_break_even
                cowPage = New report_break_even()
                cowPage.DataSource = ds
                cowPage.CreateDocument()

                Dim hhcheight As Integer
                hhcheight = reportHeight - getReportHeight(cowPage) - (ds.Tables("breakEven").Rows.Count - 1) * cowPage.Detail.Height
                addBandWithSubreport(oneReport, cowPage, "bandgroupfooter" & bandCount.ToString(), hhcheight)
                currentBand = "bandgroupfooter" & bandCount.ToString()
                bandCount = bandCount + 1
                cowPage = Nothing
            End If
        End If

        'second client
        If (qt.quoteBoth = True) Then

            ' From here on, client 2 inputs drive both the data and the eligibility checks.
            demographics = qt.c2_input
            firstname = qt.client_2_first_name
            lastname = qt.client_2_last_name


            'create a new dataset and report page and add it to the main page corresponding to client 2
            ds2 = CType(ds.Copy(), dsOneQuote)
            'changing the data in this dataset will not translate back into the original dataset, this is simply a copy
            'clear out all of the data tables here except for the cover page data table
            ds2.Tables("alternateinflation").Clear()
            ds2.Tables("alternatealf").Clear()
            ds2.Tables("inflationprojection").Clear()
            ds2.Tables("costofwaiting").Clear()
            ' Table names are written in mixed case ("breakEven", "breakeven", "alternateAlf").
            ' These lookups rely on DataSet name matching being case-insensitive when only one
            ' table matches, so adding a table whose name differs only in case would break them.
            ds2.Tables("breakeven").Clear()

            'create the subreports for the second client

            If (qt.show_alternate_1 = True) Then
                createData_AlternateInflationPage(ds2, firstname, lastname, demographics, 2, qt.quoteName, pageInAllReports)
                If (ds2.Tables("alternateinflation").Rows.Count > 0) Then
                    Dim inflationPage As report_alternate_inflation
                    inflationPage = New report_alternate_inflation()
                    inflationPage.DataSource = ds2
                    inflationPage.CreateDocument()
                    createReport_AlternateInflationPage(inflationPage)

                    Dim pageheight As Integer
                    pageheight = getReportHeight(inflationPage)

                    Dim inflationreportheight As Integer
                    inflationreportheight = reportHeight - pageheight

                    'loop to see what number the counter should be set to
                    Dim counter As Integer
                    Dim orderrow As DataRow
                    counter = 1
                    Dim groupOrder As Integer
                    groupOrder = 1
                    Dim remainingHeight As Integer
                    remainingHeight = inflationreportheight
                    Dim totaldetailheight As Integer
                    totaldetailheight = 0
                    For Each orderrow In ds2.Tables("alternateinflation").Rows
                        If (orderrow("inflationorder") > groupOrder) Then
                            'make sure that if need to insert the footer it can fit on the current page
                            'otherwise, need to move to a new page and track an increase in the footer height
                            'make sure to account for the header height once the page is about to turn
                            If (remainingHeight > inflationPage.GroupFooter1.Height) Then
                                remainingHeight = remainingHeight - inflationPage.GroupFooter1.Height
                                totaldetailheight = totaldetailheight + inflationPage.GroupFooter1.Height
                            Else

                                remainingHeight = inflationreportheight
                                remainingHeight = remainingHeight - inflationPage.GroupFooter1.Height
                                totaldetailheight = 0
                                totaldetailheight = totaldetailheight + inflationPage.GroupFooter1.Height
                                counter = counter + 1
                            End If
                            groupOrder = groupOrder + 1
                        End If

                        If (remainingHeight > inflationPage.Detail.Height) Then
                            remainingHeight = remainingHeight - inflationPage.Detail.Height
                            totaldetailheight = totaldetailheight + inflationPage.Detail.Height
                        Else

                            remainingHeight = inflationreportheight
                            remainingHeight = remainingHeight - inflationPage.Detail.Height
                            totaldetailheight = 0
                            totaldetailheight = totaldetailheight + inflationPage.Detail.Height
                            counter = counter + 1
                        End If
                    Next

                    'footer
                    remainingHeight = remainingHeight - inflationPage.GroupFooter1.Height
                    totaldetailheight = totaldetailheight + inflationPage.GroupFooter1.Height

                    'when adding the report have the band height equal to the report page height
                    'minus the reportheight + smaller of headerheight/footerheight

                    'and don't account for the headerheight if  counter = 1, show the total height since it should be viable on the page
                    'if counter = 1 the footer for the overall report can actually be slightly bigger so set it to be smaller
                    If (counter = 1) Then
                        pageheight = inflationreportheight - totaldetailheight + inflationPage.GroupFooter1.Height + inflationPage.Detail.Height
                    Else
                        pageheight = inflationreportheight - totaldetailheight + inflationPage.GroupFooter1.Height
                    End If
                    addBandWithSubreport(oneReport, inflationPage, "bandgroupfooter" & bandCount.ToString(), pageheight)
                    currentBand = "bandgroupfooter" & bandCount.ToString()
                    bandCount = bandCount + 1
                    inflationPage = Nothing
                End If
            End If
            If (qt.show_alternate_2 = True) Then
                'alternate alf page
                createData_AlternateAlfPage(ds2, firstname, lastname, demographics, 2, qt.quoteName, pageInAllReports)
                If (ds2.Tables("alternatealf").Rows.Count > 0) Then
                    Dim alfPage As report_alternate_alf
                    alfPage = New report_alternate_alf()
                    alfPage.DataSource = ds2
                    alfPage.CreateDocument()
                    createReport_AlternateAlfPage(alfPage, qt)

                    'find out what the group order number is
                    Dim maxgroupinorder As Integer
                    Dim rowingroup As DataRow
                    maxgroupinorder = 1
                    For Each rowingroup In ds2.Tables("alternatealf").Rows
                        If (rowingroup("hhcorder") > maxgroupinorder) Then
                            maxgroupinorder = CInt(rowingroup("hhcorder"))
                        End If
                    Next

                    Dim hhcheight As Integer
                    hhcheight = reportHeight - getReportHeight(alfPage) - ((ds2.Tables("alternateAlf").Rows.Count - 1) * alfPage.Detail.Height) - (alfPage.GroupFooter1.Height * (maxgroupinorder - 1)) - (alfPage.GroupHeader1.Height * (maxgroupinorder - 1))
                    addBandWithSubreport(oneReport, alfPage, "bandgroupfooter" & bandCount.ToString(), hhcheight)
                    currentBand = "bandgroupfooter" & bandCount.ToString()
                    bandCount = bandCount + 1
                    alfPage = Nothing
                End If
            End If

            'inflation projection
            If (qt.show_inflation_projection = True And canHaveInflationProjectionReport(qt.c2_input.State, qt.c2_input.Benefit)) Then
                createData_InflationProjectionPage(ds2, firstname, lastname, demographics, 2, qt.quoteName)
                If (ds2.Tables("inflationprojection").Rows.Count > 0) Then
                    Dim ipPage As report_inflation_projection
                    ipPage = New report_inflation_projection()
                    ipPage.DataSource = ds2
                    ipPage.CreateDocument()
                    createReport_InflationProjectionPage(ipPage)

                    Dim hhcheight As Integer
                    hhcheight = reportHeight - getReportHeight(ipPage) - (ds2.Tables("inflationProjection").Rows.Count - 1) * ipPage.Detail.Height - ipPage.GroupHeader1.Height
                    addBandWithSubreport(oneReport, ipPage, "bandgroupfooter" & bandCount.ToString(), hhcheight)
                    currentBand = "bandgroupfooter" & bandCount.ToString()
                    bandCount = bandCount + 1
                    ipPage = Nothing
                End If
            End If

            'cost of waiting
            If (qt.show_cost_of_waiting = True And canHaveCostOfWaitingReport(qt.c2_input.Age, qt.c2_input.Inflation, qt.c2_input.Product, qt.c2_input.State, qt.c2_input.Ntq, qt.c2_input.Group)) Then
                createData_CostOfWaitingPage(ds2, firstname, lastname, demographics, 2, qt.quoteName, pageInAllReports)
                If (ds2.Tables("costofwaiting").Rows.Count > 0) Then
                    Dim cowPage As report_costOfWaiting
                    cowPage = New report_costOfWaiting()
                    cowPage.DataSource = ds2
                    cowPage.CreateDocument()
                    createReport_CostOfWaitingPage(cowPage, qt.c2_input)

                    Dim hhcheight As Integer
                    hhcheight = reportHeight - getReportHeight(cowPage) - (ds2.Tables("costofwaiting").Rows.Count - 1) * cowPage.Detail.Height
                    addBandWithSubreport(oneReport, cowPage, "bandgroupfooter" & bandCount.ToString(), hhcheight)
                    currentBand = "bandgroupfooter" & bandCount.ToString()
                    bandCount = bandCount + 1
                    cowPage = Nothing
                End If
            End If

            'break even
            If (qt.show_break_even = True And canHaveBreakEvenReport(qt.c2_input.Inflation, qt.c2_input.Product, qt.c2_input.State, qt.c2_input.Ntq, qt.c2_input.Group)) Then
                createData_BreakEvenPage(ds2, firstname, lastname, demographics, 2, qt.quoteName)
                If (ds2.Tables("breakEven").Rows.Count > 0) Then
                    Dim cowPage As report_break_even
                    cowPage = New report_break_even()
                    cowPage.DataSource = ds2
                    cowPage.CreateDocument()

                    Dim hhcheight As Integer
                    hhcheight = reportHeight - getReportHeight(cowPage) - (ds2.Tables("breakeven").Rows.Count - 1) * cowPage.Detail.Height
                    addBandWithSubreport(oneReport, cowPage, "bandgroupfooter" & bandCount.ToString(), hhcheight)
                    currentBand = "bandgroupfooter" & bandCount.ToString()
                    bandCount = bandCount + 1
                    cowPage = Nothing
                End If
            End If

        End If

        Dim currentSubreportBand As Band
        ' The band is looked up by name, so every band added here must have a unique name.
        ' Removing the page break from the last band added avoids an extra break, since the outer
        ' group footer in assembleALLReports already breaks after each quote. If no page is
        ' added, currentBand is still "Detail" and that band is changed instead.
        currentSubreportBand = oneReport.Bands(currentBand)
        currentSubreportBand.PageBreak = PageBreak.None

        ' Changes are accepted on ds before it is reassigned as the main report's data source.
        ds.AcceptChanges()
        oneReport.DataSource = ds

    End Sub

    ''' <summary>
    ''' Bands are appended after the existing ones, so pages print in call order. The name given
    ''' must be unique, because it is used later for lookup by name. The default height of 33
    ''' matches the outer footer height.
    ''' </summary>
    Private Sub addBandWithSubreport(ByRef onereport As report_main, ByVal subreport As DevExpress.XtraReports.UI.XtraReport, ByVal bandname As String, Optional ByVal height As Integer = 33)
        Dim newBand As DevExpress.XtraReports.UI.GroupFooterBand
        newBand = New DevExpress.XtraReports.UI.GroupFooterBand()
        newBand.Name = bandname
        newBand.PageBreak = PageBreak.AfterBand
        newBand.Height = height
        onereport.Bands.Add(newBand)

        Dim subreportband As XRSubreport = New XRSubreport()
        newBand.Controls.AddRange(New XRControl() {subreportband})
        subreportband.Location = New System.Drawing.Point(0, 0)
        subreportband.ReportSource = subreport

        newBand = Nothing
        subreportband = Nothing
    End Sub

    ''' <summary>
    ''' Adds one cover page row. designed_for gets the second client's full name only when quoteBoth
    ''' is set, and "" otherwise.
    ''' </summary>
    Private Sub createData_CoverPage(ByRef ds As dsOneQuote, ByVal qt As quoteToPrint)

        Dim onerow As DataRow
        onerow = ds.Tables("coverPage").NewRow()
        onerow("agent_name") = qt.agent_name
        onerow("agent_phone_number") = qt.agent_phone
        onerow("date") = Format(Now(), "MMMM d, yyyy")
        onerow("quoteName") = qt.quoteName
        If (qt.quoteBoth) Then
            onerow("designed_for") = getDesignedFor(True, getfullname(qt.client_1_first_name, qt.client_1_last_name, 1), getfullname(qt.client_2_first_name, qt.client_2_last_name, 2))
        Else
            onerow("designed_for") = getDesignedFor(False, getfullname(qt.client_1_first_name, qt.client_1_last_name, 1), "")
        End If
        ds.Tables("coverPage").Rows.Add(onerow)
        onerow = Nothing
        ds.AcceptChanges()

    End Sub

End Module
