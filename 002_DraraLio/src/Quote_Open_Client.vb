' Lets the user pick a client folder that sits under an agent folder beneath the configured quotes
' root. The agent list is filled from the root's subdirectories. Focusing an agent refills the
' client list from that agent's folder, and focusing a client writes the combined path into
' DefaultRootPath. Two text boxes search each list by prefix as the user types, and arrow keys
' move the selection. ApplicationDefaultSettings must be set before the form loads. FileAs and
' AgentFileAs preselect names on load and hold the chosen names once the dialog closes.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraTab
Imports System.IO
Imports System


Public Class Quote_Open_Client
    Inherits DevExpress.XtraEditors.XtraForm

  Private pApplicationDefaultSettings As QuoteSoftwareSettings
  ''' <summary>
  ''' Client folder name. It is preset by the caller, then overwritten by the focus handlers as the
  ''' user selects.
  ''' </summary>
  Private pFileAs As String = ""
  ''' <summary>
  ''' Agent folder name. It follows the same preset-then-selection rule as pFileAs.
  ''' </summary>
  Private pAgentFileAs As String = ""

  ''' <summary>
  ''' Copies the preset names into locals before filling the agent list. Focus changes raise
  ''' AgentNameTreeList_FocusedNodeChanged, which clears pFileAs and overwrites pAgentFileAs.
  ''' </summary>
  Private Sub Quote_Open_Client_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    Dim lAgentFileAs As String
    Dim lClientFileAs As String
    Dim lNodeFound As Boolean
    Dim lNodeName As String


    DefaultRootPath.Text = ApplicationDefaultSettings.DefaultLocationForQuotes

    'Set up the Agent Name List

    lAgentFileAs = pAgentFileAs
    lClientFileAs = pFileAs

    Call fillAgentNameTreeList()


    AgentNameTreeList.Columns(0).SortOrder = Windows.Forms.SortOrder.Ascending
    ClientNameTreeList.Columns(0).SortOrder = Windows.Forms.SortOrder.Ascending

    lNodeFound = findAgent(lAgentFileAs)

    If lNodeFound Then
      ' Lets pending messages run before the client search so that it works against the client
      ' list built for the focused agent.
      Application.DoEvents()

      ' Searches for the client only when an agent matched, because the client list is empty until
      ' an agent is focused.
      Call findClient(lClientFileAs)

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
    Set(ByVal Value As String)
      pFileAs = Value
    End Set
  End Property

  Public Property AgentFileAs() As String
    Get
      Return pAgentFileAs
    End Get
    Set(ByVal Value As String)
      pAgentFileAs = Value
    End Set
  End Property

  ''' <summary>
  ''' Lists each subdirectory of root\agentname as a top-level node holding its name and last write
  ''' time. Any exception, such as a missing folder or denied access, is swallowed and leaves the
  ''' list empty.
  ''' </summary>
  Private Sub fillClientNameTreeList(ByVal agentname As String)

    Dim lSubDirectory As DirectoryInfo
    Dim clientdirectory As DirectoryInfo
    Dim lNode As TreeListNode = Nothing
    Dim lParentNode As TreeListNode = Nothing
    Dim newpath As String

    newpath = Path.Combine(ApplicationDefaultSettings.DefaultLocationForQuotes, agentname)

    ClientNameTreeList.Nodes.Clear()

    Try

      clientdirectory = New DirectoryInfo(newpath)
      For Each lSubDirectory In clientdirectory.GetDirectories()
        lNode = ClientNameTreeList.AppendNode(New Object() {lSubDirectory.Name, lSubDirectory.LastWriteTime}, lParentNode)
      Next

    Catch lException As Exception

    End Try

  End Sub

  ''' <summary>
  ''' Fills the agent list from the root folder's subdirectories in the same way. Only errors raised
  ''' while enumerating are swallowed, and the wait cursor is restored afterward.
  ''' </summary>
  Private Sub fillAgentNameTreeList()

    Dim lMainDirectoryInfo As DirectoryInfo
    Dim lSubDirectoryInfo As DirectoryInfo
    Dim lParentNode As TreeListNode = Nothing
    Dim lNode As TreeListNode = Nothing
    Dim lOldCursor As Cursor = Cursor.Current

    Cursor.Current = Cursors.WaitCursor

    lParentNode = Nothing
    lNode = Nothing
    AgentNameTreeList.Nodes.Clear()

    lMainDirectoryInfo = New DirectoryInfo(ApplicationDefaultSettings.DefaultLocationForQuotes)

    Try

      For Each lSubDirectoryInfo In lMainDirectoryInfo.GetDirectories()
        lNode = AgentNameTreeList.AppendNode(New Object() {lSubDirectoryInfo.Name, lSubDirectoryInfo.LastWriteTime}, lParentNode)
      Next

    Catch lException As Exception

    End Try

    Cursor.Current = lOldCursor

  End Sub

  Private Sub AgentNameTreeList_FocusedNodeChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs) Handles AgentNameTreeList.FocusedNodeChanged

    ' Switching agents discards the client list and the chosen client, so FileAs stays empty until
    ' a client is focused again.
    ClientNameTreeList.Nodes.Clear()
    pFileAs = ""

    If Not e.Node Is Nothing Then
      If Not e.Node.Item(0).ToString = "" Then
        pAgentFileAs = AgentNameTreeList.FocusedNode.Item(0).ToString

        Call fillClientNameTreeList(e.Node.Item(0).ToString)
      End If
    End If

  End Sub
  Private Sub ClientNameTreeList_FocusedNodeChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs) Handles ClientNameTreeList.FocusedNodeChanged

    If Not e.Node Is Nothing Then
      If Not e.Node.Item(0).ToString = "" Then
        pFileAs = ClientNameTreeList.FocusedNode.Item(0).ToString
        ' Builds root\agent\client. For example, root Q:\Quotes, agent SMITH and client JONES give
        ' Q:\Quotes\SMITH\JONES.
        DefaultRootPath.Text = Path.Combine(ApplicationDefaultSettings.DefaultLocationForQuotes, pAgentFileAs)
        DefaultRootPath.Text = Path.Combine(DefaultRootPath.Text, pFileAs)
      End If
    End If

  End Sub

  ''' <summary>
  ''' Returns whether a node was focused. Sorting by name is enforced first so that the first node
  ''' reaching the typed text is the closest match.
  ''' </summary>
  Private Function findAgent(ByVal a As String) As Boolean

    Dim s As String
    Dim I As Integer
    Dim lNodeFound As Boolean

    lNodeFound = False

    If AgentNameTreeList.Nodes.Count = 0 Then
      Return (False)
    End If

    If Not AgentNameTreeList.Columns(0).SortOrder = Windows.Forms.SortOrder.Ascending Or _
            Not AgentNameTreeList.Columns(0).SortIndex = 0 Then
      AgentNameTreeList.Columns(1).SortOrder = Windows.Forms.SortOrder.None
      AgentNameTreeList.Columns(0).SortOrder = Windows.Forms.SortOrder.Ascending
    End If

    I = 0
    a = UCase(a)
    Do While I <= AgentNameTreeList.Nodes.Count - 1 And Not lNodeFound
      s = UCase(AgentNameTreeList.Nodes(I).Item(0).ToString)
      ' Compares the uppercased node name, cut to the typed length, against the typed text. With
      ' "sm" and nodes ADAMS and SMITH, "AD" is less than "SM" but "SM" is not, so SMITH is
      ' focused. Empty text matches the first node.
      If Len(s) > Len(a) Then s = Microsoft.VisualBasic.Left(s, Len(a))
      If s >= a Then
        lNodeFound = True
        AgentNameTreeList.FocusedNode = AgentNameTreeList.Nodes(I)
        ' Scrolls so that the focused node, when its Id exceeds 4, sits four rows below the top.
        If AgentNameTreeList.FocusedNode.Id > 4 Then AgentNameTreeList.TopVisibleNodeIndex = AgentNameTreeList.FocusedNode.Id - 4
      End If
      I += 1
    Loop

    If I = AgentNameTreeList.Nodes.Count Then AgentNameTreeList.MoveLast()

    Return lNodeFound

  End Function

  Private Sub TextEdit1_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextEdit1.EditValueChanged

    ' Each keystroke reruns the agent search, and focusing a match refills the client list.
    findAgent(TextEdit1.Text)

  End Sub
  ''' <summary>
  ''' Works the same way as findAgent but on the client list. A match sets FileAs and the path
  ''' through ClientNameTreeList_FocusedNodeChanged.
  ''' </summary>
  Private Function findClient(ByVal a As String) As Boolean

    Dim s As String
    Dim I As Integer
    Dim lNodeFound As Boolean

    lNodeFound = False

    If ClientNameTreeList.Nodes.Count = 0 Then
      Return (False)
    End If

    If Not ClientNameTreeList.Columns(0).SortOrder = Windows.Forms.SortOrder.Ascending Or _
            Not ClientNameTreeList.Columns(0).SortIndex = 0 Then
      ClientNameTreeList.Columns(1).SortOrder = Windows.Forms.SortOrder.None
      ClientNameTreeList.Columns(0).SortOrder = Windows.Forms.SortOrder.Ascending
    End If

    I = 0
    a = UCase(a)
    Do While I <= ClientNameTreeList.Nodes.Count - 1 And Not lNodeFound
      s = UCase(ClientNameTreeList.Nodes(I).Item(0).ToString)
      If Len(s) > Len(a) Then s = Microsoft.VisualBasic.Left(s, Len(a))
      If s >= a Then
        lNodeFound = True
        ClientNameTreeList.FocusedNode = ClientNameTreeList.Nodes(I)
        If ClientNameTreeList.FocusedNode.Id > 4 Then ClientNameTreeList.TopVisibleNodeIndex = ClientNameTreeList.FocusedNode.Id - 4
      End If
      I += 1
    Loop

    If I = ClientNameTreeList.Nodes.Count Then ClientNameTreeList.MoveLast()

    Return lNodeFound

  End Function

  Private Sub TextEdit2_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextEdit2.EditValueChanged

    findClient(TextEdit2.Text)

  End Sub

  Private Sub Quote_Open_Client_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

    ' Puts the caret in the agent search box whenever the form is activated.
    If TextEdit1.CanFocus Then TextEdit1.Focus()

  End Sub

  Private Sub TextEdit1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextEdit1.KeyDown

    ' Up and Down move the agent selection without leaving the search box. Every other key goes to
    ' the editor.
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

  Private Sub TextEdit2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextEdit2.KeyDown

    ' Up and Down move the client selection from its search box.
    Select Case e.KeyCode
      Case Keys.Down
        e.Handled = True
        ClientNameTreeList.MoveNext()

      Case Keys.Up
        e.Handled = True
        ClientNameTreeList.MovePrev()

      Case Else
        e.Handled = False
    End Select

  End Sub

  Private Sub ClientNameTreeList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClientNameTreeList.DoubleClick

    ' Closes with OK, after which the caller reads FileAs and AgentFileAs for the selection.
    Me.DialogResult = System.Windows.Forms.DialogResult.OK
    Me.Close()

  End Sub

End Class
