' Stand-in for the DevExpress WinForms suite, which can't be had here: the XtraReports engine
' (CreateDocument lays a report out as pages of text lines; data binding, grouping, subreports,
' BeforePrint and PrintOnPage).

Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    ' The pages being filled by one CreateDocument. The report that CreateDocument was called on
    ' prints its page header and footer on every page; subreports print theirs inline, once.
    ' A page takes MaxLinesPerPage lines besides those of page headers and footers, so a report
    ' breaks into the same pages whether it is printed alone or as a subreport.
    Friend Class ReportLayout
        ' Report units (1/100 inch) per character column, and lines a page holds.
        Friend Const CharWidth As Single = 6.5F
        Friend Const MaxLinesPerPage As Integer = 64

        Friend ReadOnly Document As New Document
        Friend ReadOnly PrintOnPageCalls As New List(Of PrintOnPageCall)
        Private ReadOnly topReport As XtraReport
        Private page As Page
        Private breakPending As Boolean
        Private inPageBand As Boolean
        Private bodyLines As Integer
        Private pageHasContent As Boolean

        ' Above 0 while page header or footer bands print.
        Friend PageBandDepth As Integer

        Friend Sub New(ByVal topReport As XtraReport)
            Me.topReport = topReport
        End Sub

        Friend ReadOnly Property CurrentPage As Page
            Get
                Return page
            End Get
        End Property

        ' Number of the page the next line goes on.
        Friend ReadOnly Property NextLinePage As Integer
            Get
                If breakPending Then Return Document.Pages.Items.Count + 1
                Return Document.Pages.Items.Count
            End Get
        End Property

        Friend Sub Start()
            page = New Page()
            Document.Pages.Items.Add(page)
            PrintPageBand(GetType(PageHeaderBand))
        End Sub

        Friend Sub Finish()
            PrintPageBand(GetType(PageFooterBand))
        End Sub

        ' A line goes on the current page, unless a page break is pending or the page is full.
        Friend Sub AddLine(ByVal line As PageLine)
            If breakPending OrElse (PageBandDepth = 0 AndAlso bodyLines >= MaxLinesPerPage) Then NewPage()
            page.Lines.Add(line)
            If PageBandDepth = 0 Then bodyLines += 1
            If Not inPageBand Then pageHasContent = True
        End Sub

        ' The next line starts a new page; a break on a page holding nothing but its page header,
        ' or at the end, does nothing.
        Friend Sub BreakPage()
            If pageHasContent Then breakPending = True
        End Sub

        Private Sub NewPage()
            breakPending = False
            PrintPageBand(GetType(PageFooterBand))
            page = New Page()
            bodyLines = 0
            pageHasContent = False
            Document.Pages.Items.Add(page)
            PrintPageBand(GetType(PageHeaderBand))
        End Sub

        Private Sub PrintPageBand(ByVal bandType As Type)
            If inPageBand Then Return
            inPageBand = True
            PageBandDepth += 1
            For Each band As Band In topReport.Bands.Items
                If band.GetType() Is bandType Then topReport.PrintBand(band, Me)
            Next
            PageBandDepth -= 1
            inPageBand = False
        End Sub
    End Class

    ' A printed label with a PrintOnPage handler, raised once the document is laid out.
    Friend Class PrintOnPageCall
        Friend Control As XRControl
        Friend Report As XtraReport
        Friend Row As DataRow
        Friend ReadOnly Pieces As New List(Of LinePiece)
    End Class

    Partial Public Class XtraReport

        ' Rows of the data table in print order, and the row being printed (the last printed one
        ' after CreateDocument).
        Private printRows As New List(Of DataRow)
        Private currentRow As DataRow
        Private documentCreated As Boolean

        ' Lays the report out as pages of text lines. The document is kept in
        ' PrintingSystem.Document, which the outputs (ExportToPdf, ShowPreview, Print) use.
        Public Sub CreateDocument()
            PrepareData()
            Dim layout As New ReportLayout(Me)
            layout.Start()
            PrintBody(layout)
            layout.Finish()
            PrintingSystem.Document = layout.Document
            documentCreated = True
            For Each printCall As PrintOnPageCall In layout.PrintOnPageCalls
                Dim savedRow As DataRow = printCall.Report.currentRow
                printCall.Report.currentRow = printCall.Row
                printCall.Control.RaisePrintOnPage()
                printCall.Report.currentRow = savedRow
                Dim lines As List(Of String) = ControlLines(printCall.Control)
                For Each piece As LinePiece In printCall.Pieces
                    piece.Text = If(piece.LineIndex < lines.Count, lines(piece.LineIndex), "")
                Next
            Next
        End Sub

        Public Function GetCurrentColumnValue(ByVal columnName As String) As Object
            Dim row As DataRow = currentRow
            If row Is Nothing Then
                Dim table As DataTable = GetDataTable()
                If table Is Nothing OrElse table.Rows.Count = 0 Then Return Nothing
                row = table.Rows(0)
            End If
            If row.RowState = DataRowState.Deleted OrElse row.RowState = DataRowState.Detached Then Return Nothing
            If Not row.Table.Columns.Contains(columnName) Then Return Nothing
            Dim value As Object = row(columnName)
            If value Is DBNull.Value Then Return Nothing
            Return value
        End Function

        Friend ReadOnly Property HasDocument As Boolean
            Get
                Return documentCreated
            End Get
        End Property

        ' The table named by DataMember in the DataSet, or its first table.
        Private Function GetDataTable() As DataTable
            If TypeOf DataSource Is DataTable Then Return DirectCast(DataSource, DataTable)
            Dim ds As DataSet = TryCast(DataSource, DataSet)
            If ds Is Nothing OrElse ds.Tables.Count = 0 Then Return Nothing
            If Not String.IsNullOrEmpty(DataMember) AndAlso ds.Tables.Contains(DataMember) Then Return ds.Tables(DataMember)
            Return ds.Tables(0)
        End Function

        ' Group levels, outermost (highest Level) first, with the fields each one breaks on.
        Private Function GroupLevels() As List(Of Integer)
            Dim levels As New List(Of Integer)
            For Each band As Band In Bands.Items
                Dim level As Integer
                If TypeOf band Is GroupHeaderBand Then
                    level = DirectCast(band, GroupHeaderBand).Level
                ElseIf TypeOf band Is GroupFooterBand Then
                    level = DirectCast(band, GroupFooterBand).Level
                Else
                    Continue For
                End If
                If Not levels.Contains(level) Then levels.Add(level)
            Next
            levels.Sort()
            levels.Reverse()
            Return levels
        End Function

        Private Function GroupFieldsOf(ByVal level As Integer) As List(Of String)
            Dim fields As New List(Of String)
            For Each band As Band In Bands.Items
                Dim header As GroupHeaderBand = TryCast(band, GroupHeaderBand)
                If header IsNot Nothing AndAlso header.Level = level Then
                    For Each field As GroupField In header.GroupFields.Items
                        fields.Add(field.FieldName)
                    Next
                End If
            Next
            Return fields
        End Function

        ' Takes the rows of the data table and sorts them by the group fields, outermost first.
        Private Sub PrepareData()
            printRows = New List(Of DataRow)
            Dim table As DataTable = GetDataTable()
            If table IsNot Nothing Then
                For Each row As DataRow In table.Rows
                    If row.RowState <> DataRowState.Deleted AndAlso row.RowState <> DataRowState.Detached Then printRows.Add(row)
                Next
            End If
            Dim sortFields As New List(Of String)
            For Each level As Integer In GroupLevels()
                For Each field As String In GroupFieldsOf(level)
                    If table IsNot Nothing AndAlso table.Columns.Contains(field) Then sortFields.Add(field)
                Next
            Next
            If sortFields.Count > 0 Then
                Dim original As New List(Of DataRow)(printRows)
                printRows.Sort(Function(a As DataRow, b As DataRow)
                                   For Each field As String In sortFields
                                       Dim result As Integer = CompareValues(a(field), b(field))
                                       If result <> 0 Then Return result
                                   Next
                                   Return original.IndexOf(a).CompareTo(original.IndexOf(b))
                               End Function)
            End If
            If printRows.Count > 0 Then currentRow = printRows(0) Else currentRow = Nothing
        End Sub

        Private Shared Function CompareValues(ByVal a As Object, ByVal b As Object) As Integer
            If a Is DBNull.Value Then Return If(b Is DBNull.Value, 0, -1)
            If b Is DBNull.Value Then Return 1
            Return Comparer.Default.Compare(a, b)
        End Function

        ' Index of the outermost level whose group changes between two rows; levels.Count when
        ' none does. Levels without fields change only with an outer level.
        Private Function BreakLevel(ByVal levels As List(Of Integer), ByVal fields As List(Of List(Of String)), ByVal a As DataRow, ByVal b As DataRow) As Integer
            If a Is Nothing OrElse b Is Nothing Then Return 0
            For i As Integer = 0 To levels.Count - 1
                For Each field As String In fields(i)
                    If a.Table.Columns.Contains(field) AndAlso CompareValues(a(field), b(field)) <> 0 Then Return i
                Next
            Next
            Return levels.Count
        End Function

        ' Group headers (outermost first), the detail band once per row, group footers (innermost
        ' first, then in the order they were added).
        Private Sub PrintBody(ByVal layout As ReportLayout)
            Dim levels As List(Of Integer) = GroupLevels()
            Dim fields As New List(Of List(Of String))
            For Each level As Integer In levels
                fields.Add(GroupFieldsOf(level))
            Next
            Dim rows As New List(Of DataRow)(printRows)
            If rows.Count = 0 Then
                For i As Integer = 1 To DetailPrintCountOnEmptyDataSource
                    rows.Add(Nothing)
                Next
                If rows.Count = 0 Then
                    For i As Integer = 0 To levels.Count - 1
                        PrintGroupBands(GetType(GroupHeaderBand), levels(i), layout)
                    Next
                    For i As Integer = levels.Count - 1 To 0 Step -1
                        PrintGroupBands(GetType(GroupFooterBand), levels(i), layout)
                    Next
                    Return
                End If
            End If

            For index As Integer = 0 To rows.Count - 1
                currentRow = rows(index)
                Dim firstChanged As Integer = 0
                If index > 0 Then firstChanged = BreakLevel(levels, fields, rows(index - 1), rows(index))
                For i As Integer = firstChanged To levels.Count - 1
                    PrintGroupBands(GetType(GroupHeaderBand), levels(i), layout)
                Next
                For Each band As Band In Bands.Items
                    If TypeOf band Is DetailBand Then PrintBand(band, layout)
                Next
                Dim lastChanged As Integer = 0
                If index < rows.Count - 1 Then lastChanged = BreakLevel(levels, fields, rows(index), rows(index + 1))
                For i As Integer = levels.Count - 1 To lastChanged Step -1
                    PrintGroupBands(GetType(GroupFooterBand), levels(i), layout)
                Next
            Next
        End Sub

        Private Sub PrintGroupBands(ByVal bandType As Type, ByVal level As Integer, ByVal layout As ReportLayout)
            For Each band As Band In Bands.Items
                If band.GetType() Is bandType Then
                    Dim bandLevel As Integer
                    If TypeOf band Is GroupHeaderBand Then bandLevel = DirectCast(band, GroupHeaderBand).Level Else bandLevel = DirectCast(band, GroupFooterBand).Level
                    If bandLevel = level Then PrintBand(band, layout)
                End If
            Next
        End Sub

        ' Prints this report inside another one (XRSubreport): its data is taken again, so changes
        ' made since its own CreateDocument count; its page header and footer print once. The page
        ' footer, printed on the last page, stands for the footer of each page the report spans:
        ' PrintOnPage is raised once per such page, as when the report is printed alone, so a
        ' handler counting pages (report_main's page number) ends with the last page's text.
        Friend Sub PrintAsSubreport(ByVal layout As ReportLayout)
            PrepareData()
            Dim firstPage As Integer = layout.NextLinePage
            layout.PageBandDepth += 1
            For Each band As Band In Bands.Items
                If TypeOf band Is PageHeaderBand Then PrintBand(band, layout)
            Next
            layout.PageBandDepth -= 1
            PrintBody(layout)
            Dim firstCall As Integer = layout.PrintOnPageCalls.Count
            layout.PageBandDepth += 1
            For Each band As Band In Bands.Items
                If TypeOf band Is PageFooterBand Then PrintBand(band, layout)
            Next
            layout.PageBandDepth -= 1
            Dim pageCount As Integer = layout.Document.Pages.Items.Count - firstPage + 1
            Dim footerCalls As List(Of PrintOnPageCall) = layout.PrintOnPageCalls.GetRange(firstCall, layout.PrintOnPageCalls.Count - firstCall)
            For Each footerCall As PrintOnPageCall In footerCalls
                For i As Integer = 2 To pageCount
                    Dim earlierPage As New PrintOnPageCall()
                    earlierPage.Control = footerCall.Control
                    earlierPage.Report = footerCall.Report
                    earlierPage.Row = footerCall.Row
                    layout.PrintOnPageCalls.Insert(layout.PrintOnPageCalls.IndexOf(footerCall), earlierPage)
                Next
            Next
        End Sub

        Friend Sub PrintBand(ByVal band As Band, ByVal layout As ReportLayout)
            If Not band.Visible Then Return
            If Not band.RaiseBeforePrint() OrElse Not band.Visible Then Return
            PrintControls(band, layout)
            If band.PageBreak = PageBreak.AfterBand Then layout.BreakPage()
        End Sub

        ' The band's visible controls top to bottom: labels at about the same height make one
        ' line (more when their text has several lines), each table row makes a line of its
        ' cells joined by " | ", and a subreport prints its report there.
        Private Sub PrintControls(ByVal band As Band, ByVal layout As ReportLayout)
            Dim children As New List(Of XRControl)
            For Each control As XRControl In band.Controls.Items
                If control.Visible Then children.Add(control)
            Next
            Dim original As New List(Of XRControl)(children)
            children.Sort(Function(a As XRControl, b As XRControl)
                              If a.Y <> b.Y Then Return a.Y.CompareTo(b.Y)
                              If a.X <> b.X Then Return a.X.CompareTo(b.X)
                              Return original.IndexOf(a).CompareTo(original.IndexOf(b))
                          End Function)

            Dim rowItems As New List(Of XRControl)
            For Each control As XRControl In children
                If TypeOf control Is XRSubreport Then
                    PrintLabelRow(rowItems, layout)
                    Dim report As XtraReport = DirectCast(control, XRSubreport).ReportSource
                    If report IsNot Nothing Then report.PrintAsSubreport(layout)
                ElseIf TypeOf control Is XRTable Then
                    PrintLabelRow(rowItems, layout)
                    PrintTable(control, layout)
                ElseIf TypeOf control Is XRLabel Then
                    If rowItems.Count > 0 AndAlso control.Y - rowItems(0).Y > 4 Then PrintLabelRow(rowItems, layout)
                    ApplyBindings(control)
                    rowItems.Add(control)
                End If
            Next
            PrintLabelRow(rowItems, layout)
        End Sub

        ' One row of labels: as many lines as its tallest label has; bottom aligned labels print on
        ' the last lines, middle aligned ones in between.
        Private Sub PrintLabelRow(ByVal rowItems As List(Of XRControl), ByVal layout As ReportLayout)
            If rowItems.Count = 0 Then Return
            rowItems.Sort(Function(a As XRControl, b As XRControl) a.X.CompareTo(b.X))
            Dim texts As New List(Of List(Of String))
            Dim lineCount As Integer = 0
            For Each control As XRControl In rowItems
                texts.Add(ControlLines(control))
                lineCount = Math.Max(lineCount, texts(texts.Count - 1).Count)
            Next
            Dim calls As New List(Of PrintOnPageCall)
            Dim offsets As New List(Of Integer)
            For i As Integer = 0 To rowItems.Count - 1
                Dim control As XRControl = rowItems(i)
                Dim printCall As PrintOnPageCall = Nothing
                If control.HasPrintOnPage Then
                    printCall = New PrintOnPageCall()
                    printCall.Control = control
                    printCall.Report = Me
                    printCall.Row = currentRow
                End If
                calls.Add(printCall)
                Select Case control.TextAlignment
                    Case TextAlignment.BottomLeft, TextAlignment.BottomCenter, TextAlignment.BottomRight
                        offsets.Add(lineCount - texts(i).Count)
                    Case TextAlignment.MiddleLeft, TextAlignment.MiddleRight
                        offsets.Add((lineCount - texts(i).Count) \ 2)
                    Case Else
                        offsets.Add(0)
                End Select
            Next
            For lineIndex As Integer = 0 To lineCount - 1
                Dim line As New PageLine()
                Dim hasText As Boolean = False
                For i As Integer = 0 To rowItems.Count - 1
                    Dim textIndex As Integer = lineIndex - offsets(i)
                    If textIndex < 0 OrElse textIndex >= texts(i).Count Then Continue For
                    Dim piece As LinePiece = MakePiece(rowItems(i), texts(i)(textIndex))
                    piece.LineIndex = textIndex
                    line.Pieces.Add(piece)
                    If piece.Text <> "" OrElse calls(i) IsNot Nothing Then hasText = True
                    If calls(i) IsNot Nothing Then calls(i).Pieces.Add(piece)
                Next
                If hasText Then layout.AddLine(line)
            Next
            For i As Integer = 0 To rowItems.Count - 1
                layout.CurrentPage.Bricks.Add(New Brick("Label", rowItems(i)))
                If calls(i) IsNot Nothing Then layout.PrintOnPageCalls.Add(calls(i))
            Next
            rowItems.Clear()
        End Sub

        Private Sub PrintTable(ByVal table As XRControl, ByVal layout As ReportLayout)
            For Each row As XRControl In table.Controls.Items
                If Not row.Visible Then Continue For
                Dim texts As New List(Of String)
                For Each cell As XRControl In row.Controls.Items
                    If Not cell.Visible Then Continue For
                    ApplyBindings(cell)
                    texts.Add(cell.Text.Replace(vbCrLf, " ").Replace(vbLf, " ").Replace(vbCr, " ").Trim())
                    layout.CurrentPage.Bricks.Add(New Brick("Label", cell))
                Next
                If texts.Count = 0 Then Continue For
                Dim line As New PageLine()
                Dim piece As New LinePiece()
                piece.Column = CInt(table.X / ReportLayout.CharWidth)
                piece.Text = String.Join(" | ", texts)
                line.Pieces.Add(piece)
                layout.AddLine(line)
            Next
        End Sub

        ' Places a piece of text at the label's left edge, centre or right edge, after its
        ' alignment.
        Private Shared Function MakePiece(ByVal control As XRControl, ByVal text As String) As LinePiece
            Dim piece As New LinePiece()
            piece.Text = text
            Select Case control.TextAlignment
                Case TextAlignment.TopRight, TextAlignment.MiddleRight, TextAlignment.BottomRight
                    piece.Column = CInt((control.X + control.W) / ReportLayout.CharWidth)
                    piece.AlignRight = True
                Case TextAlignment.TopCenter, TextAlignment.BottomCenter
                    piece.Column = CInt((control.X + control.W / 2) / ReportLayout.CharWidth)
                    piece.AlignCenter = True
                Case Else
                    piece.Column = CInt(control.X / ReportLayout.CharWidth)
            End Select
            Return piece
        End Function

        ' The lines of a control's text; a multiline label's text is wrapped to its width.
        Friend Shared Function ControlLines(ByVal control As XRControl) As List(Of String)
            Dim result As New List(Of String)
            Dim text As String = If(control.Text, "")
            Dim width As Integer = Math.Max(6, CInt(Math.Floor(control.W / ReportLayout.CharWidth)))
            For Each part As String In text.Replace(vbCrLf, vbLf).Replace(vbCr, vbLf).Split(ChrW(10))
                Dim rest As String = part.Trim()
                Do While control.Multiline AndAlso rest.Length > width
                    Dim cut As Integer = rest.LastIndexOf(" "c, width)
                    If cut <= 0 Then cut = width
                    result.Add(rest.Substring(0, cut).TrimEnd())
                    rest = rest.Substring(cut).TrimStart()
                Loop
                result.Add(rest)
            Next
            Return result
        End Function

        ' Sets the bound properties ("Text") from the current row: "table.column", formatted with
        ' the binding's format string when it has one.
        Private Sub ApplyBindings(ByVal control As XRControl)
            For Each binding As XRBinding In control.DataBindings.Items
                If Not String.Equals(binding.PropertyName, "Text", StringComparison.OrdinalIgnoreCase) Then Continue For
                Dim value As Object = BoundValue(binding.DataMember)
                If value Is Nothing OrElse value Is DBNull.Value Then
                    control.Text = ""
                ElseIf String.IsNullOrEmpty(binding.FormatString) Then
                    control.Text = Convert.ToString(value)
                Else
                    control.Text = String.Format(binding.FormatString, value)
                End If
            Next
        End Sub

        Private Function BoundValue(ByVal member As String) As Object
            If String.IsNullOrEmpty(member) Then Return Nothing
            Dim dot As Integer = member.LastIndexOf("."c)
            Dim tableName As String = If(dot >= 0, member.Substring(0, dot), "")
            Dim columnName As String = member.Substring(dot + 1)
            Dim table As DataTable = GetDataTable()
            Dim row As DataRow = currentRow
            If table Is Nothing OrElse (tableName <> "" AndAlso Not String.Equals(table.TableName, tableName, StringComparison.OrdinalIgnoreCase)) Then
                ' Another table of the DataSet: its first row.
                Dim ds As DataSet = TryCast(DataSource, DataSet)
                row = Nothing
                If ds IsNot Nothing AndAlso ds.Tables.Contains(tableName) AndAlso ds.Tables(tableName).Rows.Count > 0 Then row = ds.Tables(tableName).Rows(0)
            End If
            If row Is Nothing OrElse Not row.Table.Columns.Contains(columnName) Then Return Nothing
            If row.RowState = DataRowState.Deleted OrElse row.RowState = DataRowState.Detached Then Return Nothing
            Return row(columnName)
        End Function

    End Class

End Namespace
