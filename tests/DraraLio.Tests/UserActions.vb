''' <summary>
''' What the tests do in the program's windows as a user does: answer its modal dialogs, click
''' buttons, menu entries and tool bar buttons.
''' </summary>
Friend Module UserActions

    ''' <summary>
    ''' Answers the modal dialogs in the order they show, one answer each. A dialog shown with no
    ''' answer left, or still open 3 s after its answer, is closed, so no test can hang;
    ''' AllAnswered then fails the test.
    ''' </summary>
    Friend Class Answers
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
                Dim answer = pending.Dequeue()
                ' Answered after this tick, so the timer goes on for a dialog the answer opens.
                dialog.BeginInvoke(Sub()
                                       Try
                                           answer(dialog)
                                       Catch ex As Exception
                                           If failure Is Nothing Then failure = ex
                                           dialog.Close()
                                       End Try
                                   End Sub)
                Return
            End If
            unexpected &= "[" & dialog.Text & "] "
            dialog.DialogResult = DialogResult.Cancel
            dialog.Close()
        End Sub

        ''' <summary>Every answer was used, none failed and no other dialog showed.</summary>
        Public Sub AllAnswered()
            If failure IsNot Nothing Then Throw New Exception("A dialog's answer failed", failure)
            Assert.Equal("", unexpected)
            Assert.Equal(0, pending.Count)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            tm.Stop()
            tm.Dispose()
        End Sub
    End Class

    ''' <summary>The controls of a form or control, all levels down.</summary>
    Friend Iterator Function Descendants(c As Control) As IEnumerable(Of Control)
        For Each child As Control In c.Controls
            Yield child
            For Each grandchild In Descendants(child)
                Yield grandchild
            Next
        Next
    End Function

    ''' <summary>Clicks the button of a dialog (or message box) that shows this text.</summary>
    Friend Sub Click(dialog As Control, text As String)
        Descendants(dialog).OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = text).PerformClick()
    End Sub

    ''' <summary>Raises a control's Click or DoubleClick (named here) as the mouse does.</summary>
    Friend Sub Raise(c As Control, eventName As String)
        GetType(Control).GetMethod("On" & eventName, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' A mouse click on a button (PerformClick skips buttons that take no focus, as the quote
    ''' list's buttons).
    ''' </summary>
    Friend Sub MouseClick(b As Control)
        Raise(b, "Click")
        Application.DoEvents()
    End Sub

    ''' <summary>The strip items (menu entries or tool bar buttons) a bar item shows as.</summary>
    Private Iterator Function Views(items As ToolStripItemCollection, item As DevExpress.XtraBars.BarItem) As IEnumerable(Of ToolStripItem)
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

    ''' <summary>
    ''' The entry shown for the bar item in the main menu, a tool bar or the status bar (for a list
    ''' item, the entry with that text).
    ''' </summary>
    Friend Function Entry(f As Form, item As DevExpress.XtraBars.BarItem, Optional text As String = Nothing) As ToolStripItem
        Return Descendants(f).OfType(Of ToolStrip)().SelectMany(Function(s) Views(s.Items, item)).First(Function(it) text Is Nothing OrElse it.Text = text)
    End Function

    ''' <summary>Clicks the program's menu entry for a bar item, as a user does.</summary>
    Friend Sub Menu(f As Form, item As DevExpress.XtraBars.BarItem)
        Views(f.MainMenuStrip.Items, item).Single().PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks the program's tool bar button for a bar item, as a user does.</summary>
    Friend Sub Toolbar(f As Form, item As DevExpress.XtraBars.BarItem)
        Dim strips = Descendants(f).OfType(Of ToolStrip)().Where(Function(s) Not TypeOf s Is MenuStrip)
        strips.SelectMany(Function(s) Views(s.Items, item)).Single().PerformClick()
        Application.DoEvents()
    End Sub

End Module
