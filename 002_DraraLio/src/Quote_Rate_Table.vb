' Declares the Quote_Rate_Table class, whose body adds no members.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Public Class Quote_Rate_Table


End Class
