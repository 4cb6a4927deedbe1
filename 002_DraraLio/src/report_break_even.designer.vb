Partial Class report_break_even
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Report overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents TopMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents years As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents annualizedPremium As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents futureDailyBenefit As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents daysToRecover As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents reportTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents headerYearsPaid As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents headerAnnualized As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents headerFutureBenefit As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents headerDaysToRecover As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents reportDescription As DevExpress.XtraReports.UI.XRLabel

    'InitializeComponent lays out the break even page: for each year premiums are paid, the annualized premium, the future daily benefit and the days on claim that recover the premiums paid.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.years = New DevExpress.XtraReports.UI.XRLabel()
        Me.annualizedPremium = New DevExpress.XtraReports.UI.XRLabel()
        Me.futureDailyBenefit = New DevExpress.XtraReports.UI.XRLabel()
        Me.daysToRecover = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.reportTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.headerYearsPaid = New DevExpress.XtraReports.UI.XRLabel()
        Me.headerAnnualized = New DevExpress.XtraReports.UI.XRLabel()
        Me.headerFutureBenefit = New DevExpress.XtraReports.UI.XRLabel()
        Me.headerDaysToRecover = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.reportDescription = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.years, Me.annualizedPremium, Me.futureDailyBenefit, Me.daysToRecover})
        Me.Detail.HeightF = 20.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'years
        '
        Me.years.CanGrow = False
        Me.years.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "breakEven.years")})
        Me.years.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.years.Name = "years"
        Me.years.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.years.SizeF = New System.Drawing.SizeF(150.0!, 20.0!)
        Me.years.Text = "years"
        Me.years.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'annualizedPremium
        '
        Me.annualizedPremium.CanGrow = False
        Me.annualizedPremium.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "breakEven.annualized_premium")})
        Me.annualizedPremium.LocationFloat = New DevExpress.Utils.PointFloat(150.0!, 0.0!)
        Me.annualizedPremium.Name = "annualizedPremium"
        Me.annualizedPremium.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.annualizedPremium.SizeF = New System.Drawing.SizeF(170.0!, 20.0!)
        Me.annualizedPremium.Text = "annualizedPremium"
        Me.annualizedPremium.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'futureDailyBenefit
        '
        Me.futureDailyBenefit.CanGrow = False
        Me.futureDailyBenefit.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "breakEven.future_daily_benefit")})
        Me.futureDailyBenefit.LocationFloat = New DevExpress.Utils.PointFloat(320.0!, 0.0!)
        Me.futureDailyBenefit.Name = "futureDailyBenefit"
        Me.futureDailyBenefit.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.futureDailyBenefit.SizeF = New System.Drawing.SizeF(230.0!, 20.0!)
        Me.futureDailyBenefit.Text = "futureDailyBenefit"
        Me.futureDailyBenefit.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'daysToRecover
        '
        Me.daysToRecover.CanGrow = False
        Me.daysToRecover.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "breakEven.days_to_recover")})
        Me.daysToRecover.LocationFloat = New DevExpress.Utils.PointFloat(550.0!, 0.0!)
        Me.daysToRecover.Name = "daysToRecover"
        Me.daysToRecover.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.daysToRecover.SizeF = New System.Drawing.SizeF(230.0!, 20.0!)
        Me.daysToRecover.Text = "daysToRecover"
        Me.daysToRecover.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1, Me.XrLabel2, Me.XrLabel3, Me.XrLabel4, Me.XrLabel5, Me.XrLabel6, Me.XrLabel7, Me.reportTitle, Me.headerYearsPaid, Me.headerAnnualized, Me.headerFutureBenefit, Me.headerDaysToRecover, Me.XrLine1})
        Me.PageHeader.HeightF = 170.0!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.CanGrow = False
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "breakEven.header_designed_for")})
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(375.0!, 20.0!)
        Me.XrLabel1.Text = "XrLabel1"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel2
        '
        Me.XrLabel2.CanGrow = False
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "breakEven.header_benefit_multiplier")})
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 20.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(375.0!, 20.0!)
        Me.XrLabel2.Text = "XrLabel2"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel3
        '
        Me.XrLabel3.CanGrow = False
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "breakEven.header_nursing_home_mdb")})
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 40.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(375.0!, 20.0!)
        Me.XrLabel3.Text = "XrLabel3"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel4
        '
        Me.XrLabel4.CanGrow = False
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "breakEven.header_mode")})
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 60.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(375.0!, 20.0!)
        Me.XrLabel4.Text = "XrLabel4"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel5
        '
        Me.XrLabel5.CanGrow = False
        Me.XrLabel5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "breakEven.header_rate_class")})
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(392.0!, 0.0!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(375.0!, 20.0!)
        Me.XrLabel5.Text = "XrLabel5"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel6
        '
        Me.XrLabel6.CanGrow = False
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "breakEven.header_elimination_period")})
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(392.0!, 20.0!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(375.0!, 20.0!)
        Me.XrLabel6.Text = "XrLabel6"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel7
        '
        Me.XrLabel7.CanGrow = False
        Me.XrLabel7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "breakEven.header_inflation_protection")})
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(392.0!, 40.0!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(375.0!, 20.0!)
        Me.XrLabel7.Text = "XrLabel7"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'reportTitle
        '
        Me.reportTitle.CanGrow = False
        Me.reportTitle.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "breakEven.report_title")})
        Me.reportTitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.reportTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 85.0!)
        Me.reportTitle.Name = "reportTitle"
        Me.reportTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.reportTitle.SizeF = New System.Drawing.SizeF(780.0!, 25.0!)
        Me.reportTitle.Text = "reportTitle"
        Me.reportTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'headerYearsPaid
        '
        Me.headerYearsPaid.CanGrow = False
        Me.headerYearsPaid.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "breakEven.years_paid_header")})
        Me.headerYearsPaid.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.headerYearsPaid.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 120.0!)
        Me.headerYearsPaid.Multiline = True
        Me.headerYearsPaid.Name = "headerYearsPaid"
        Me.headerYearsPaid.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.headerYearsPaid.SizeF = New System.Drawing.SizeF(150.0!, 40.0!)
        Me.headerYearsPaid.Text = "headerYearsPaid"
        Me.headerYearsPaid.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'headerAnnualized
        '
        Me.headerAnnualized.CanGrow = False
        Me.headerAnnualized.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "breakEven.annualized_premium_header")})
        Me.headerAnnualized.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.headerAnnualized.LocationFloat = New DevExpress.Utils.PointFloat(150.0!, 120.0!)
        Me.headerAnnualized.Multiline = True
        Me.headerAnnualized.Name = "headerAnnualized"
        Me.headerAnnualized.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.headerAnnualized.SizeF = New System.Drawing.SizeF(170.0!, 40.0!)
        Me.headerAnnualized.Text = "headerAnnualized"
        Me.headerAnnualized.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'headerFutureBenefit
        '
        Me.headerFutureBenefit.CanGrow = False
        Me.headerFutureBenefit.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "breakEven.future_daily_benefit_header")})
        Me.headerFutureBenefit.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.headerFutureBenefit.LocationFloat = New DevExpress.Utils.PointFloat(320.0!, 120.0!)
        Me.headerFutureBenefit.Multiline = True
        Me.headerFutureBenefit.Name = "headerFutureBenefit"
        Me.headerFutureBenefit.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.headerFutureBenefit.SizeF = New System.Drawing.SizeF(230.0!, 40.0!)
        Me.headerFutureBenefit.Text = "headerFutureBenefit"
        Me.headerFutureBenefit.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'headerDaysToRecover
        '
        Me.headerDaysToRecover.CanGrow = False
        Me.headerDaysToRecover.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "breakEven.days_to_recover_header")})
        Me.headerDaysToRecover.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.headerDaysToRecover.LocationFloat = New DevExpress.Utils.PointFloat(550.0!, 120.0!)
        Me.headerDaysToRecover.Multiline = True
        Me.headerDaysToRecover.Name = "headerDaysToRecover"
        Me.headerDaysToRecover.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.headerDaysToRecover.SizeF = New System.Drawing.SizeF(230.0!, 40.0!)
        Me.headerDaysToRecover.Text = "headerDaysToRecover"
        Me.headerDaysToRecover.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLine1
        '
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 162.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrLine1.SizeF = New System.Drawing.SizeF(780.0!, 6.0!)
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.reportDescription})
        Me.PageFooter.HeightF = 110.0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'reportDescription
        '
        Me.reportDescription.CanGrow = False
        Me.reportDescription.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "breakEven.report_description")})
        Me.reportDescription.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.0!)
        Me.reportDescription.Multiline = True
        Me.reportDescription.Name = "reportDescription"
        Me.reportDescription.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.reportDescription.SizeF = New System.Drawing.SizeF(780.0!, 100.0!)
        Me.reportDescription.Text = "reportDescription"
        Me.reportDescription.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TopMarginBand1
        '
        Me.TopMarginBand1.HeightF = 35.0!
        Me.TopMarginBand1.Name = "TopMarginBand1"
        '
        'BottomMarginBand1
        '
        Me.BottomMarginBand1.HeightF = 35.0!
        Me.BottomMarginBand1.Name = "BottomMarginBand1"
        '
        'report_break_even
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.TopMarginBand1, Me.BottomMarginBand1})
        Me.DataMember = "breakEven"
        Me.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Margins = New System.Drawing.Printing.Margins(35, 35, 35, 35)
        Me.Version = "11.1"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
