' Builds a pivot grid of quotes by running the rate engine over every combination of payment mode,
' age, units, benefit period and elimination period for the product in the caller's inputs.
' setQuote snapshots those inputs, restores them before each combination, and overwrites only the
' five looped fields. It keeps a row only when the engine returns a positive modal total. The rows
' fill the form-level table, which joins the form's data set and is bound to the pivot control.
' The export button writes that pivot to a spreadsheet in the temp folder and opens it.
Imports DrariNoRateEngine

Partial Public Class Quote_Super_Grid

    ''' <summary>
    ''' These live on the form so the bound table outlives setQuote, which adds its columns and rows
    ''' and places it in this data set.
    ''' </summary>
    Private ds As New DataSet("PivotDataSet")
    Private dt As New DataTable("PivotTable")

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        myInit()
    End Sub

    Public Sub setQuote(ByVal i As Inputs)
        Dim loopAge As Int16
        Dim loopUnits As Int16
        Dim loopBenefit As Enums.Benefit
        Dim loopElim As Enums.Elim
        Dim loopMode As Enums.Mode

        Dim orig_i As New Inputs
        Dim oRE As New DrariNoRateEngine
        Dim o As Outputs

        'setup column structure
        Dim colAge As New DataColumn("Age", GetType(Int16))
        Dim colUnits As New DataColumn("Units", GetType(Decimal))
        Dim colBenefit As New DataColumn("Benefit", GetType(String))
        Dim colElim As New DataColumn("Elim", GetType(String))
        Dim colTotal As New DataColumn("Total", GetType(Decimal))
        Dim colMode As New DataColumn("Mode", GetType(String))
        ' The three Order columns hold the enum values beside their names, giving a key that
        ' follows enum order rather than the alphabetical order of the name strings.
        Dim colBenefitOrder As New DataColumn("BenefitOrder", GetType(Int16))
        Dim colElimOrder As New DataColumn("ElimOrder", GetType(Int16))
        Dim colModeOrder As New DataColumn("ModeOrder", GetType(Int16))

        dt.Columns.Add(colAge)
        dt.Columns.Add(colUnits)
        dt.Columns.Add(colBenefit)
        dt.Columns.Add(colElim)
        dt.Columns.Add(colTotal)
        dt.Columns.Add(colMode)
        dt.Columns.Add(colBenefitOrder)
        dt.Columns.Add(colElimOrder)
        dt.Columns.Add(colModeOrder)

        'store all valid coombinations
        'SAVE USER INPUTS
        orig_i.Copy(i)

        ' For each mode and each allowed benefit and elimination pair, the inner loops give 45
        ' ages (35 to 79) times 10 unit levels (50, 100 ... 500), so 450 engine calls.
        For loopMode = Enums.Mode.Annual To Enums.Mode.Monthly
            'for each combination
            For loopAge = 35 To 79
                For loopUnits = 50 To 500 Step 50
                    For loopBenefit = Enums.Benefit.Years2 To Enums.Benefit.Unlimited
                        For loopElim = Enums.Elim.Days0 To Enums.Elim.Days365
                            'RESTORE USER INPUTS
                            i.Copy(orig_i)
                            ' Universal takes every elimination period; PlanA skips Days0, Days15,
                            ' Days20, Days100, Days180 and Days365; PlanB skips Days15, Days20 and
                            ' Days100; any other product yields no rows.
                            If (i.Product = Enums.Product.Universal) Or _
                                (i.Product = Enums.Product.PlanA And _
                                  Not (loopElim = Enums.Elim.Days15 Or _
                                      loopElim = Enums.Elim.Days20 Or _
                                      loopElim = Enums.Elim.Days100 Or _
                                      loopElim = Enums.Elim.Days0 Or _
                                      loopElim = Enums.Elim.Days180 Or _
                                      loopElim = Enums.Elim.Days365)) Or _
                                (i.Product = Enums.Product.PlanB And _
                                  Not (loopElim = Enums.Elim.Days15 Or _
                                      loopElim = Enums.Elim.Days20 Or _
                                      loopElim = Enums.Elim.Days100)) Then
                                i.Age = loopAge
                                i.Units = loopUnits
                                i.Benefit = loopBenefit
                                i.Elim = loopElim
                                i.Mode = loopMode

                                'calculate
                                o = oRE.Calculate(i)

                                ' A zero or negative modal total is treated as an invalid
                                ' combination and left out of the grid.
                                If o.Total.Modal > 0 Then
                                    'save valid combination
                                    Dim drNew As DataRow = dt.NewRow
                                    drNew("Age") = loopAge
                                    drNew("Units") = loopUnits
                                    drNew("Benefit") = loopBenefit.ToString
                                    drNew("Elim") = loopElim.ToString
                                    drNew("Total") = o.Total.Modal
                                    drNew("Mode") = loopMode.ToString
                                    drNew("BenefitOrder") = loopBenefit
                                    drNew("ElimOrder") = loopElim
                                    drNew("ModeOrder") = loopMode
                                    dt.Rows.Add(drNew)
                                End If
                            End If
                        Next
                    Next
                Next
            Next
        Next

        'bind results to pivotGridControl
        ds.Tables.Add(dt)
        PivotGridControl1.DataSource = dt

        'cleanup
        orig_i = Nothing
        o = Nothing
        oRE = Nothing
    End Sub
    Private Sub myInit()
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Dim filename As String
        Me.SimpleButton1.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.PivotGridControl1.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.SimpleButton1.Enabled = False

        'where to save this?
        ' The fixed name means each export overwrites the previous file.
        filename = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "DrariNo Grid.xls")
        ' Any export or launch error is shown in a message instead of escaping, so the button and
        ' cursors are restored below.
        Try
            Me.PivotGridControl1.ExportToXls(filename)
            ' The path is quoted before launch because the file name contains a space.
            filename = """" & filename & """"
            System.Diagnostics.Process.Start(filename)
        Catch ex As Exception
            MsgBox("There was a problem exporting.  The following message may be helpful:  " & ex.Message, MsgBoxStyle.Critical, "Error Exporting")
        End Try

        Me.SimpleButton1.Enabled = True
        Me.SimpleButton1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PivotGridControl1.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
End Class
