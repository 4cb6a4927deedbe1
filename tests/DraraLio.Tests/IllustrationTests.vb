Imports System.Text.RegularExpressions

''' <summary>
''' Illustrations: the selected quotes printed, previewed, saved as PDF or mailed as PDF, each
''' worked from the main window as the start creates it, through its menu or tool bar, answering
''' the print dialog, the progress form and the file dialog through their controls.
''' </summary>
Public Class IllustrationTests

    Private Shared ReadOnly Work As String = IO.Path.Combine(IO.Path.GetTempPath(), "DraraLio.Tests", "Illustrations")

    ''' <summary>Closes the main window, answering No to "save changes?".</summary>
    Private Shared Sub CloseWithoutSaving(f As Mainform)
        Using answers As New Answers(Sub(d) Click(d, "No"))
            f.Close()
            Application.DoEvents()
            answers.AllAnswered()
        End Using
    End Sub

    ''' <summary>
    ''' The text of a PDF the stand-in writes: the strings its content streams show, one line
    ''' each, pages in order.
    ''' </summary>
    Private Shared Function PdfText(pdf As Byte()) As String
        Dim raw = Text.Encoding.GetEncoding(1252).GetString(pdf)
        Dim shown = Regex.Matches(raw, "\(((?:\\.|[^\\)])*)\) Tj")
        Return String.Join(vbLf, shown.Cast(Of Match)().Select(
            Function(m) Regex.Replace(m.Groups(1).Value, "\\(.)", "$1")))
    End Function

    Private Shared Function PageCount(pdf As Byte()) As Integer
        Return Regex.Matches(Text.Encoding.ASCII.GetString(pdf), "/Type /Page\b(?!s)").Count
    End Function

    ''' <summary>The one mail the action sends, read from the stand-in's outbox (MAPI_OUTBOX).</summary>
    Private Shared Function Mailed(action As Action) As String
        Dim outbox = IO.Path.Combine(Work, "Outbox")
        Environment.SetEnvironmentVariable("MAPI_OUTBOX", outbox)
        Try
            action()
        Finally
            Environment.SetEnvironmentVariable("MAPI_OUTBOX", Nothing)
        End Try
        Return IO.File.ReadAllText(IO.Directory.GetFiles(outbox, "*.eml").Single())
    End Function

    ''' <summary>The PDF a mail carries.</summary>
    Private Shared Function AttachedPdf(mail As String) As Byte()
        Dim attached = Regex.Match(mail, "filename=""DraraLio.pdf""\r?\n\r?\n([A-Za-z0-9+/=\r\n]+)")
        Assert.True(attached.Success)
        Return Convert.FromBase64String(attached.Groups(1).Value)
    End Function

    ''' <summary>
    ''' The quote panel set as a user sets it: Alabama, one insured aged 50, 3 years, 90 days,
    ''' 5% compound, $100 a day, home care and assisted living at half of it, Select, annual, in
    ''' the product the panel offers (Assured Solutions).
    ''' </summary>
    Private Shared Sub EnterAlabamaQuote(f As Mainform)
        Dim qiu = f.Quote_Inputs_Universal1
        qiu.State.Text = "Alabama"
        qiu.Married.Text = "Single"
        qiu.cAge.Text = "50"
        qiu.cBenefitYears3.Checked = True
        qiu.cElimDays90.Checked = True
        qiu.cInflationCompound5.Checked = True
        qiu.cNhf.Text = "$100"
        qiu.cHhc.SelectedIndex = 0
        qiu.cAlf.SelectedIndex = 0
        qiu.cRateclassClassSelect.Checked = True
        qiu.cModeAnnual.Checked = True
        Assert.Contains("923.06", qiu.cPremium.Text)
    End Sub

    ''' <summary>Each test's files go to an empty folder.</summary>
    Public Sub New()
        If IO.Directory.Exists(Work) Then IO.Directory.Delete(Work, True)
        IO.Directory.CreateDirectory(Work)
    End Sub

    <Fact>
    Public Sub SavePdfWritesTheCoverAndTheQuoteWithItsPremium()
        Dim pdf = IO.Path.Combine(Work, "Smith quote.pdf")
        Using f = MainFormTests.StartMainform()
            f.cFullName.Text = "John Smith"
            EnterAlabamaQuote(f)
            Dim tab As Integer = -1
            Using answers As New Answers(
                Sub(d)
                    Dim p = CType(d, Quote_Print_Dialog)
                    tab = p.XtraTabControl1.SelectedTabPageIndex
                    p.showCoverPage.Checked = True
                    p.OkButton.PerformClick()
                End Sub,
                Sub(d)
                    Dim name = Descendants(d).OfType(Of ComboBox)().First(Function(c) c.Text = "DraraLio.pdf")
                    name.Text = pdf
                    Click(d, "Save")
                End Sub)
                Toolbar(f, f.biPdfFile)
                answers.AllAnswered()
            End Using
            Assert.Equal(Quote_Print_Dialog.PrintModeEnum.SaveAPdfFile, CType(tab, Quote_Print_Dialog.PrintModeEnum))
            CloseWithoutSaving(f)
        End Using
        Dim bytes = IO.File.ReadAllBytes(pdf)
        Dim text = PdfText(bytes)
        Assert.Equal(2, PageCount(bytes))
        Assert.Contains("Prepared for", text)
        Assert.Contains("John Smith", text)
        Assert.Matches("Your Annual Premium +923\.06", text)
    End Sub

    <Fact>
    Public Sub EmailSendsTheCouplesPdfToTheOutbox()
        Dim mail = Mailed(
            Sub()
                Using f = MainFormTests.StartMainform()
                    f.cFullName.Text = "John Smith"
                    f.sFullName.Text = "Mary Smith"
                    Dim qiu = f.Quote_Inputs_Universal1
                    qiu.State.Text = "Georgia"
                    qiu.Married.Text = "Married, Both Insured"
                    qiu.cAge.Text = "60"
                    qiu.sAge.Text = "55"
                    qiu.cModeMonthly.Checked = True
                    Assert.Equal({"39.20", "31.44", "70.64"}, {qiu.cPremium.Text, qiu.sPremium.Text, qiu.tPremium.Text}.Select(Function(t) t.Substring(t.Length - 5)))
                    Using answers As New Answers(
                        Sub(d)
                            Dim p = CType(d, Quote_Print_Dialog)
                            Assert.Equal(Quote_Print_Dialog.PrintModeEnum.EmailAPdfFile, CType(p.XtraTabControl1.SelectedTabPageIndex, Quote_Print_Dialog.PrintModeEnum))
                            p.OkButton.PerformClick()
                        End Sub)
                        Menu(f, f.miMailRecipient)
                        answers.AllAnswered()
                    End Using
                    CloseWithoutSaving(f)
                End Using
            End Sub)
        Dim text = PdfText(AttachedPdf(mail))
        Assert.Matches("Designed for: +John Smith & Mary Smith", text)
        Assert.Matches("Plan Design +John: Age 60 +Mary: Age 55", text)
        Assert.Matches("Your Monthly BSP/PRD Premium +39\.20 +31\.44 +70\.64", text)
    End Sub

    <Fact>
    Public Sub PreviewShowsThePagesInAWindow()
        Dim shown As New List(Of String)
        Using f = MainFormTests.StartMainform()
            EnterAlabamaQuote(f)
            Using answers As New Answers(
                Sub(d)
                    Dim p = CType(d, Quote_Print_Dialog)
                    Assert.Equal(Quote_Print_Dialog.PrintModeEnum.PrintPreview, CType(p.XtraTabControl1.SelectedTabPageIndex, Quote_Print_Dialog.PrintModeEnum))
                    p.showCoverPage.Checked = True
                    p.OkButton.PerformClick()
                End Sub,
                Sub(d)
                    Dim page = Descendants(d).OfType(Of Label)().Single(Function(l) l.Text.StartsWith("Page "))
                    shown.Add(d.Text & ": " & page.Text)
                    Click(d, "Next >")
                    shown.Add(page.Text)
                    d.Close()
                End Sub)
                Menu(f, f.miPrintPreview)
                answers.AllAnswered()
            End Using
            CloseWithoutSaving(f)
        End Using
        Assert.Equal({"Preview - DraraLio: Page 1 of 2", "Page 2 of 2"}, shown)
    End Sub

    ''' <summary>
    ''' Printed on the default printer, which here (see the README) is a CUPS-PDF queue writing
    ''' each job into ~/PDF; pdftotext reads the printed page back.
    ''' </summary>
    <Fact>
    Public Sub PrintSendsThePagesToTheDefaultPrinter()
        Dim printed = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        Dim before = If(IO.Directory.Exists(printed), IO.Directory.GetFiles(printed), {})
        Using f = MainFormTests.StartMainform()
            EnterAlabamaQuote(f)
            Using answers As New Answers(
                Sub(d)
                    Dim p = CType(d, Quote_Print_Dialog)
                    Assert.Equal(Quote_Print_Dialog.PrintModeEnum.PrintQuote, CType(p.XtraTabControl1.SelectedTabPageIndex, Quote_Print_Dialog.PrintModeEnum))
                    p.OkButton.PerformClick()
                End Sub)
                Toolbar(f, f.biPrint)
                answers.AllAnswered()
            End Using
            CloseWithoutSaving(f)
        End Using
        Dim job As String = Nothing
        Dim waited = Diagnostics.Stopwatch.StartNew()
        Do While job Is Nothing AndAlso waited.Elapsed.TotalSeconds < 60
            Threading.Thread.Sleep(250)
            If IO.Directory.Exists(printed) Then job = IO.Directory.GetFiles(printed, "*.pdf").Except(before).FirstOrDefault()
        Loop
        Assert.NotNull(job)
        Threading.Thread.Sleep(500)
        Dim reader = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("pdftotext", "-layout """ & job & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim text = reader.StandardOutput.ReadToEnd()
        reader.WaitForExit()
        Assert.Matches("Your Annual Premium +923\.06", text)
    End Sub

    ''' <summary>
    ''' Two quotes selected, the print dialog opened for a PDF and switched to the Email tab: the
    ''' batch is mailed, and Cancel on the progress form while the first quote is built leaves
    ''' the second one out.
    ''' </summary>
    <Fact>
    Public Sub TheTabChosenSetsTheModeAndCancelStopsTheBatch()
        Dim mail = Mailed(
            Sub()
                Using f = MainFormTests.StartMainform()
                    EnterAlabamaQuote(f)
                    MouseClick(f.sbQuoteAdd)
                    MouseClick(f.SelectAllQuotes)
                    Assert.Equal(2, f.tlQuotes.Selection.Count)
                    Dim cancelled As Boolean = False
                    Using canceller As New Timer With {.Interval = 50}
                        AddHandler canceller.Tick,
                            Sub()
                                Dim progress = Application.OpenForms.OfType(Of Quote_Progress_Bar)().FirstOrDefault(Function(b) b.Visible)
                                If progress IsNot Nothing AndAlso progress.statuslabel.Text.StartsWith("Adding") AndAlso Not cancelled Then
                                    cancelled = True
                                    progress.SimpleButton1.PerformClick()
                                End If
                            End Sub
                        canceller.Start()
                        Using answers As New Answers(
                            Sub(d)
                                Dim p = CType(d, Quote_Print_Dialog)
                                Assert.Equal(Quote_Print_Dialog.PrintModeEnum.SaveAPdfFile, CType(p.XtraTabControl1.SelectedTabPageIndex, Quote_Print_Dialog.PrintModeEnum))
                                p.XtraTabControl1.SelectedTabPageIndex = Quote_Print_Dialog.PrintModeEnum.EmailAPdfFile
                                p.OkButton.PerformClick()
                            End Sub)
                            Toolbar(f, f.biPdfFile)
                            answers.AllAnswered()
                        End Using
                    End Using
                    Assert.True(cancelled)
                    CloseWithoutSaving(f)
                End Using
            End Sub)
        Dim pdf = AttachedPdf(mail)
        Assert.Equal(1, PageCount(pdf))
        Assert.Contains("Quote 001", PdfText(pdf))
        Assert.DoesNotContain("Quote 002", PdfText(pdf))
    End Sub

    ''' <summary>
    ''' The watermark is the whole batch's: a quote no longer for sale keeps it when a quote for
    ''' sale follows, and a batch of quotes for sale has none.
    ''' </summary>
    <Fact>
    Public Sub AQuoteNoLongerForSaleKeepsTheWatermarkOfItsBatch()
        Dim watermark = Function(noLongerForSale As Boolean())
                            Dim insured As New Inputs With {.State = State.Alabama, .Age = 50, .Married = Married.SingleOneInsured}
                            Dim quotes As New Collection
                            For Each marked In noLongerForSale
                                quotes.Add(New quoteToPrint(insured, insured) With {.showWatermark = marked})
                            Next
                            Return generateIllustrations.assembleALLReports(quotes).Watermark.Text
                        End Function
        Assert.Equal("NO LONGER AVAILABLE FOR SALE", watermark({True, False}))
        Assert.Equal("", watermark({False}))
    End Sub

    ''' <summary>
    ''' A double-click on the print dialog's header icon opens the hidden options; "Remove Dark
    ''' Report Banners" is kept for the next start (and cleared again there).
    ''' </summary>
    <Fact>
    Public Sub TheHiddenBannerOptionIsKeptForTheNextStart()
        Dim shown As New List(Of Boolean)
        For Each remove In {True, False}
            Using f = If(shown.Count = 0, MainFormTests.StartMainform(), MainFormTests.StartAgain())
                Using answers As New Answers(
                    Sub(d) d.BeginInvoke(Sub() Raise(CType(d, Quote_Print_Dialog).PrintPicture, "DoubleClick")),
                    Sub(d)
                        Dim o = CType(d, Quote_Hidden_Print_Options)
                        shown.Add(o.chkRemoveDarkReportBanners.Checked)
                        o.chkRemoveDarkReportBanners.Checked = remove
                        Click(o, "OK")
                    End Sub,
                    Sub(d) Click(d, "Cancel"))
                    Toolbar(f, f.biPrint)
                    answers.AllAnswered()
                End Using
                f.Close()
            End Using
        Next
        Assert.Equal({False, True}, shown)
    End Sub

    <Fact>
    Public Sub HelpMailToTheDevelopersGoesToTheOutbox()
        Dim mail = Mailed(
            Sub()
                Using f = MainFormTests.StartMainform()
                    Menu(f, f.BarButtonItem1)
                    f.Close()
                End Using
            End Sub)
        Assert.Contains("To: SoftwareDevelopers@quote-support.example" & vbCrLf, mail)
        Assert.Contains("Subject: DraraLio - Experience and Suggestions v." & Application.ProductVersion & vbCrLf, mail)
    End Sub

End Class
