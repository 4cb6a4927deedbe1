' Stand-in for the DevExpress WinForms suite, which can't be had here: DevExpress.XtraTreeList,
' .Columns and .Nodes (a flat list of nodes shown in a DataGridView: bound to a DataTable/DataView
' or filled with AppendNode; focus, multi-selection, sorting and in-place editing).

Imports System.ComponentModel
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraTreeList.Nodes

Namespace DevExpress.XtraTreeList.Nodes

    ' One row of the list. Bound: a row of the data source; unbound: the values given to AppendNode.
    Public Class TreeListNode
        Friend ReadOnly Owner As TreeList
        Friend ReadOnly Row As DataRow
        Friend Values As Object()
        ' Bound: position of the row in the data source; unbound: append order.
        Friend SourceIndex As Integer

        Friend Sub New(ByVal owner As TreeList, ByVal row As DataRow, ByVal values As Object(), ByVal index As Integer)
            Me.Owner = owner
            Me.Row = row
            Me.Values = values
            SourceIndex = index
        End Sub

        Public ReadOnly Property Id As Integer
            Get
                Return SourceIndex
            End Get
        End Property

        ' The value of column i (Columns(i)).
        Default Public ReadOnly Property Item(ByVal index As Integer) As Object
            Get
                Return Owner.GetValue(Me, index)
            End Get
        End Property
    End Class

    ' The nodes in display order.
    Public Class TreeListNodes
        Private ReadOnly owner As TreeList
        Friend List As New List(Of TreeListNode)

        Friend Sub New(ByVal owner As TreeList)
            Me.owner = owner
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return List.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As TreeListNode
            Get
                Return List(index)
            End Get
        End Property

        Public Sub Clear()
            owner.ClearNodes()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraTreeList.Columns

    Public Class TreeListOptionsColumn
        Private ReadOnly owner As TreeListColumn
        Private edit As Boolean = True
        Private focus As Boolean = True
        Private locked As Boolean

        Friend Sub New(ByVal owner As TreeListColumn)
            Me.owner = owner
        End Sub

        Public Property AllowEdit As Boolean
            Get
                Return edit
            End Get
            Set(ByVal value As Boolean)
                edit = value
                owner.Changed()
            End Set
        End Property

        Public Property AllowFocus As Boolean
            Get
                Return focus
            End Get
            Set(ByVal value As Boolean)
                focus = value
                owner.Changed()
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return locked
            End Get
            Set(ByVal value As Boolean)
                locked = value
                owner.Changed()
            End Set
        End Property
    End Class

    Public Class TreeListColumn
        Inherits Component

        Private columnCaption As String = ""
        Private columnVisibleIndex As Integer = -1
        Private columnWidth As Integer = 75
        Private order As SortOrder = SortOrder.None

        Friend Owner As DevExpress.XtraTreeList.TreeList
        ' Content width found by BestFitColumns (0 = not measured).
        Friend FitWidth As Integer

        Public Sub New()
            OptionsColumn = New TreeListOptionsColumn(Me)
        End Sub

        Public Property FieldName As String = ""
        Public ReadOnly Property Format As New FormatInfo
        Public Property Name As String = ""
        Public ReadOnly Property OptionsColumn As TreeListOptionsColumn

        Public Property Caption As String
            Get
                If columnCaption = "" Then Return FieldName
                Return columnCaption
            End Get
            Set(ByVal value As String)
                columnCaption = If(value, "")
                Changed()
            End Set
        End Property

        ' -1: hidden.
        Public Property VisibleIndex As Integer
            Get
                Return columnVisibleIndex
            End Get
            Set(ByVal value As Integer)
                columnVisibleIndex = value
                Changed()
            End Set
        End Property

        ' The columns share the list's width in proportion to their widths.
        Public Property Width As Integer
            Get
                Return columnWidth
            End Get
            Set(ByVal value As Integer)
                columnWidth = Math.Max(1, value)
                Changed()
            End Set
        End Property

        Public Property SortOrder As SortOrder
            Get
                Return order
            End Get
            Set(ByVal value As SortOrder)
                order = value
                If Owner IsNot Nothing Then Owner.SortChanged(Me)
            End Set
        End Property

        ' Position among the sorted columns, -1 when not sorted.
        Public ReadOnly Property SortIndex As Integer
            Get
                If Owner Is Nothing OrElse order = SortOrder.None Then Return -1
                Return Owner.SortIndexOf(Me)
            End Get
        End Property

        Friend Sub Changed()
            If Owner IsNot Nothing Then Owner.ColumnsChanged()
        End Sub
    End Class

    ''' <summary>
    ''' This stub offers only the index and AddRange, while DevExpress's column collection also has
    ''' members such as Count, Add and AddField.
    ''' </summary>
    Public Class TreeListColumnCollection
        Private ReadOnly owner As DevExpress.XtraTreeList.TreeList
        Friend ReadOnly List As New List(Of TreeListColumn)

        Friend Sub New(ByVal owner As DevExpress.XtraTreeList.TreeList)
            Me.owner = owner
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As TreeListColumn
            Get
                Return List(index)
            End Get
        End Property

        Public Sub AddRange(ByVal columns As TreeListColumn())
            For Each c As TreeListColumn In columns
                c.Owner = owner
                List.Add(c)
            Next
            owner.ColumnsChanged()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraTreeList

    ''' <summary>
    ''' ApplyAppearance reads only Row, SelectedRow, FocusedRow and Empty, and only from EndInit, so
    ''' HeaderPanel, HideSelectionRow, HorzLine and VertLine do nothing and changes made after
    ''' initialization never show, whereas DevExpress repaints with any of these appearances
    ''' whenever they change.
    ''' </summary>
    Public Class TreeListAppearanceCollection
        Public ReadOnly Property Empty As New AppearanceObject
        Public ReadOnly Property FocusedRow As New AppearanceObject
        Public ReadOnly Property HeaderPanel As New AppearanceObject
        Public ReadOnly Property HideSelectionRow As New AppearanceObject
        Public ReadOnly Property HorzLine As New AppearanceObject
        Public ReadOnly Property Row As New AppearanceObject
        Public ReadOnly Property SelectedRow As New AppearanceObject
        Public ReadOnly Property VertLine As New AppearanceObject
    End Class

    Public Class TreeListOptionsSelection
        Private ReadOnly owner As TreeList
        Private multi As Boolean

        Friend Sub New(ByVal owner As TreeList)
            Me.owner = owner
        End Sub

        ''' <summary>
        ''' Only stored here: the focused cell looks the same whatever this value is.
        ''' </summary>
        Public Property EnableAppearanceFocusedCell As Boolean = True

        Public Property MultiSelect As Boolean
            Get
                Return multi
            End Get
            Set(ByVal value As Boolean)
                multi = value
                owner.ApplyOptions()
            End Set
        End Property
    End Class

    ''' <summary>
    ''' None of these view options is read by this stub, so the grid never shows the row indicator
    ''' whatever ShowIndicator says, unlike DevExpress, where ShowIndicator controls the indicator
    ''' column.
    ''' </summary>
    Public Class TreeListOptionsView
        Public Property ShowFocusedFrame As Boolean = True
        Public Property ShowIndentAsRowStyle As Boolean
        Public Property ShowIndicator As Boolean = True
        Public Property ShowRoot As Boolean = True
    End Class

    ''' <summary>
    ''' Unlike DevExpress's arguments, these carry no Column, so a handler cannot tell from them
    ''' which column changed.
    ''' </summary>
    Public Class CellValueChangedEventArgs
        Inherits EventArgs

        Private ReadOnly changedNode As TreeListNode
        Private ReadOnly newValue As Object

        Friend Sub New(ByVal node As TreeListNode, ByVal value As Object)
            changedNode = node
            newValue = value
        End Sub

        Public ReadOnly Property Node As TreeListNode
            Get
                Return changedNode
            End Get
        End Property

        Public ReadOnly Property Value As Object
            Get
                Return newValue
            End Get
        End Property
    End Class

    Public Class FocusedNodeChangedEventArgs
        Inherits EventArgs

        Private ReadOnly newNode As TreeListNode
        Private ReadOnly previous As TreeListNode

        Friend Sub New(ByVal node As TreeListNode, ByVal oldNode As TreeListNode)
            newNode = node
            previous = oldNode
        End Sub

        Public ReadOnly Property Node As TreeListNode
            Get
                Return newNode
            End Get
        End Property

        Public ReadOnly Property OldNode As TreeListNode
            Get
                Return previous
            End Get
        End Property
    End Class

    ' The selected nodes, in the order they were selected.
    Public Class TreeListMultiSelection
        Implements IEnumerable

        Private ReadOnly owner As TreeList
        Friend ReadOnly List As New List(Of TreeListNode)

        Friend Sub New(ByVal owner As TreeList)
            Me.owner = owner
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return List.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As TreeListNode
            Get
                Return List(index)
            End Get
        End Property

        Public Sub Add(ByVal node As TreeListNode)
            If node IsNot Nothing AndAlso Not List.Contains(node) AndAlso owner.Nodes.List.Contains(node) Then List.Add(node)
            owner.ShowSelection()
        End Sub

        Public Sub Add(ByVal nodes As TreeListNodes)
            For Each node As TreeListNode In nodes.List
                If Not List.Contains(node) Then List.Add(node)
            Next
            owner.ShowSelection()
        End Sub

        Public Sub Clear()
            List.Clear()
            owner.ShowSelection()
        End Sub

        Public Sub [Set](ByVal node As TreeListNode)
            List.Clear()
            Add(node)
        End Sub

        Public Sub [Set](ByVal nodes As TreeListNodes)
            List.Clear()
            Add(nodes)
        End Sub

        ' Walks a copy, so nodes may be deleted meanwhile.
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return New List(Of TreeListNode)(List).GetEnumerator()
        End Function
    End Class

    ' The list control. The nodes (Nodes.List) and the grid rows are kept in the same order; the
    ' grid's row Tag is the node and its column Tag the TreeListColumn (same index as in Columns).
    Public Class TreeList
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly grid As New DataGridView
        Private sourceObject As Object
        Private source As DataView
        Private focusNode As TreeListNode
        Private border As BorderStyles
        Private initCount As Integer
        ' > 0 while the stand-in itself changes the grid: its events are then ignored.
        Private updating As Integer
        Private nextId As Integer
        Private ReadOnly sorted As New List(Of TreeListColumn)
        Private userTouched As Boolean
        Private syncPending As Boolean
        ' The grid's current cell (column, row) as last settled by the stand-in or a click.
        Private settledCell As New Point(-1, -1)
        Private fitColumns As Boolean

        Public Event CellValueChanged(ByVal sender As Object, ByVal e As CellValueChangedEventArgs)
        Public Event FocusedNodeChanged(ByVal sender As Object, ByVal e As FocusedNodeChangedEventArgs)

        Public Sub New()
            Columns = New TreeListColumnCollection(Me)
            Nodes = New TreeListNodes(Me)
            Selection = New TreeListMultiSelection(Me)
            OptionsSelection = New TreeListOptionsSelection(Me)

            grid.Dock = DockStyle.Fill
            grid.AllowUserToAddRows = False
            grid.AllowUserToDeleteRows = False
            grid.AllowUserToResizeRows = False
            grid.AllowUserToOrderColumns = False
            grid.RowHeadersVisible = False
            grid.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            grid.MultiSelect = False
            grid.EditMode = DataGridViewEditMode.EditProgrammatically
            grid.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            grid.BackgroundColor = SystemColors.Window
            grid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            grid.StandardTab = True
            Controls.Add(grid)

            AddHandler grid.CurrentCellChanged, AddressOf GridSelectionMoved
            AddHandler grid.SelectionChanged, AddressOf GridSelectionMoved
            AddHandler grid.CellClick, AddressOf GridCellClick
            AddHandler grid.CellValueChanged, AddressOf GridCellValueChanged
            AddHandler grid.CellFormatting, AddressOf GridCellFormatting
            AddHandler grid.CellPainting, AddressOf GridCellPainting
            AddHandler grid.CellParsing, AddressOf GridCellParsing
            AddHandler grid.DataError, Sub(s, e) e.ThrowException = False
            AddHandler grid.MouseDown, Sub(s, e)
                                           userTouched = True
                                           OnMouseDown(e)
                                       End Sub
            AddHandler grid.MouseUp, Sub(s, e) OnMouseUp(e)
            AddHandler grid.KeyDown, Sub(s, e)
                                         userTouched = True
                                         OnKeyDown(e)
                                         If Not e.Handled AndAlso e.KeyCode = Keys.F2 Then EditCurrentCell()
                                     End Sub
            AddHandler grid.KeyUp, Sub(s, e) OnKeyUp(e)
            AddHandler grid.KeyPress, Sub(s, e) OnKeyPress(e)
            AddHandler grid.Click, Sub(s, e) OnClick(e)
            AddHandler grid.DoubleClick, Sub(s, e) OnDoubleClick(e)
        End Sub

        Public ReadOnly Property Appearance As New TreeListAppearanceCollection
        Public ReadOnly Property Columns As TreeListColumnCollection
        ''' <summary>
        ''' Never read by this stub, so skins set on it change nothing, unlike DevExpress.
        ''' </summary>
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public ReadOnly Property Nodes As TreeListNodes
        Public ReadOnly Property OptionsSelection As TreeListOptionsSelection
        Public ReadOnly Property OptionsView As New TreeListOptionsView
        Public ReadOnly Property Selection As TreeListMultiSelection

        ''' <summary>
        ''' Only NoBorder is told apart: every other BorderStyles value gives the grid the same
        ''' single fixed border, whereas DevExpress draws each style in its own way.
        ''' </summary>
        Public Property BorderStyle As BorderStyles
            Get
                Return border
            End Get
            Set(ByVal value As BorderStyles)
                border = value
                grid.BorderStyle = If(value = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property

        ' A DataTable or DataView; rows added to or removed from it show up as nodes at once.
        Public Property DataSource As Object
            Get
                Return sourceObject
            End Get
            Set(ByVal value As Object)
                ' Any other value, such as a BindingSource or a list of objects, leaves source at
                ' Nothing, so the list shows no nodes, while the DevExpress TreeList binds to
                ' those sources too.
                If source IsNot Nothing Then RemoveHandler source.ListChanged, AddressOf SourceChanged
                sourceObject = value
                source = Nothing
                If TypeOf value Is DataTable Then
                    source = CType(value, DataTable).DefaultView
                ElseIf TypeOf value Is DataView Then
                    source = CType(value, DataView)
                End If
                Dim oldOrder As New List(Of TreeListNode)(Nodes.List)
                Nodes.List.Clear()
                Selection.List.Clear()
                If source IsNot Nothing Then AddHandler source.ListChanged, AddressOf SourceChanged
                SyncWithSource()
                RebuildRows()
                RepairFocus(oldOrder)
            End Set
        End Property

        Public Property FocusedNode As TreeListNode
            Get
                Return focusNode
            End Get
            Set(ByVal value As TreeListNode)
                ChangeFocus(value, False)
            End Set
        End Property

        Public Property TopVisibleNodeIndex As Integer
            Get
                Return Math.Max(0, grid.FirstDisplayedScrollingRowIndex)
            End Get
            Set(ByVal value As Integer)
                If grid.Rows.Count = 0 Then Return
                Try
                    grid.FirstDisplayedScrollingRowIndex = Math.Max(0, Math.Min(value, grid.Rows.Count - 1))
                Catch ex As InvalidOperationException
                    ' no row can be shown yet
                End Try
            End Set
        End Property

        Private ReadOnly Property Bound As Boolean
            Get
                Return source IsNot Nothing
            End Get
        End Property

        ' ---- data ----

        Friend Function GetValue(ByVal node As TreeListNode, ByVal index As Integer) As Object
            If node.Row IsNot Nothing Then
                Dim r As DataRow = node.Row
                If r.RowState = DataRowState.Detached Then Return Nothing
                Dim version As DataRowVersion = If(r.RowState = DataRowState.Deleted, DataRowVersion.Original, DataRowVersion.Default)
                Dim field As String = Nothing
                If index >= 0 AndAlso index < Columns.List.Count Then field = Columns(index).FieldName
                If field IsNot Nothing AndAlso r.Table.Columns.Contains(field) Then Return r(field, version)
                If field Is Nothing AndAlso index >= 0 AndAlso index < r.Table.Columns.Count Then Return r(index, version)
                Return Nothing
            End If
            If node.Values Is Nothing OrElse index < 0 OrElse index >= node.Values.Length Then Return Nothing
            Return node.Values(index)
        End Function

        Private Sub SetValue(ByVal node As TreeListNode, ByVal index As Integer, ByVal value As Object)
            If node.Row IsNot Nothing Then
                Dim r As DataRow = node.Row
                Dim field As String = Columns(index).FieldName
                If r.RowState = DataRowState.Deleted OrElse r.RowState = DataRowState.Detached OrElse Not r.Table.Columns.Contains(field) Then Return
                Try
                    r(field) = If(value, DBNull.Value)
                Catch ex As Exception
                    ' a value the column does not take: the row keeps its value
                End Try
            Else
                If node.Values Is Nothing Then node.Values = New Object() {}
                If index >= node.Values.Length Then ReDim Preserve node.Values(index)
                node.Values(index) = value
            End If
        End Sub

        ' Makes Nodes follow the rows of the data source, keeping the node of each remaining row.
        Private Function SyncWithSource() As Boolean
            If source Is Nothing Then Return False
            Dim known As New Dictionary(Of DataRow, TreeListNode)
            For Each n As TreeListNode In Nodes.List
                If n.Row IsNot Nothing Then known(n.Row) = n
            Next
            Dim fresh As New List(Of TreeListNode)
            For i As Integer = 0 To source.Count - 1
                Dim r As DataRow = source(i).Row
                Dim n As TreeListNode = Nothing
                If Not known.TryGetValue(r, n) Then n = New TreeListNode(Me, r, Nothing, i)
                n.SourceIndex = i
                fresh.Add(n)
            Next
            If sorted.Count > 0 Then SortList(fresh)

            Dim same As Boolean = fresh.Count = Nodes.List.Count
            If same Then
                For i As Integer = 0 To fresh.Count - 1
                    If fresh(i) IsNot Nodes.List(i) Then
                        same = False
                        Exit For
                    End If
                Next
            End If
            If same Then Return False
            Nodes.List = fresh
            Selection.List.RemoveAll(Function(n) Not fresh.Contains(n))
            Return True
        End Function

        Private Sub SourceChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            If e.ListChangedType = ListChangedType.PropertyDescriptorAdded OrElse
               e.ListChangedType = ListChangedType.PropertyDescriptorChanged OrElse
               e.ListChangedType = ListChangedType.PropertyDescriptorDeleted Then Return
            Dim oldOrder As New List(Of TreeListNode)(Nodes.List)
            If SyncWithSource() Then
                RebuildRows()
                RepairFocus(oldOrder)
            Else
                RefreshValues()
            End If
        End Sub

        ' After nodes went away: a removed focused node hands the focus on to its neighbour, and
        ' a list that gets its first nodes focuses the first one.
        Private Sub RepairFocus(ByVal oldOrder As List(Of TreeListNode))
            If focusNode IsNot Nothing AndAlso Not Nodes.List.Contains(focusNode) Then
                Dim at As Integer = oldOrder.IndexOf(focusNode)
                Dim successor As TreeListNode = Nothing
                For i As Integer = at + 1 To oldOrder.Count - 1
                    If Nodes.List.Contains(oldOrder(i)) Then
                        successor = oldOrder(i)
                        Exit For
                    End If
                Next
                If successor Is Nothing Then
                    For i As Integer = at - 1 To 0 Step -1
                        If Nodes.List.Contains(oldOrder(i)) Then
                            successor = oldOrder(i)
                            Exit For
                        End If
                    Next
                End If
                ChangeFocus(successor, False)
            ElseIf focusNode Is Nothing AndAlso oldOrder.Count = 0 AndAlso Nodes.List.Count > 0 Then
                ChangeFocus(Nodes.List(0), False)
            Else
                ShowFocus()
            End If
        End Sub

        Friend Sub ClearNodes()
            Nodes.List.Clear()
            Selection.List.Clear()
            nextId = 0
            updating += 1
            Try
                grid.Rows.Clear()
            Finally
                updating -= 1
            End Try
            ChangeFocus(Nothing, False)
        End Sub

        ' ---- sorting ----

        Friend Function SortIndexOf(ByVal column As TreeListColumn) As Integer
            Return sorted.IndexOf(column)
        End Function

        Friend Sub SortChanged(ByVal column As TreeListColumn)
            If column.SortOrder = SortOrder.None Then
                sorted.Remove(column)
            ElseIf Not sorted.Contains(column) Then
                sorted.Add(column)
            End If
            If sorted.Count > 0 Then SortList(Nodes.List)
            If Not Bound AndAlso sorted.Count = 0 Then Nodes.List.Sort(Function(a, b) a.SourceIndex.CompareTo(b.SourceIndex))
            If Bound AndAlso sorted.Count = 0 Then SyncWithSource()
            RebuildRows()
            ShowFocus()
        End Sub

        Private Sub SortList(ByVal list As List(Of TreeListNode))
            Dim copy As New List(Of TreeListNode)(list)
            copy.Sort(AddressOf CompareNodes)
            list.Clear()
            list.AddRange(copy)
        End Sub

        Private Function CompareNodes(ByVal a As TreeListNode, ByVal b As TreeListNode) As Integer
            For Each c As TreeListColumn In sorted
                Dim i As Integer = Columns.List.IndexOf(c)
                Dim result As Integer = CompareValues(GetValue(a, i), GetValue(b, i))
                If c.SortOrder = SortOrder.Descending Then result = -result
                If result <> 0 Then Return result
            Next
            Return a.SourceIndex.CompareTo(b.SourceIndex)
        End Function

        Friend Shared Function CompareValues(ByVal x As Object, ByVal y As Object) As Integer
            Dim xEmpty As Boolean = x Is Nothing OrElse IsDBNull(x)
            Dim yEmpty As Boolean = y Is Nothing OrElse IsDBNull(y)
            If xEmpty OrElse yEmpty Then Return If(xEmpty, 0, 1) - If(yEmpty, 0, 1)
            If TypeOf x Is String AndAlso TypeOf y Is String Then Return String.Compare(CStr(x), CStr(y), StringComparison.OrdinalIgnoreCase)
            If x.GetType() Is y.GetType() AndAlso TypeOf x Is IComparable Then Return CType(x, IComparable).CompareTo(y)
            Return String.Compare(x.ToString(), y.ToString(), StringComparison.OrdinalIgnoreCase)
        End Function

        ' ---- nodes ----

        ' Unbound mode: adds a node with the values of the columns, in column order (no parents:
        ' the list is flat). The first node of an empty list gets the focus.
        Public Function AppendNode(ByVal nodeData As Object(), ByVal parentNode As TreeListNode) As TreeListNode
            Dim values As Object() = If(nodeData Is Nothing, New Object() {}, CType(nodeData.Clone(), Object()))
            Dim node As New TreeListNode(Me, Nothing, values, nextId)
            nextId += 1
            Dim at As Integer = Nodes.List.Count
            If sorted.Count > 0 Then
                at = 0
                While at < Nodes.List.Count AndAlso CompareNodes(Nodes.List(at), node) <= 0
                    at += 1
                End While
            End If
            Nodes.List.Insert(at, node)
            InsertRow(at, node)
            If focusNode Is Nothing Then ChangeFocus(node, False)
            Return node
        End Function

        ' Bound mode: deletes the node's row from the data source.
        Public Sub DeleteNode(ByVal node As TreeListNode)
            If node Is Nothing OrElse Not Nodes.List.Contains(node) Then Return
            If node.Row IsNot Nothing Then
                If node.Row.RowState <> DataRowState.Deleted AndAlso node.Row.RowState <> DataRowState.Detached Then node.Row.Delete()
                ' A source that did not report the deletion is caught up here.
                If Nodes.List.Contains(node) Then SourceChanged(source, New ListChangedEventArgs(ListChangedType.Reset, -1))
                Return
            End If
            Dim oldOrder As New List(Of TreeListNode)(Nodes.List)
            Dim at As Integer = Nodes.List.IndexOf(node)
            Nodes.List.RemoveAt(at)
            Selection.List.Remove(node)
            updating += 1
            Try
                If at < grid.Rows.Count Then grid.Rows.RemoveAt(at)
            Finally
                updating -= 1
            End Try
            RepairFocus(oldOrder)
        End Sub

        ' Commits a cell being edited.
        Public Sub EndCurrentEdit()
            If grid.IsCurrentCellInEditMode Then grid.EndEdit()
        End Sub

        Public Function FindNodeByFieldValue(ByVal fieldName As String, ByVal value As Object) As TreeListNode
            Dim index As Integer = -1
            For i As Integer = 0 To Columns.List.Count - 1
                If String.Equals(Columns(i).FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then
                    index = i
                    Exit For
                End If
            Next
            For Each node As TreeListNode In Nodes.List
                Dim v As Object
                If index >= 0 Then
                    v = GetValue(node, index)
                ElseIf node.Row IsNot Nothing AndAlso node.Row.Table.Columns.Contains(fieldName) AndAlso node.Row.RowState <> DataRowState.Deleted Then
                    v = node.Row(fieldName)
                Else
                    Continue For
                End If
                If Equals(v, value) Then Return node
                If v IsNot Nothing AndAlso value IsNot Nothing AndAlso Not IsDBNull(v) AndAlso v.ToString() = value.ToString() Then Return node
            Next
            Return Nothing
        End Function

        Public Function MoveFirst() As TreeListNode
            If Nodes.List.Count > 0 Then ChangeFocus(Nodes.List(0), False)
            Return focusNode
        End Function

        Public Function MoveLast() As TreeListNode
            If Nodes.List.Count > 0 Then ChangeFocus(Nodes.List(Nodes.List.Count - 1), False)
            Return focusNode
        End Function

        Public Function MoveNext() As TreeListNode
            Dim at As Integer = If(focusNode Is Nothing, -1, Nodes.List.IndexOf(focusNode))
            If at + 1 < Nodes.List.Count Then ChangeFocus(Nodes.List(at + 1), False)
            Return focusNode
        End Function

        Public Function MovePrev() As TreeListNode
            Dim at As Integer = If(focusNode Is Nothing, Nodes.List.Count, Nodes.List.IndexOf(focusNode))
            If at - 1 >= 0 AndAlso at - 1 < Nodes.List.Count Then ChangeFocus(Nodes.List(at - 1), False)
            Return focusNode
        End Function

        Public Sub SetFocusedNode(ByVal node As TreeListNode)
            ChangeFocus(node, False)
        End Sub

        ' A focus change by code makes the focused node the selection; one by the user keeps the
        ' grid's selection.
        Private Sub ChangeFocus(ByVal node As TreeListNode, ByVal byUser As Boolean)
            If node IsNot Nothing AndAlso Not Nodes.List.Contains(node) Then Return
            If node Is focusNode Then Return
            Dim old As TreeListNode = focusNode
            focusNode = node
            If Not byUser Then
                Selection.List.Clear()
                If node IsNot Nothing Then Selection.List.Add(node)
                ShowFocus()
            End If
            RaiseEvent FocusedNodeChanged(Me, New FocusedNodeChangedEventArgs(node, old))
        End Sub

        ' ---- columns ----

        ' Bound mode: one column per column of the data source.
        Public Sub PopulateColumns()
            If source Is Nothing OrElse source.Table Is Nothing Then Return
            For Each c As TreeListColumn In Columns.List
                c.Owner = Nothing
            Next
            Columns.List.Clear()
            sorted.Clear()
            Dim i As Integer = 0
            For Each dc As DataColumn In source.Table.Columns
                Dim c As New TreeListColumn
                c.FieldName = dc.ColumnName
                c.VisibleIndex = i
                c.Owner = Me
                Columns.List.Add(c)
                i += 1
            Next
            ColumnsChanged()
        End Sub

        ' From now on no column becomes narrower than its content (header and cells).
        Public Sub BestFitColumns()
            fitColumns = True
            MeasureColumns()
        End Sub

        Private Sub MeasureColumns()
            If Not fitColumns Then Return
            For Each gc As DataGridViewColumn In grid.Columns
                Dim c As TreeListColumn = TryCast(gc.Tag, TreeListColumn)
                If c Is Nothing OrElse Not gc.Visible Then Continue For
                Dim widest As Integer = TextRenderer.MeasureText(c.Caption, grid.Font).Width
                For Each node As TreeListNode In Nodes.List
                    Dim text As String = c.Format.GetDisplayText(GetValue(node, gc.Index))
                    widest = Math.Max(widest, TextRenderer.MeasureText(text, grid.Font).Width)
                Next
                c.FitWidth = Math.Min(400, widest + 12)
                gc.MinimumWidth = c.FitWidth
            Next
        End Sub

        ' The list is flat: nothing to expand.
        Public Sub ExpandAll()
        End Sub

        Protected Overrides Sub OnTabStopChanged(ByVal e As EventArgs)
            MyBase.OnTabStopChanged(e)
            grid.TabStop = TabStop
        End Sub

        Public Overrides Sub Refresh()
            RefreshValues()
            MyBase.Refresh()
        End Sub

        Friend Sub ColumnsChanged()
            If initCount > 0 Then Return
            RebuildColumns()
            RebuildRows()
            ShowFocus()
        End Sub

        Friend Sub ApplyOptions()
            grid.MultiSelect = OptionsSelection.MultiSelect
        End Sub

        Private Sub ApplyAppearance()
            Dim look As AppearanceObject = If(Not Appearance.SelectedRow.BackColor.IsEmpty, Appearance.SelectedRow, Appearance.FocusedRow)
            If Not look.BackColor.IsEmpty Then grid.DefaultCellStyle.SelectionBackColor = look.BackColor
            If Not look.ForeColor.IsEmpty Then grid.DefaultCellStyle.SelectionForeColor = look.ForeColor
            If Not Appearance.Row.BackColor.IsEmpty Then grid.DefaultCellStyle.BackColor = Appearance.Row.BackColor
            If Not Appearance.Row.ForeColor.IsEmpty Then grid.DefaultCellStyle.ForeColor = Appearance.Row.ForeColor
            If Not Appearance.Empty.BackColor.IsEmpty Then grid.BackgroundColor = Appearance.Empty.BackColor
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If initCount > 0 Then initCount -= 1
            If initCount > 0 Then Return
            ApplyOptions()
            ApplyAppearance()
            ColumnsChanged()
        End Sub

        ' ---- grid ----

        Private Sub RebuildColumns()
            updating += 1
            Try
                grid.Rows.Clear()
                grid.Columns.Clear()
                For Each c As TreeListColumn In Columns.List
                    Dim gc As New DataGridViewTextBoxColumn
                    gc.Tag = c
                    gc.HeaderText = c.Caption
                    gc.Name = If(c.Name <> "", c.Name, c.FieldName)
                    gc.SortMode = DataGridViewColumnSortMode.NotSortable
                    gc.ReadOnly = Not c.OptionsColumn.AllowEdit OrElse c.OptionsColumn.ReadOnly
                    gc.FillWeight = Math.Max(1, Math.Min(c.Width, 10000))
                    If c.FitWidth > 0 Then gc.MinimumWidth = Math.Max(2, c.FitWidth)
                    gc.Visible = c.VisibleIndex >= 0
                    grid.Columns.Add(gc)
                Next
                Dim shown As New List(Of DataGridViewColumn)
                For Each gc As DataGridViewColumn In grid.Columns
                    If gc.Visible Then shown.Add(gc)
                Next
                shown.Sort(Function(a, b) CType(a.Tag, TreeListColumn).VisibleIndex.CompareTo(CType(b.Tag, TreeListColumn).VisibleIndex))
                For i As Integer = 0 To shown.Count - 1
                    shown(i).DisplayIndex = i
                Next
            Finally
                updating -= 1
            End Try
        End Sub

        Private Function RowValues(ByVal node As TreeListNode) As Object()
            Dim values(grid.Columns.Count - 1) As Object
            For i As Integer = 0 To values.Length - 1
                values(i) = GetValue(node, i)
            Next
            Return values
        End Function

        Private Sub InsertRow(ByVal at As Integer, ByVal node As TreeListNode)
            If grid.Columns.Count = 0 Then Return
            updating += 1
            Try
                grid.Rows.Insert(at, RowValues(node))
                grid.Rows(at).Tag = node
            Finally
                updating -= 1
            End Try
            MeasureColumns()
            ShowSelection()
        End Sub

        Private Sub RebuildRows()
            updating += 1
            Try
                grid.Rows.Clear()
                If grid.Columns.Count > 0 Then
                    For Each node As TreeListNode In Nodes.List
                        Dim at As Integer = grid.Rows.Add(RowValues(node))
                        grid.Rows(at).Tag = node
                    Next
                End If
            Finally
                updating -= 1
            End Try
            MeasureColumns()
        End Sub

        ' Shows the current values of the nodes (Refresh, a changed row of the data source).
        Private Sub RefreshValues()
            updating += 1
            Try
                For Each row As DataGridViewRow In grid.Rows
                    Dim node As TreeListNode = TryCast(row.Tag, TreeListNode)
                    If node Is Nothing Then Continue For
                    For i As Integer = 0 To grid.Columns.Count - 1
                        Dim v As Object = GetValue(node, i)
                        If Not Equals(row.Cells(i).Value, v) Then row.Cells(i).Value = v
                    Next
                Next
            Finally
                updating -= 1
            End Try
            MeasureColumns()
            grid.Invalidate()
        End Sub

        Private Function FirstShownColumn() As Integer
            Dim best As Integer = -1
            For Each gc As DataGridViewColumn In grid.Columns
                If gc.Visible AndAlso (best = -1 OrElse gc.DisplayIndex < grid.Columns(best).DisplayIndex) Then best = gc.Index
            Next
            Return best
        End Function

        ' Puts the grid's current row on the focused node.
        Private Sub ShowFocus()
            updating += 1
            Try
                Dim at As Integer = If(focusNode Is Nothing, -1, Nodes.List.IndexOf(focusNode))
                Dim col As Integer = FirstShownColumn()
                If at < 0 OrElse at >= grid.Rows.Count OrElse col < 0 Then
                    If grid.CurrentCell IsNot Nothing Then grid.CurrentCell = Nothing
                ElseIf grid.CurrentCell Is Nothing OrElse grid.CurrentCell.RowIndex <> at Then
                    grid.CurrentCell = grid.Rows(at).Cells(col)
                End If
            Catch ex As InvalidOperationException
                ' the grid is busy (editing): it keeps its current row
            Finally
                updating -= 1
            End Try
            SettleCell()
            ShowSelection()
        End Sub

        Private Sub SettleCell()
            Dim cell As DataGridViewCell = grid.CurrentCell
            settledCell = If(cell Is Nothing, New Point(-1, -1), New Point(cell.ColumnIndex, cell.RowIndex))
        End Sub

        ' Marks the selected nodes' rows.
        Friend Sub ShowSelection()
            updating += 1
            Try
                For Each row As DataGridViewRow In grid.Rows
                    Dim shouldBe As Boolean = Selection.List.Contains(TryCast(row.Tag, TreeListNode))
                    If row.Selected <> shouldBe Then row.Selected = shouldBe
                Next
            Finally
                updating -= 1
            End Try
        End Sub

        ' The user moved the current row or the selection: taken over once the grid's event is done.
        Private Sub GridSelectionMoved(ByVal sender As Object, ByVal e As EventArgs)
            If updating > 0 OrElse syncPending Then Return
            syncPending = True
            Defer(AddressOf TakeUserSelection)
        End Sub

        Private Sub TakeUserSelection()
            syncPending = False
            If Not userTouched AndAlso Not grid.ContainsFocus Then
                ' a change the grid made by itself: the stand-in's focus stands
                ShowFocus()
                Return
            End If
            userTouched = False
            SettleCell()
            Dim picked As New List(Of DataGridViewRow)
            For Each row As DataGridViewRow In grid.SelectedRows
                picked.Add(row)
            Next
            picked.Sort(Function(a, b) a.Index.CompareTo(b.Index))
            Selection.List.Clear()
            For Each row As DataGridViewRow In picked
                Dim n As TreeListNode = TryCast(row.Tag, TreeListNode)
                If n IsNot Nothing Then Selection.List.Add(n)
            Next
            Dim current As TreeListNode = Nothing
            If grid.CurrentRow IsNot Nothing Then current = TryCast(grid.CurrentRow.Tag, TreeListNode)
            If current IsNot Nothing AndAlso Not Selection.List.Contains(current) AndAlso Not OptionsSelection.MultiSelect Then Selection.List.Add(current)
            If current IsNot focusNode Then ChangeFocus(current, True)
        End Sub

        ' A plain click on the cell that was already current opens its editor (if the column is
        ' editable) and leaves only that row selected.
        Private Sub GridCellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim wasCurrent As Boolean = settledCell.X = e.ColumnIndex AndAlso settledCell.Y = e.RowIndex
            settledCell = New Point(e.ColumnIndex, e.RowIndex)
            If (Control.ModifierKeys And (Keys.Control Or Keys.Shift)) <> Keys.None Then Return
            Dim node As TreeListNode = TryCast(grid.Rows(e.RowIndex).Tag, TreeListNode)
            If node IsNot Nothing AndAlso node Is focusNode AndAlso (Selection.List.Count <> 1 OrElse Selection.List(0) IsNot node) Then
                Selection.List.Clear()
                Selection.List.Add(node)
                ShowSelection()
            End If
            If wasCurrent Then EditCurrentCell()
        End Sub

        Private Sub EditCurrentCell()
            Dim cell As DataGridViewCell = grid.CurrentCell
            If cell Is Nothing OrElse grid.IsCurrentCellInEditMode OrElse grid.Columns(cell.ColumnIndex).ReadOnly Then Return
            grid.BeginEdit(True)
            Defer(Sub()
                      Dim box As TextBox = TryCast(grid.EditingControl, TextBox)
                      If box IsNot Nothing Then box.SelectAll()
                  End Sub)
        End Sub

        ' An edit by the user: written into the node's row and reported by CellValueChanged.
        Private Sub GridCellValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
            If updating > 0 OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim node As TreeListNode = TryCast(grid.Rows(e.RowIndex).Tag, TreeListNode)
            If node Is Nothing Then Return
            Dim index As Integer = e.ColumnIndex
            Dim value As Object = grid.Rows(e.RowIndex).Cells(index).Value
            If value Is Nothing Then value = DBNull.Value
            Dim before As Object = GetValue(node, index)
            If Equals(before, value) OrElse (before Is Nothing AndAlso IsDBNull(value)) Then Return
            Defer(Sub()
                      SetValue(node, index, value)
                      RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(node, value))
                  End Sub)
        End Sub

        Private Sub GridCellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs)
            If e.ColumnIndex < 0 OrElse e.ColumnIndex >= grid.Columns.Count Then Return
            Dim c As TreeListColumn = TryCast(grid.Columns(e.ColumnIndex).Tag, TreeListColumn)
            If c Is Nothing OrElse e.Value Is Nothing Then Return
            e.Value = c.Format.GetDisplayText(e.Value)
            e.FormattingApplied = True
        End Sub

        ' Mono's DataGridView draws "&" as a shortcut-key mark: a text with "&" is drawn as it is.
        Private Sub GridCellPainting(ByVal sender As Object, ByVal e As DataGridViewCellPaintingEventArgs)
            Dim text As String = TryCast(e.FormattedValue, String)
            If e.RowIndex < 0 OrElse text Is Nothing OrElse Not text.Contains("&") Then Return
            e.Paint(e.ClipBounds, e.PaintParts And Not DataGridViewPaintParts.ContentForeground)
            Dim flags As TextFormatFlags = TextFormatFlags.NoPrefix Or TextFormatFlags.EndEllipsis Or TextFormatFlags.VerticalCenter
            Select Case e.CellStyle.Alignment
                Case DataGridViewContentAlignment.TopCenter, DataGridViewContentAlignment.MiddleCenter, DataGridViewContentAlignment.BottomCenter
                    flags = flags Or TextFormatFlags.HorizontalCenter
                Case DataGridViewContentAlignment.TopRight, DataGridViewContentAlignment.MiddleRight, DataGridViewContentAlignment.BottomRight
                    flags = flags Or TextFormatFlags.Right
            End Select
            Dim selected As Boolean = (e.State And DataGridViewElementStates.Selected) <> 0
            TextRenderer.DrawText(e.Graphics, text, e.CellStyle.Font, e.CellBounds, If(selected, e.CellStyle.SelectionForeColor, e.CellStyle.ForeColor), flags)
            e.Handled = True
        End Sub

        Private Sub GridCellParsing(ByVal sender As Object, ByVal e As DataGridViewCellParsingEventArgs)
            e.ParsingApplied = True
        End Sub

        Private Sub Defer(ByVal action As MethodInvoker)
            If IsHandleCreated AndAlso Not IsDisposed Then
                BeginInvoke(action)
            Else
                action()
            End If
        End Sub

        ' Mono's DataGridView can fail to clear its selection when it is disposed after selected
        ' rows were removed; the rows are cleared first.
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                updating += 1
                grid.ClearSelection()
                grid.Rows.Clear()
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
