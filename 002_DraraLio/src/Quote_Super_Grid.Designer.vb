Partial Public Class Quote_Super_Grid
    Inherits DevExpress.XtraEditors.XtraUserControl

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Quote_Super_Grid))
        Me.PivotGridControl1 = New DevExpress.XtraPivotGrid.PivotGridControl
        Me.PivotGridField1 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.PivotGridField2 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.PivotGridField3 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.PivotGridField4 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.PivotGridField5 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.PivotGridField6 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        CType(Me.PivotGridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PivotGridControl1
        '
        Me.PivotGridControl1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PivotGridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PivotGridControl1.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.PivotGridField1, Me.PivotGridField2, Me.PivotGridField3, Me.PivotGridField4, Me.PivotGridField5, Me.PivotGridField6})
        Me.PivotGridControl1.Location = New System.Drawing.Point(0, 0)
        Me.PivotGridControl1.Name = "PivotGridControl1"
        Me.PivotGridControl1.OptionsBehavior.ApplyBestFitOnFieldDragging = True
        Me.PivotGridControl1.OptionsCustomization.AllowExpand = False
        Me.PivotGridControl1.OptionsCustomization.AllowHideFields = DevExpress.XtraPivotGrid.AllowHideFieldsType.Never
        Me.PivotGridControl1.OptionsCustomization.AllowSort = False
        Me.PivotGridControl1.OptionsView.ShowColumnGrandTotals = False
        Me.PivotGridControl1.OptionsView.ShowColumnTotals = False
        Me.PivotGridControl1.OptionsView.ShowDataHeaders = False
        Me.PivotGridControl1.OptionsView.ShowFilterHeaders = False
        Me.PivotGridControl1.OptionsView.ShowFilterSeparatorBar = False
        Me.PivotGridControl1.OptionsView.ShowRowGrandTotals = False
        Me.PivotGridControl1.OptionsView.ShowRowTotals = False
        Me.PivotGridControl1.Size = New System.Drawing.Size(688, 448)
        Me.PivotGridControl1.TabIndex = 0
        Me.PivotGridControl1.Text = "PivotGridControl1"
        '
        'PivotGridField1
        '
        Me.PivotGridField1.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField1.AreaIndex = 0
        Me.PivotGridField1.Caption = "Age"
        Me.PivotGridField1.FieldName = "Age"
        Me.PivotGridField1.Name = "PivotGridField1"
        Me.PivotGridField1.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Count
        '
        'PivotGridField2
        '
        Me.PivotGridField2.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.PivotGridField2.AreaIndex = 1
        Me.PivotGridField2.Caption = "Elim"
        Me.PivotGridField2.FieldName = "Elim"
        Me.PivotGridField2.Name = "PivotGridField2"
        Me.PivotGridField2.SortBySummaryInfo.FieldName = "ElimOrder"
        Me.PivotGridField2.Width = 52
        '
        'PivotGridField3
        '
        Me.PivotGridField3.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField3.AreaIndex = 2
        Me.PivotGridField3.Caption = "Benefit"
        Me.PivotGridField3.FieldName = "Benefit"
        Me.PivotGridField3.Name = "PivotGridField3"
        Me.PivotGridField3.SortBySummaryInfo.FieldName = "BenefitOrder"
        Me.PivotGridField3.Width = 68
        '
        'PivotGridField4
        '
        Me.PivotGridField4.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField4.AreaIndex = 1
        Me.PivotGridField4.Caption = "Units"
        Me.PivotGridField4.FieldName = "Units"
        Me.PivotGridField4.Name = "PivotGridField4"
        Me.PivotGridField4.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Count
        Me.PivotGridField4.Width = 58
        '
        'PivotGridField5
        '
        Me.PivotGridField5.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.PivotGridField5.AreaIndex = 0
        Me.PivotGridField5.Caption = "Total"
        Me.PivotGridField5.CellFormat.FormatString = "n2"
        Me.PivotGridField5.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField5.FieldName = "Total"
        Me.PivotGridField5.Name = "PivotGridField5"
        Me.PivotGridField5.TotalCellFormat.FormatString = "n2"
        Me.PivotGridField5.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField5.TotalValueFormat.FormatString = "n2"
        Me.PivotGridField5.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField5.ValueFormat.FormatString = "n2"
        Me.PivotGridField5.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField5.Width = 75
        '
        'PivotGridField6
        '
        Me.PivotGridField6.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.PivotGridField6.AreaIndex = 0
        Me.PivotGridField6.Caption = "Mode"
        Me.PivotGridField6.FieldName = "Mode"
        Me.PivotGridField6.Name = "PivotGridField6"
        Me.PivotGridField6.SortBySummaryInfo.FieldName = "ModeOrder"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Image = CType(resources.GetObject("SimpleButton1.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(4, 4)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(132, 36)
        Me.SimpleButton1.TabIndex = 1
        Me.SimpleButton1.Text = "Export to Excel"
        '
        'Quote_Super_Grid
        '
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.PivotGridControl1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Quote_Super_Grid"
        Me.Size = New System.Drawing.Size(688, 448)
        CType(Me.PivotGridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PivotGridControl1 As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents PivotGridField1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField2 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField3 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField4 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField5 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField6 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
End Class
