' Declares the Quote_Progress_Bar class, whose body adds no members or behavior.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPivotGrid
Imports System.Windows.Forms

Public Class Quote_Progress_Bar

End Class
