' Stand-in for the DevExpress WinForms suite, which can't be had here: the outputs of an
' XtraReport (ExportToPdf writes a plain text PDF, ShowPreview/ShowPreviewDialog show the pages
' in a window, Print prints them on the default printer).

Imports System.Drawing.Printing
Imports System.IO
Imports System.Text
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    Partial Public Class XtraReport

        ' Characters a printed line holds before it is wrapped.
        Friend Const LineChars As Integer = 124

        ' The pages of the document as text lines (the document is created first if needed).
        Friend Function PageTexts() As List(Of List(Of String))
            If Not HasDocument Then CreateDocument()
            Dim result As New List(Of List(Of String))
            For Each page As Page In PrintingSystem.Document.Pages.Items
                result.Add(page.TextLines(LineChars))
            Next
            Return result
        End Function

        Public Sub ExportToPdf(ByVal path As String)
            ' Only the page text and the watermark text reach the PDF in this stub, while
            ' DevExpress exports the laid-out controls with their fonts, colours, borders and
            ' images.
            PdfWriter.Write(path, PageTexts(), Watermark.Text, Name)
        End Sub

        Public Sub ShowPreview()
            Dim form As New PreviewForm(Me)
            form.Show()
        End Sub

        Public Sub ShowPreviewDialog()
            Using form As New PreviewForm(Me)
                form.ShowDialog()
            End Using
        End Sub

        Public Sub Print()
            Dim pages As List(Of List(Of String)) = PageTexts()
            Dim pageIndex As Integer = 0
            Using printDocument As New PrintDocument()
                printDocument.DocumentName = If(String.IsNullOrEmpty(Name), "Report", Name)
                AddHandler printDocument.PrintPage,
                    Sub(sender As Object, e As PrintPageEventArgs)
                        ' Drawn in points (margins come in hundredths of an inch): Mono's printer
                        ' graphics place text in points whatever the page unit.
                        e.Graphics.PageUnit = GraphicsUnit.Point
                        Dim m As Rectangle = e.MarginBounds
                        ' The area is the PrintDocument's default margin bounds, so the report's
                        ' Margins play no part here, unlike DevExpress, which places the printed
                        ' content inside the report's own Margins.
                        Dim bounds As New Rectangle(CInt(m.X * 0.72), CInt(m.Y * 0.72), CInt(m.Width * 0.72), CInt(m.Height * 0.72))
                        PageDrawing.Draw(e.Graphics, bounds, pages(pageIndex), Watermark.Text)
                        pageIndex += 1
                        e.HasMorePages = pageIndex < pages.Count
                    End Sub
                printDocument.Print()
            End Using
        End Sub

    End Class

    ' Draws one page of text lines into a rectangle, in a fixed-width font so that columns line
    ' up, with the watermark across it.
    Friend Class PageDrawing

        Friend Shared Sub Draw(ByVal g As Graphics, ByVal bounds As Rectangle, ByVal lines As List(Of String), ByVal watermark As String)
            If Not String.IsNullOrEmpty(watermark) Then
                ' Only the watermark's text is used, and its font, colour and angle are fixed
                ' here, whereas a DevExpress Watermark carries its own Font, ForeColor,
                ' TextDirection and TextTransparency settings.
                Using font As New Font("Arial", bounds.Width / 16.0F, FontStyle.Bold, GraphicsUnit.World), brush As New SolidBrush(Color.FromArgb(60, Color.Coral))
                    Dim state As Drawing2D.GraphicsState = g.Save()
                    g.TranslateTransform(bounds.Left + bounds.Width / 2.0F, bounds.Top + bounds.Height / 2.0F)
                    g.RotateTransform(-45)
                    Dim size As SizeF = g.MeasureString(watermark, font)
                    g.DrawString(watermark, font, brush, -size.Width / 2, -size.Height / 2)
                    g.Restore(state)
                End Using
            End If
            Dim lineHeight As Single = bounds.Height / CSng(Math.Max(lines.Count, 60))
            Dim fontSize As Single
            Using probe As New Font(FontFamily.GenericMonospace, 10.0F, FontStyle.Regular, GraphicsUnit.World)
                Dim charWidth As Single = g.MeasureString(New String("M"c, 20), probe, PointF.Empty, StringFormat.GenericTypographic).Width / 20
                fontSize = Math.Min(10.0F * bounds.Width / XtraReport.LineChars / charWidth, lineHeight / 1.2F)
            End Using
            Using font As New Font(FontFamily.GenericMonospace, fontSize, FontStyle.Regular, GraphicsUnit.World)
                For i As Integer = 0 To lines.Count - 1
                    g.DrawString(lines(i), font, Brushes.Black, bounds.Left, bounds.Top + i * lineHeight, StringFormat.GenericTypographic)
                Next
            End Using
        End Sub

    End Class

    ' The preview window: one page at a time, with page buttons, Print and Save as PDF.
    Friend Class PreviewForm
        Inherits Form

        Private ReadOnly report As XtraReport
        Private ReadOnly pages As List(Of List(Of String))
        Private pageIndex As Integer
        Private ReadOnly pagePanel As New Panel()
        Private ReadOnly pageBox As New PictureBox()
        Private ReadOnly pageLabel As New Label()
        Private ReadOnly previousButton As New Button()
        Private ReadOnly nextButton As New Button()

        Friend Sub New(ByVal report As XtraReport)
            Me.report = report
            pages = report.PageTexts()
            Text = "Preview - " & If(String.IsNullOrEmpty(report.Name), "Report", report.Name)
            Size = New Size(900, 900)
            StartPosition = FormStartPosition.CenterScreen

            Dim bar As New FlowLayoutPanel()
            bar.Dock = DockStyle.Top
            bar.Height = 34
            previousButton.Text = "< Previous"
            previousButton.AutoSize = True
            AddHandler previousButton.Click, Sub() ShowPage(pageIndex - 1)
            nextButton.Text = "Next >"
            nextButton.AutoSize = True
            AddHandler nextButton.Click, Sub() ShowPage(pageIndex + 1)
            pageLabel.AutoSize = True
            pageLabel.Padding = New Padding(6, 8, 6, 0)
            Dim printButton As New Button()
            printButton.Text = "Print..."
            printButton.AutoSize = True
            AddHandler printButton.Click, AddressOf PrintClick
            Dim pdfButton As New Button()
            pdfButton.Text = "Save as PDF..."
            pdfButton.AutoSize = True
            AddHandler pdfButton.Click, AddressOf PdfClick
            bar.Controls.AddRange(New Control() {previousButton, nextButton, pageLabel, printButton, pdfButton})

            pagePanel.Dock = DockStyle.Fill
            pagePanel.AutoScroll = True
            pagePanel.BackColor = Color.Gray
            pageBox.Location = New Point(10, 10)
            pageBox.Size = New Size(850, 1100)
            pageBox.BackColor = Color.White
            AddHandler pageBox.Paint, AddressOf PagePaint
            pagePanel.Controls.Add(pageBox)

            Controls.Add(pagePanel)
            Controls.Add(bar)
            ShowPage(0)
        End Sub

        Private Sub ShowPage(ByVal index As Integer)
            If pages.Count = 0 Then Return
            pageIndex = Math.Max(0, Math.Min(index, pages.Count - 1))
            pageLabel.Text = "Page " & (pageIndex + 1) & " of " & pages.Count
            previousButton.Enabled = pageIndex > 0
            nextButton.Enabled = pageIndex < pages.Count - 1
            pagePanel.AutoScrollPosition = New Point(0, 0)
            pageBox.Invalidate()
        End Sub

        Private Sub PagePaint(ByVal sender As Object, ByVal e As PaintEventArgs)
            If pages.Count = 0 Then Return
            PageDrawing.Draw(e.Graphics, New Rectangle(50, 50, 750, 1000), pages(pageIndex), report.Watermark.Text)
        End Sub

        Private Sub PrintClick(ByVal sender As Object, ByVal e As EventArgs)
            Try
                report.Print()
            Catch ex As Exception
                MessageBox.Show(Me, ex.Message, "Print", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try
        End Sub

        Private Sub PdfClick(ByVal sender As Object, ByVal e As EventArgs)
            Using dialog As New SaveFileDialog()
                dialog.Filter = "PDF files (*.pdf)|*.pdf"
                dialog.FileName = If(String.IsNullOrEmpty(report.Name), "Report", report.Name) & ".pdf"
                If dialog.ShowDialog(Me) = DialogResult.OK Then report.ExportToPdf(dialog.FileName)
            End Using
        End Sub
    End Class

    ' A plain PDF 1.4: letter pages of Helvetica text lines (WinAnsi), the watermark across each
    ' page in light grey.
    Friend Class PdfWriter

        Friend Shared Sub Write(ByVal path As String, ByVal pages As List(Of List(Of String)), ByVal watermark As String, ByVal title As String)
            Dim objects As New List(Of Byte())
            ' 1 catalog, 2 pages, 3 font, 4 info, then a page and its content for each page.
            Dim kids As New StringBuilder()
            For i As Integer = 0 To pages.Count - 1
                kids.Append(5 + 2 * i).Append(" 0 R ")
            Next
            objects.Add(Ascii("<< /Type /Catalog /Pages 2 0 R >>"))
            objects.Add(Ascii("<< /Type /Pages /Kids [" & kids.ToString() & "] /Count " & pages.Count & " >>"))
            objects.Add(Ascii("<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>"))
            Dim info As New List(Of Byte)(Ascii("<< /Producer (DevExpress stand-in) /Title ("))
            info.AddRange(PdfText(If(String.IsNullOrEmpty(title), "Report", title)))
            info.AddRange(Ascii(") >>"))
            objects.Add(info.ToArray())
            For i As Integer = 0 To pages.Count - 1
                ' Every page is letter size in this stub, whatever the report's page settings,
                ' while DevExpress takes the page size and margins of an exported page from the
                ' report.
                objects.Add(Ascii("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 612 792] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (6 + 2 * i) & " 0 R >>"))
                Dim content As Byte() = PageContent(pages(i), watermark)
                Dim stream As New List(Of Byte)(Ascii("<< /Length " & content.Length & " >>" & vbLf & "stream" & vbLf))
                stream.AddRange(content)
                stream.AddRange(Ascii(vbLf & "endstream"))
                objects.Add(stream.ToArray())
            Next

            Using output As New FileStream(path, FileMode.Create, FileAccess.Write)
                Dim offsets As New List(Of Long)
                WriteBytes(output, Ascii("%PDF-1.4" & vbLf))
                For i As Integer = 0 To objects.Count - 1
                    offsets.Add(output.Position)
                    WriteBytes(output, Ascii((i + 1) & " 0 obj" & vbLf))
                    WriteBytes(output, objects(i))
                    WriteBytes(output, Ascii(vbLf & "endobj" & vbLf))
                Next
                Dim xref As Long = output.Position
                Dim table As New StringBuilder()
                table.Append("xref" & vbLf & "0 " & (objects.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
                For Each offset As Long In offsets
                    table.Append(offset.ToString("0000000000") & " 00000 n " & vbLf)
                Next
                table.Append("trailer" & vbLf & "<< /Size " & (objects.Count + 1) & " /Root 1 0 R /Info 4 0 R >>" & vbLf)
                table.Append("startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
                WriteBytes(output, Ascii(table.ToString()))
            End Using
        End Sub

        ' Lines from the top margin down; the leading shrinks when a page has many lines.
        Private Shared Function PageContent(ByVal lines As List(Of String), ByVal watermark As String) As Byte()
            Dim content As New List(Of Byte)
            If Not String.IsNullOrEmpty(watermark) Then
                ' Across the middle of the page, about 0.6 em per capital letter.
                Dim size As Integer = Math.Max(12, Math.Min(40, CInt(560 / (0.62 * watermark.Length))))
                Dim x As Integer = Math.Max(20, CInt((612 - 0.62 * size * watermark.Length) / 2))
                content.AddRange(Ascii("q 0.85 g BT /F1 " & size & " Tf " & x & " 390 Td ("))
                content.AddRange(PdfText(watermark))
                content.AddRange(Ascii(") Tj ET Q" & vbLf))
            End If
            Dim leading As Double = Math.Min(11.0, 720.0 / Math.Max(lines.Count, 1))
            Dim fontSize As Double = Math.Min(8.0, leading * 0.85)
            Dim culture As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture
            content.AddRange(Ascii("BT /F1 " & fontSize.ToString("0.##", culture) & " Tf " & leading.ToString("0.##", culture) & " TL 36 " & (756.0 - fontSize).ToString("0.##", culture) & " Td" & vbLf))
            For Each line As String In lines
                content.AddRange(Ascii("("))
                content.AddRange(PdfText(line))
                content.AddRange(Ascii(") Tj T*" & vbLf))
            Next
            content.AddRange(Ascii("ET"))
            Return content.ToArray()
        End Function

        ' A PDF string body in WinAnsi; characters it lacks become "?".
        Private Shared Function PdfText(ByVal text As String) As Byte()
            Dim result As New List(Of Byte)
            For Each c As Char In text
                Dim code As Integer = WinAnsi(c)
                If code = AscW("("c) OrElse code = AscW(")"c) OrElse code = AscW("\"c) Then result.Add(CByte(AscW("\"c)))
                result.Add(CByte(code))
            Next
            Return result.ToArray()
        End Function

        Private Shared Function WinAnsi(ByVal c As Char) As Integer
            Dim code As Integer = AscW(c)
            If code = 9 Then Return 32
            If (code >= 32 AndAlso code < 127) OrElse (code >= 160 AndAlso code <= 255) Then Return code
            Select Case code
                Case &H20AC : Return &H80
                Case &H2026 : Return &H85
                Case &H2018 : Return &H91
                Case &H2019 : Return &H92
                Case &H201C : Return &H93
                Case &H201D : Return &H94
                Case &H2022 : Return &H95
                Case &H2013 : Return &H96
                Case &H2014 : Return &H97
                Case &H2122 : Return &H99
            End Select
            Return AscW("?"c)
        End Function

        Private Shared Function Ascii(ByVal text As String) As Byte()
            Return Encoding.ASCII.GetBytes(text)
        End Function

        Private Shared Sub WriteBytes(ByVal output As Stream, ByVal bytes As Byte())
            output.Write(bytes, 0, bytes.Length)
        End Sub

    End Class

End Namespace
