' Stand-in for the DevExpress WinForms suite, which can't be had here: DevExpress.XtraGrid,
' .Columns, .Views.Base and .Views.Grid (a DataGridView showing a DataTable in the view's
' columns, with CustomDrawCell, and export to a file a spreadsheet opens).

Imports System.ComponentModel
Imports System.IO
Imports System.Text
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid.Views.Base

    Public Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' One cell about to be drawn: the handler may change DisplayText and Appearance.BackColor.
    Public Class RowCellCustomDrawEventArgs
        Inherits EventArgs

        Private ReadOnly cellRow As Integer
        Private ReadOnly cellColumn As GridColumn

        Friend Sub New(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal text As String)
            cellRow = rowHandle
            cellColumn = column
            DisplayText = text
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property DisplayText As String

        Public ReadOnly Property Column As GridColumn
            Get
                Return cellColumn
            End Get
        End Property

        ' Index of the row in the data source.
        Public ReadOnly Property RowHandle As Integer
            Get
                Return cellRow
            End Get
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Columns

    Public Class GridColumn
        Inherits Component

        Private columnCaption As String = ""

        Friend View As GridView

        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public Property FieldName As String = ""
        Public Property MinWidth As Integer
        Public Property Name As String = ""
        Public Property UnboundType As UnboundColumnType
        ''' <summary>
        ''' Visible and VisibleIndex are independent in this stub, and a column shows only with
        ''' Visible true and VisibleIndex at least 0; in DevExpress, setting either one updates the
        ''' other.
        ''' </summary>
        Public Property Visible As Boolean
        Public Property VisibleIndex As Integer = -1
        Public Property Width As Integer

        Public Property Caption As String
            Get
                If columnCaption = "" Then Return FieldName
                Return columnCaption
            End Get
            Set(ByVal value As String)
                columnCaption = If(value, "")
            End Set
        End Property

        ' Index of the column in the view's Columns.
        Public ReadOnly Property ColumnHandle As Integer
            Get
                If View Is Nothing Then Return -1
                Return View.Columns.List.IndexOf(Me)
            End Get
        End Property

        Friend ReadOnly Property Shown As Boolean
            Get
                Return Visible AndAlso VisibleIndex >= 0
            End Get
        End Property
    End Class

    Public Class GridColumnCollection
        Private ReadOnly owner As GridView
        Friend ReadOnly List As New List(Of GridColumn)

        Friend Sub New(ByVal owner As GridView)
            Me.owner = owner
        End Sub

        Public Sub AddRange(ByVal columns As GridColumn())
            For Each c As GridColumn In columns
                c.View = owner
                List.Add(c)
            Next
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    ''' <summary>
    ''' Editable and AutoSelectAllInEditor have no effect in this stub, because the grid is always
    ''' read-only and never opens an editor.
    ''' </summary>
    Public Class GridOptionsBehavior
        Public Property AutoSelectAllInEditor As Boolean = True
        Public Property Editable As Boolean = True
    End Class

    ''' <summary>
    ''' None of these options has any effect in this stub: columns are never sortable, and there is
    ''' no filtering, grouping or column moving by the user, all of which DevExpress allows by
    ''' default.
    ''' </summary>
    Public Class GridOptionsCustomization
        Public Property AllowColumnMoving As Boolean = True
        Public Property AllowFilter As Boolean = True
        Public Property AllowGroup As Boolean = True
        Public Property AllowSort As Boolean = True
    End Class

    Public Class GridOptionsSelection
        Public Property EnableAppearanceFocusedCell As Boolean = True
        Public Property EnableAppearanceFocusedRow As Boolean = True
        Public Property InvertSelection As Boolean
        Public Property MultiSelect As Boolean
    End Class

    Public Class GridOptionsView
        Public Property ColumnAutoWidth As Boolean = True
        Public Property RowAutoHeight As Boolean
        Public Property ShowGroupPanel As Boolean = True
    End Class

    Public Class GridView
        Inherits BaseView

        ''' <summary>
        ''' Only the DisplayText and the Appearance BackColor and ForeColor a handler sets are used;
        ''' unlike the DevExpress event, there is no Graphics and no way for the handler to paint
        ''' the cell itself.
        ''' </summary>
        Public Event CustomDrawCell(ByVal sender As Object, ByVal e As RowCellCustomDrawEventArgs)

        Public Sub New()
            Columns = New GridColumnCollection(Me)
        End Sub

        Public Property BorderStyle As BorderStyles
        Public ReadOnly Property Columns As GridColumnCollection
        Public Property CustomizationFormBounds As Rectangle
        Public Property GridControl As Global.DevExpress.XtraGrid.GridControl
        Public Property Name As String = ""
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection
        Public ReadOnly Property OptionsView As New GridOptionsView

        Friend Sub OnCustomDrawCell(ByVal e As RowCellCustomDrawEventArgs)
            RaiseEvent CustomDrawCell(Me, e)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid

    Public Class ControlNavigator
        Inherits Control
    End Class

    Public Class ViewRepositoryCollection
        Inherits List(Of BaseView)
    End Class

    ' Writes a table as an HTML table, which spreadsheet programs open (also under a .xls name).
    Friend NotInheritable Class TableExport
        Private Sub New()
        End Sub

        Friend Shared Sub Write(ByVal path As String, ByVal headers As IList(Of String), ByVal rows As IEnumerable(Of IList(Of String)))
            Dim html As New StringBuilder
            html.AppendLine("<html><head><meta http-equiv=""Content-Type"" content=""text/html; charset=utf-8""></head><body>")
            html.AppendLine("<table border=""1"">")
            html.Append("<tr>")
            For Each h As String In headers
                html.Append("<th>").Append(System.Net.WebUtility.HtmlEncode(h)).Append("</th>")
            Next
            html.AppendLine("</tr>")
            For Each r As IList(Of String) In rows
                html.Append("<tr>")
                For Each v As String In r
                    html.Append("<td>").Append(System.Net.WebUtility.HtmlEncode(v)).Append("</td>")
                Next
                html.AppendLine("</tr>")
            Next
            html.AppendLine("</table></body></html>")
            File.WriteAllText(path, html.ToString(), New UTF8Encoding(True))
        End Sub
    End Class

    ' Shows the rows of the DataSource in the visible columns of the main view (a GridView).
    Public Class GridControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly grid As New DataGridView
        Private data As Object
        Private view As BaseView
        Private initCount As Integer

        Public Sub New()
            grid.Dock = DockStyle.Fill
            grid.ReadOnly = True
            grid.AllowUserToAddRows = False
            grid.AllowUserToDeleteRows = False
            grid.AllowUserToResizeRows = False
            grid.AutoGenerateColumns = False
            grid.RowHeadersVisible = False
            grid.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            grid.BackgroundColor = SystemColors.Window
            Controls.Add(grid)
            AddHandler grid.CellFormatting, AddressOf GridCellFormatting
            AddHandler grid.DataError, Sub(s, e) e.ThrowException = False
        End Sub

        Public ReadOnly Property EmbeddedNavigator As New ControlNavigator
        Public ReadOnly Property ViewCollection As New ViewRepositoryCollection

        Public Property MainView As BaseView
            Get
                Return view
            End Get
            Set(ByVal value As BaseView)
                view = value
                Rebind()
            End Set
        End Property

        ' A DataTable or DataView.
        Public Property DataSource As Object
            Get
                Return data
            End Get
            Set(ByVal value As Object)
                data = value
                Rebind()
            End Set
        End Property

        Private ReadOnly Property Table As DataTable
            Get
                If TypeOf data Is DataTable Then Return CType(data, DataTable)
                If TypeOf data Is DataView Then Return CType(data, DataView).Table
                Return Nothing
            End Get
        End Property

        Private ReadOnly Property Rows As DataView
            Get
                If TypeOf data Is DataTable Then Return CType(data, DataTable).DefaultView
                Return TryCast(data, DataView)
            End Get
        End Property

        ' The view's visible columns in VisibleIndex order.
        Private Function ShownColumns() As List(Of GridColumn)
            Dim shown As New List(Of GridColumn)
            Dim gv As GridView = TryCast(view, GridView)
            If gv Is Nothing Then Return shown
            For Each c As GridColumn In gv.Columns.List
                If c.Shown Then shown.Add(c)
            Next
            shown.Sort(Function(a, b) a.VisibleIndex.CompareTo(b.VisibleIndex))
            Return shown
        End Function

        Private Sub Rebind()
            If initCount > 0 Then Return
            grid.DataSource = Nothing
            grid.Columns.Clear()
            Dim gv As GridView = TryCast(view, GridView)
            If gv IsNot Nothing Then grid.MultiSelect = gv.OptionsSelection.MultiSelect
            Dim t As DataTable = Table
            Dim shown As List(Of GridColumn) = ShownColumns()
            If shown.Count = 0 AndAlso t IsNot Nothing AndAlso (gv Is Nothing OrElse gv.Columns.List.Count = 0) Then
                ' a view without columns shows every column of the table
                For Each dc As DataColumn In t.Columns
                    ' These generated columns get no Tag and are not added to the view's Columns,
                    ' so DisplayFormat and CustomDrawCell never apply to them, unlike the columns
                    ' DevExpress populates itself.
                    Dim gc As New DataGridViewTextBoxColumn
                    gc.HeaderText = dc.Caption
                    gc.DataPropertyName = dc.ColumnName
                    gc.SortMode = DataGridViewColumnSortMode.NotSortable
                    grid.Columns.Add(gc)
                Next
            End If
            For Each c As GridColumn In shown
                Dim gc As New DataGridViewTextBoxColumn
                gc.Tag = c
                gc.HeaderText = c.Caption
                If t IsNot Nothing AndAlso t.Columns.Contains(c.FieldName) Then gc.DataPropertyName = c.FieldName
                gc.SortMode = DataGridViewColumnSortMode.NotSortable
                If c.MinWidth > 0 Then gc.MinimumWidth = c.MinWidth
                If c.Width > 0 Then gc.Width = Math.Max(c.Width, gc.MinimumWidth)
                grid.Columns.Add(gc)
            Next
            If data IsNot Nothing Then grid.DataSource = data
        End Sub

        ' Display text by the column's DisplayFormat, then CustomDrawCell may change it and the color.
        Private Sub GridCellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim c As GridColumn = TryCast(grid.Columns(e.ColumnIndex).Tag, GridColumn)
            If c Is Nothing Then Return
            Dim text As String = c.DisplayFormat.GetDisplayText(e.Value)
            Dim args As New RowCellCustomDrawEventArgs(e.RowIndex, c, text)
            Dim gv As GridView = TryCast(view, GridView)
            If gv IsNot Nothing Then gv.OnCustomDrawCell(args)
            e.Value = args.DisplayText
            e.FormattingApplied = True
            If Not args.Appearance.BackColor.IsEmpty Then e.CellStyle.BackColor = args.Appearance.BackColor
            If Not args.Appearance.ForeColor.IsEmpty Then e.CellStyle.ForeColor = args.Appearance.ForeColor
            If gv IsNot Nothing AndAlso Not gv.OptionsSelection.EnableAppearanceFocusedRow Then
                ' the focused row keeps the colours of its cells
                e.CellStyle.SelectionBackColor = e.CellStyle.BackColor
                e.CellStyle.SelectionForeColor = e.CellStyle.ForeColor
            End If
        End Sub

        ' Writes the rows and the visible columns (display texts) as a table a spreadsheet opens.
        Public Sub ExportToXls(ByVal filePath As String)
            ' The file is always an HTML table under whatever name is given, not the binary Excel
            ' format that DevExpress writes.
            Dim shown As List(Of GridColumn) = ShownColumns()
            Dim headers As New List(Of String)
            Dim fields As New List(Of String)
            Dim formats As New List(Of FormatInfo)
            If shown.Count = 0 AndAlso Table IsNot Nothing Then
                For Each dc As DataColumn In Table.Columns
                    headers.Add(dc.Caption)
                    fields.Add(dc.ColumnName)
                    formats.Add(New FormatInfo)
                Next
            End If
            For Each c As GridColumn In shown
                headers.Add(c.Caption)
                fields.Add(c.FieldName)
                formats.Add(c.DisplayFormat)
            Next
            Dim lines As New List(Of IList(Of String))
            Dim source As DataView = Rows
            If source IsNot Nothing Then
                For Each rv As DataRowView In source
                    Dim line As New List(Of String)
                    For i As Integer = 0 To fields.Count - 1
                        If source.Table.Columns.Contains(fields(i)) Then
                            line.Add(formats(i).GetDisplayText(rv(fields(i))))
                        Else
                            line.Add("")
                        End If
                    Next
                    lines.Add(line)
                Next
            End If
            TableExport.Write(filePath, headers, lines)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If initCount > 0 Then initCount -= 1
            If initCount = 0 Then Rebind()
        End Sub
    End Class

End Namespace
