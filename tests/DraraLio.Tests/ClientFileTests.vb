''' <summary>
''' Client files (.uoq): save, open, new, the command line and the "save changes?" question,
''' each worked from the main window as the start creates it, answering the modal dialogs
''' through their controls.
''' </summary>
Public Class ClientFileTests

    Private Const Agent As String = "Doe, Jane A"
    Private Const Client As String = "Smith, John & Mary"

    Private Shared ReadOnly ClientFile As String = IO.Path.Combine(MainFormTests.QuotesFolder, Agent, Client, Client & ".uoq")

    ''' <summary>
    ''' Answers the modal dialogs in the order they show, one answer each. A dialog shown with no
    ''' answer left (or one an answer left open) is closed, so no test can hang; AllAnswered
    ''' then fails the test.
    ''' </summary>
    Private Class Answers
        Implements IDisposable

        Private ReadOnly pending As New Queue(Of Action(Of Form))
        Private ReadOnly tm As New Timer With {.Interval = 50}
        Private lastAnswered As Form
        Private ticksOpen As Integer
        Private unexpected As String = ""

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
                If ticksOpen < 40 Then Return
            ElseIf pending.Count > 0 Then
                lastAnswered = dialog
                ticksOpen = 0
                pending.Dequeue()(dialog)
                Return
            End If
            unexpected &= "[" & dialog.Text & "] "
            dialog.DialogResult = DialogResult.Cancel
            dialog.Close()
        End Sub

        ''' <summary>Every answer was used and no other dialog showed.</summary>
        Public Sub AllAnswered()
            Assert.Equal("", unexpected)
            Assert.Equal(0, pending.Count)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            tm.Stop()
            tm.Dispose()
        End Sub
    End Class

    ''' <summary>Clicks the button of a dialog (or message box) that shows this text.</summary>
    Private Shared Sub Click(dialog As Control, text As String)
        For Each c As Control In dialog.Controls
            If TypeOf c Is Button AndAlso c.Text.Replace("&", "") = text Then
                CType(c, Button).PerformClick()
                Return
            End If
            If c.HasChildren Then Click(c, text)
        Next
    End Sub

    ''' <summary>
    ''' A mouse click on a button (PerformClick skips buttons that take no focus, as the quote
    ''' list's buttons).
    ''' </summary>
    Private Shared Sub MouseClick(b As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(b, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks the program's menu entry for a bar item, as a user does.</summary>
    Private Shared Sub Menu(f As Mainform, item As DevExpress.XtraBars.BarItem)
        Dim found As ToolStripItem = Find(f.MainMenuStrip.Items, item)
        Assert.NotNull(found)
        found.PerformClick()
        Application.DoEvents()
    End Sub

    Private Shared Function Find(items As ToolStripItemCollection, item As DevExpress.XtraBars.BarItem) As ToolStripItem
        For Each v As ToolStripItem In items
            If v.Tag Is item Then Return v
            If TypeOf v Is ToolStripDropDownItem Then
                Dim inner = Find(CType(v, ToolStripDropDownItem).DropDownItems, item)
                If inner IsNot Nothing Then Return inner
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>Every quote of the list as "description premium premium", focusing each in turn.</summary>
    Private Shared Function QuotesShown(f As Mainform) As String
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
        MouseClick(f.sbQuoteAdd)
        f.Quote_Inputs_Universal1.cModeMonthly.Checked = True
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub SavedClientOpensWithItsQuotesNamesAndPremiums()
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

            Menu(f, f.miNew)
            Assert.Equal("", f.cFullName.Text)
            Assert.Equal(1, f.tlQuotes.Nodes.Count)

            Menu(f, f.miOpen)
            Assert.Equal("John Smith", f.cFullName.Text)
            Assert.Equal("Mary Smith", f.sFullName.Text)
            Assert.Equal("Jane A Doe", f.aFullname.Text)
            Assert.Equal(before, QuotesShown(f))
            answers.AllAnswered()
            f.Close()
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
                kept = IO.File.ReadAllBytes(settings)
                f.Quote_Inputs_Universal1.State.SelectedIndex = f.Quote_Inputs_Universal1.State.FindStringExact("Texas")
                f.Location = New Drawing.Point(37, 21)
                Menu(f, f.miExit)
                Assert.False(f.Visible)
                answers.AllAnswered()
            End Using
            Dim xml = IO.File.ReadAllText(settings)
            Assert.Contains("<LastWindowLeft>37</LastWindowLeft>", xml)
            Assert.Contains("<LastWindowTop>21</LastWindowTop>", xml)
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
