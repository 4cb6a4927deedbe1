Imports System.Runtime.InteropServices

''' <summary>
''' Client files (.uoq): save, open, new, the command line and the "save changes?" question,
''' each worked from the main window as the start creates it, answering the modal dialogs
''' through their controls.
''' </summary>
Public Class ClientFileTests

    Private Const Agent As String = "Doe, Jane A"
    Private Const Client As String = "Smith, John & Mary"

    ''' <summary>
    ''' The path the save dialog is expected to produce from the names EnterClient types: agent
    ''' "Jane A Doe" becomes the folder "Doe, Jane A", and client "John Smith" with spouse "Mary
    ''' Smith" becomes "Smith, John &amp; Mary". The file inside that folder takes the client
    ''' folder's name.
    ''' </summary>
    Private Shared ReadOnly ClientFile As String = IO.Path.Combine(MainFormTests.QuotesFolder, Agent, Client, Client & ".uoq")

    ''' <summary>Every quote of the list as "description premium premium", focusing each in turn.</summary>
    Private Shared Function QuotesShown(f As Mainform) As String
        ' Each node is focused before it is read, because the two premium boxes show only the
        ' focused quote. The last quote stays focused afterwards.
        Dim s As String = ""
        For i = 0 To f.tlQuotes.Nodes.Count - 1
            f.tlQuotes.FocusedNode = f.tlQuotes.Nodes(i)
            s &= f.tlQuotes.Nodes(i)(1) & " " & f.Quote_Inputs_Universal1.cPremium.Text & " " & f.Quote_Inputs_Universal1.tPremium.Text & "; "
        Next
        Return s
    End Function

    ''' <summary>A client of two quotes (the second paid monthly) under a new agent.</summary>
    Private Shared Sub EnterClient(f As Mainform)
        f.aFullname.Text = "Jane A Doe"
        f.cFullName.Text = "John Smith"
        f.sFullName.Text = "Mary Smith"
        ' The add button is clicked, not called, so the quote goes through the same event path as
        ' a user's click. The monthly mode is set after the add, so it is expected to land on the
        ' second quote.
        MouseClick(f.sbQuoteAdd)
        f.Quote_Inputs_Universal1.cModeMonthly.Checked = True
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub SavedClientOpensWithItsQuotesNamesAndPremiums()
        ' Each lambda answers the next modal dialog in the order the dialogs appear. The first
        ' clicks OK in the save dialog, and the second fills the open dialog with the agent and
        ' client folder names.
        Using f = MainFormTests.StartMainform(),
              answers As New Answers(Sub(d) Click(d, "OK"),
                                     Sub(d)
                                         Dim o = CType(d, Quote_Open_Client)
                                         o.TextEdit1.Text = Agent
                                         o.TextEdit2.Text = Client
                                         Click(d, "OK")
                                     End Sub)
            EnterClient(f)
            Dim before = QuotesShown(f)
            Assert.Equal(2, f.tlQuotes.Nodes.Count)
            Menu(f, f.miSave)
            Assert.True(IO.File.Exists(ClientFile))

            ' New is expected to clear the names and leave a single blank quote, so the open below
            ' has to restore everything.
            Menu(f, f.miNew)
            Assert.Equal("", f.cFullName.Text)
            Assert.Equal(1, f.tlQuotes.Nodes.Count)

            Menu(f, f.miOpen)
            Assert.Equal("John Smith", f.cFullName.Text)
            Assert.Equal("Mary Smith", f.sFullName.Text)
            Assert.Equal("Jane A Doe", f.aFullname.Text)
            ' Comparing the whole string checks descriptions and both premiums together, including
            ' the monthly mode of the second quote.
            Assert.Equal(before, QuotesShown(f))
            answers.AllAnswered()
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SaveRefusesANameThatMakesNoFolderAndAsksBeforeReplacing()
        ' Without a spouse, the client folder is just "Family, Given".
        Dim file = IO.Path.Combine(MainFormTests.QuotesFolder, Agent, "Smith, John", "Smith, John.uoq")
        Using f = MainFormTests.StartMainform(),
              answers As New Answers(Sub(d) Click(d, "OK"),
                                     Sub(d) Click(d, "OK"), Sub(d) Click(d, "Yes"))
            f.aFullname.Text = "Jane A Doe"
            f.cFullName.Text = "John/Smith"
            Menu(f, f.miSave)
            ' An empty quotes folder shows that the slash name wrote nothing at all, not even the
            ' agent folder.
            Assert.Empty(IO.Directory.GetFileSystemEntries(MainFormTests.QuotesFolder))
            f.cFullName.Text = "John Smith"
            Menu(f, f.miSave)
            Assert.True(IO.File.Exists(file))
            ' A second quote, saved again: the dialog asks before it replaces the client.
            MouseClick(f.sbQuoteAdd)
            Menu(f, f.miSave)
            Using r As New IO.StreamReader(file)
                ' Reading the file back with XmlSerializer shows that the third save replaced it:
                ' two quotes rather than the first save's one.
                Assert.Equal(2, CType(New Xml.Serialization.XmlSerializer(GetType(ClientDocument)).Deserialize(r), ClientDocument).Quotes.Count)
            End Using
            answers.AllAnswered()
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub AnAgentFolderPickedInTheSaveDialogIsTheFolderSavedInto()
        Using f = MainFormTests.StartMainform(),
              answers As New Answers(Sub(d)
                                         Dim s = CType(d, Quote_Save_Client)
                                         ' The first node is expected to be the agent folder
                                         ' created below, so the client lands there and not in a
                                         ' folder built from a typed agent name.
                                         s.AgentNameTreeList.FocusedNode = s.AgentNameTreeList.Nodes(0)
                                         Click(d, "OK")
                                     End Sub)
            ' A folder name that is not in the "Family, Given" form of the names the program files.
            IO.Directory.CreateDirectory(IO.Path.Combine(MainFormTests.QuotesFolder, "Acme Agency"))
            f.cFullName.Text = "John Smith"
            Menu(f, f.miSave)
            answers.AllAnswered()
            f.Close()
        End Using
        ' This is checked after the Using block, once the window has closed.
        Assert.True(IO.File.Exists(IO.Path.Combine(MainFormTests.QuotesFolder, "Acme Agency", "Smith, John", "Smith, John.uoq")))
    End Sub

    ''' <summary>Saves the client of EnterClient from a started main window; returns its quotes.</summary>
    Private Shared Function SaveAClient() As String
        Using f = MainFormTests.StartMainform(),
              answers As New Answers(Sub(d) Click(d, "OK"))
            EnterClient(f)
            Menu(f, f.miSave)
            ' In VB, assigning to the function's name sets its return value, so the quotes are
            ' read while the window is still open.
            SaveAClient = QuotesShown(f)
            answers.AllAnswered()
            f.Close()
        End Using
    End Function

    <Fact>
    Public Sub StartWithoutAPathShowsDefaultUoq()
        Dim saved = SaveAClient()
        ' Default.uoq at the root of the quotes folder is what a start without a path is expected
        ' to load.
        IO.File.Copy(ClientFile, IO.Path.Combine(MainFormTests.QuotesFolder, "Default.uoq"))
        ' The window is built directly rather than through StartMainform, so its own startup loads
        ' Default.uoq. An Answers with no lambdas has nothing to give any dialog that appears.
        Using answers As New Answers(), f As New Mainform()
            f.Show()
            Application.DoEvents()
            Assert.Equal("John Smith", f.cFullName.Text)
            Assert.Equal(saved, QuotesShown(f))
            ' Nothing changed since the start: closing asks nothing.
            f.Close()
            Assert.False(f.Visible)
            answers.AllAnswered()
        End Using
    End Sub

    <DllImport("libX11")>
    Private Shared Function XOpenDisplay(name As IntPtr) As IntPtr
    End Function
    <DllImport("libX11")>
    Private Shared Function XDefaultRootWindow(display As IntPtr) As IntPtr
    End Function
    <DllImport("libX11")>
    Private Shared Function XQueryTree(display As IntPtr, w As IntPtr, ByRef root As IntPtr, ByRef parent As IntPtr, ByRef children As IntPtr, ByRef count As Integer) As Integer
    End Function
    <DllImport("libX11")>
    Private Shared Function XFetchName(display As IntPtr, w As IntPtr, ByRef name As IntPtr) As Integer
    End Function
    <DllImport("libX11")>
    Private Shared Function XFree(p As IntPtr) As Integer
    End Function
    <DllImport("libX11")>
    Private Shared Function XCloseDisplay(display As IntPtr) As Integer
    End Function

    ''' <summary>The titles of all windows on the display, of every process.</summary>
    Private Shared Function WindowTitles() As List(Of String)
        Dim titles As New List(Of String)
        ' A null name opens the display named by the DISPLAY environment variable.
        Dim display = XOpenDisplay(IntPtr.Zero)
        ' The delegate is declared before it is assigned so the lambda can call itself for each
        ' child window.
        Dim walk As Action(Of IntPtr) = Nothing
        walk = Sub(w)
                   Dim name As IntPtr
                   ' XFetchName returns nonzero with a name that must be released with XFree.
                   ' Windows without a title are skipped, but their children are still walked.
                   If XFetchName(display, w, name) <> 0 AndAlso name <> IntPtr.Zero Then
                       titles.Add(Marshal.PtrToStringAnsi(name))
                       XFree(name)
                   End If
                   Dim root, parent, children As IntPtr, count As Integer
                   ' On failure the children pointer is not filled, so the walk stops at this
                   ' window.
                   If XQueryTree(display, w, root, parent, children, count) = 0 Then Return
                   For i = 0 To count - 1
                       ' The children come back as an array of window IDs, each IntPtr.Size bytes
                       ' wide.
                       walk(Marshal.ReadIntPtr(children, i * IntPtr.Size))
                   Next
                   If children <> IntPtr.Zero Then XFree(children)
               End Sub
        walk(XDefaultRootWindow(display))
        XCloseDisplay(display)
        Return titles
    End Function

    <Fact>
    Public Sub StartWithAPathOpensThatClient()
        SaveAClient()
        Dim home = IO.Path.Combine(IO.Path.GetDirectoryName(MainFormTests.QuotesFolder), "Home")
        IO.Directory.CreateDirectory(home)
        ' Both paths are quoted because the client path holds spaces, a comma and an ampersand.
        Dim start As New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DraraLio.exe") & """ """ & ClientFile & """") With {.UseShellExecute = False}
        ' HOME points to an empty folder, so the started program runs with a home of its own.
        start.EnvironmentVariables("HOME") = home
        ' The windows of this process (the save above) may still hold that title: the program's is one more.
        Dim titled As Func(Of Integer) = Function() WindowTitles().FindAll(Function(t) t.StartsWith("John Smith & Mary Smith - DraraLio")).Count
        ' The baseline is counted before the start, so only a window added by the new process
        ' raises the count.
        Dim ours = titled()
        Using program = Process.Start(start)
            Try
                Dim shown = False
                ' The loop waits at most 120 × 250 ms = 30 s, and stops early if the program
                ' exits.
                For i = 1 To 120
                    shown = titled() > ours
                    If shown OrElse program.HasExited Then Exit For
                    Threading.Thread.Sleep(250)
                Next
                Assert.True(shown)
            Finally
                ' The program is killed in Finally, so a failed assert leaves no process running.
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub LeavingAChangedClientAsksToSaveIt()
        Using f = MainFormTests.StartMainform(),
              answers As New Answers(Sub(d) Click(d, "Cancel"),
                                     Sub(d) Click(d, "Yes"), Sub(d) Click(d, "Cancel"),
                                     Sub(d) Click(d, "Yes"), Sub(d) Click(d, "OK"),
                                     Sub(d) Click(d, "No"))
            EnterClient(f)
            ' New, Cancel: the client stays.
            Menu(f, f.miNew)
            Assert.Equal("John Smith", f.cFullName.Text)
            ' Closing, Yes, then Cancel in the save dialog: nothing is written, the window stays.
            f.Close()
            Assert.True(f.Visible)
            ' Not even the client folder exists, so cancelling the save dialog wrote nothing.
            Assert.False(IO.Directory.Exists(IO.Path.GetDirectoryName(ClientFile)))
            ' New, Yes, OK: the client is saved, and a new one starts.
            Menu(f, f.miNew)
            Assert.True(IO.File.Exists(ClientFile))
            Assert.Equal("", f.cFullName.Text)
            ' A change, then closing and No: the window closes without saving.
            f.cFullName.Text = "Ann Other"
            f.Close()
            Assert.False(f.Visible)
            answers.AllAnswered()
        End Using
    End Sub

    <Fact>
    Public Sub ExitKeepsTheWindowStateAndTheLastStateForTheNextStart()
        Dim settings = MainFormTests.SettingsFile()
        Dim kept As Byte() = Nothing
        Try
            Using f = MainFormTests.StartMainform(),
                  answers As New Answers(Sub(d) Click(d, "No"))
                ' The settings are copied after the start, so the Finally block can put back what
                ' was there before this test changed it.
                kept = IO.File.ReadAllBytes(settings)
                f.Quote_Inputs_Universal1.State.SelectedIndex = f.Quote_Inputs_Universal1.State.FindStringExact("Texas")
                ' These are odd values that a default placement is unlikely to give, so finding
                ' them in the XML shows the window position was written.
                f.Location = New Drawing.Point(37, 21)
                Menu(f, f.miExit)
                Assert.False(f.Visible)
                answers.AllAnswered()
            End Using
            Dim xml = IO.File.ReadAllText(settings)
            Assert.Contains("<LastWindowLeft>37</LastWindowLeft>", xml)
            Assert.Contains("<LastWindowTop>21</LastWindowTop>", xml)
            ' A second window read from the same settings must come up with the state chosen
            ' before exit.
            Using f As New Mainform()
                f.Show()
                Assert.Equal("Texas", f.Quote_Inputs_Universal1.State.Text)
                f.Close()
            End Using
        Finally
            If kept IsNot Nothing Then IO.File.WriteAllBytes(settings, kept)
        End Try
    End Sub

End Class
