Partial Class report_quote
    Inherits DevExpress.XtraReports.UI.XtraReport

    Private WithEvents bandPageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Private WithEvents bandPageFooter As DevExpress.XtraReports.UI.PageFooterBand
End Class
