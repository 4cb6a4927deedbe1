' Lets the user pick an agent folder and then one of its client folders under a quotes root
' directory, with type-ahead search boxes for both lists. ApplicationDefaultSettings must be
' assigned before the form loads, because Load and both fill methods read its root path. Load
' fills the agent list and tries to preselect the agent and client passed in through AgentFileAs
' and FileAs. Focusing an agent refills the client list. Focusing a client writes the combined
' folder path into DefaultRootPath. After the dialog closes, AgentFileAs and FileAs hold the last
' focused names.
Option Strict Off
Option Explicit On 


Imports System
Imports System.Math
Imports System.IO
Imports Microsoft.VisualBasic
Imports MyMapiClassLibrary.Utilities
Imports MyMapiClassLibrary.Mapi
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes


Imports DevExpress.XtraEditors

Public Class Quote_Find_Agent
    Inherits DevExpress.XtraEditors.XtraForm
 

    Private Sub Quote_Find_Client_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        DefaultRootPath.Text = ApplicationDefaultSettings.DefaultLocationForQuotes

        ' The incoming names are copied first because findAgent changes the focused agent, which
        ' raises AgentNameTreeList_FocusedNodeChanged and resets pFileAs to "".
        Dim lAgent As String = pAgentFileAs
        Dim lFileAs As String = pFileAs

        fillAgentNameTreeList()
        ' Name-ascending order is what the prefix scans in findAgent and findClient rely on to
        ' stop at the first name that is not smaller than the search text.
        AgentNameTreeList.Columns(0).SortOrder = SortOrder.Ascending
        ClientNameTreeList.Columns(0).SortOrder = SortOrder.Ascending

        ' Focusing the found agent fills the client list through the focus handler. DoEvents lets
        ' pending UI messages run before findClient searches that list.
        If findAgent(lAgent) Then
            Application.DoEvents()
            findClient(lFileAs)
        End If

    End Sub
    Public Property ApplicationDefaultSettings() As QuoteSoftwareSettings
        Get
            Return pApplicationDefaultSettings
        End Get
        Set(ByVal value As QuoteSoftwareSettings)
            pApplicationDefaultSettings = value
        End Set
    End Property
    Public Property FileAs() As String
        Get
            Return pFileAs
        End Get
        Set(ByVal value As String)
            pFileAs = value
        End Set
    End Property
    Public Property AgentFileAs() As String
        Get
            Return pAgentFileAs
        End Get
        Set(ByVal value As String)
            pAgentFileAs = value
        End Set
    End Property
    ''' <summary>
    ''' The two name fields are rewritten by the focus handlers, so they track the user's current
    ''' choice rather than only the values passed in.
    ''' </summary>
    Private pApplicationDefaultSettings As QuoteSoftwareSettings
    Private pFileAs As String = ""
    Private pAgentFileAs As String = ""

    ''' <summary>
    ''' Lists the subfolders of root\agentname as flat nodes holding the name and last write time.
    ''' Any exception, such as a missing folder, is swallowed and leaves the list empty.
    ''' </summary>
    Private Sub fillClientNameTreeList(ByVal agentname As String)
        Dim lPath As String = System.IO.Path.Combine(ApplicationDefaultSettings.DefaultLocationForQuotes, agentname)

        Dim inChildNode As TreeListNode
        Dim inParentNode As TreeListNode = Nothing
        inParentNode = Nothing

        Dim path As IO.DirectoryInfo
        Dim di As IO.DirectoryInfo
        Dim dirs() As IO.DirectoryInfo

        ClientNameTreeList.Nodes.Clear()

        Try
            path = New IO.DirectoryInfo(lPath)
            dirs = path.GetDirectories
            For Each di In dirs
                inChildNode = ClientNameTreeList.AppendNode(New Object() {di.Name, di.LastWriteTime}, inParentNode)

            Next
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Lists the root's subfolders as agent nodes under a wait cursor, restoring the previous
    ''' cursor afterwards. Errors while reading the folder are swallowed.
    ''' </summary>
    Private Sub fillAgentNameTreeList()
        Dim path As IO.DirectoryInfo
        Dim di As IO.DirectoryInfo
        Dim dirs() As IO.DirectoryInfo
        Dim inChildNode As TreeListNode
        Dim inParentNode As TreeListNode

        Dim hourglass As System.Windows.Forms.Cursor
        hourglass = System.Windows.Forms.Cursor.Current
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        inChildNode = Nothing
        inParentNode = Nothing

        AgentNameTreeList.Nodes.Clear()

        path = New IO.DirectoryInfo(ApplicationDefaultSettings.DefaultLocationForQuotes)
        Try
            dirs = path.GetDirectories
            For Each di In dirs
                inChildNode = AgentNameTreeList.AppendNode(New Object() {di.Name, di.LastWriteTime}, inParentNode)
            Next
        Catch ex As Exception

        End Try

        Cursor.Current = hourglass

    End Sub
    ''' <summary>
    ''' The client list and client name are cleared first, so a client chosen under the previous
    ''' agent never survives an agent change. A blank agent name leaves the client list empty.
    ''' </summary>
    Private Sub AgentNameTreeList_FocusedNodeChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs) Handles AgentNameTreeList.FocusedNodeChanged
        ClientNameTreeList.Nodes.Clear()
        pFileAs = ""
        If e.Node IsNot Nothing Then
            If e.Node(0) <> "" Then
                pAgentFileAs = AgentNameTreeList.FocusedNode(0)
                fillClientNameTreeList(e.Node(0))
            End If
        End If
    End Sub
    Private Sub ClientNameTreeList_FocusedNodeChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs) Handles ClientNameTreeList.FocusedNodeChanged
        If e.Node IsNot Nothing Then
            If e.Node(0) <> "" Then
                pFileAs = ClientNameTreeList.FocusedNode(0)
                ' The path is built as root\agent\client, for example root "Q:\Quotes", agent
                ' "Smith" and client "Acme" give "Q:\Quotes\Smith\Acme".
                DefaultRootPath.Text = System.IO.Path.Combine(ApplicationDefaultSettings.DefaultLocationForQuotes, pAgentFileAs)
                DefaultRootPath.Text = System.IO.Path.Combine(DefaultRootPath.Text, pFileAs)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Case-insensitive type-ahead search that focuses the first agent whose leading characters
    ''' compare greater than or equal to the search text. It returns True only when such a node was
    ''' found.
    ''' </summary>
    Private Function findAgent(ByVal a As String) As Boolean
        Dim counter As Integer = 0
        Dim go As Boolean = False
        Dim A1 As String
        findAgent = go

        If AgentNameTreeList.Nodes.Count = 0 Then Exit Function

        ' The condition parses as (SortIndex = 0) = True. Unless column 0 already sorts ascending,
        ' column 1 sorting is cleared and column 0 is set ascending.
        If AgentNameTreeList.Columns(0).SortOrder = System.Windows.Forms.SortOrder.Ascending And AgentNameTreeList.Columns(0).SortIndex = 0 = True Then
        Else
            ' << Set sort order in treelist to desired column (sort is not available through treelist)
            AgentNameTreeList.Columns(1).SortOrder = System.Windows.Forms.SortOrder.None
            AgentNameTreeList.Columns(0).SortOrder = System.Windows.Forms.SortOrder.Ascending
        End If

        a = UCase(a)

        While counter <= AgentNameTreeList.Nodes.Count - 1 And go = False
            A1 = UCase(AgentNameTreeList.Nodes(counter).Item(0))
            ' Each name is cut to the search length before comparing. For search "SM", "ADAMS"
            ' becomes "AD" (less, keep going) and "SMITH" becomes "SM" (match). A name like
            ' "TAYLOR" also matches when no "SM" name exists. An empty search matches the first
            ' node.
            If Len(A1) > Len(a) Then
                A1 = Strings.Left(A1, Len(a))
            End If
            If A1 >= a Then
                go = True

                AgentNameTreeList.FocusedNode = AgentNameTreeList.Nodes(counter)
                ' The list is scrolled so the focused row has up to four rows visible above it.
                If AgentNameTreeList.FocusedNode.Id > 4 Then
                    AgentNameTreeList.TopVisibleNodeIndex = AgentNameTreeList.FocusedNode.Id - 4
                Else
                End If

            End If
            counter = counter + 1
        End While
        ' counter reaches Count both when nothing matched and when the match was the last node. In
        ' either case focus ends on the last node.
        If counter = AgentNameTreeList.Nodes.Count Then AgentNameTreeList.MoveLast()
        Return go


    End Function

    ''' <summary>
    ''' Every edit of the agent search box re-runs the search, so focus follows each keystroke.
    ''' </summary>
    Private Sub TextEdit1_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextEdit1.EditValueChanged
        findAgent(TextEdit1.Text)
    End Sub
    ''' <summary>
    ''' Same prefix search and scrolling as findAgent, applied to the client list.
    ''' </summary>
    Private Function findClient(ByVal a As String) As Boolean
        Dim counter As Integer = 0
        Dim go As Boolean = False
        Dim A1 As String
        findClient = go

        If ClientNameTreeList.Nodes.Count = 0 Then Exit Function

        If ClientNameTreeList.Columns(0).SortOrder = System.Windows.Forms.SortOrder.Ascending And ClientNameTreeList.Columns(0).SortIndex = 0 = True Then
        Else
            ' << Set sort order in treelist to desired column (sort is not available through treelist)
            ClientNameTreeList.Columns(1).SortOrder = System.Windows.Forms.SortOrder.None
            ClientNameTreeList.Columns(0).SortOrder = System.Windows.Forms.SortOrder.Ascending
        End If

        a = UCase(a)

        While counter <= ClientNameTreeList.Nodes.Count - 1 And go = False
            A1 = UCase(ClientNameTreeList.Nodes(counter).Item(0))
            If Len(A1) > Len(a) Then
                A1 = Strings.Left(A1, Len(a))
            End If
            If A1 >= a Then
                go = True

                ClientNameTreeList.FocusedNode = ClientNameTreeList.Nodes(counter)
                If ClientNameTreeList.FocusedNode.Id > 4 Then
                    ClientNameTreeList.TopVisibleNodeIndex = ClientNameTreeList.FocusedNode.Id - 4
                Else
                End If

            End If
            counter = counter + 1
        End While
        If counter = ClientNameTreeList.Nodes.Count Then ClientNameTreeList.MoveLast()
        Return go


    End Function

    Private Sub TextEdit2_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextEdit2.EditValueChanged
        ' Each keystroke re-searches the clients of the currently focused agent only.
        findClient(TextEdit2.Text)
    End Sub

    Private Sub Quote_Open_Client_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' The agent search box gets the caret every time the form is activated.
        If TextEdit1.CanFocus Then TextEdit1.Focus()
    End Sub


    ''' <summary>
    ''' Up and Down move the agent focus while typing and are marked handled so the text box ignores
    ''' them. Moving the focus also refills the client list through the focus handler. All other
    ''' keys pass through.
    ''' </summary>
    Private Sub TextEdit1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextEdit1.KeyDown
        Select Case e.KeyCode
            Case System.Windows.Forms.Keys.Down
                e.Handled = True
                AgentNameTreeList.MoveNext()
            Case System.Windows.Forms.Keys.Up
                e.Handled = True
                AgentNameTreeList.MovePrev()
            Case System.Windows.Forms.Keys.Right
                e.Handled = False
            Case Else
                e.Handled = False
        End Select

    End Sub

    ''' <summary>
    ''' Up and Down step through the client list, which updates FileAs and DefaultRootPath through
    ''' the client focus handler.
    ''' </summary>
    Private Sub TextEdit2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextEdit2.KeyDown
        Select Case e.KeyCode
            Case System.Windows.Forms.Keys.Down
                e.Handled = True
                ClientNameTreeList.MoveNext()
            Case System.Windows.Forms.Keys.Up
                e.Handled = True
                ClientNameTreeList.MovePrev()
            Case System.Windows.Forms.Keys.Right
                e.Handled = False
            Case Else
                e.Handled = False
        End Select


    End Sub

    ''' <summary>
    ''' Double-clicking an agent accepts the dialog with OK. FileAs may then be "" when no client
    ''' has been focused since the last agent change.
    ''' </summary>
    Private Sub AgentNameTreeList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles AgentNameTreeList.DoubleClick
        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub


End Class
