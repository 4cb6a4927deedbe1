''' <summary>
''' Shows the rate engine's debug inputs and outputs in a grid and highlights the cells that changed
''' since the last update. UpdateData keeps a copy of the previous table before building the new one
''' from DebugData. The draw handler then compares the two tables cell by cell. Closing only hides
''' the form, so both tables are kept between uses.
''' </summary>
Public Class Quote_Debug_Input_Output
    Dim CurrentData As DataTable
    Dim PreviousData As DataTable
    Dim g As New DrariNoRateEngine
    Public Sub UpdateData(ByVal IncludeSpouse As Boolean, ByVal ci As DrariNoRateEngine.Inputs, ByVal si As DrariNoRateEngine.Inputs, ByVal co As DrariNoRateEngine.Outputs, ByVal so As DrariNoRateEngine.Outputs)
        ' Copy before replacing so the last snapshot stays available for comparison.
        If CurrentData IsNot Nothing Then PreviousData = CurrentData.Copy
        CurrentData = g.DebugData(ci, si, co, so)
        ' On the first call both tables match, so no cell is highlighted.
        If PreviousData Is Nothing Then PreviousData = CurrentData.Copy
        DebugInputOutputGrid.SuspendLayout()
        DebugInputOutputGrid.DataSource = Nothing
        DebugInputOutputGrid.DataSource = CurrentData
        DebugInputOutputGrid.ResumeLayout()
    End Sub

    Private Sub GridView2_CustomDrawCell(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GridView2.CustomDrawCell
        If CurrentData Is Nothing Then Exit Sub
        ' Only the shown text is blanked. The comparison below still uses the underlying values.
        If e.DisplayText = "0" Or e.DisplayText = "1" Or e.DisplayText = "0.00" Then e.DisplayText = ""
        Select Case e.Column.ColumnHandle
            Case 0 'First column
                e.Appearance.BackColor = Color.LightGreen
            Case 1, 2, 3, 4
                e.Appearance.BackColor = Color.LightBlue
            Case 5, 6, 7, 8
                e.Appearance.BackColor = Color.LightPink
        End Select
        If CurrentData Is Nothing Or PreviousData Is Nothing Then Exit Sub
        ' Both tables are read at the same row and column position. A changed value turns yellow,
        ' overriding the column colour set above.
        If CurrentData.Rows(e.RowHandle).Item(e.Column.ColumnHandle) <> PreviousData.Rows(e.RowHandle).Item(e.Column.ColumnHandle) Then
            e.Appearance.BackColor = Color.Yellow
        End If
    End Sub

    Private Sub Quote_Debug_Input_Output_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Cancel the close and hide instead, so the next UpdateData still has PreviousData.
        e.Cancel = True
        Me.Visible = False
    End Sub
End Class
