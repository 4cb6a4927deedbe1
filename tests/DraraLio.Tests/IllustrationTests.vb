Imports System.Text.RegularExpressions

''' <summary>
''' Illustrations: the selected quotes printed, previewed, saved as PDF or mailed as PDF, each
''' worked from the main window as the start creates it, through its menu or tool bar, answering
''' the print dialog, the progress form and the file dialog through their controls.
''' </summary>
Public Class IllustrationTests
    Implements IDisposable

    Private Shared ReadOnly Work As String = IO.Path.Combine(IO.Path.GetTempPath(), "DraraLio.Tests", "Illustrations")

    ''' <summary>
    ''' Answers the modal dialogs in the order they show, one answer each. A dialog shown with no
    ''' answer left (or left open by its answer) is closed, so no test can hang; Dispose then
    ''' fails the test.
    ''' </summary>
    Private Class Answers
        Implements IDisposable

        Private ReadOnly pending As New Queue(Of Action(Of Form))
        Private ReadOnly tm As New Timer With {.Interval = 50}
        Private lastAnswered As Form
        Private ticksOpen As Integer
        Private unexpected As String = ""
        Private failure As Exception

        Public Sub New(ParamArray answers() As Action(Of Form))
            For Each a In answers
                pending.Enqueue(a)
            Next
            AddHandler tm.Tick, AddressOf Tick
            tm.Start()
        End Sub

        Private Sub Tick(sender As Object, e As EventArgs)
            Dim dialog As Form = Nothing
            For Each f As Form In Application.OpenForms
                If f.Modal AndAlso f.Visible Then dialog = f
            Next
            If dialog Is Nothing Then Return
            If dialog Is lastAnswered Then
                ticksOpen += 1
                If ticksOpen < 60 Then Return
            ElseIf pending.Count > 0 Then
                lastAnswered = dialog
                ticksOpen = 0
                Try
                    pending.Dequeue()(dialog)
                Catch ex As Exception
                    If failure Is Nothing Then failure = ex
                    dialog.Close()
                End Try
                Return
            End If
            unexpected &= "[" & dialog.Text & "] "
            dialog.DialogResult = DialogResult.Cancel
            dialog.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            tm.Stop()
            tm.Dispose()
            If failure IsNot Nothing Then Throw New Exception("A dialog's answer failed", failure)
            Assert.Equal("", unexpected)
            Assert.Equal(0, pending.Count)
        End Sub
    End Class

    ''' <summary>The controls of a form or control, all levels down.</summary>
    Private Shared Iterator Function All(c As Control) As IEnumerable(Of Control)
        For Each child As Control In c.Controls
            Yield child
            For Each grandchild In All(child)
                Yield grandchild
            Next
        Next
    End Function

    ''' <summary>Clicks the button of a dialog (or message box) that shows this text.</summary>
    Private Shared Sub Click(dialog As Control, text As String)
        Dim b = All(dialog).OfType(Of Button)().First(Function(c) c.Text.Replace("&", "") = text)
        b.PerformClick()
    End Sub

    ''' <summary>The strip items (menu entries or tool bar buttons) a bar item shows as.</summary>
    Private Shared Iterator Function Views(items As ToolStripItemCollection, item As DevExpress.XtraBars.BarItem) As IEnumerable(Of ToolStripItem)
        For Each it As ToolStripItem In items
            If it.Tag Is item Then Yield it
            Dim dd = TryCast(it, ToolStripDropDownItem)
            If dd IsNot Nothing Then
                For Each found In Views(dd.DropDownItems, item)
                    Yield found
                Next
            End If
        Next
    End Function

    ''' <summary>Clicks the program's menu entry for a bar item, as a user does.</summary>
    Private Shared Sub Menu(f As Mainform, item As DevExpress.XtraBars.BarItem)
        Views(f.MainMenuStrip.Items, item).Single().PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks the program's tool bar button for a bar item, as a user does.</summary>
    Private Shared Sub Toolbar(f As Mainform, item As DevExpress.XtraBars.BarItem)
        Dim strips = All(f).OfType(Of ToolStrip)().Where(Function(s) Not TypeOf s Is MenuStrip)
        strips.SelectMany(Function(s) Views(s.Items, item)).Single().PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>Raises a control's Click or DoubleClick (named here) as the mouse does.</summary>
    Private Shared Sub Raise(c As Control, eventName As String)
        GetType(Control).GetMethod("On" & eventName, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>Closes the main window, answering No to "save changes?".</summary>
    Private Shared Sub CloseWithoutSaving(f As Mainform)
        Using New Answers(Sub(d) Click(d, "No"))
            f.Close()
            Application.DoEvents()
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

    ''' <summary>The program's settings (DraraLio.xml), put back after each test: closing the main
    ''' window saves them, with the state of its first quote as the next start's state.</summary>
    Private ReadOnly settingsFile As String = IO.Path.Combine(Application.UserAppDataPath, "DraraLio.xml")
    Private ReadOnly settings As Byte()

    Public Sub New()
        If IO.Directory.Exists(Work) Then IO.Directory.Delete(Work, True)
        IO.Directory.CreateDirectory(Work)
        If IO.File.Exists(settingsFile) Then settings = IO.File.ReadAllBytes(settingsFile)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If settings Is Nothing Then IO.File.Delete(settingsFile) Else IO.File.WriteAllBytes(settingsFile, settings)
    End Sub

    <Fact>
    Public Sub SavePdfWritesTheCoverAndTheQuoteWithItsPremium()
        Dim pdf = IO.Path.Combine(Work, "Smith quote.pdf")
        Using f = MainFormTests.StartMainform()
            f.cFullName.Text = "John Smith"
            EnterAlabamaQuote(f)
            Dim tab As Integer = -1
            Using New Answers(
                Sub(d)
                    Dim p = CType(d, Quote_Print_Dialog)
                    tab = p.XtraTabControl1.SelectedTabPageIndex
                    p.showCoverPage.Checked = True
                    p.OkButton.PerformClick()
                End Sub,
                Sub(d)
                    Dim name = All(d).OfType(Of ComboBox)().First(Function(c) c.Text = "DraraLio.pdf")
                    name.Text = pdf
                    Click(d, "Save")
                End Sub)
                Toolbar(f, f.biPdfFile)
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
        Dim outbox = IO.Path.Combine(Work, "Outbox")
        Environment.SetEnvironmentVariable("MAPI_OUTBOX", outbox)
        Try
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
                Using New Answers(
                    Sub(d)
                        Dim p = CType(d, Quote_Print_Dialog)
                        Assert.Equal(Quote_Print_Dialog.PrintModeEnum.EmailAPdfFile, CType(p.XtraTabControl1.SelectedTabPageIndex, Quote_Print_Dialog.PrintModeEnum))
                        p.OkButton.PerformClick()
                    End Sub)
                    Menu(f, f.miMailRecipient)
                End Using
                CloseWithoutSaving(f)
            End Using
        Finally
            Environment.SetEnvironmentVariable("MAPI_OUTBOX", Nothing)
        End Try
        Dim mail = IO.File.ReadAllText(IO.Directory.GetFiles(outbox, "*.eml").Single())
        Dim attached = Regex.Match(mail, "filename=""DraraLio.pdf""\r?\n\r?\n([A-Za-z0-9+/=\r\n]+)")
        Assert.True(attached.Success)
        Dim text = PdfText(Convert.FromBase64String(attached.Groups(1).Value))
        Assert.Matches("Designed for: +John Smith & Mary Smith", text)
        Assert.Matches("Plan Design +John: Age 60 +Mary: Age 55", text)
        Assert.Matches("Your Monthly BSP/PRD Premium +39\.20 +31\.44 +70\.64", text)
    End Sub

    <Fact>
    Public Sub PreviewShowsThePagesInAWindow()
        Dim shown As New List(Of String)
        Using f = MainFormTests.StartMainform()
            EnterAlabamaQuote(f)
            Using New Answers(
                Sub(d)
                    Dim p = CType(d, Quote_Print_Dialog)
                    Assert.Equal(Quote_Print_Dialog.PrintModeEnum.PrintPreview, CType(p.XtraTabControl1.SelectedTabPageIndex, Quote_Print_Dialog.PrintModeEnum))
                    p.showCoverPage.Checked = True
                    p.OkButton.PerformClick()
                End Sub,
                Sub(d)
                    Dim page = All(d).OfType(Of Label)().Single(Function(l) l.Text.StartsWith("Page "))
                    shown.Add(d.Text & ": " & page.Text)
                    Click(d, "Next >")
                    shown.Add(page.Text)
                    d.Close()
                End Sub)
                Menu(f, f.miPrintPreview)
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
            Using New Answers(
                Sub(d)
                    Dim p = CType(d, Quote_Print_Dialog)
                    Assert.Equal(Quote_Print_Dialog.PrintModeEnum.PrintQuote, CType(p.XtraTabControl1.SelectedTabPageIndex, Quote_Print_Dialog.PrintModeEnum))
                    p.OkButton.PerformClick()
                End Sub)
                Toolbar(f, f.biPrint)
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
        Dim outbox = IO.Path.Combine(Work, "Outbox")
        Environment.SetEnvironmentVariable("MAPI_OUTBOX", outbox)
        Try
            Using f = MainFormTests.StartMainform()
                EnterAlabamaQuote(f)
                Raise(f.sbQuoteAdd, "Click")
                Raise(f.SelectAllQuotes, "Click")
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
                    Using New Answers(
                        Sub(d)
                            Dim p = CType(d, Quote_Print_Dialog)
                            Assert.Equal(Quote_Print_Dialog.PrintModeEnum.SaveAPdfFile, CType(p.XtraTabControl1.SelectedTabPageIndex, Quote_Print_Dialog.PrintModeEnum))
                            p.XtraTabControl1.SelectedTabPageIndex = Quote_Print_Dialog.PrintModeEnum.EmailAPdfFile
                            p.OkButton.PerformClick()
                        End Sub)
                        Toolbar(f, f.biPdfFile)
                    End Using
                End Using
                Assert.True(cancelled)
                CloseWithoutSaving(f)
            End Using
        Finally
            Environment.SetEnvironmentVariable("MAPI_OUTBOX", Nothing)
        End Try
        Dim mail = IO.File.ReadAllText(IO.Directory.GetFiles(outbox, "*.eml").Single())
        Dim attached = Regex.Match(mail, "filename=""DraraLio.pdf""\r?\n\r?\n([A-Za-z0-9+/=\r\n]+)")
        Dim pdf = Convert.FromBase64String(attached.Groups(1).Value)
        Assert.Equal(1, PageCount(pdf))
        Assert.Contains("Quote 001", PdfText(pdf))
        Assert.DoesNotContain("Quote 002", PdfText(pdf))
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
                Using New Answers(
                    Sub(d) d.BeginInvoke(Sub() Raise(CType(d, Quote_Print_Dialog).PrintPicture, "DoubleClick")),
                    Sub(d)
                        Dim o = CType(d, Quote_Hidden_Print_Options)
                        shown.Add(o.chkRemoveDarkReportBanners.Checked)
                        o.chkRemoveDarkReportBanners.Checked = remove
                        Click(o, "OK")
                    End Sub,
                    Sub(d) Click(d, "Cancel"))
                    Toolbar(f, f.biPrint)
                End Using
                f.Close()
            End Using
        Next
        Assert.Equal({False, True}, shown)
    End Sub

    <Fact>
    Public Sub HelpMailToTheDevelopersGoesToTheOutbox()
        Dim outbox = IO.Path.Combine(Work, "Outbox")
        Environment.SetEnvironmentVariable("MAPI_OUTBOX", outbox)
        Try
            Using f = MainFormTests.StartMainform()
                Menu(f, f.BarButtonItem1)
                f.Close()
            End Using
        Finally
            Environment.SetEnvironmentVariable("MAPI_OUTBOX", Nothing)
        End Try
        Dim mail = IO.File.ReadAllText(IO.Directory.GetFiles(outbox, "*.eml").Single())
        Assert.Contains("To: SoftwareDevelopers@quote-support.example" & vbCrLf, mail)
        Assert.Contains("Subject: DraraLio - Experience and Suggestions v." & Application.ProductVersion & vbCrLf, mail)
    End Sub

End Class
