' Handles the client, spouse and agent name fields. It builds comma-style filing names from name
' parts, and checks that each name can be used as a file name. It routes the PDF and mail menu
' items to PrintAction, and on closing stores window and state settings before offering to save.
' Each name edit sets cd.Dirty, stores the text, then calls ParseNames before setDisplayNames.
' Choosing an agent reads the agent's full name from a .uoq file found under the quotes folder.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraPivotGrid
Imports System.IO
Imports DraraLio.Quote_Print_Dialog

Partial Public Class Mainform
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Joins family, given and other parts as "family, given other". For example "Smith", "John",
    ''' "Q." gives "Smith, John Q." and then "Smith, John Q" after trimming. The comma is added only
    ''' when a family part and at least one other part are present, so "", "John", "" gives "John".
    ''' </summary>
    Private Function parseFileAs(ByVal f As String, ByVal g As String, ByVal o As String) As String
        Dim filingname As String = f
        If (f <> "") And ((g <> "") Or (o <> "")) Then
            filingname = filingname & ", "
        End If
        If (g <> "") Then
            filingname = filingname & g
        End If
        If (o <> "") Then
            filingname = filingname & " " & o
        End If
        Return (removeTrailingPeriod(Trim(filingname)))
    End Function

    ''' <summary>
    ''' Strips every trailing period, not just one: "Jr.." becomes "Jr" and "..." becomes "". An
    ''' empty string is returned unchanged.
    ''' </summary>
    Private Function removeTrailingPeriod(s As String) As String
        While Len(s) > 0
            If Strings.Right(s, 1) <> "." Then
                Return s
            End If
            s = Strings.Left(s, Len(s) - 1)
        End While
        Return s
    End Function

    ''' <summary>
    ''' Appends the spouse to the client's filing name. The spouse's family name is repeated only
    ''' when it differs from the client's. For example, client "Smith, John" with spouse "Smith",
    ''' "Mary" gives "Smith, John &amp; Mary", while spouse "Jones", "Mary" gives "Smith, John &amp;
    ''' Jones, Mary". With no spouse parts, only the client filing name is trimmed and de-perioded.
    ''' </summary>
    Private Function parseFileAs(ByVal cfileas As String, ByVal cf As String, ByVal cg As String, ByVal co As String, ByVal sf As String, ByVal sg As String, ByVal so As String) As String
        Dim filingname As String = cfileas
        If ((sf <> "") Or (sg <> "") Or (so <> "")) Then
            filingname = filingname & " & "
            If (cf <> sf) AndAlso (sf <> "") Then
                filingname = filingname & sf
                If (sg <> "") Or (so <> "") Then
                    filingname = filingname & ", "
                End If
            End If
            If (sg <> "") Then
                filingname = filingname & sg
            End If
            If (so <> "") Then
                filingname = filingname & " " & so
            End If
        End If
        Return (removeTrailingPeriod(Trim(filingname)))
    End Function


    Private Sub cFullName_EditValueChanged(sender As Object, e As EventArgs) Handles cFullName.EditValueChanged
        cd.Dirty = True
        cd.ClientInfo.FullName = cFullName.Text
        ParseNames()
        setDisplayNames()
    End Sub

    Private Sub sFullName_EditValueChanged(sender As Object, e As EventArgs) Handles sFullName.EditValueChanged
        cd.Dirty = True
        cd.SpouseInfo.FullName = sFullName.Text
        ParseNames()
        setDisplayNames()
    End Sub

    Private Sub aFullName_EditValueChanged(sender As Object, e As EventArgs) Handles aFullname.EditValueChanged
        cd.Dirty = True
        cd.AgentInfo.FullName = aFullname.Text
        ParseNames()
        ' The agent name is written to the settings on every edit, whether or not the remember
        ' checkbox is ticked.
        ApplicationDefaultSettings.RememberAgentFullname = aFullname.Text
        setDisplayNames()
    End Sub


    Private Sub sFullName_EditValueChanging(sender As Object, e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles sFullName.EditValueChanging
        ' Static counter shared across calls; setting sFullName.Text below raises this event
        ' again, and the counter makes that nested call return at once instead of recursing.
        Static busy As Integer = 0

        Dim fnp As New FullNameParser
        Dim parsedfullname As ParsedName

        If busy <> 0 Then
            Exit Sub
        End If
        busy = busy + 1

        ' Only when the spouse field was empty is the client's family name appended to the first
        ' typed character. If it parses to Smith, typing "M" gives "M Smith"; a pasted name is kept.
        If Trim(cFullName.Text) <> "" AndAlso Trim(e.OldValue) = "" AndAlso Len(Trim(e.NewValue)) = 1 Then
            parsedfullname = fnp.Parse(cFullName.Text)
            sFullName.Text = Trim(e.NewValue & " " & parsedfullname.Family)
            ' Puts the caret right after the typed character, so further typing goes before the
            ' appended family name.
            sFullName.SelectionStart = 1
            parsedfullname = Nothing
        End If

        busy = busy - 1

    End Sub

    Private Sub cFullName_Validating(sender As Object, e As CancelEventArgs) Handles cFullName.Validating
        ' Clears any earlier error first, so a corrected name loses its error icon.
        ErrorProvider1.SetError(cFullName, "")
        ' Focus is never held in the field; an invalid name only beeps and shows the error icon.
        e.Cancel = False
        If Not isValidFilename(cFullName.Text) Then
            Beep()
            ErrorProvider1.SetError(cFullName, "Please enter a valid Client name.")
        End If
    End Sub

    Private Sub sFullname_Validating(sender As Object, e As CancelEventArgs) Handles sFullName.Validating
        ErrorProvider1.SetError(sFullName, "")
        e.Cancel = False
        If Not isValidFilename(sFullName.Text) Then
            Beep()
            ErrorProvider1.SetError(sFullName, "Please enter a valid Client name.")
        End If
    End Sub

    Private Sub aFullname_Validating(sender As Object, e As CancelEventArgs) Handles aFullname.Validating
        ErrorProvider1.SetError(aFullname, "")
        e.Cancel = False
        If Not isValidFilename(aFullname.Text) Then
            Beep()
            ErrorProvider1.SetError(aFullname, "Please enter a valid Agent name.")
        End If
    End Sub

    Private Function isValidFilename(ByVal filename As String) As Boolean
        ' A blank name is accepted, so an empty field never shows an error.
        If filename = "" Then
            Return True
        End If
        If filename.Length >= 250 Then
            Return False
        End If
        ' The separators are also checked one by one below.
        For Each c As Char In System.IO.Path.GetInvalidFileNameChars
            If filename.IndexOf(c) >= 0 Then
                Return False
            End If
        Next
        If filename.IndexOf(System.IO.Path.PathSeparator) >= 0 Then
            Return False
        End If
        If filename.IndexOf(System.IO.Path.AltDirectorySeparatorChar) >= 0 Then
            Return False
        End If
        If filename.IndexOf(System.IO.Path.DirectorySeparatorChar) >= 0 Then
            Return False
        End If
        If filename.IndexOf(System.IO.Path.VolumeSeparatorChar) >= 0 Then
            Return False
        End If
        ' A leading period is rejected even when the rest of the name is valid.
        If filename.StartsWith(".") Then
            Return False
        End If
        ' Reserved device names are matched on the upper-cased name without its extension, so
        ' "con.txt" is rejected as "CON".
        Dim basename As String = System.IO.Path.GetFileNameWithoutExtension(filename)
        If basename <> "" Then
            basename = basename.ToUpper
        End If
        If basename = "CON" Or _
           basename = "PRN" Or _
           basename = "AUX" Or _
           basename = "NUL" Then
            Return False
        End If
        ' Rejects COM0 to COM9 and LPT0 to LPT9; "COM10" is five characters long and passes.
        If basename.Length = 4 AndAlso (basename.StartsWith("COM") Or basename.StartsWith("LPT")) Then
            If Strings.Right(basename, 1) >= "0" And Strings.Right(basename, 1) <= "9" Then
                Return False
            End If
        End If
        Return (True)
    End Function

    Private Sub biPdfFile_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles biPdfFile.ItemClick
        PrintAction(PrintModeEnum.SaveAPdfFile)
    End Sub

    Private Sub miMailRecipient_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles miMailRecipient.ItemClick
        PrintAction(PrintModeEnum.EmailAPdfFile)
    End Sub

    Private Sub miPdfFile_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles miPdfFile.ItemClick
        PrintAction(PrintModeEnum.SaveAPdfFile)
    End Sub

    Private Sub Mainform_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        Return
    End Sub

    Private Sub Mainform_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        Try
            ' Any exception in this block skips the remaining settings writes, and closing
            ' continues with the save prompt.
            getActiveQuote(tlQuotes.FocusedNode(0))
            ApplicationDefaultSettings.DefaultApplicationState = cd.Quotes.Item(0).ClientInputs.State
            ApplicationDefaultSettings.LastWindowState = Me.WindowState
            ' Restores the normal window state before reading Left and Top, so the stored position
            ' is that of the normal window rather than the maximized one.
            Me.WindowState = FormWindowState.Normal
            ApplicationDefaultSettings.LastWindowLeft = Me.Left
            ApplicationDefaultSettings.LastWindowTop = Me.Top
            SaveApplicationDefaultSettings()
        Catch ex As Exception
            ' could not retrieve active quote
        End Try

        ' Cancel keeps the form open, as does cancelling the save dialog after Yes; any other
        ' answer lets it close.
        Select Case SaveChanges("close the software")
            Case DialogResult.Cancel
                e.Cancel = True
                Exit Sub
            Case DialogResult.Yes
                If SaveClientDialog() = DialogResult.Cancel Then
                    e.Cancel = True
                    Exit Sub
                End If
        End Select

        e.Cancel = False

    End Sub


    Private Sub RememberAgentCheckbox_CheckedChanged(sender As Object, e As EventArgs) Handles RememberAgentCheckbox.CheckedChanged
        ' Ticking the box captures the current agent name at once, so it is stored even if the
        ' agent field is not edited afterwards.
        ApplicationDefaultSettings.RememberAgentChecked = RememberAgentCheckbox.Checked
        If ApplicationDefaultSettings.RememberAgentChecked Then
            ApplicationDefaultSettings.RememberAgentFullname = aFullname.Text
        End If
    End Sub

    Private Sub aFullname_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles aFullname.ButtonClick
        Dim aff As New Quote_Find_Agent
        Dim fn As String

        getActiveQuote(tlQuotes.FocusedNode(0))

        ' Pending changes are settled before the finder dialog opens, because picking an agent
        ' changes the agent name and marks the document dirty.
        Select Case SaveChanges("select a different Agent")
            Case DialogResult.Cancel
                Exit Sub
            Case DialogResult.Yes
                If SaveClientDialog() = DialogResult.Cancel Then
                    Exit Sub
                End If
        End Select
        aff.ApplicationDefaultSettings = ApplicationDefaultSettings
        aff.AgentFileAs = cd.AgentInfo.FileAs
        aff.FileAs = cd.FileAs
        If aff.ShowDialog() = DialogResult.OK Then
            fn = ApplicationDefaultSettings.DefaultLocationForQuotes
            fn = Path.Combine(fn, aff.AgentFileAs) ' agent's name is quite different than agent's filing name
            fn = Path.Combine(fn, aff.FileAs)
            ' Path is the quotes folder, then the agent filing name, then a folder and a .uoq file
            ' both named by the client filing name. For example, Quotes\Jones, Bob\Smith,
            ' John\Smith, John.uoq.
            fn = Path.Combine(fn, aff.FileAs & ".uoq")
            If File.Exists(fn) Then
                fn = ReadAgentFullNameFromDocument(fn)
            Else
                ' With no such file, the agent field is cleared rather than left holding the
                ' previous agent.
                fn = ""
            End If
            aFullname.Text = fn
            setDisplayNames()
            cd.Dirty = True
        End If
        aff.Dispose()
        aff = Nothing
    End Sub

    Private Sub BarLargeButtonItem1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarLargeButtonItem1.ItemClick
        Quote_Utilities.launchAgentGuide()
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Quote_Utilities.launchAgentGuide()
    End Sub

    ''' <summary>
    ''' Explicit values keep each theme's integer fixed, independent of the member order.
    ''' </summary>
    Private Enum Themes As Integer
        [Default] = 0
        WindowsXP = 1
        OfficeXP = 2
        Office2000 = 3
        Office2003 = 4
        Caramel = 5
        TheAsphaltWorld = 6
        LiquidSky = 7
        Coffee = 8
        Stardust = 9
        GlassOceans = 10
        MoneyTwins = 11
        LondonLiquidSky = 12
        AimSkin = 13
    End Enum

End Class
