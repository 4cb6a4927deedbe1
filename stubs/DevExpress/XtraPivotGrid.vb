' Stand-in for the DevExpress WinForms suite, which can't be had here: DevExpress.XtraPivotGrid
' (a cross-tab of a DataTable: the summed data fields by the row fields and the column fields,
' shown in a DataGridView under a band of the column field captions, with one header line per
' column field, and exported to a file a spreadsheet opens).

Imports System.ComponentModel
Imports DevExpress.Data.PivotGrid
Imports DevExpress.Utils

Namespace DevExpress.XtraPivotGrid

    Public Enum PivotArea
        FilterArea
        RowArea
        ColumnArea
        DataArea
    End Enum

    Public Enum AllowHideFieldsType
        Never
    End Enum

    Public Class PivotGridFieldSortBySummaryInfo
        Public Property FieldName As String = ""
    End Class

    Public Class PivotGridOptionsBehavior
        Public Property ApplyBestFitOnFieldDragging As Boolean
    End Class

    Public Class PivotGridOptionsCustomization
        Public Property AllowExpand As Boolean = True
        Public Property AllowHideFields As AllowHideFieldsType
        Public Property AllowSort As Boolean = True
    End Class

    ''' <summary>
    ''' These options have no effect in this stub: it never adds totals or grand totals, which
    ''' DevExpress shows by default, so TotalCellFormat and TotalValueFormat are never used either.
    ''' </summary>
    Public Class PivotGridOptionsView
        Public Property ShowColumnGrandTotals As Boolean = True
        Public Property ShowColumnTotals As Boolean = True
        Public Property ShowDataHeaders As Boolean = True
        Public Property ShowFilterHeaders As Boolean = True
        Public Property ShowFilterSeparatorBar As Boolean = True
        Public Property ShowRowGrandTotals As Boolean = True
        Public Property ShowRowTotals As Boolean = True
    End Class

    Public Class PivotGridField
        Inherits Component

        Private fieldCaption As String = ""

        Public Property Area As PivotArea
        Public Property AreaIndex As Integer
        Public ReadOnly Property CellFormat As New FormatInfo
        Public Property FieldName As String = ""
        Public Property Name As String = ""
        Public ReadOnly Property SortBySummaryInfo As New PivotGridFieldSortBySummaryInfo
        ' Not set: Sum.
        Public Property SummaryType As PivotSummaryType?
        Public ReadOnly Property TotalCellFormat As New FormatInfo
        Public ReadOnly Property TotalValueFormat As New FormatInfo
        Public ReadOnly Property ValueFormat As New FormatInfo
        ''' <summary>
        ''' Width is ignored in this stub, and every column keeps the DataGridView default width.
        ''' </summary>
        Public Property Width As Integer

        Public Property Caption As String
            Get
                If fieldCaption = "" Then Return FieldName
                Return fieldCaption
            End Get
            Set(ByVal value As String)
                fieldCaption = If(value, "")
            End Set
        End Property
    End Class

    Public Class PivotGridFieldCollection
        Inherits List(Of PivotGridField)

        Public Overloads Sub AddRange(ByVal fields As PivotGridField())
            MyBase.AddRange(fields)
        End Sub
    End Class

    ' The cross-tab: one line per combination of row field values, one column per combination of
    ' column field values (and data field), each cell the sum (or count) of the data field.
    Public Class PivotGridControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly grid As New DataGridView
        Private ReadOnly columnFieldBand As New Label
        Private data As Object
        Private ReadOnly headers As New List(Of String)
        ' The headers as shown: a line per column field value.
        Private ReadOnly headerLines As New List(Of String)
        Private ReadOnly lines As New List(Of IList(Of String))

        Public Sub New()
            grid.Dock = DockStyle.Fill
            grid.ReadOnly = True
            grid.AllowUserToAddRows = False
            grid.AllowUserToDeleteRows = False
            grid.AllowUserToResizeRows = False
            grid.RowHeadersVisible = False
            grid.BackgroundColor = SystemColors.Window
            grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
            columnFieldBand.Dock = DockStyle.Top
            columnFieldBand.TextAlign = ContentAlignment.MiddleLeft
            ' Docked controls are laid out from the last one added: the band on top, the grid below.
            Controls.Add(grid)
            Controls.Add(columnFieldBand)
        End Sub

        Public ReadOnly Property Fields As New PivotGridFieldCollection
        Public ReadOnly Property OptionsBehavior As New PivotGridOptionsBehavior
        Public ReadOnly Property OptionsCustomization As New PivotGridOptionsCustomization
        Public ReadOnly Property OptionsView As New PivotGridOptionsView

        ' A DataTable or DataView.
        Public Property DataSource As Object
            Get
                Return data
            End Get
            Set(ByVal value As Object)
                ' The cross-tab is built only when DataSource is assigned; later changes to
                ' Fields, to a field's Area or to the table's rows do not rebuild it, and
                ' BeginInit and EndInit are empty, unlike DevExpress, which recalculates.
                data = value
                Compute()
                ShowTable()
            End Set
        End Property

        Private Function FieldsIn(ByVal area As PivotArea) As List(Of PivotGridField)
            Dim list As New List(Of PivotGridField)
            For Each f As PivotGridField In Fields
                If f.Area = area Then list.Add(f)
            Next
            ' stable by AreaIndex
            Dim ordered As New List(Of PivotGridField)(list)
            ordered.Sort(Function(a, b)
                             If a.AreaIndex <> b.AreaIndex Then Return a.AreaIndex.CompareTo(b.AreaIndex)
                             Return list.IndexOf(a).CompareTo(list.IndexOf(b))
                         End Function)
            Return ordered
        End Function

        Private Shared Function KeyOf(ByVal values As Object()) As String
            Dim parts(values.Length - 1) As String
            For i As Integer = 0 To values.Length - 1
                parts(i) = Convert.ToString(values(i))
            Next
            Return String.Join(ChrW(1), parts)
        End Function

        Private Shared Function CompareValues(ByVal x As Object, ByVal y As Object) As Integer
            Dim xEmpty As Boolean = x Is Nothing OrElse IsDBNull(x)
            Dim yEmpty As Boolean = y Is Nothing OrElse IsDBNull(y)
            If xEmpty OrElse yEmpty Then Return If(xEmpty, 0, 1) - If(yEmpty, 0, 1)
            If x.GetType() Is y.GetType() AndAlso TypeOf x Is IComparable Then Return CType(x, IComparable).CompareTo(y)
            If IsNumeric(x) AndAlso IsNumeric(y) Then Return Convert.ToDecimal(x).CompareTo(Convert.ToDecimal(y))
            Return String.Compare(x.ToString(), y.ToString(), StringComparison.CurrentCultureIgnoreCase)
        End Function

        ' The distinct value combinations of the fields, sorted field by field: by the field's
        ' SortBySummaryInfo field (its smallest value for that value of the field) or by the value.
        Private Shared Function Combinations(ByVal rows As DataView, ByVal list As List(Of PivotGridField)) As List(Of Object())
            ' With SortBySummaryInfo set, values are ordered by the smallest raw value of that
            ' column, whereas DevExpress orders them by the summary of the named field.
            Dim table As DataTable = rows.Table
            Dim found As New Dictionary(Of String, Object())
            Dim order As New List(Of Object())
            ' per field: value text -> sort key
            Dim sortKeys As New List(Of Dictionary(Of String, Object))
            For Each f As PivotGridField In list
                sortKeys.Add(New Dictionary(Of String, Object))
            Next
            For Each rv As DataRowView In rows
                Dim values(list.Count - 1) As Object
                For i As Integer = 0 To list.Count - 1
                    Dim f As PivotGridField = list(i)
                    values(i) = If(table.Columns.Contains(f.FieldName), rv(f.FieldName), Nothing)
                    Dim by As String = f.SortBySummaryInfo.FieldName
                    Dim sortValue As Object = values(i)
                    If by <> "" AndAlso table.Columns.Contains(by) Then sortValue = rv(by)
                    Dim text As String = Convert.ToString(values(i))
                    Dim known As Object = Nothing
                    If Not sortKeys(i).TryGetValue(text, known) OrElse CompareValues(sortValue, known) < 0 Then sortKeys(i)(text) = sortValue
                Next
                Dim key As String = KeyOf(values)
                If Not found.ContainsKey(key) Then
                    found(key) = values
                    order.Add(values)
                End If
            Next
            order.Sort(Function(a, b)
                           For i As Integer = 0 To list.Count - 1
                               Dim result As Integer = CompareValues(sortKeys(i)(Convert.ToString(a(i))), sortKeys(i)(Convert.ToString(b(i))))
                               If result <> 0 Then Return result
                           Next
                           Return 0
                       End Function)
            Return order
        End Function

        Private Sub Compute()
            headers.Clear()
            headerLines.Clear()
            lines.Clear()
            Dim rows As DataView = Nothing
            If TypeOf data Is DataTable Then rows = CType(data, DataTable).DefaultView
            If TypeOf data Is DataView Then rows = CType(data, DataView)
            If rows Is Nothing Then Return

            ' Fields in the filter area are ignored and every row of the view is counted, where
            ' DevExpress applies their filter values.
            Dim rowFields As List(Of PivotGridField) = FieldsIn(PivotArea.RowArea)
            Dim colFields As List(Of PivotGridField) = FieldsIn(PivotArea.ColumnArea)
            Dim dataFields As List(Of PivotGridField) = FieldsIn(PivotArea.DataArea)
            Dim table As DataTable = rows.Table

            Dim rowKeys As List(Of Object()) = Combinations(rows, rowFields)
            Dim colKeys As List(Of Object()) = Combinations(rows, colFields)

            ' sums and counts per row key, column key and data field
            Dim sums As New Dictionary(Of String, Decimal)
            Dim counts As New Dictionary(Of String, Integer)
            For Each rv As DataRowView In rows
                Dim rowValues(rowFields.Count - 1) As Object
                For i As Integer = 0 To rowFields.Count - 1
                    rowValues(i) = If(table.Columns.Contains(rowFields(i).FieldName), rv(rowFields(i).FieldName), Nothing)
                Next
                Dim colValues(colFields.Count - 1) As Object
                For i As Integer = 0 To colFields.Count - 1
                    colValues(i) = If(table.Columns.Contains(colFields(i).FieldName), rv(colFields(i).FieldName), Nothing)
                Next
                Dim cellKey As String = KeyOf(rowValues) & ChrW(2) & KeyOf(colValues) & ChrW(2)
                For d As Integer = 0 To dataFields.Count - 1
                    If Not table.Columns.Contains(dataFields(d).FieldName) Then Continue For
                    Dim v As Object = rv(dataFields(d).FieldName)
                    If v Is Nothing OrElse IsDBNull(v) Then Continue For
                    Dim key As String = cellKey & d
                    Dim n As Integer = 0
                    counts.TryGetValue(key, n)
                    counts(key) = n + 1
                    Dim total As Decimal = 0
                    sums.TryGetValue(key, total)
                    Try
                        sums(key) = total + Convert.ToDecimal(v)
                    Catch ex As Exception
                        sums(key) = total
                    End Try
                Next
            Next

            For Each f As PivotGridField In rowFields
                headers.Add(f.Caption)
                headerLines.Add(f.Caption)
            Next
            For Each ck As Object() In colKeys
                Dim parts As New List(Of String)
                For i As Integer = 0 To colFields.Count - 1
                    parts.Add(colFields(i).ValueFormat.GetDisplayText(ck(i)))
                Next
                For Each f As PivotGridField In dataFields
                    Dim title As String = String.Join(" / ", parts.ToArray())
                    Dim shown As String = String.Join(vbLf, parts.ToArray())
                    If dataFields.Count > 1 OrElse title = "" Then
                        title = If(title = "", f.Caption, title & " - " & f.Caption)
                        shown = If(shown = "", f.Caption, shown & vbLf & f.Caption)
                    End If
                    headers.Add(title)
                    headerLines.Add(shown)
                Next
            Next

            For Each rk As Object() In rowKeys
                Dim line As New List(Of String)
                For i As Integer = 0 To rowFields.Count - 1
                    line.Add(rowFields(i).ValueFormat.GetDisplayText(rk(i)))
                Next
                For Each ck As Object() In colKeys
                    For d As Integer = 0 To dataFields.Count - 1
                        Dim key As String = KeyOf(rk) & ChrW(2) & KeyOf(ck) & ChrW(2) & d
                        Dim f As PivotGridField = dataFields(d)
                        If Not counts.ContainsKey(key) Then
                            line.Add("")
                        ElseIf f.SummaryType.HasValue AndAlso f.SummaryType.Value = PivotSummaryType.Count Then
                            line.Add(f.CellFormat.GetDisplayText(counts(key)))
                        Else
                            line.Add(f.CellFormat.GetDisplayText(sums(key)))
                        End If
                    Next
                Next
                lines.Add(line)
            Next
        End Sub

        Private Sub ShowTable()
            grid.Rows.Clear()
            grid.Columns.Clear()
            Dim rowFieldCount As Integer = FieldsIn(PivotArea.RowArea).Count
            Dim lineHeight As Integer = Font.Height + 10
            Dim headerLineCount As Integer = 1
            Dim rowAreaWidth As Integer = 0
            For Each h As String In headerLines
                headerLineCount = Math.Max(headerLineCount, h.Split(CChar(vbLf)).Length)
            Next
            For i As Integer = 0 To headerLines.Count - 1
                Dim gc As New DataGridViewTextBoxColumn
                gc.HeaderText = headerLines(i)
                gc.SortMode = DataGridViewColumnSortMode.NotSortable
                If i >= rowFieldCount Then
                    gc.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Else
                    ' the row field captions stand in the last header line
                    gc.HeaderText = New String(CChar(vbLf), headerLineCount - 1) & headerLines(i)
                    rowAreaWidth += gc.Width
                End If
                grid.Columns.Add(gc)
            Next
            grid.ColumnHeadersHeight = headerLineCount * lineHeight
            ' the column field captions stand over the column area
            Dim captions As New List(Of String)
            For Each f As PivotGridField In FieldsIn(PivotArea.ColumnArea)
                captions.Add(f.Caption)
            Next
            columnFieldBand.Text = String.Join("   ", captions.ToArray())
            columnFieldBand.Height = lineHeight
            columnFieldBand.Padding = New Padding(rowAreaWidth, 0, 0, 0)
            If grid.Columns.Count = 0 Then Return
            For Each line As IList(Of String) In lines
                Dim values(line.Count - 1) As Object
                For i As Integer = 0 To line.Count - 1
                    values(i) = line(i)
                Next
                grid.Rows.Add(values)
            Next
        End Sub

        ' Writes the cross-tab as shown.
        Public Sub ExportToXls(ByVal filePath As String)
            ' Writes an HTML table, not the binary Excel format that DevExpress writes, and each
            ' column field header is a single cell with the values joined by " / " rather than one
            ' header line per column field.
            DevExpress.XtraGrid.TableExport.Write(filePath, headers, lines)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
