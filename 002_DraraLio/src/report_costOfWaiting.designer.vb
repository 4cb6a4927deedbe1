Partial Class report_costOfWaiting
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
    Friend WithEvents age As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents nursingHomeBenefit As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents aAnnualized As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents aTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents aCost As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bAnnualized As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bCost As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents reportTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents reportDescription As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents aheaderRateClass As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bheaderRateClass As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents headerYears As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents headerAge As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents headerNursingHome As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents aheaderAnnualized As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents aheaderTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents aheaderCost As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bheaderAnnualized As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bheaderTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bheaderCost As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents disclaimer As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents disclaimer1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents disclaimer2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents disclaimer3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents disclaimer4 As DevExpress.XtraReports.UI.XRLabel

    'InitializeComponent lays out the cost of waiting page: one detail row per delay, rate class A columns, then the next worse rate class (B).
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.years = New DevExpress.XtraReports.UI.XRLabel()
        Me.age = New DevExpress.XtraReports.UI.XRLabel()
        Me.nursingHomeBenefit = New DevExpress.XtraReports.UI.XRLabel()
        Me.aAnnualized = New DevExpress.XtraReports.UI.XRLabel()
        Me.aTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.aCost = New DevExpress.XtraReports.UI.XRLabel()
        Me.bAnnualized = New DevExpress.XtraReports.UI.XRLabel()
        Me.bTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.bCost = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.reportTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.reportDescription = New DevExpress.XtraReports.UI.XRLabel()
        Me.aheaderRateClass = New DevExpress.XtraReports.UI.XRLabel()
        Me.bheaderRateClass = New DevExpress.XtraReports.UI.XRLabel()
        Me.headerYears = New DevExpress.XtraReports.UI.XRLabel()
        Me.headerAge = New DevExpress.XtraReports.UI.XRLabel()
        Me.headerNursingHome = New DevExpress.XtraReports.UI.XRLabel()
        Me.aheaderAnnualized = New DevExpress.XtraReports.UI.XRLabel()
        Me.aheaderTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.aheaderCost = New DevExpress.XtraReports.UI.XRLabel()
        Me.bheaderAnnualized = New DevExpress.XtraReports.UI.XRLabel()
        Me.bheaderTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.bheaderCost = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.disclaimer = New DevExpress.XtraReports.UI.XRLabel()
        Me.disclaimer1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.disclaimer2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.disclaimer3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.disclaimer4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.years, Me.age, Me.nursingHomeBenefit, Me.aAnnualized, Me.aTotal, Me.aCost, Me.bAnnualized, Me.bTotal, Me.bCost})
        Me.Detail.HeightF = 20.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'years
        '
        Me.years.CanGrow = False
        Me.years.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "costOfWaiting.years")})
        Me.years.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.years.Name = "years"
        Me.years.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.years.SizeF = New System.Drawing.SizeF(80.0!, 20.0!)
        Me.years.Text = "years"
        Me.years.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'age
        '
        Me.age.CanGrow = False
        Me.age.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "costOfWaiting.age")})
        Me.age.LocationFloat = New DevExpress.Utils.PointFloat(80.0!, 0.0!)
        Me.age.Name = "age"
        Me.age.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.age.SizeF = New System.Drawing.SizeF(45.0!, 20.0!)
        Me.age.Text = "age"
        Me.age.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'nursingHomeBenefit
        '
        Me.nursingHomeBenefit.CanGrow = False
        Me.nursingHomeBenefit.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "costOfWaiting.nursing_home_mdb_value")})
        Me.nursingHomeBenefit.LocationFloat = New DevExpress.Utils.PointFloat(125.0!, 0.0!)
        Me.nursingHomeBenefit.Name = "nursingHomeBenefit"
        Me.nursingHomeBenefit.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.nursingHomeBenefit.SizeF = New System.Drawing.SizeF(75.0!, 20.0!)
        Me.nursingHomeBenefit.Text = "nursingHomeBenefit"
        Me.nursingHomeBenefit.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'aAnnualized
        '
        Me.aAnnualized.CanGrow = False
        Me.aAnnualized.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "costOfWaiting.rate_class_a_annual_premium_value")})
        Me.aAnnualized.LocationFloat = New DevExpress.Utils.PointFloat(200.0!, 0.0!)
        Me.aAnnualized.Name = "aAnnualized"
        Me.aAnnualized.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.aAnnualized.SizeF = New System.Drawing.SizeF(95.0!, 20.0!)
        Me.aAnnualized.Text = "aAnnualized"
        Me.aAnnualized.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'aTotal
        '
        Me.aTotal.CanGrow = False
        Me.aTotal.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "costOfWaiting.rate_class_a_total85_premium_value")})
        Me.aTotal.LocationFloat = New DevExpress.Utils.PointFloat(295.0!, 0.0!)
        Me.aTotal.Name = "aTotal"
        Me.aTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.aTotal.SizeF = New System.Drawing.SizeF(110.0!, 20.0!)
        Me.aTotal.Text = "aTotal"
        Me.aTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'aCost
        '
        Me.aCost.CanGrow = False
        Me.aCost.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "costOfWaiting.rate_class_a_cost_of_waiting_value")})
        Me.aCost.LocationFloat = New DevExpress.Utils.PointFloat(405.0!, 0.0!)
        Me.aCost.Name = "aCost"
        Me.aCost.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.aCost.SizeF = New System.Drawing.SizeF(90.0!, 20.0!)
        Me.aCost.Text = "aCost"
        Me.aCost.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'bAnnualized
        '
        Me.bAnnualized.CanGrow = False
        Me.bAnnualized.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "costOfWaiting.rate_class_b_annual_premium_value")})
        Me.bAnnualized.LocationFloat = New DevExpress.Utils.PointFloat(505.0!, 0.0!)
        Me.bAnnualized.Name = "bAnnualized"
        Me.bAnnualized.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.bAnnualized.SizeF = New System.Drawing.SizeF(85.0!, 20.0!)
        Me.bAnnualized.Text = "bAnnualized"
        Me.bAnnualized.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'bTotal
        '
        Me.bTotal.CanGrow = False
        Me.bTotal.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "costOfWaiting.rate_class_b_total85_premium_value")})
        Me.bTotal.LocationFloat = New DevExpress.Utils.PointFloat(590.0!, 0.0!)
        Me.bTotal.Name = "bTotal"
        Me.bTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.bTotal.SizeF = New System.Drawing.SizeF(100.0!, 20.0!)
        Me.bTotal.Text = "bTotal"
        Me.bTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'bCost
        '
        Me.bCost.CanGrow = False
        Me.bCost.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "costOfWaiting.rate_class_b_cost_of_waiting_value")})
        Me.bCost.LocationFloat = New DevExpress.Utils.PointFloat(690.0!, 0.0!)
        Me.bCost.Name = "bCost"
        Me.bCost.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.bCost.SizeF = New System.Drawing.SizeF(90.0!, 20.0!)
        Me.bCost.Text = "bCost"
        Me.bCost.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1, Me.XrLabel2, Me.XrLabel3, Me.XrLabel4, Me.XrLabel5, Me.XrLabel6, Me.XrLabel7, Me.reportTitle, Me.reportDescription, Me.aheaderRateClass, Me.bheaderRateClass, Me.headerYears, Me.headerAge, Me.headerNursingHome, Me.aheaderAnnualized, Me.aheaderTotal, Me.aheaderCost, Me.bheaderAnnualized, Me.bheaderTotal, Me.bheaderCost, Me.XrLine1, Me.XrLine2, Me.XrLine3})
        Me.PageHeader.HeightF = 260.0!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.CanGrow = False
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "costOfWaiting.header_designed_for")})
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
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "costOfWaiting.header_benefit_multiplier")})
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
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "costOfWaiting.header_nursing_home_mdb")})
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
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "costOfWaiting.header_mode")})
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
        Me.XrLabel5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "costOfWaiting.header_rate_class")})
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
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "costOfWaiting.header_elimination_period")})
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
        Me.XrLabel7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "costOfWaiting.header_inflation_protection")})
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
        Me.reportTitle.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "costOfWaiting.report_title")})
        Me.reportTitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.reportTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 85.0!)
        Me.reportTitle.Name = "reportTitle"
        Me.reportTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.reportTitle.SizeF = New System.Drawing.SizeF(780.0!, 25.0!)
        Me.reportTitle.Text = "reportTitle"
        Me.reportTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'reportDescription
        '
        Me.reportDescription.CanGrow = False
        Me.reportDescription.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "costOfWaiting.report_description")})
        Me.reportDescription.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 115.0!)
        Me.reportDescription.Multiline = True
        Me.reportDescription.Name = "reportDescription"
        Me.reportDescription.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.reportDescription.SizeF = New System.Drawing.SizeF(780.0!, 60.0!)
        Me.reportDescription.Text = "reportDescription"
        Me.reportDescription.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'aheaderRateClass
        '
        Me.aheaderRateClass.CanGrow = False
        Me.aheaderRateClass.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "costOfWaiting.rate_class_a_header")})
        Me.aheaderRateClass.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.aheaderRateClass.LocationFloat = New DevExpress.Utils.PointFloat(200.0!, 185.0!)
        Me.aheaderRateClass.Name = "aheaderRateClass"
        Me.aheaderRateClass.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.aheaderRateClass.SizeF = New System.Drawing.SizeF(295.0!, 20.0!)
        Me.aheaderRateClass.Text = "aheaderRateClass"
        Me.aheaderRateClass.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'bheaderRateClass
        '
        Me.bheaderRateClass.CanGrow = False
        Me.bheaderRateClass.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "costOfWaiting.rate_class_b_header")})
        Me.bheaderRateClass.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.bheaderRateClass.LocationFloat = New DevExpress.Utils.PointFloat(505.0!, 185.0!)
        Me.bheaderRateClass.Name = "bheaderRateClass"
        Me.bheaderRateClass.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.bheaderRateClass.SizeF = New System.Drawing.SizeF(275.0!, 20.0!)
        Me.bheaderRateClass.Text = "bheaderRateClass"
        Me.bheaderRateClass.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'headerYears
        '
        Me.headerYears.CanGrow = False
        Me.headerYears.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "costOfWaiting.years_header")})
        Me.headerYears.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 210.0!)
        Me.headerYears.Multiline = True
        Me.headerYears.Name = "headerYears"
        Me.headerYears.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.headerYears.SizeF = New System.Drawing.SizeF(80.0!, 40.0!)
        Me.headerYears.Text = "headerYears"
        Me.headerYears.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'headerAge
        '
        Me.headerAge.CanGrow = False
        Me.headerAge.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "costOfWaiting.age_header")})
        Me.headerAge.LocationFloat = New DevExpress.Utils.PointFloat(80.0!, 210.0!)
        Me.headerAge.Multiline = True
        Me.headerAge.Name = "headerAge"
        Me.headerAge.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.headerAge.SizeF = New System.Drawing.SizeF(45.0!, 40.0!)
        Me.headerAge.Text = "headerAge"
        Me.headerAge.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'headerNursingHome
        '
        Me.headerNursingHome.CanGrow = False
        Me.headerNursingHome.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "costOfWaiting.nursing_home_mdb_header")})
        Me.headerNursingHome.LocationFloat = New DevExpress.Utils.PointFloat(125.0!, 210.0!)
        Me.headerNursingHome.Multiline = True
        Me.headerNursingHome.Name = "headerNursingHome"
        Me.headerNursingHome.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.headerNursingHome.SizeF = New System.Drawing.SizeF(75.0!, 40.0!)
        Me.headerNursingHome.Text = "headerNursingHome"
        Me.headerNursingHome.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'aheaderAnnualized
        '
        Me.aheaderAnnualized.CanGrow = False
        Me.aheaderAnnualized.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "costOfWaiting.annual_premium_header")})
        Me.aheaderAnnualized.LocationFloat = New DevExpress.Utils.PointFloat(200.0!, 210.0!)
        Me.aheaderAnnualized.Multiline = True
        Me.aheaderAnnualized.Name = "aheaderAnnualized"
        Me.aheaderAnnualized.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.aheaderAnnualized.SizeF = New System.Drawing.SizeF(95.0!, 40.0!)
        Me.aheaderAnnualized.Text = "aheaderAnnualized"
        Me.aheaderAnnualized.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'aheaderTotal
        '
        Me.aheaderTotal.CanGrow = False
        Me.aheaderTotal.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "costOfWaiting.total85_premium_header")})
        Me.aheaderTotal.LocationFloat = New DevExpress.Utils.PointFloat(295.0!, 210.0!)
        Me.aheaderTotal.Multiline = True
        Me.aheaderTotal.Name = "aheaderTotal"
        Me.aheaderTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.aheaderTotal.SizeF = New System.Drawing.SizeF(110.0!, 40.0!)
        Me.aheaderTotal.Text = "aheaderTotal"
        Me.aheaderTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'aheaderCost
        '
        Me.aheaderCost.CanGrow = False
        Me.aheaderCost.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "costOfWaiting.cost_of_waiting_header")})
        Me.aheaderCost.LocationFloat = New DevExpress.Utils.PointFloat(405.0!, 210.0!)
        Me.aheaderCost.Multiline = True
        Me.aheaderCost.Name = "aheaderCost"
        Me.aheaderCost.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.aheaderCost.SizeF = New System.Drawing.SizeF(90.0!, 40.0!)
        Me.aheaderCost.Text = "aheaderCost"
        Me.aheaderCost.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'bheaderAnnualized
        '
        Me.bheaderAnnualized.CanGrow = False
        Me.bheaderAnnualized.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "costOfWaiting.annual_premium_header")})
        Me.bheaderAnnualized.LocationFloat = New DevExpress.Utils.PointFloat(505.0!, 210.0!)
        Me.bheaderAnnualized.Multiline = True
        Me.bheaderAnnualized.Name = "bheaderAnnualized"
        Me.bheaderAnnualized.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.bheaderAnnualized.SizeF = New System.Drawing.SizeF(85.0!, 40.0!)
        Me.bheaderAnnualized.Text = "bheaderAnnualized"
        Me.bheaderAnnualized.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'bheaderTotal
        '
        Me.bheaderTotal.CanGrow = False
        Me.bheaderTotal.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "costOfWaiting.total85_premium_header")})
        Me.bheaderTotal.LocationFloat = New DevExpress.Utils.PointFloat(590.0!, 210.0!)
        Me.bheaderTotal.Multiline = True
        Me.bheaderTotal.Name = "bheaderTotal"
        Me.bheaderTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.bheaderTotal.SizeF = New System.Drawing.SizeF(100.0!, 40.0!)
        Me.bheaderTotal.Text = "bheaderTotal"
        Me.bheaderTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'bheaderCost
        '
        Me.bheaderCost.CanGrow = False
        Me.bheaderCost.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "costOfWaiting.cost_of_waiting_header")})
        Me.bheaderCost.LocationFloat = New DevExpress.Utils.PointFloat(690.0!, 210.0!)
        Me.bheaderCost.Multiline = True
        Me.bheaderCost.Name = "bheaderCost"
        Me.bheaderCost.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.bheaderCost.SizeF = New System.Drawing.SizeF(90.0!, 40.0!)
        Me.bheaderCost.Text = "bheaderCost"
        Me.bheaderCost.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLine1
        '
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 252.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrLine1.SizeF = New System.Drawing.SizeF(495.0!, 6.0!)
        '
        'XrLine2
        '
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(505.0!, 204.0!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrLine2.SizeF = New System.Drawing.SizeF(275.0!, 6.0!)
        '
        'XrLine3
        '
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(505.0!, 252.0!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrLine3.SizeF = New System.Drawing.SizeF(275.0!, 6.0!)
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.disclaimer, Me.disclaimer1, Me.disclaimer2, Me.disclaimer3, Me.disclaimer4})
        Me.PageFooter.HeightF = 120.0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'disclaimer
        '
        Me.disclaimer.CanGrow = False
        Me.disclaimer.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "costOfWaiting.disclaimer")})
        Me.disclaimer.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 8.0!)
        Me.disclaimer.Multiline = True
        Me.disclaimer.Name = "disclaimer"
        Me.disclaimer.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.disclaimer.SizeF = New System.Drawing.SizeF(780.0!, 20.0!)
        Me.disclaimer.Text = "disclaimer"
        Me.disclaimer.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'disclaimer1
        '
        Me.disclaimer1.CanGrow = False
        Me.disclaimer1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "costOfWaiting.disclaimer_1_text")})
        Me.disclaimer1.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.disclaimer1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 32.0!)
        Me.disclaimer1.Multiline = True
        Me.disclaimer1.Name = "disclaimer1"
        Me.disclaimer1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.disclaimer1.SizeF = New System.Drawing.SizeF(780.0!, 20.0!)
        Me.disclaimer1.Text = "disclaimer1"
        Me.disclaimer1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'disclaimer2
        '
        Me.disclaimer2.CanGrow = False
        Me.disclaimer2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "costOfWaiting.disclaimer_2_text")})
        Me.disclaimer2.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.disclaimer2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 52.0!)
        Me.disclaimer2.Multiline = True
        Me.disclaimer2.Name = "disclaimer2"
        Me.disclaimer2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.disclaimer2.SizeF = New System.Drawing.SizeF(780.0!, 20.0!)
        Me.disclaimer2.Text = "disclaimer2"
        Me.disclaimer2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'disclaimer3
        '
        Me.disclaimer3.CanGrow = False
        Me.disclaimer3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "costOfWaiting.disclaimer_3_text")})
        Me.disclaimer3.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.disclaimer3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 72.0!)
        Me.disclaimer3.Multiline = True
        Me.disclaimer3.Name = "disclaimer3"
        Me.disclaimer3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.disclaimer3.SizeF = New System.Drawing.SizeF(780.0!, 20.0!)
        Me.disclaimer3.Text = "disclaimer3"
        Me.disclaimer3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'disclaimer4
        '
        Me.disclaimer4.CanGrow = False
        Me.disclaimer4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "costOfWaiting.disclaimer_4_text")})
        Me.disclaimer4.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.disclaimer4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 92.0!)
        Me.disclaimer4.Multiline = True
        Me.disclaimer4.Name = "disclaimer4"
        Me.disclaimer4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.disclaimer4.SizeF = New System.Drawing.SizeF(780.0!, 20.0!)
        Me.disclaimer4.Text = "disclaimer4"
        Me.disclaimer4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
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
        'report_costOfWaiting
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.TopMarginBand1, Me.BottomMarginBand1})
        Me.DataMember = "costOfWaiting"
        Me.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Margins = New System.Drawing.Printing.Margins(35, 35, 35, 35)
        Me.Version = "11.1"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
