Partial Class report_alternate_inflation
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Component overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.premium6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.premium1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.premium2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.premium3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.premium4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.premium5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.eliminationtheader = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.headerElim6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.headerElim5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.headerElim4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.headerElim3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.headerElim2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.headerElim1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.GroupFooter2 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.premium6, Me.premium1, Me.premium2, Me.premium3, Me.XrLabel25, Me.premium4, Me.XrLabel26, Me.premium5})
        Me.Detail.HeightF = 16.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'premium6
        '
        Me.premium6.CanGrow = False
        Me.premium6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateInflation.premium_6", "{0:$#,###.##}")})
        Me.premium6.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.premium6.KeepTogether = True
        Me.premium6.LocationFloat = New DevExpress.Utils.PointFloat(695.0!, 0.0!)
        Me.premium6.Name = "premium6"
        Me.premium6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.premium6.SizeF = New System.Drawing.SizeF(85.0!, 16.0!)
        Me.premium6.Text = "premium6"
        Me.premium6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'premium1
        '
        Me.premium1.CanGrow = False
        Me.premium1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateInflation.premium_1", "{0:$#,###.##}")})
        Me.premium1.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.premium1.KeepTogether = True
        Me.premium1.LocationFloat = New DevExpress.Utils.PointFloat(270.0!, 0.0!)
        Me.premium1.Name = "premium1"
        Me.premium1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.premium1.SizeF = New System.Drawing.SizeF(85.0!, 16.0!)
        Me.premium1.Text = "premium1"
        Me.premium1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'premium2
        '
        Me.premium2.CanGrow = False
        Me.premium2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateInflation.premium_2", "{0:$#,###.##}")})
        Me.premium2.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.premium2.KeepTogether = True
        Me.premium2.LocationFloat = New DevExpress.Utils.PointFloat(355.0!, 0.0!)
        Me.premium2.Name = "premium2"
        Me.premium2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.premium2.SizeF = New System.Drawing.SizeF(85.0!, 16.0!)
        Me.premium2.Text = "premium2"
        Me.premium2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'premium3
        '
        Me.premium3.CanGrow = False
        Me.premium3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateInflation.premium_3", "{0:$#,###.##}")})
        Me.premium3.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.premium3.KeepTogether = True
        Me.premium3.LocationFloat = New DevExpress.Utils.PointFloat(440.0!, 0.0!)
        Me.premium3.Name = "premium3"
        Me.premium3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.premium3.SizeF = New System.Drawing.SizeF(85.0!, 16.0!)
        Me.premium3.Text = "premium3"
        Me.premium3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel25
        '
        Me.XrLabel25.CanGrow = False
        Me.XrLabel25.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateInflation.inflation_protection_value")})
        Me.XrLabel25.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.XrLabel25.KeepTogether = True
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(183.0!, 16.0!)
        Me.XrLabel25.Text = "XrLabel25"
        Me.XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'premium4
        '
        Me.premium4.CanGrow = False
        Me.premium4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateInflation.premium_4", "{0:$#,###.##}")})
        Me.premium4.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.premium4.KeepTogether = True
        Me.premium4.LocationFloat = New DevExpress.Utils.PointFloat(525.0!, 0.0!)
        Me.premium4.Name = "premium4"
        Me.premium4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.premium4.SizeF = New System.Drawing.SizeF(85.0!, 16.0!)
        Me.premium4.Text = "premium4"
        Me.premium4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel26
        '
        Me.XrLabel26.CanGrow = False
        Me.XrLabel26.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateInflation.benefit_multiplier_value")})
        Me.XrLabel26.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.XrLabel26.KeepTogether = True
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(183.0!, 0.0!)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(82.0!, 16.0!)
        Me.XrLabel26.Text = "XrLabel26"
        Me.XrLabel26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'premium5
        '
        Me.premium5.CanGrow = False
        Me.premium5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateInflation.premium_5", "{0:$#,###.##}")})
        Me.premium5.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.premium5.KeepTogether = True
        Me.premium5.LocationFloat = New DevExpress.Utils.PointFloat(610.0!, 0.0!)
        Me.premium5.Name = "premium5"
        Me.premium5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.premium5.SizeF = New System.Drawing.SizeF(85.0!, 16.0!)
        Me.premium5.Text = "premium5"
        Me.premium5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.eliminationtheader, Me.XrLine2, Me.headerElim6, Me.headerElim5, Me.headerElim4, Me.headerElim3, Me.headerElim2, Me.headerElim1, Me.XrLabel18, Me.XrLabel17, Me.XrLabel15, Me.XrLabel7, Me.XrLabel6, Me.XrLabel5, Me.XrLabel4, Me.XrLabel3, Me.XrLabel2, Me.XrLabel1})
        Me.PageHeader.HeightF = 184.0!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'eliminationtheader
        '
        Me.eliminationtheader.CanGrow = False
        Me.eliminationtheader.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.eliminationtheader.KeepTogether = True
        Me.eliminationtheader.LocationFloat = New DevExpress.Utils.PointFloat(270.0!, 105.0!)
        Me.eliminationtheader.Name = "eliminationtheader"
        Me.eliminationtheader.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.eliminationtheader.SizeF = New System.Drawing.SizeF(510.0!, 15.0!)
        Me.eliminationtheader.Text = "Elimination Period"
        Me.eliminationtheader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLine2
        '
        Me.XrLine2.LineWidth = 3
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 180.0!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrLine2.SizeF = New System.Drawing.SizeF(780.0!, 4.0!)
        '
        'headerElim6
        '
        Me.headerElim6.CanGrow = False
        Me.headerElim6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateInflation.elimination_period_theader_6")})
        Me.headerElim6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.headerElim6.KeepTogether = True
        Me.headerElim6.LocationFloat = New DevExpress.Utils.PointFloat(695.0!, 120.0!)
        Me.headerElim6.Name = "headerElim6"
        Me.headerElim6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.headerElim6.SizeF = New System.Drawing.SizeF(85.0!, 60.0!)
        Me.headerElim6.Text = "headerElim6"
        Me.headerElim6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'headerElim5
        '
        Me.headerElim5.CanGrow = False
        Me.headerElim5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateInflation.elimination_period_theader_5")})
        Me.headerElim5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.headerElim5.KeepTogether = True
        Me.headerElim5.LocationFloat = New DevExpress.Utils.PointFloat(610.0!, 120.0!)
        Me.headerElim5.Name = "headerElim5"
        Me.headerElim5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.headerElim5.SizeF = New System.Drawing.SizeF(85.0!, 60.0!)
        Me.headerElim5.Text = "headerElim5"
        Me.headerElim5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'headerElim4
        '
        Me.headerElim4.CanGrow = False
        Me.headerElim4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateInflation.elimination_period_theader_4")})
        Me.headerElim4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.headerElim4.KeepTogether = True
        Me.headerElim4.LocationFloat = New DevExpress.Utils.PointFloat(525.0!, 120.0!)
        Me.headerElim4.Name = "headerElim4"
        Me.headerElim4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.headerElim4.SizeF = New System.Drawing.SizeF(85.0!, 60.0!)
        Me.headerElim4.Text = "headerElim4"
        Me.headerElim4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'headerElim3
        '
        Me.headerElim3.CanGrow = False
        Me.headerElim3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateInflation.elimination_period_theader_3")})
        Me.headerElim3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.headerElim3.KeepTogether = True
        Me.headerElim3.LocationFloat = New DevExpress.Utils.PointFloat(440.0!, 120.0!)
        Me.headerElim3.Name = "headerElim3"
        Me.headerElim3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.headerElim3.SizeF = New System.Drawing.SizeF(85.0!, 60.0!)
        Me.headerElim3.Text = "headerElim3"
        Me.headerElim3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'headerElim2
        '
        Me.headerElim2.CanGrow = False
        Me.headerElim2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateInflation.elimination_period_theader_2")})
        Me.headerElim2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.headerElim2.KeepTogether = True
        Me.headerElim2.LocationFloat = New DevExpress.Utils.PointFloat(355.0!, 120.0!)
        Me.headerElim2.Name = "headerElim2"
        Me.headerElim2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.headerElim2.SizeF = New System.Drawing.SizeF(85.0!, 60.0!)
        Me.headerElim2.Text = "headerElim2"
        Me.headerElim2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'headerElim1
        '
        Me.headerElim1.CanGrow = False
        Me.headerElim1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateInflation.elimination_period_theader_1")})
        Me.headerElim1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.headerElim1.KeepTogether = True
        Me.headerElim1.LocationFloat = New DevExpress.Utils.PointFloat(270.0!, 120.0!)
        Me.headerElim1.Name = "headerElim1"
        Me.headerElim1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.headerElim1.SizeF = New System.Drawing.SizeF(85.0!, 60.0!)
        Me.headerElim1.Text = "headerElim1"
        Me.headerElim1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLabel18
        '
        Me.XrLabel18.CanGrow = False
        Me.XrLabel18.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateInflation.benefit_multiplier_theader")})
        Me.XrLabel18.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel18.KeepTogether = True
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(183.0!, 135.0!)
        Me.XrLabel18.Multiline = True
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(82.0!, 45.0!)
        Me.XrLabel18.Text = "XrLabel18"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'XrLabel17
        '
        Me.XrLabel17.CanGrow = False
        Me.XrLabel17.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateInflation.inflation_protection_theader")})
        Me.XrLabel17.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel17.KeepTogether = True
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 160.0!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(175.0!, 20.0!)
        Me.XrLabel17.Text = "XrLabel17"
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel15
        '
        Me.XrLabel15.CanGrow = False
        Me.XrLabel15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateInflation.report_title")})
        Me.XrLabel15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel15.KeepTogether = True
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 80.0!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(780.0!, 25.0!)
        Me.XrLabel15.Text = "XrLabel15"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel7
        '
        Me.XrLabel7.CanGrow = False
        Me.XrLabel7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateInflation.header_mode")})
        Me.XrLabel7.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.XrLabel7.KeepTogether = True
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 60.0!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(375.0!, 20.0!)
        Me.XrLabel7.Text = "XrLabel7"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel6
        '
        Me.XrLabel6.CanGrow = False
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateInflation.header_inflation_protection")})
        Me.XrLabel6.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.XrLabel6.KeepTogether = True
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(392.0!, 40.0!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(375.0!, 20.0!)
        Me.XrLabel6.Text = "XrLabel6"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel5
        '
        Me.XrLabel5.CanGrow = False
        Me.XrLabel5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateInflation.header_elimination_period")})
        Me.XrLabel5.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.XrLabel5.KeepTogether = True
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(392.0!, 20.0!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(375.0!, 20.0!)
        Me.XrLabel5.Text = "XrLabel5"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel4
        '
        Me.XrLabel4.CanGrow = False
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateInflation.header_rate_class")})
        Me.XrLabel4.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.XrLabel4.KeepTogether = True
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(392.0!, 0.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(375.0!, 20.0!)
        Me.XrLabel4.Text = "XrLabel4"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel3
        '
        Me.XrLabel3.CanGrow = False
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateInflation.header_nursing_home_mdb")})
        Me.XrLabel3.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.XrLabel3.KeepTogether = True
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 40.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(375.0!, 20.0!)
        Me.XrLabel3.Text = "XrLabel3"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel2
        '
        Me.XrLabel2.CanGrow = False
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateInflation.header_benefit_multiplier")})
        Me.XrLabel2.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.XrLabel2.KeepTogether = True
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 20.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(375.0!, 20.0!)
        Me.XrLabel2.Text = "XrLabel2"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.CanGrow = False
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateInflation.header_designed_for")})
        Me.XrLabel1.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.XrLabel1.KeepTogether = True
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(375.0!, 20.0!)
        Me.XrLabel1.Text = "XrLabel1"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel16})
        Me.PageFooter.HeightF = 32.0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel16
        '
        Me.XrLabel16.CanGrow = False
        Me.XrLabel16.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateInflation.disclaimer")})
        Me.XrLabel16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel16.KeepTogether = True
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 4.0!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(780.0!, 25.0!)
        Me.XrLabel16.Text = "XrLabel16"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("inflationorder", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader1.HeightF = 0.0!
        Me.GroupHeader1.Level = 1
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.GroupHeader1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine1})
        Me.GroupFooter1.HeightF = 3.0!
        Me.GroupFooter1.Level = 1
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.GroupFooter1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLine1
        '
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrLine1.SizeF = New System.Drawing.SizeF(780.0!, 3.0!)
        '
        'GroupFooter2
        '
        Me.GroupFooter2.HeightF = 0.0!
        Me.GroupFooter2.Name = "GroupFooter2"
        Me.GroupFooter2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.GroupFooter2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'GroupHeader2
        '
        Me.GroupHeader2.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("multiplierorder", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader2.HeightF = 0.0!
        Me.GroupHeader2.Name = "GroupHeader2"
        Me.GroupHeader2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.GroupHeader2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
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
        'report_alternate_inflation
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.GroupHeader1, Me.GroupFooter1, Me.GroupFooter2, Me.GroupHeader2, Me.TopMarginBand1, Me.BottomMarginBand1})
        Me.DataMember = "alternateInflation"
        Me.Margins = New System.Drawing.Printing.Margins(35, 35, 35, 35)
        Me.Version = "11.1"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Private WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Private WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents headerElim6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents headerElim5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents headerElim4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents headerElim3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents headerElim2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents headerElim1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents GroupFooter2 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents GroupHeader2 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents premium6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents premium1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents premium2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents premium3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents premium4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents premium5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TopMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents eliminationtheader As DevExpress.XtraReports.UI.XRLabel
End Class
