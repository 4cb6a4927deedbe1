Partial Class report_quote
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()

        '
        'combinedgroupdiscount
        '
        Me.combinedgroupdiscount.KeepTogether = True
        Me.combinedgroupdiscount.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 0.0!)
        Me.combinedgroupdiscount.Name = "combinedgroupdiscount"
        Me.combinedgroupdiscount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.combinedgroupdiscount.SizeF = New System.Drawing.SizeF(130.0!, 16.0!)
        Me.combinedgroupdiscount.Text = "combinedgroupdiscount"
        Me.combinedgroupdiscount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c2groupdiscount
        '
        Me.c2groupdiscount.CanGrow = False
        Me.c2groupdiscount.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_group_discount", "{0:#,##0.00}")})
        Me.c2groupdiscount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2groupdiscount.KeepTogether = True
        Me.c2groupdiscount.LocationFloat = New DevExpress.Utils.PointFloat(492.0!, 0.0!)
        Me.c2groupdiscount.Name = "c2groupdiscount"
        Me.c2groupdiscount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2groupdiscount.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c2groupdiscount.Text = "c2groupdiscount"
        Me.c2groupdiscount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c1groupdiscount
        '
        Me.c1groupdiscount.CanGrow = False
        Me.c1groupdiscount.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_group_discount", "{0:#,##0.00}")})
        Me.c1groupdiscount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1groupdiscount.KeepTogether = True
        Me.c1groupdiscount.LocationFloat = New DevExpress.Utils.PointFloat(308.0!, 0.0!)
        Me.c1groupdiscount.Name = "c1groupdiscount"
        Me.c1groupdiscount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1groupdiscount.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c1groupdiscount.Text = "c1groupdiscount"
        Me.c1groupdiscount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'hdrGroupDiscount
        '
        Me.hdrGroupDiscount.CanGrow = False
        Me.hdrGroupDiscount.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_group_discount")})
        Me.hdrGroupDiscount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrGroupDiscount.KeepTogether = True
        Me.hdrGroupDiscount.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrGroupDiscount.Name = "hdrGroupDiscount"
        Me.hdrGroupDiscount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrGroupDiscount.SizeF = New System.Drawing.SizeF(275.0!, 16.0!)
        Me.hdrGroupDiscount.Text = "hdrGroupDiscount"
        Me.hdrGroupDiscount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandPremiumPay
        '
        Me.bandPremiumPay.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2ppp, Me.c1ppp, Me.hdrPPP})
        Me.bandPremiumPay.HeightF = 16.0!
        Me.bandPremiumPay.Level = 18
        Me.bandPremiumPay.Name = "bandPremiumPay"
        Me.bandPremiumPay.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandPremiumPay.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c2ppp
        '
        Me.c2ppp.CanGrow = False
        Me.c2ppp.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_premium_payment_period")})
        Me.c2ppp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2ppp.KeepTogether = True
        Me.c2ppp.LocationFloat = New DevExpress.Utils.PointFloat(492.0!, 0.0!)
        Me.c2ppp.Name = "c2ppp"
        Me.c2ppp.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2ppp.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c2ppp.Text = "c2ppp"
        Me.c2ppp.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c1ppp
        '
        Me.c1ppp.CanGrow = False
        Me.c1ppp.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_premium_payment_period")})
        Me.c1ppp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1ppp.KeepTogether = True
        Me.c1ppp.LocationFloat = New DevExpress.Utils.PointFloat(308.0!, 0.0!)
        Me.c1ppp.Name = "c1ppp"
        Me.c1ppp.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1ppp.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c1ppp.Text = "c1ppp"
        Me.c1ppp.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'hdrPPP
        '
        Me.hdrPPP.CanGrow = False
        Me.hdrPPP.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_premium_payment_period")})
        Me.hdrPPP.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrPPP.KeepTogether = True
        Me.hdrPPP.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrPPP.Name = "hdrPPP"
        Me.hdrPPP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrPPP.SizeF = New System.Drawing.SizeF(275.0!, 16.0!)
        Me.hdrPPP.Text = "hdrPPP"
        Me.hdrPPP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandTotalPremiumHeader
        '
        Me.bandTotalPremiumHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c1FirstName, Me.c2FirstName, Me.hdrcombined, Me.mainhdrTotal})
        Me.bandTotalPremiumHeader.HeightF = 19.0!
        Me.bandTotalPremiumHeader.Level = 19
        Me.bandTotalPremiumHeader.Name = "bandTotalPremiumHeader"
        Me.bandTotalPremiumHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandTotalPremiumHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c1FirstName
        '
        Me.c1FirstName.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.c1FirstName.CanGrow = False
        Me.c1FirstName.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_first_name")})
        Me.c1FirstName.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.c1FirstName.ForeColor = System.Drawing.Color.White
        Me.c1FirstName.KeepTogether = True
        Me.c1FirstName.LocationFloat = New DevExpress.Utils.PointFloat(274.0!, 0.0!)
        Me.c1FirstName.Name = "c1FirstName"
        Me.c1FirstName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1FirstName.SizeF = New System.Drawing.SizeF(176.0!, 19.0!)
        Me.c1FirstName.Text = "c1FirstName"
        Me.c1FirstName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'c2FirstName
        '
        Me.c2FirstName.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.c2FirstName.CanGrow = False
        Me.c2FirstName.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_first_name")})
        Me.c2FirstName.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.c2FirstName.ForeColor = System.Drawing.Color.White
        Me.c2FirstName.KeepTogether = True
        Me.c2FirstName.LocationFloat = New DevExpress.Utils.PointFloat(458.0!, 0.0!)
        Me.c2FirstName.Name = "c2FirstName"
        Me.c2FirstName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2FirstName.SizeF = New System.Drawing.SizeF(176.0!, 19.0!)
        Me.c2FirstName.Text = "c2FirstName"
        Me.c2FirstName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'hdrcombined
        '
        Me.hdrcombined.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.hdrcombined.CanGrow = False
        Me.hdrcombined.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.hdrcombined.ForeColor = System.Drawing.Color.White
        Me.hdrcombined.KeepTogether = True
        Me.hdrcombined.LocationFloat = New DevExpress.Utils.PointFloat(658.0!, 0.0!)
        Me.hdrcombined.Name = "hdrcombined"
        Me.hdrcombined.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrcombined.SizeF = New System.Drawing.SizeF(117.0!, 19.0!)
        Me.hdrcombined.Text = "Combined"
        Me.hdrcombined.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'mainhdrTotal
        '
        Me.mainhdrTotal.BackColor = System.Drawing.Color.Black
        Me.mainhdrTotal.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.mainhdrTotal.CanGrow = False
        Me.mainhdrTotal.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.mainheader_total_premium")})
        Me.mainhdrTotal.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.mainhdrTotal.ForeColor = System.Drawing.Color.White
        Me.mainhdrTotal.KeepTogether = True
        Me.mainhdrTotal.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.mainhdrTotal.Name = "mainhdrTotal"
        Me.mainhdrTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.mainhdrTotal.SizeF = New System.Drawing.SizeF(780.0!, 19.0!)
        Me.mainhdrTotal.Text = "mainhdrTotal"
        Me.mainhdrTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'bandOptionalCash
        '
        Me.bandOptionalCash.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2Cash, Me.c1Cash, Me.hdrCash})
        Me.bandOptionalCash.HeightF = 16.0!
        Me.bandOptionalCash.Level = 24
        Me.bandOptionalCash.Name = "bandOptionalCash"
        Me.bandOptionalCash.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandOptionalCash.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c2Cash
        '
        Me.c2Cash.CanGrow = False
        Me.c2Cash.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_cash_benefit")})
        Me.c2Cash.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2Cash.KeepTogether = True
        Me.c2Cash.LocationFloat = New DevExpress.Utils.PointFloat(517.0!, 0.0!)
        Me.c2Cash.Name = "c2Cash"
        Me.c2Cash.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2Cash.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
        Me.c2Cash.Text = "c2Cash"
        Me.c2Cash.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c1Cash
        '
        Me.c1Cash.CanGrow = False
        Me.c1Cash.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_cash_benefit")})
        Me.c1Cash.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1Cash.KeepTogether = True
        Me.c1Cash.LocationFloat = New DevExpress.Utils.PointFloat(308.0!, 0.0!)
        Me.c1Cash.Name = "c1Cash"
        Me.c1Cash.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1Cash.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
        Me.c1Cash.Text = "c1Cash"
        Me.c1Cash.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'hdrCash
        '
        Me.hdrCash.CanGrow = False
        Me.hdrCash.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_cash_benefit")})
        Me.hdrCash.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrCash.KeepTogether = True
        Me.hdrCash.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrCash.Name = "hdrCash"
        Me.hdrCash.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrCash.SizeF = New System.Drawing.SizeF(292.0!, 16.0!)
        Me.hdrCash.Text = "hdrCash"
        Me.hdrCash.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandOptionalIndemnity
        '
        Me.bandOptionalIndemnity.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2Indemnity, Me.c1Indemnity, Me.hdrIndemnity})
        Me.bandOptionalIndemnity.HeightF = 16.0!
        Me.bandOptionalIndemnity.Level = 20
        Me.bandOptionalIndemnity.Name = "bandOptionalIndemnity"
        Me.bandOptionalIndemnity.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandOptionalIndemnity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c2Indemnity
        '
        Me.c2Indemnity.CanGrow = False
        Me.c2Indemnity.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_indemnity")})
        Me.c2Indemnity.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2Indemnity.KeepTogether = True
        Me.c2Indemnity.LocationFloat = New DevExpress.Utils.PointFloat(517.0!, 0.0!)
        Me.c2Indemnity.Name = "c2Indemnity"
        Me.c2Indemnity.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2Indemnity.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
        Me.c2Indemnity.Text = "c2Indemnity"
        Me.c2Indemnity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c1Indemnity
        '
        Me.c1Indemnity.CanGrow = False
        Me.c1Indemnity.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_indemnity")})
        Me.c1Indemnity.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1Indemnity.KeepTogether = True
        Me.c1Indemnity.LocationFloat = New DevExpress.Utils.PointFloat(308.0!, 0.0!)
        Me.c1Indemnity.Name = "c1Indemnity"
        Me.c1Indemnity.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1Indemnity.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
        Me.c1Indemnity.Text = "c1Indemnity"
        Me.c1Indemnity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'hdrIndemnity
        '
        Me.hdrIndemnity.CanGrow = False
        Me.hdrIndemnity.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_indemnity")})
        Me.hdrIndemnity.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrIndemnity.KeepTogether = True
        Me.hdrIndemnity.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrIndemnity.Name = "hdrIndemnity"
        Me.hdrIndemnity.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrIndemnity.SizeF = New System.Drawing.SizeF(292.0!, 16.0!)
        Me.hdrIndemnity.Text = "hdrIndemnity"
        Me.hdrIndemnity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandOptionalWar
        '
        Me.bandOptionalWar.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2War, Me.c1War, Me.hdrWar})
        Me.bandOptionalWar.HeightF = 16.0!
        Me.bandOptionalWar.Level = 21
        Me.bandOptionalWar.Name = "bandOptionalWar"
        Me.bandOptionalWar.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandOptionalWar.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c2War
        '
        Me.c2War.CanGrow = False
        Me.c2War.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_removal_of_war")})
        Me.c2War.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2War.KeepTogether = True
        Me.c2War.LocationFloat = New DevExpress.Utils.PointFloat(517.0!, 0.0!)
        Me.c2War.Name = "c2War"
        Me.c2War.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2War.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
        Me.c2War.Text = "c2War"
        Me.c2War.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c1War
        '
        Me.c1War.CanGrow = False
        Me.c1War.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_removal_of_war")})
        Me.c1War.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1War.KeepTogether = True
        Me.c1War.LocationFloat = New DevExpress.Utils.PointFloat(308.0!, 0.0!)
        Me.c1War.Name = "c1War"
        Me.c1War.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1War.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
        Me.c1War.Text = "c1War"
        Me.c1War.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'hdrWar
        '
        Me.hdrWar.CanGrow = False
        Me.hdrWar.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_removal_of_war")})
        Me.hdrWar.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrWar.KeepTogether = True
        Me.hdrWar.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrWar.Name = "hdrWar"
        Me.hdrWar.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrWar.SizeF = New System.Drawing.SizeF(292.0!, 16.0!)
        Me.hdrWar.Text = "hdrWar"
        Me.hdrWar.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandOptionalDoubleProf
        '
        Me.bandOptionalDoubleProf.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2Prof2, Me.c1Prof2, Me.hdrProf2})
        Me.bandOptionalDoubleProf.HeightF = 16.0!
        Me.bandOptionalDoubleProf.Level = 22
        Me.bandOptionalDoubleProf.Name = "bandOptionalDoubleProf"
        Me.bandOptionalDoubleProf.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandOptionalDoubleProf.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c2Prof2
        '
        Me.c2Prof2.CanGrow = False
        Me.c2Prof2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_double_professional")})
        Me.c2Prof2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2Prof2.KeepTogether = True
        Me.c2Prof2.LocationFloat = New DevExpress.Utils.PointFloat(517.0!, 0.0!)
        Me.c2Prof2.Name = "c2Prof2"
        Me.c2Prof2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2Prof2.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
        Me.c2Prof2.Text = "c2Prof2"
        Me.c2Prof2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c1Prof2
        '
        Me.c1Prof2.CanGrow = False
        Me.c1Prof2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_double_professional")})
        Me.c1Prof2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1Prof2.KeepTogether = True
        Me.c1Prof2.LocationFloat = New DevExpress.Utils.PointFloat(308.0!, 0.0!)
        Me.c1Prof2.Name = "c1Prof2"
        Me.c1Prof2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1Prof2.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
        Me.c1Prof2.Text = "c1Prof2"
        Me.c1Prof2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'hdrProf2
        '
        Me.hdrProf2.CanGrow = False
        Me.hdrProf2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_double_professional")})
        Me.hdrProf2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrProf2.KeepTogether = True
        Me.hdrProf2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrProf2.Name = "hdrProf2"
        Me.hdrProf2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrProf2.SizeF = New System.Drawing.SizeF(292.0!, 16.0!)
        Me.hdrProf2.Text = "hdrProf2"
        Me.hdrProf2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandOptionalInjury
        '
        Me.bandOptionalInjury.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2Injury, Me.c1Injury, Me.hdrInjury})
        Me.bandOptionalInjury.HeightF = 16.0!
        Me.bandOptionalInjury.Level = 23
        Me.bandOptionalInjury.Name = "bandOptionalInjury"
        Me.bandOptionalInjury.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandOptionalInjury.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c2Injury
        '
        Me.c2Injury.CanGrow = False
        Me.c2Injury.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_injury_benefit")})
        Me.c2Injury.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2Injury.KeepTogether = True
        Me.c2Injury.LocationFloat = New DevExpress.Utils.PointFloat(517.0!, 0.0!)
        Me.c2Injury.Name = "c2Injury"
        Me.c2Injury.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2Injury.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
        Me.c2Injury.Text = "c2Injury"
        Me.c2Injury.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c1Injury
        '
        Me.c1Injury.CanGrow = False
        Me.c1Injury.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_injury_benefit")})
        Me.c1Injury.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1Injury.KeepTogether = True
        Me.c1Injury.LocationFloat = New DevExpress.Utils.PointFloat(308.0!, 0.0!)
        Me.c1Injury.Name = "c1Injury"
        Me.c1Injury.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1Injury.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
        Me.c1Injury.Text = "c1Injury"
        Me.c1Injury.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'hdrInjury
        '
        Me.hdrInjury.CanGrow = False
        Me.hdrInjury.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_injury_benefit")})
        Me.hdrInjury.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrInjury.KeepTogether = True
        Me.hdrInjury.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrInjury.Name = "hdrInjury"
        Me.hdrInjury.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrInjury.SizeF = New System.Drawing.SizeF(292.0!, 16.0!)
        Me.hdrInjury.Text = "hdrInjury"
        Me.hdrInjury.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandOtherModes
        '
        Me.bandOtherModes.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.mainhdrOtherModes})
        Me.bandOtherModes.HeightF = 19.0!
        Me.bandOtherModes.Level = 12
        Me.bandOtherModes.Name = "bandOtherModes"
        Me.bandOtherModes.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandOtherModes.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'mainhdrOtherModes
        '
        Me.mainhdrOtherModes.BackColor = System.Drawing.Color.Black
        Me.mainhdrOtherModes.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.mainhdrOtherModes.CanGrow = False
        Me.mainhdrOtherModes.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.mainheader_other_modes")})
        Me.mainhdrOtherModes.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.mainhdrOtherModes.ForeColor = System.Drawing.Color.White
        Me.mainhdrOtherModes.KeepTogether = True
        Me.mainhdrOtherModes.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.mainhdrOtherModes.Name = "mainhdrOtherModes"
        Me.mainhdrOtherModes.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.mainhdrOtherModes.SizeF = New System.Drawing.SizeF(780.0!, 19.0!)
        Me.mainhdrOtherModes.Text = "mainhdrOtherModes"
        Me.mainhdrOtherModes.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'bandFutureBenefitsHeader
        '
        Me.bandFutureBenefitsHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.hdrFutureValue})
        Me.bandFutureBenefitsHeader.HeightF = 26.0!
        Me.bandFutureBenefitsHeader.Level = 37
        Me.bandFutureBenefitsHeader.Name = "bandFutureBenefitsHeader"
        Me.bandFutureBenefitsHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandFutureBenefitsHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandHouseholdValues
        '
        Me.bandHouseholdValues.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c1householdvalue, Me.hdrMarriageDiscountValue})
        Me.bandHouseholdValues.HeightF = 16.0!
        Me.bandHouseholdValues.Level = 49
        Me.bandHouseholdValues.Name = "bandHouseholdValues"
        Me.bandHouseholdValues.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandHouseholdValues.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c1householdvalue
        '
        Me.c1householdvalue.CanGrow = False
        Me.c1householdvalue.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_marriage_household_value")})
        Me.c1householdvalue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1householdvalue.KeepTogether = True
        Me.c1householdvalue.LocationFloat = New DevExpress.Utils.PointFloat(308.0!, 0.0!)
        Me.c1householdvalue.Name = "c1householdvalue"
        Me.c1householdvalue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1householdvalue.SizeF = New System.Drawing.SizeF(409.0!, 16.0!)
        Me.c1householdvalue.Text = "c1householdvalue"
        Me.c1householdvalue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'hdrMarriageDiscountValue
        '
        Me.hdrMarriageDiscountValue.CanGrow = False
        Me.hdrMarriageDiscountValue.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_marriage_household_value")})
        Me.hdrMarriageDiscountValue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrMarriageDiscountValue.KeepTogether = True
    End Sub

End Class
