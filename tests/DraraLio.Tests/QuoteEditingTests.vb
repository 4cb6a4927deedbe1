''' <summary>
''' The quote editing jobs of the main window (issue 4), each from the program's start as a user
''' works it: the quote panel, the quote list, the names, the agent, the state map, the product
''' switches, the rates and policy-maximum tabs and the window layout.
''' </summary>
Public Class QuoteEditingTests

    ''' <summary>
    ''' Starts the main window as the program's start does, after a first run's settings (no
    ''' DraraLio.xml): each test starts from the same settings and leaves none behind.
    ''' </summary>
    Private Shared Function Start() As Mainform
        ForgetSettings()
        Return MainFormTests.StartMainform()
    End Function

    ''' <summary>
    ''' Closes the window as the user does, answering "No" to the question to save the changes,
    ''' and forgets the settings it saved.
    ''' </summary>
    Private Shared Sub Finish(ByVal f As Mainform)
        CloseWindow(f)
        ForgetSettings()
    End Sub

    ''' <summary>
    ''' Closes the window and starts the program again, with the settings it saved.
    ''' </summary>
    Private Shared Function Restart(ByVal f As Mainform) As Mainform
        CloseWindow(f)
        Return MainFormTests.StartAgain()
    End Function

    Private Shared Sub CloseWindow(ByVal f As Mainform)
        Using New Answers(Sub(d) Click(d, "No"))
            f.Close()
        End Using
        f.Dispose()
    End Sub

    ' The program keeps its settings in the user's application data folder, beside the folders
    ' of its versions.
    Private Shared Sub ForgetSettings()
        Dim settings As String = MainFormTests.SettingsFile()
        If IO.File.Exists(settings) Then IO.File.Delete(settings)
    End Sub

    ' ---- the user's mouse: button events sent through the X server to the control's window ----

    Private Declare Function XOpenDisplay Lib "libX11" (ByVal name As IntPtr) As IntPtr
    Private Declare Function XSendEvent Lib "libX11" (ByVal display As IntPtr, ByVal window As IntPtr, ByVal propagate As Boolean, ByVal mask As IntPtr, ByVal xevent As IntPtr) As Integer
    Private Declare Function XSync Lib "libX11" (ByVal display As IntPtr, ByVal discard As Boolean) As Integer

    Private Shared display As IntPtr
    ' The X server time of the events: a press and its release are 10 ms apart, two clicks a
    ' second apart unless they make a double click.
    Private Shared eventTime As Long = 1000000

    Private Shared Sub SendButton(ByVal c As Control, ByVal x As Integer, ByVal y As Integer, ByVal press As Boolean)
        If display = IntPtr.Zero Then display = XOpenDisplay(IntPtr.Zero)
        Dim screen As Drawing.Point = c.PointToScreen(New Drawing.Point(x, y))
        Dim xevent As IntPtr = Runtime.InteropServices.Marshal.AllocHGlobal(192)
        Try
            For i As Integer = 0 To 191 Step 8
                Runtime.InteropServices.Marshal.WriteInt64(xevent, i, 0)
            Next
            eventTime += 10
            ' XButtonEvent: type, serial, send_event, display, window, root, subwindow, time,
            ' x, y, x_root, y_root, state, button, same_screen
            Runtime.InteropServices.Marshal.WriteInt32(xevent, 0, If(press, 4, 5))
            Runtime.InteropServices.Marshal.WriteInt32(xevent, 16, 1)
            Runtime.InteropServices.Marshal.WriteIntPtr(xevent, 24, display)
            Runtime.InteropServices.Marshal.WriteIntPtr(xevent, 32, c.Handle)
            Runtime.InteropServices.Marshal.WriteInt64(xevent, 56, eventTime)
            Runtime.InteropServices.Marshal.WriteInt32(xevent, 64, x)
            Runtime.InteropServices.Marshal.WriteInt32(xevent, 68, y)
            Runtime.InteropServices.Marshal.WriteInt32(xevent, 72, screen.X)
            Runtime.InteropServices.Marshal.WriteInt32(xevent, 76, screen.Y)
            Runtime.InteropServices.Marshal.WriteInt32(xevent, 80, If(press, 0, &H100))
            Runtime.InteropServices.Marshal.WriteInt32(xevent, 84, 1)
            Runtime.InteropServices.Marshal.WriteInt32(xevent, 88, 1)
            XSendEvent(display, c.Handle, False, IntPtr.Zero, xevent)
            XSync(display, False)
        Finally
            Runtime.InteropServices.Marshal.FreeHGlobal(xevent)
        End Try
        For i As Integer = 1 To 5
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
    End Sub

    ''' <summary>
    ''' A left click on the control, at its middle or at (x, y).
    ''' </summary>
    Private Shared Sub UserClick(ByVal c As Control, Optional ByVal x As Integer = -1, Optional ByVal y As Integer = -1)
        If x < 0 Then x = c.Width \ 2
        If y < 0 Then y = c.Height \ 2
        eventTime += 1000
        SendButton(c, x, y, True)
        SendButton(c, x, y, False)
    End Sub

    Private Shared Sub UserDoubleClick(ByVal c As Control)
        eventTime += 1000
        For i As Integer = 1 To 2
            SendButton(c, c.Width \ 2, c.Height \ 2, True)
            SendButton(c, c.Width \ 2, c.Height \ 2, False)
        Next
    End Sub

    Private Declare Function XDefaultRootWindow Lib "libX11" (ByVal display As IntPtr) As IntPtr
    Private Declare Function XInternAtom Lib "libX11" (ByVal display As IntPtr, ByVal name As String, ByVal onlyIfExists As Boolean) As IntPtr
    Private Declare Function XChangeProperty Lib "libX11" (ByVal display As IntPtr, ByVal window As IntPtr, ByVal [property] As IntPtr, ByVal type As IntPtr, ByVal format As Integer, ByVal mode As Integer, ByRef data As IntPtr, ByVal elements As Integer) As Integer

    ''' <summary>
    ''' The window manager makes the window the active one, as when the user clicks it (the X
    ''' server of the tests has no window manager): _NET_ACTIVE_WINDOW of the root window.
    ''' </summary>
    Private Shared Sub ActivateWindow(ByVal f As Form)
        If display = IntPtr.Zero Then display = XOpenDisplay(IntPtr.Zero)
        Dim window As IntPtr = f.Handle
        Const XA_WINDOW As Integer = 33
        XChangeProperty(display, XDefaultRootWindow(display), XInternAtom(display, "_NET_ACTIVE_WINDOW", False), New IntPtr(XA_WINDOW), 32, 0, window, 1)
        XSync(display, False)
        For i As Integer = 1 To 10
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
    End Sub

    Private Shared Function ItemsOf(ByVal combo As ComboBox) As List(Of String)
        Return combo.Items.Cast(Of Object)().Select(Function(i) i.ToString()).ToList()
    End Function

    ''' <summary>
    ''' A click on the Description of a row of the quote list.
    ''' </summary>
    Private Shared Sub ClickQuote(ByVal f As Mainform, ByVal row As Integer)
        Dim grid As DataGridView = QuoteGrid(f)
        Dim cell As Drawing.Rectangle = grid.GetCellDisplayRectangle(1, row, False)
        UserClick(grid, cell.X + 5, cell.Y + cell.Height \ 2)
    End Sub

    Private Shared Function QuoteGrid(ByVal f As Mainform) As DataGridView
        Return f.tlQuotes.Controls.OfType(Of DataGridView)().Single()
    End Function

    ''' <summary>
    ''' The client document the window edits (what a save writes).
    ''' </summary>
    Private Shared Function Document(ByVal f As Mainform) As ClientDocument
        Return CType(GetType(Mainform).GetField("cd", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), ClientDocument)
    End Function


    <Fact>
    Public Sub PricingAQuoteShowsThePremiumsAndMarksARefusedCombination()
        Dim f = Start()
        Try
            Dim qiu = f.Quote_Inputs_Universal1
            qiu.State.Text = "Florida"
            qiu.Product.Text = "Assured Solutions Plus"
            qiu.cAge.Text = "65"
            qiu.sAge.Text = "40"
            qiu.cNhf.Text = "$150"
            qiu.cBenefitYears5.Checked = True
            qiu.cModeMonthly.Checked = True
            ' The option boxes are radio groups; the client's choice is the spouse's too.
            Assert.False(qiu.cModeAnnual.Checked)
            Assert.False(qiu.cBenefitYears2.Checked)
            Assert.True(qiu.sModeMonthly.Checked)
            Assert.Contains("137.58", qiu.cPremium.Text)
            Assert.Contains("53.40", qiu.sPremium.Text)
            Assert.Contains("190.98", qiu.tPremium.Text)
            Assert.Contains("137.58", qiu.cPremiumOld.Text)
            Assert.Contains("190.98", qiu.tPremiumOld.Text)
            Assert.Equal("$273,750", qiu.cPolicyMaxLabel.Text)
            Assert.Equal("$547,500", qiu.tPolicyMaxLabel.Text)
            Assert.Equal("", qiu.ErrorLabel.Text)

            ' Class I takes no elimination period under 90 days: refused and marked.
            qiu.cRateclassClassI.Checked = True
            Assert.Equal("Elimination periods shorter than 90 days are not available with the Class I rate class.", qiu.ErrorLabel.Text)
            Assert.Equal(Drawing.Color.Yellow, qiu.cRateclassClassI.BackColor)
            Assert.Equal(Drawing.Color.Yellow, qiu.cElimDays30.BackColor)
            Assert.Contains("0.00", qiu.cPremium.Text)
            Assert.Equal(Drawing.Color.Yellow, qiu.cPremium.BackColor)

            qiu.cRateclassClassPreferred.Checked = True
            Assert.Equal("", qiu.ErrorLabel.Text)
            Assert.NotEqual(Drawing.Color.Yellow, qiu.cElimDays30.BackColor)
            Assert.Contains("137.58", qiu.cPremium.Text)
        Finally
            Finish(f)
        End Try
    End Sub


    <Fact>
    Public Sub QuotesOfAClientAreAddedSwitchedRenamedSelectedAndDeleted()
        Dim f = Start()
        Try
            Dim qiu = f.Quote_Inputs_Universal1
            qiu.cAge.Text = "70"
            ' Add/Copy Current: a copy of the quote on screen, focused.
            UserClick(f.sbQuoteAdd)
            Assert.Equal(2, f.tlQuotes.Nodes.Count)
            Assert.Equal("Quote 002", f.tlQuotes.FocusedNode(1))
            Assert.Equal("70", qiu.cAge.Text)

            ' Another quote picked: the edits of the one left are kept, the picked one is loaded.
            qiu.cAge.Text = "55"
            ClickQuote(f, 0)
            Assert.Equal("Quote 001", f.tlQuotes.FocusedNode(1))
            Assert.Equal("70", qiu.cAge.Text)
            ClickQuote(f, 1)
            Assert.Equal("55", qiu.cAge.Text)

            ' A click on the focused quote's Description edits it; leaving the cell renames it.
            ClickQuote(f, 1)
            QuoteGrid(f).EditingControl.Text = "Cheaper"
            ClickQuote(f, 0)
            Assert.Equal("Cheaper", Document(f).Quotes(1).Description)

            UserClick(f.SelectAllQuotes)
            Assert.Equal(2, f.tlQuotes.Selection.Count)
            UserClick(f.SelectOneQuote)
            Assert.Equal(1, f.tlQuotes.Selection.Count)

            ' Delete, after the question, removes the selected quote and loads the one left.
            Using answers As New Answers(Sub(d) Click(d, "OK"))
                UserClick(f.sbQuoteDelete)
                answers.AllAnswered()
            End Using
            Assert.Equal(1, f.tlQuotes.Nodes.Count)
            Assert.Equal("Cheaper", f.tlQuotes.FocusedNode(1))
            Assert.Equal(1, Document(f).Quotes.Count)
            Assert.Equal("Cheaper", Document(f).Quotes(0).Description)
            Assert.Equal("55", qiu.cAge.Text)

            ' The last quote stays, and nothing is asked.
            Using answers As New Answers()
                UserClick(f.sbQuoteDelete)
                answers.AllAnswered()
            End Using
            Assert.Equal(1, f.tlQuotes.Nodes.Count)
        Finally
            Finish(f)
        End Try
    End Sub

    <Fact>
    Public Sub NamesAreParsedIntoFilingNamesTitleAndLabelsAndAnUnusableNameIsMarked()
        Dim f = Start()
        Try
            f.cFullName.Focus()
            f.cFullName.Text = "John Q. Smith"
            ' The first letter typed for the spouse brings the client's family name with it.
            f.sFullName.Focus()
            f.sFullName.SelectedText = "M"
            Assert.Equal("M Smith", f.sFullName.Text)
            f.sFullName.SelectedText = "ary"
            Assert.Equal("Mary Smith", f.sFullName.Text)
            ' A full name pasted into the empty box stays as it is.
            f.sFullName.Text = ""
            f.sFullName.SelectedText = "Mary Jones"
            Assert.Equal("Mary Jones", f.sFullName.Text)
            f.sFullName.Text = "Mary Smith"
            f.aFullname.Focus()
            f.aFullname.Text = "Dr. Alice Brown Jr."

            Dim cd = Document(f)
            Assert.Equal("Smith", cd.ClientInfo.LastName)
            Assert.Equal("Smith, John Q", cd.ClientInfo.FileAs)
            Assert.Equal("Smith, Mary", cd.SpouseInfo.FileAs)
            Assert.Equal("Smith, John Q & Mary", cd.FileAs)
            Assert.Equal("Brown, Alice", cd.AgentInfo.FileAs)
            Assert.StartsWith("John Q. Smith & Mary Smith - DraraLio", f.Text)
            Assert.Equal("John", f.Quote_Inputs_Universal1.cName.Text)
            Assert.Equal("Mary", f.Quote_Inputs_Universal1.sName.Text)

            ' A name that can't be a file name is marked when the box is left, and unmarked when mended.
            f.aFullname.Text = "Alice/Brown"
            f.cFullName.Focus()
            Assert.Equal("Please enter a valid Agent name.", f.ErrorProvider1.GetError(f.aFullname))
            f.aFullname.Focus()
            f.aFullname.Text = "Alice Brown"
            f.cFullName.Focus()
            Assert.Equal("", f.ErrorProvider1.GetError(f.aFullname))
        Finally
            Finish(f)
        End Try
    End Sub

    ''' <summary>
    ''' A client file of an agent in the quotes folder: Agent\Client\Client.uoq.
    ''' </summary>
    Private Shared Sub MakeClientFile(ByVal agentFileAs As String, ByVal agentName As String, ByVal fileAs As String)
        Dim folder As String = IO.Path.Combine(MainFormTests.QuotesFolder, agentFileAs, fileAs)
        IO.Directory.CreateDirectory(folder)
        Dim doc As New ClientDocument
        doc.AgentInfo.FullName = agentName
        Using w As New IO.StreamWriter(IO.Path.Combine(folder, fileAs & ".uoq"))
            Call New Xml.Serialization.XmlSerializer(GetType(ClientDocument)).Serialize(w, doc)
        End Using
    End Sub

    <Fact>
    Public Sub AnAgentIsPickedFromTheQuotesFolder()
        Dim f = Start()
        Try
            MakeClientFile("Adams, Zed", "Zed Adams", "Roe, Rick")
            MakeClientFile("Brown, Alice", "Alice Brown", "Doe, Jane")
            MakeClientFile("Brown, Alice", "Alice Brown", "Abel, Ann")
            Dim agents As Integer = 0
            Dim clients As Integer = 0
            ' The user types the agent's first letters and presses OK.
            Using answers As New Answers(Sub(d)
                                             Dim pick = CType(d, Quote_Find_Agent)
                                             agents = pick.AgentNameTreeList.Nodes.Count
                                             pick.TextEdit1.Text = "br"
                                             clients = pick.ClientNameTreeList.Nodes.Count
                                             UserClick(pick.SimpleButton1)
                                         End Sub)
                UserClick(f.aFullname.Controls.OfType(Of Button)().Single())
                answers.AllAnswered()
            End Using
            Assert.Equal(2, agents)
            Assert.Equal(2, clients)
            Assert.Equal("Alice Brown", f.aFullname.Text)
            Assert.Equal("Brown, Alice", Document(f).AgentInfo.FileAs)
        Finally
            Finish(f)
        End Try
    End Sub

    <Fact>
    Public Sub TheAgentIsRememberedForTheNextClientWhenAsked()
        Dim f = Start()
        Try
            f.aFullname.Text = "Alice Brown"
            Assert.True(f.RememberAgentCheckbox.Checked)
            f = Restart(f)
            Assert.Equal("Alice Brown", f.aFullname.Text)
            Assert.True(f.RememberAgentCheckbox.Checked)

            f.RememberAgentCheckbox.Checked = False
            f = Restart(f)
            Assert.Equal("", f.aFullname.Text)
            Assert.False(f.RememberAgentCheckbox.Checked)
        Finally
            Finish(f)
        End Try
    End Sub

    <Fact>
    Public Sub AStateClickedOnTheMapIsSetAndPriced()
        Dim f = Start()
        Try
            Dim qiu = f.Quote_Inputs_Universal1
            Using answers As New Answers(Sub(d) UserClick(Descendants(d).OfType(Of LinkLabel)().First(Function(l) l.Text = "MT")))
                UserClick(qiu.StateLabel)
                answers.AllAnswered()
            End Using
            Assert.Equal("Montana", qiu.State.Text)
            Assert.Equal("Two Household, Both Insured", qiu.Married.Text)
            Assert.Contains("365.70", qiu.cPremium.Text)
        Finally
            Finish(f)
        End Try
    End Sub

    <Fact>
    Public Sub ADoubleClickOnProductInWisconsinSwitchesTheStateEmployeeProductAndTheConfigOffersUniversal()
        Dim f = Start()
        Try
            Dim qiu = f.Quote_Inputs_Universal1
            qiu.State.Text = "Wisconsin"
            ' The tests' config has UniversalProductEnabled.
            Assert.Equal({"Assured Solutions", "Assured Solutions Plus", "Universal"}, ItemsOf(qiu.Product))
            qiu.Product.Text = "Universal"
            Assert.NotEqual(Drawing.Color.Yellow, qiu.cPremium.BackColor)

            UserDoubleClick(qiu.ProductLabel)
            Assert.Contains("WI State Employee", ItemsOf(qiu.Product))
            qiu.Product.Text = "WI State Employee"
            Assert.Contains("692.22", qiu.cPremium.Text)

            ' Kept in DraraLio.xml: the next start (in Wisconsin, the state last used) offers it.
            f = Restart(f)
            qiu = f.Quote_Inputs_Universal1
            Assert.Equal("Wisconsin", qiu.State.Text)
            Assert.Contains("WI State Employee", ItemsOf(qiu.Product))
            UserDoubleClick(qiu.ProductLabel)
            Assert.DoesNotContain("WI State Employee", ItemsOf(qiu.Product))
        Finally
            Finish(f)
        End Try
    End Sub

    <Fact>
    Public Sub OldOrNewRatesAreKeptWithEachQuoteAndThePolicyMaximumTabsShowTheirAmounts()
        Dim f = Start()
        Try
            Dim qiu = f.Quote_Inputs_Universal1
            UserClick(qiu.CheckButton2)
            Assert.Equal("Will Print Old Rates", qiu.CheckButton2.Text)
            Assert.Equal("Print New Rates", qiu.CheckButton1.Text)
            ' A click on the chosen one leaves it chosen.
            UserClick(qiu.CheckButton2)
            Assert.True(qiu.CheckButton2.Checked)
            Assert.False(qiu.CheckButton1.Checked)

            UserClick(f.sbQuoteAdd)
            UserClick(qiu.CheckButton1)
            Assert.False(qiu.CheckButton2.Checked)
            ClickQuote(f, 0)
            Assert.True(qiu.CheckButton2.Checked)
            Assert.True(Document(f).Quotes(0).PrintOldRates)
            Assert.False(Document(f).Quotes(1).PrintOldRates)

            ' Total, yearly and monthly maximum of 2 years at $100 a day.
            Assert.Equal("$73,000", qiu.cPolicyMaxLabel.Text)
            Dim tabs = qiu.MaxTabControl
            Dim header As Drawing.Rectangle = tabs.GetTabRect(1)
            UserClick(tabs, header.X + header.Width \ 2, header.Y + header.Height \ 2)
            Assert.Equal("$36,500", qiu.cPolicyMaxLabel.Text)
            Assert.Equal("$73,000", qiu.tPolicyMaxLabel.Text)
            header = tabs.GetTabRect(2)
            UserClick(tabs, header.X + header.Width \ 2, header.Y + header.Height \ 2)
            Assert.Equal("$3,042", qiu.cPolicyMaxLabel.Text)
        Finally
            Finish(f)
        End Try
    End Sub

    <Fact>
    Public Sub TheWindowComesBackWhereTheUserLeftIt()
        Dim f = Start()
        Try
            ActivateWindow(f)
            Assert.Equal(1123, f.Width)
            ' The user moves the window.
            f.Location = New Drawing.Point(60, 80)
            f = Restart(f)
            ActivateWindow(f)
            Assert.Equal(New Drawing.Point(60, 80), f.Location)
            Assert.Equal(1123, f.Width)
            Assert.Equal(FormWindowState.Normal, f.WindowState)
        Finally
            Finish(f)
        End Try
    End Sub

End Class
