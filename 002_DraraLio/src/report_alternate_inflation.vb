Public Class report_alternate_inflation
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        Container.Add(Me)

    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub Detail_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint

        ' The value picks the premium column, 1 to 6, that matches the current quote. All borders
        ' are cleared first, so a Nothing value, which converts to 0, outlines none.
        premium1.Borders = DevExpress.XtraPrinting.BorderSide.None
        premium2.Borders = DevExpress.XtraPrinting.BorderSide.None
        premium3.Borders = DevExpress.XtraPrinting.BorderSide.None
        premium4.Borders = DevExpress.XtraPrinting.BorderSide.None
        premium5.Borders = DevExpress.XtraPrinting.BorderSide.None
        premium6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Select Case CInt(GetCurrentColumnValue("same_as_quote"))
            Case 1
                premium1.Borders = DevExpress.XtraPrinting.BorderSide.All
            Case 2
                premium2.Borders = DevExpress.XtraPrinting.BorderSide.All
            Case 3
                premium3.Borders = DevExpress.XtraPrinting.BorderSide.All
            Case 4
                premium4.Borders = DevExpress.XtraPrinting.BorderSide.All
            Case 5
                premium5.Borders = DevExpress.XtraPrinting.BorderSide.All
            Case 6
                premium6.Borders = DevExpress.XtraPrinting.BorderSide.All
        End Select

    End Sub

End Class
