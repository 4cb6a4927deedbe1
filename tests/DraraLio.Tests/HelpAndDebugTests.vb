Imports System.IO
Imports DevExpress.XtraBars

''' <summary>
''' Help › About, the agent guide and the Debug menu (its items are on in the tests' config), worked
''' from the main window through the entries the bar manager shows. A file the program can't open
''' here (no spreadsheet viewer) ends in its error message box, which the tests close.
''' </summary>
Public Class HelpAndDebugTests

    ''' <summary>
    ''' Returns the first visible open window of type T, or Nothing until it appears; the steps poll
    ''' with it and return False while it is missing.
    ''' </summary>
    Private Shared Function Shown(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(w) w.Visible)
    End Function

    ' Does the action (which opens a modal window) while a timer works the steps in turn: a step
    ' returns False until it can act. Message boxes are answered No (or closed) as they come;
    ' their titles are returned. A failing step or a minute gone closes the windows the action
    ' opened. A step runs posted to the main window, not in the tick: a timer doesn't tick again
    ' while its tick opens a modal window.
    Private Shared Function WhileModal(action As Action, ParamArray steps As Func(Of Boolean)()) As List(Of String)
        ' The steps are copied so they can be taken off the front one at a time as each one
        ' succeeds, in the order they were passed.
        Dim pending As New List(Of Func(Of Boolean))(steps)
        Dim boxes As New List(Of String)
        ' The windows open before the action are remembered so closeOpened shuts only those the
        ' action opened; the first of them, the main window, receives the posted steps.
        Dim before = Application.OpenForms.Cast(Of Form)().ToList()
        Dim host = before.First()
        Dim deadline = DateTime.Now.AddMinutes(1)
        Dim failure As Exception = Nothing
        Dim busy As Boolean
        ' Clearing pending first stops any further step; the forms are copied with ToList because
        ' closing one changes Application.OpenForms during the loop.
        Dim closeOpened = Sub()
                              pending.Clear()
                              For Each w In Application.OpenForms.Cast(Of Form)().Except(before).ToList()
                                  w.Close()
                              Next
                          End Sub
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick,
                Sub()
                    ' Message boxes are recognised by their runtime type name and are handled
                    ' before anything else in the tick.
                    Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(w) w.GetType().Name = "MessageBoxForm")
                    If box IsNot Nothing Then
                        boxes.Add(box.Text)
                        ' The ampersand is stripped because it marks a keyboard mnemonic in button
                        ' text, so "&No" still matches; a box with no No button is simply closed.
                        Dim no = Descendants(box).OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = "No")
                        If no IsNot Nothing Then Raise(no, "Click") Else box.Close()
                        ' A handled box takes the whole tick, so a box that opens mid-sequence is
                        ' answered before the next step runs.
                        Return
                    End If
                    ' The deadline is checked after the boxes, so boxes are still answered after a
                    ' timeout; only the first failure is kept.
                    If DateTime.Now > deadline Then
                        If failure Is Nothing Then failure = New TimeoutException("the modal window was not answered")
                        closeOpened()
                        Return
                    End If
                    ' busy stops a second step from being posted while the previous one is queued
                    ' or running, since ticks keep arriving every 100 ms while a step may sit
                    ' inside a modal window.
                    If busy Then Return
                    busy = True
                    host.BeginInvoke(
                        Sub()
                            Try
                                ' A step that returns True is removed; one that returns False
                                ' stays at the front and is tried again on a later tick.
                                If pending.Count > 0 AndAlso pending(0)() Then pending.RemoveAt(0)
                            Catch ex As Exception
                                failure = ex
                                closeOpened()
                            Finally
                                busy = False
                            End Try
                        End Sub)
                End Sub
            t.Start()
            ' action blocks in the modal window's message loop; the timer keeps ticking because
            ' that loop dispatches messages.
            action()
            t.Stop()
        End Using
        ' A stored failure is rethrown only after action has returned, with the original exception
        ' kept inside.
        If failure IsNot Nothing Then Throw New Exception("a step failed", failure)
        ' A step still pending means the windows closed before it could act.
        Assert.Empty(pending)
        Return boxes
    End Function

    <Fact>
    Public Sub AboutBoxOpensFromTheHelpMenuAndClosesOnOk()
        Using f = MainFormTests.StartMainform()
            ' The single step waits for the about box, checks that its title carries the program
            ' version, and clicks its button; afterwards no about box may remain open.
            WhileModal(Sub() Entry(f, f.miAbout).PerformClick(),
                Function()
                    Dim ab = Shown(Of Aboutbox)()
                    If ab Is Nothing Then Return False
                    Assert.Equal("United of Norvinia Assured Quote - Version " & Application.ProductVersion, ab.Text)
                    Assert.True(ab.PictureEdit2.Visible)
                    Raise(ab.SimpleButton1, "Click")
                    Return True
                End Function)
            Assert.Empty(Application.OpenForms.OfType(Of Aboutbox)())
            f.Close()
        End Using
    End Sub

    ' The guide job writes this resource out (Quote_Utilities.launchAgentGuide). It reads it from
    ' the program's executable, which a test host is not, so the test checks what it reads.
    <Fact>
    Public Sub AgentGuideShipsAsAOnePagePdfUnderTheNameTheGuideReads()
        ' ASCII is enough for the header and object markers; the \b after Page keeps /Pages out of
        ' the count, so one match means one page.
        Using s = GetType(Mainform).Assembly.GetManifestResourceStream("DraraLio.DrariNoAgentGuide.pdf"),
              r As New StreamReader(s, Text.Encoding.ASCII)
            Dim pdf = r.ReadToEnd()
            Assert.StartsWith("%PDF-", pdf)
            Assert.Equal(1, Text.RegularExpressions.Regex.Matches(pdf, "/Type\s*/Page\b").Count)
        End Using
    End Sub

    <Fact>
    Public Sub InputsOutputsWindowFollowsTheQuoteAndColoursChangedCells()
        Using f = MainFormTests.StartMainform()
            Dim qiu = f.Quote_Inputs_Universal1
            Dim item = Entry(f, f.DebugInputOutputButton)
            Assert.True(item.Available)
            ' This window opens without blocking, so DoEvents lets it appear before it is looked
            ' up.
            item.PerformClick()
            Application.DoEvents()
            Dim window = Shown(Of Quote_Debug_Input_Output)()
            Assert.NotNull(window)
            Dim table = CType(window.DebugInputOutputGrid.DataSource, DataTable)
            ' The row whose Benefit column reads Age holds the client's value in cValue and the
            ' spouse's in sValue; both start at 50.
            Dim ageRow = table.Rows.Cast(Of DataRow)().First(Function(r) r("Benefit").Equals("Age"))
            Assert.Equal("50", ageRow("cValue"))

            qiu.cAge.SelectedIndex = qiu.cAge.FindStringExact("60")
            Application.DoEvents()
            table = CType(window.DebugInputOutputGrid.DataSource, DataTable)
            ageRow = table.Rows.Cast(Of DataRow)().First(Function(r) r("Benefit").Equals("Age"))
            Assert.Equal("60", ageRow("cValue"))
            Assert.Equal("50", ageRow("sValue"))

            ' the client's changed age is yellow, the spouse's unchanged age keeps its colour
            Dim grid = Descendants(window.DebugInputOutputGrid).OfType(Of DataGridView)().Single()
            Dim row = table.Rows.IndexOf(ageRow)
            ' The colour comes from a rendering of the grid: the pixel 3 px inside each cell's
            ' bottom-right corner, clear of the text and the grid lines.
            Using shot As New Drawing.Bitmap(grid.Width, grid.Height)
                grid.DrawToBitmap(shot, New Drawing.Rectangle(Drawing.Point.Empty, grid.Size))
                Dim colour = Function(caption As String)
                                 Dim col = grid.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.HeaderText = caption).Index
                                 Dim cell = grid.GetCellDisplayRectangle(col, row, False)
                                 Return shot.GetPixel(cell.Right - 3, cell.Bottom - 3).ToArgb()
                             End Function
                Assert.Equal(Drawing.Color.Yellow.ToArgb(), colour("cValue"))
                Assert.Equal(Drawing.Color.LightPink.ToArgb(), colour("sValue"))
            End Using
            window.Close()
            Assert.False(window.Visible)
            window.Dispose()
            ' the changed quote is not saved
            Assert.Equal({"Save Current Changes?"}, WhileModal(Sub() f.Close()).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub DumpCoreRatesExportsTheGridToTheTempFolder()
        ' An earlier file is deleted so the text read later is this run's export.
        Dim file = Path.Combine(Path.GetTempPath(), "DrariNo Core Rates - Version " & Application.ProductVersion & ".xls")
        If IO.File.Exists(file) Then IO.File.Delete(file)
        Using f = MainFormTests.StartMainform()
            Dim item = Entry(f, f.DumpCoreRatesButton)
            Assert.True(item.Available)
            Dim rates As DataTable = Nothing
            ' The first step keeps the grid's table and clicks export; the second closes the dump
            ' window. Opening the exported file fails here, and WhileModal answers its boxes;
            ' Assert.All also passes when no box came.
            Dim boxes = WhileModal(Sub() item.PerformClick(),
                Function()
                    Dim d = Shown(Of Quote_Debug_Dump_Core_Rates)()
                    If d Is Nothing Then Return False
                    rates = CType(d.DebugCoreRatesGrid.DataSource, DataTable)
                    d.SimpleButton1.PerformClick()
                    Return True
                End Function,
                Function()
                    Shown(Of Quote_Debug_Dump_Core_Rates)().Close()
                    Return True
                End Function)
            Assert.All(boxes, Sub(title) Assert.Equal("Error Exporting", title))
            Assert.True(rates.Rows.Count > 100)
            Dim written = IO.File.ReadAllText(file)
            ' The file is an HTML table with one header row plus one row per rate row, hence Count
            ' + 1; a factor with no age leaves the Age cell empty.
            Assert.Contains("<tr><th>State</th><th>Name</th><th>Item</th><th>Age</th><th>Factor</th></tr>", written)
            Assert.Contains("<tr><td>National</td><td>Married</td><td>MarriedTwoInsured</td><td></td><td>0.65</td></tr>", written)
            Assert.Equal(rates.Rows.Count + 1, Text.RegularExpressions.Regex.Matches(written, "<tr>").Count)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub RateTableSumsThePricesByAgeUnitsBenefitModeAndElimAndExportsThem()
        Dim file = Path.Combine(Path.GetTempPath(), "DrariNo Grid.xls")
        If IO.File.Exists(file) Then IO.File.Delete(file)
        Using f = MainFormTests.StartMainform()
            Dim qiu = f.Quote_Inputs_Universal1
            ' outside California "Assured Solutions" is PlanA, which the rate table prices
            qiu.State.SelectedIndex = qiu.State.FindStringExact("Georgia")
            Application.DoEvents()
            Assert.Equal("Assured Solutions", qiu.Product.Text)
            Dim item = Entry(f, f.GenerateRateTableButton)
            Assert.True(item.Available)
            Dim shownRows As Integer
            Dim boxes = WhileModal(Sub() item.PerformClick(),
                Function()
                    Dim t = Shown(Of Quote_Rate_Table)()
                    If t Is Nothing Then Return False
                    Dim pivot = t.Quote_Super_Grid1.PivotGridControl1
                    Dim prices = CType(pivot.DataSource, DataTable)
                    ' Single requires exactly one priced row for age 35, 50 units, Years2, Days30
                    ' and Annual, which the grid shows first.
                    Dim first = prices.Select("Age = 35 AND Units = 50 AND Benefit = 'Years2' AND Elim = 'Days30' AND Mode = 'Annual'").Single()
                    Dim grid = Descendants(pivot).OfType(Of DataGridView)().Single()
                    Dim headers = grid.Columns.Cast(Of DataGridViewColumn)().Select(Function(c) c.HeaderText.Trim()).ToList()
                    Assert.Equal({"Age", "Units", "Benefit"}, headers.Take(3).ToArray())
                    ' A pivot header joins Mode and Elim with a line feed, and that column in row
                    ' 0 shows the row's Total formatted n2; the export writes the same header as
                    ' "Annual / Days30".
                    Dim cell = grid.Rows(0).Cells(headers.IndexOf("Annual" & vbLf & "Days30"))
                    Assert.Equal({"35", "50", "Years2"}, grid.Rows(0).Cells.Cast(Of DataGridViewCell)().Take(3).Select(Function(c) CStr(c.Value)).ToArray())
                    Assert.Equal(CDec(first("Total")).ToString("n2"), cell.Value)
                    shownRows = grid.Rows.Count
                    t.Quote_Super_Grid1.SimpleButton1.PerformClick()
                    Return True
                End Function,
                Function()
                    Shown(Of Quote_Rate_Table)().Close()
                    Return True
                End Function)
            Assert.All(boxes, Sub(title) Assert.Equal("Error Exporting", title))
            Dim written = IO.File.ReadAllText(file)
            Assert.Contains("<tr><th>Age</th><th>Units</th><th>Benefit</th><th>Annual / Days30</th>", written)
            Assert.Equal(shownRows + 1, Text.RegularExpressions.Regex.Matches(written, "<tr>").Count)
            ' closing remembers the state for the next start: the other tests start in California
            qiu.State.SelectedIndex = qiu.State.FindStringExact("California")
            WhileModal(Sub() f.Close())
        End Using
    End Sub

    <Fact>
    Public Sub ThemesApplyTheSkinOrPaintStyleAndNameItInTheStatusBar()
        Using f = MainFormTests.StartMainform()
            Assert.True(Entry(f, f.ThemesBarSubItem).Available)
            Dim status = Entry(f, f.BarStaticItem1)
            Entry(f, f.BarListItem1, "Money Twins").PerformClick()
            ' Picking an entry sets the default skin, switches the bar manager's paint style to
            ' Skin and writes the entry's text to the status item.
            Assert.Equal("Money Twins", DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName)
            Assert.Equal("Skin", f.Bm.GetController.PaintStyleName)
            Assert.Equal("Money Twins", status.Text)
            ' A display name can differ from the skin name it sets ("Aim Skin" gives AimSkin), and
            ' Office 2003 clears the skin name and becomes a paint style instead.
            Entry(f, f.BarListItem1, "Aim Skin").PerformClick()
            Assert.Equal("AimSkin", DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName)
            Entry(f, f.BarListItem1, "Office 2003").PerformClick()
            Assert.Equal("", DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName)
            Assert.Equal("Office2003", f.Bm.GetController.PaintStyleName)
            Assert.Equal("Office2003", status.Text)
            f.Close()
        End Using
    End Sub

End Class
