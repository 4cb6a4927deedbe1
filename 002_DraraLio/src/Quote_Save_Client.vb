''' <summary>
''' Dialog that picks the agent and client names a quote is saved under, and shows the resulting
''' folder path (quotes root\agent\client) in DefaultRootPath. The caller sets
''' ApplicationDefaultSettings and any starting names through the properties before showing it. Load
''' lists the agent subfolders of the quotes root in AgentNameTreeList and preselects the one named
''' by AgentFileAs, or falls back to the new-agent tab. Every name edit, agent focus change or tab
''' switch writes into the private name fields and calls ParseNames, which rebuilds pFileAs,
''' pAgentFileAs and the displayed path. Closing validates the names when the result is OK and asks
''' before reusing an existing folder.
''' </summary>
Public Class Quote_Save_Client
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub


#End Region

    ''' <summary>
    ''' Used only by the spouse auto-fill handler; ParseNames creates its own parser.
    ''' </summary>
    Private parser As New FullNameParser
    Private pApplicationDefaultSettings As DraraLio.QuoteSoftwareSettings
    ''' <summary>
    ''' Client folder name such as "Smith, John &amp; Jane", rebuilt by ParseNames and exposed
    ''' through FileAs.
    ''' </summary>
    Private pFileAs As String = ""
    ''' <summary>
    ''' Agent folder name: either the focused tree node's text or one built from the typed agent
    ''' name as "Family, Given Other".
    ''' </summary>
    Private pAgentFileAs As String = ""
    Private pClientFullname As String = "" 'assumed to be quoted on the client with First Name first and no commas
    Private pSpouseFullname As String = "" 'assumed to be quoted on the client with First Name first and no commas
    Private pAgentFullname As String = "" 'assumed to be quoted on the agent with First Name first and no commas

    Private Sub Quote_Save_Client_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The incoming agent values are copied first because ParseNames rewrites pAgentFileAs, and
        ' focusing a tree node rewrites both agent fields through FocusedNodeChanged.
        Dim l_InitialAgentFullname As String = pAgentFullname
        Dim l_InitialAgentFileAs As String = pAgentFileAs
        DefaultRootPath.Text = pApplicationDefaultSettings.DefaultLocationForQuotes
        ParseNames()
        fillAgentNameTreeList()
        AgentNameTreeList.Columns(0).SortOrder = SortOrder.Ascending
        ' With no agent folders, the select tab is hidden and the new-agent tab shows the
        ' passed-in full name for editing.
        If AgentNameTreeList.Nodes.Count = 0 Then
            SelectExistingAgent.PageVisible = False
            AgentTabControl.SelectedTabPage = CreateNewAgent
            aFullName.Text = l_InitialAgentFullname
        Else
            If l_InitialAgentFileAs = "" Then
                AgentTabControl.SelectedTabPage = SelectExistingAgent
            Else
                ' Looks for an existing folder whose name equals the passed AgentFileAs; if there
                ' is none, the agent is treated as new.
                Dim newNode As DevExpress.XtraTreeList.Nodes.TreeListNode = AgentNameTreeList.FindNodeByFieldValue("AgentName", l_InitialAgentFileAs)
                If newNode Is Nothing Then
                    AgentTabControl.SelectedTabPage = CreateNewAgent
                    aFullName.Text = l_InitialAgentFullname
                Else
                    AgentNameTreeList.FocusedNode = newNode
                    ' Scrolls so the focused node sits about four rows below the top, using its Id
                    ' as the row position.
                    If AgentNameTreeList.FocusedNode.Id > 4 Then
                        AgentNameTreeList.TopVisibleNodeIndex = AgentNameTreeList.FocusedNode.Id - 4
                    End If
                End If
            End If
        End If
        ' Setting these texts raises their EditValueChanged handlers, which copy the texts back
        ' into the fields and call ParseNames; the final call recomputes with everything in place.
        cFullName.Text = pClientFullname
        sFullName.Text = pSpouseFullname
        ParseNames()
    End Sub

    ''' <summary>
    ''' Must be assigned before the form loads: Load, fillAgentNameTreeList and ParseNames read
    ''' DefaultLocationForQuotes from it, and ParseNames checks for Nothing only on its early-exit
    ''' branch.
    ''' </summary>
    Public Property ApplicationDefaultSettings() As DraraLio.QuoteSoftwareSettings
        Get
            Return pApplicationDefaultSettings
        End Get
        Set(ByVal value As DraraLio.QuoteSoftwareSettings)
            pApplicationDefaultSettings = value
        End Set
    End Property

    Public Property ClientFullname() As String
        Get
            Return pClientFullname
        End Get
        Set(ByVal value As String)
            pClientFullname = value
        End Set
    End Property

    Public Property SpouseFullname() As String
        Get
            Return pSpouseFullname
        End Get
        Set(ByVal value As String)
            pSpouseFullname = value
        End Set
    End Property

    Public Property AgentFullname() As String
        Get
            Return pAgentFullname
        End Get
        Set(ByVal value As String)
            pAgentFullname = value
        End Set
    End Property

    ''' <summary>
    ''' Whatever is assigned before showing is replaced whenever ParseNames runs past its early
    ''' exit.
    ''' </summary>
    Public Property FileAs() As String
        Get
            Return pFileAs
        End Get
        Set(ByVal value As String)
            pFileAs = value
        End Set
    End Property

    ''' <summary>
    ''' Read on load to preselect the matching agent folder, then kept in step with the chosen or
    ''' typed agent.
    ''' </summary>
    Public Property AgentFileAs() As String
        Get
            Return pAgentFileAs
        End Get
        Set(ByVal value As String)
            pAgentFileAs = value
        End Set
    End Property

    ''' <summary>
    ''' Spouse auto-fill: when the spouse box goes from blank to one character and a client name
    ''' exists, it becomes that character plus the client's family name, with the caret after the
    ''' first character; e.g. typing "J" with client "John Smith" gives "J Smith".
    ''' </summary>
    Private Sub client2Name_EditValueChanging(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles sFullName.EditValueChanging
        ' Static counter guards against reentry, since assigning sFullName.Text below raises this
        ' event again; any nonzero value converts to True.
        Static l_TextIsChanging As Integer = 0
        If l_TextIsChanging Then Exit Sub
        l_TextIsChanging = l_TextIsChanging + 1
        If Trim(cFullName.Text) <> "" Then
            If Trim(e.OldValue) = "" AndAlso Len(Trim(e.NewValue)) = 1 Then
                Dim clientParsedName As ParsedName = parser.Parse(cFullName.Text)
                sFullName.Text = Trim(e.NewValue & " " & clientParsedName.Family)
                sFullName.SelectionStart = 1
                clientParsedName = Nothing
            End If
        End If
        l_TextIsChanging = l_TextIsChanging - 1
    End Sub

    ''' <summary>
    ''' Adds each immediate subfolder of the quotes root as a top-level node holding the folder name
    ''' and its last write time; an exception while reading leaves whatever nodes were already
    ''' added.
    ''' </summary>
    Private Sub fillAgentNameTreeList()

        Dim SaveCursor As Cursor = Windows.Forms.Cursor.Current
        Windows.Forms.Cursor.Current = Cursors.WaitCursor

        Dim newNode, parentNode As DevExpress.XtraTreeList.Nodes.TreeListNode
        newNode = Nothing
        parentNode = Nothing

        ' Fill AgentNameTreeList
        AgentNameTreeList.Nodes.Clear()
        Dim parentDir As New System.IO.DirectoryInfo(pApplicationDefaultSettings.DefaultLocationForQuotes)
        Try
            For Each agentDir As System.IO.DirectoryInfo In parentDir.GetDirectories
                newNode = AgentNameTreeList.AppendNode(New Object() {agentDir.Name, agentDir.LastWriteTime}, parentNode)
            Next
        Catch ex As Exception
            ' this should never happen, but if it does, handle it silently
        End Try

        Windows.Forms.Cursor.Current = SaveCursor
    End Sub

    ''' <summary>
    ''' Picking a folder makes it the agent folder name and turns "Family, Given" back into "Given
    ''' Family" for pAgentFullname before the path is recomputed.
    ''' </summary>
    Private Sub AgentNameTreeList_FocusedNodeChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs) Handles AgentNameTreeList.FocusedNodeChanged
        If e.Node Is Nothing Then Exit Sub
        If e.Node(0) <> "" Then
            pAgentFileAs = AgentNameTreeList.FocusedNode(0)
            pAgentFullname = unparse(pAgentFileAs)
            ParseNames()
        End If
    End Sub

    ''' <summary>
    ''' Reverses parseFileAs's "Family, Given" form; e.g. for "Smith, John" IndexOf gives 5 and j
    ''' becomes 6, characters 8 to 11 give "John", then " " and characters 1 to 5 give "John Smith".
    ''' Text without a comma is returned unchanged.
    ''' </summary>
    Private Function unparse(ByVal s As String) As String
        Dim retval As String = ""
        Dim i As Integer
        Dim j As Integer = s.IndexOf(",")
        If j = -1 Then Return s
        j = j + 1
        ' Starting at j + 2 skips the comma and the single space that parseFileAs writes after it.
        For i = j + 2 To Len(s)
            retval = retval + Mid(s, i, 1)
        Next
        ' When the comma is the first character, j is 1 and no family part is appended.
        If j > 1 Then
            retval = retval + " "
            For i = 1 To j - 1
                retval = retval + Mid(s, i, 1)
            Next
        End If
        Return retval
    End Function

    ''' <summary>
    ''' Incremental search: the first node whose uppercase name, cut to the search length, is
    ''' greater than or equal to the typed text gets focus; e.g. nodes ADAMS, BAKER, CLARK searched
    ''' with "bz" compare "AD", "BA", "CL" and focus CLARK.
    ''' </summary>
    Private Sub TextEdit1_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextEdit1.EditValueChanged
        Dim Found As Boolean = False
        Dim Celldata, SearchString As String
        If AgentNameTreeList.Nodes.Count = 0 Then Exit Sub
        ' The search walks the nodes in order and relies on ascending names, so any other sort,
        ' including one on the date column, is replaced.
        If AgentNameTreeList.Columns(0).SortOrder <> SortOrder.Ascending Or _
            AgentNameTreeList.Columns(0).SortIndex <> 0 Then
            AgentNameTreeList.Columns(1).SortOrder = SortOrder.None
            AgentNameTreeList.Columns(0).SortOrder = SortOrder.Ascending
        End If
        Dim i As Integer = 0
        ' An empty search matches the first node, since every name cut to length zero is "" and ""
        ' >= "" holds.
        SearchString = UCase(TextEdit1.Text)
        While i <= (AgentNameTreeList.Nodes.Count - 1) And Found = False
            Celldata = UCase(AgentNameTreeList.Nodes(i)(0))
            If Len(Celldata) > Len(SearchString) Then Celldata = Strings.Left(Celldata, Len(SearchString))
            If Celldata >= SearchString Then
                Found = True
                AgentNameTreeList.FocusedNode = AgentNameTreeList.Nodes(i)
                If AgentNameTreeList.FocusedNode.Id > 4 Then
                    AgentNameTreeList.TopVisibleNodeIndex = AgentNameTreeList.FocusedNode.Id - 4
                End If
            End If
            i += 1
        End While
        ' i reaches Count when nothing matched and also when the match was the last node, so in
        ' both cases focus ends on the last node.
        If i = AgentNameTreeList.Nodes.Count Then
            AgentNameTreeList.MoveLast()
        End If
    End Sub

    Private Sub Quote_Save_Client_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        If TextEdit1.CanFocus Then
            TextEdit1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Up and Down move the tree focus while the caret stays in the search box; other keys are left
    ''' to the editor.
    ''' </summary>
    Private Sub TextEdit1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextEdit1.KeyDown
        Select Case e.KeyCode
            Case Keys.Down
                e.Handled = True
                AgentNameTreeList.MoveNext()
            Case Keys.Up
                e.Handled = True
                AgentNameTreeList.MovePrev()
            Case Else
                e.Handled = False
        End Select
    End Sub

    ''' <summary>
    ''' Rebuilds pAgentFileAs, pFileAs and DefaultRootPath from the three name fields; e.g. client
    ''' "John Smith", spouse "Jane Smith" and focused node "Doe, Ann" give root\Doe, Ann\Smith, John
    ''' &amp; Jane.
    ''' </summary>
    Private Sub ParseNames()
        ' With all names blank, only the quotes root is shown and the file-as fields keep their
        ' previous values.
        If pClientFullname = "" And pSpouseFullname = "" And pAgentFullname = "" Then
            If Not pApplicationDefaultSettings Is Nothing Then
                DefaultRootPath.Text = pApplicationDefaultSettings.DefaultLocationForQuotes
            End If
            Exit Sub
        End If

        Dim parser As New FullNameParser
        Dim sClientFullname As String
        Dim sSpouseFullname As String
        Dim sAgentFullname As String
        Dim cpname As ParsedName, scpname As ParsedName, apname As ParsedName
        Dim cFileAs, selectedFileAs, selectedRootPath As String

        sClientFullname = Trim(pClientFullname)
        sSpouseFullname = Trim(pSpouseFullname)
        sAgentFullname = Trim(pAgentFullname)

        cpname = parser.Parse(sClientFullname)
        scpname = parser.Parse(sSpouseFullname)
        apname = parser.Parse(sAgentFullname)
        cFileAs = parseFileAs(cpname.Family, cpname.Given, cpname.Other)
        ' On the select tab the folder name is taken verbatim from the focused node, so it matches
        ' the existing folder exactly; otherwise it is built from the typed agent name.
        If AgentTabControl.SelectedTabPageIndex = 0 AndAlso Not AgentNameTreeList.FocusedNode Is Nothing Then
            pAgentFileAs = AgentNameTreeList.FocusedNode(0)
        Else
            pAgentFileAs = parseFileAs(apname.Family, apname.Given, apname.Other)
        End If
        pFileAs = parseFileAs(cFileAs, cpname.Family, cpname.Given, cpname.Other, scpname.Family, scpname.Given, scpname.Other)
        selectedFileAs = pFileAs
        selectedRootPath = pApplicationDefaultSettings.DefaultLocationForQuotes
        selectedRootPath = System.IO.Path.Combine(selectedRootPath, pAgentFileAs)
        selectedRootPath = System.IO.Path.Combine(selectedRootPath, selectedFileAs)
        DefaultRootPath.Text = selectedRootPath
        scpname = Nothing
        cpname = Nothing
        apname = Nothing
        parser = Nothing
    End Sub

    ''' <summary>
    ''' Strips every trailing period, so "Q.." becomes "Q"; an empty string is returned as is.
    ''' </summary>
    Private Function removeTrailingPeriod(ByVal s As String) As String
        Do While Len(s) > 0 AndAlso Strings.Right(s, 1) = "."
            s = Strings.Left(s, Len(s) - 1)
        Loop
        Return s
    End Function

    ''' <summary>
    ''' Forms "Family, Given Other" and drops the comma when either side is empty; e.g. "Smith",
    ''' "John", "Q." gives "Smith, John Q".
    ''' </summary>
    Private Function parseFileAs(ByVal f As String, ByVal g As String, ByVal o As String) As String
        Dim retval As String = f
        If f <> "" And (g <> "" Or o <> "") Then retval = retval + ", "
        If g <> "" Then retval = retval + g
        If o <> "" Then retval = retval + " " + o
        Return removeTrailingPeriod(Trim(retval))
    End Function

    ''' <summary>
    ''' Appends the spouse after " &amp; " and repeats the family name only when it differs from the
    ''' client's; e.g. client "Smith, John" with spouse Smith/Jane gives "Smith, John &amp; Jane",
    ''' and with spouse Doe/Jane gives "Smith, John &amp; Doe, Jane".
    ''' </summary>
    Private Function parseFileAs(ByVal cfileas As String, ByVal cf As String, ByVal cg As String, ByVal co As String, ByVal sf As String, ByVal sg As String, ByVal so As String) As String
        Dim retval As String = cfileas
        If sf <> "" Or sg <> "" Or so <> "" Then
            retval = retval + " & "
            If cf <> sf AndAlso sf <> "" Then
                retval = retval + sf
                If sg <> "" Or so <> "" Then retval = retval + ", "
            End If
            If sg <> "" Then retval = retval + sg
            If so <> "" Then retval = retval + " " + so
        End If
        Return removeTrailingPeriod(Trim(retval))
    End Function

    Private Sub cFullName_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cFullName.EditValueChanged
        ErrorProvider1.SetError(cFullName, "")
        pClientFullname = cFullName.Text
        ParseNames()
    End Sub

    Private Sub sFullName_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sFullName.EditValueChanged
        pSpouseFullname = sFullName.Text
        ParseNames()
    End Sub

    Private Sub aFullName_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles aFullName.EditValueChanged
        ErrorProvider1.SetError(aFullName, "")
        pAgentFullname = aFullName.Text
        ParseNames()
    End Sub

    ''' <summary>
    ''' Switching tabs takes the agent name either from the focused folder (unparsed) or from the
    ''' typed text, so the displayed path follows the visible tab.
    ''' </summary>
    Private Sub AgentTabControl_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles AgentTabControl.SelectedPageChanged
        ErrorProvider1.SetError(aFullName, "")
        Select Case AgentTabControl.SelectedTabPageIndex
            Case 0
                Label2.Text = "1.  Select Agent"
                pAgentFullname = unparse(AgentNameTreeList.FocusedNode(0))
                If TextEdit1.CanFocus Then
                    TextEdit1.Focus()
                End If

            Case 1
                Label2.Text = "1.  Enter Agent"
                pAgentFullname = aFullName.Text
                If aFullName.CanFocus Then
                    aFullName.Focus()
                End If
        End Select

        ParseNames()
    End Sub

    ''' <summary>
    ''' Validation runs only when closing with OK: the typed agent is checked only on the new-agent
    ''' tab, the client must be nonblank, and the spouse may be blank but must be usable as a file
    ''' name.
    ''' </summary>
    Private Sub Quote_Save_Client_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Dim l_ErrorFound As Boolean = False
        e.Cancel = False

        ErrorProvider1.SetError(aFullName, "")
        ErrorProvider1.SetError(cFullName, "")
        ErrorProvider1.SetError(sFullName, "")
        If Me.DialogResult = DialogResult.OK Then
            If AgentTabControl.SelectedTabPageIndex = 1 Then
                If Trim(aFullName.Text) = "" Then
                    l_ErrorFound = True
                    ErrorProvider1.SetError(aFullName, "Please enter a valid Agent name.")
                    e.Cancel = True
                End If
                If Not isValidFilename(aFullName.Text) Then
                    l_ErrorFound = True
                    ErrorProvider1.SetError(aFullName, "Please enter a valid Agent name.")
                    e.Cancel = True
                End If
            End If
            If Trim(cFullName.Text) = "" Then
                l_ErrorFound = True
                ErrorProvider1.SetError(cFullName, "Please enter a valid Client name.")
                e.Cancel = True
            End If
            If Not isValidFilename(cFullName.Text) Then
                l_ErrorFound = True
                ErrorProvider1.SetError(cFullName, "Please enter a valid Client name.")
                e.Cancel = True
            End If
            If Not isValidFilename(sFullName.Text) Then
                l_ErrorFound = True
                ErrorProvider1.SetError(sFullName, "Please enter a valid Client name.")
                e.Cancel = True
            End If
        End If

        ' Any error beeps and keeps the dialog open with Cancel set, and the existing-folder
        ' prompt is then skipped.
        If l_ErrorFound Then
            Beep()
            Exit Sub
        End If

        ' Recomputes the path from the final fields so the existence check and the prompt use the
        ' names being saved.
        ParseNames()

        If Me.DialogResult = DialogResult.OK AndAlso System.IO.Directory.Exists(DefaultRootPath.Text) Then
            ' Answering No cancels the close so the names can be changed.
            If MsgBox("This Agent/Client combination already exists." + vbCrLf + vbCrLf + "Do you want to replace the existing Agent/Client/Quotes?" + vbCrLf + vbCrLf + "     Agent: " + pAgentFileAs + vbCrLf + "     Client: " + pFileAs + vbCrLf + vbCrLf, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Replace Agent-Client...") = vbYes Then
                e.Cancel = False
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Empty text passes so an optional spouse name can stay blank; otherwise it rejects lengths of
    ''' 250 or more, invalid file-name characters, path, directory and volume separators, a leading
    ''' period and Windows device names.
    ''' </summary>
    Private Function isValidFilename(ByVal filename As String) As Boolean
        If filename = "" Then Return True
        If filename.Length >= 250 Then Return False

        Dim invalids As Char() = System.IO.Path.GetInvalidFileNameChars()
        Dim invalid As Char
        For Each invalid In invalids
            If filename.IndexOf(invalid) >= 0 Then
                Return False
            End If
        Next
        If filename.IndexOf(System.IO.Path.PathSeparator) >= 0 Then Return False
        If filename.IndexOf(System.IO.Path.AltDirectorySeparatorChar) >= 0 Then Return False
        If filename.IndexOf(System.IO.Path.DirectorySeparatorChar) >= 0 Then Return False
        If filename.IndexOf(System.IO.Path.VolumeSeparatorChar) >= 0 Then Return False
        If filename.StartsWith(".") Then Return False

        ' Device names are checked on the part before any extension, so "con.txt" is rejected as
        ' CON.
        Dim test As String = System.IO.Path.GetFileNameWithoutExtension(filename)
        If test <> "" Then test = test.ToUpper()
        If test = "CON" Or test = "PRN" Or test = "AUX" Or test = "NUL" Then Return False
        ' COM and LPT are rejected only with a trailing digit, e.g. "LPT1"; "COMX" passes.
        If test.Length = 4 AndAlso (test.StartsWith("COM") Or test.StartsWith("LPT")) Then
            If Strings.Right(test, 1) >= "0" And Strings.Right(test, 1) <= "9" Then Return False
        End If
        Return True
    End Function

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click

    End Sub
End Class
