Partial Public Class report_quote
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the DevExpress Report Designer
    'It can be modified using the DevExpress Report Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.c2nameandage.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.c1nameandage.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.c1nameandage.CanGrow = False
        Me.c1nameandage.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_name_and_age")})
        Me.c1nameandage.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1nameandage.ForeColor = System.Drawing.Color.White
        Me.c1nameandage.KeepTogether = True
        Me.c1nameandage.LocationFloat = New DevExpress.Utils.PointFloat(308.0!, 18.0!)
        Me.c1nameandage.Name = "c1nameandage"
        Me.c1nameandage.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1nameandage.SizeF = New System.Drawing.SizeF(200.0!, 19.0!)
        Me.c1nameandage.Text = "c1nameandage"
        Me.c1nameandage.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.mainhdrPlanDesign.BackColor = System.Drawing.Color.Black
        Me.mainhdrPlanDesign.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.mainhdrPlanDesign.CanGrow = False
        Me.mainhdrPlanDesign.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.mainheader_plan_design")})
        Me.mainhdrPlanDesign.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.mainhdrPlanDesign.ForeColor = System.Drawing.Color.White
        Me.mainhdrPlanDesign.KeepTogether = True
        Me.mainhdrPlanDesign.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 18.0!)
        Me.mainhdrPlanDesign.Name = "mainhdrPlanDesign"
        Me.mainhdrPlanDesign.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.mainhdrPlanDesign.SizeF = New System.Drawing.SizeF(780.0!, 19.0!)
        Me.mainhdrPlanDesign.Text = "mainhdrPlanDesign"
        Me.mainhdrPlanDesign.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.bandOptionalNonforfeiture.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2Sbp, Me.c1Sbp, Me.hdrSbp})
        Me.bandOptionalNonforfeiture.HeightF = 16.0!
        Me.bandOptionalNonforfeiture.Level = 25
        Me.bandOptionalNonforfeiture.Name = "bandOptionalNonforfeiture"
        Me.bandOptionalNonforfeiture.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandOptionalNonforfeiture.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.c2Sbp.CanGrow = False
        Me.c2Sbp.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_nonforfeiture")})
        Me.c2Sbp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2Sbp.KeepTogether = True
        Me.c2Sbp.LocationFloat = New DevExpress.Utils.PointFloat(517.0!, 0.0!)
        Me.c2Sbp.Name = "c2Sbp"
        Me.c2Sbp.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2Sbp.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
        Me.c2Sbp.Text = "c2Sbp"
        Me.c2Sbp.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.c1Sbp.CanGrow = False
        Me.c1Sbp.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_nonforfeiture")})
        Me.c1Sbp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1Sbp.KeepTogether = True
        Me.c1Sbp.LocationFloat = New DevExpress.Utils.PointFloat(308.0!, 0.0!)
        Me.c1Sbp.Name = "c1Sbp"
        Me.c1Sbp.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1Sbp.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
        Me.c1Sbp.Text = "c1Sbp"
        Me.c1Sbp.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.hdrSbp.CanGrow = False
        Me.hdrSbp.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_nonforfeiture")})
        Me.hdrSbp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrSbp.KeepTogether = True
        Me.hdrSbp.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrSbp.Name = "hdrSbp"
        Me.hdrSbp.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrSbp.SizeF = New System.Drawing.SizeF(292.0!, 16.0!)
        Me.hdrSbp.Text = "hdrSbp"
        Me.hdrSbp.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.bandElimination.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2Elim, Me.c1Elim, Me.hdrElim})
        Me.bandElimination.HeightF = 16.0!
        Me.bandElimination.Level = 41
        Me.bandElimination.Name = "bandElimination"
        Me.bandElimination.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandElimination.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.c2Elim.CanGrow = False
        Me.c2Elim.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_elimination_period")})
        Me.c2Elim.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2Elim.KeepTogether = True
        Me.c2Elim.LocationFloat = New DevExpress.Utils.PointFloat(517.0!, 0.0!)
        Me.c2Elim.Name = "c2Elim"
        Me.c2Elim.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2Elim.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
        Me.c2Elim.Text = "c2Elim"
        Me.c2Elim.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.c1Elim.BackColor = System.Drawing.Color.Transparent
        Me.c1Elim.CanGrow = False
        Me.c1Elim.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_elimination_period")})
        Me.c1Elim.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1Elim.KeepTogether = True
        Me.c1Elim.LocationFloat = New DevExpress.Utils.PointFloat(308.0!, 0.0!)
        Me.c1Elim.Name = "c1Elim"
        Me.c1Elim.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1Elim.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
        Me.c1Elim.Text = "c1Elim"
        Me.c1Elim.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.hdrElim.CanGrow = False
        Me.hdrElim.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_elimination_period")})
        Me.hdrElim.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrElim.KeepTogether = True
        Me.hdrElim.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrElim.Name = "hdrElim"
        Me.hdrElim.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrElim.SizeF = New System.Drawing.SizeF(292.0!, 16.0!)
        Me.hdrElim.Text = "hdrElim"
        Me.hdrElim.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.band52Pay.BorderWidth = 0
        Me.band52Pay.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.combinedpay52, Me.c2pay52, Me.c1pay52, Me.hdr52pay})
        Me.band52Pay.HeightF = 16.0!
        Me.band52Pay.Level = 2
        Me.band52Pay.Name = "band52Pay"
        Me.band52Pay.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.band52Pay.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.combinedpay52.CanGrow = False
        Me.combinedpay52.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.combined_pay_52_payments_premium", "{0:#,##0.00}")})
        Me.combinedpay52.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combinedpay52.KeepTogether = True
        Me.combinedpay52.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 0.0!)
        Me.combinedpay52.Name = "combinedpay52"
        Me.combinedpay52.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.combinedpay52.SizeF = New System.Drawing.SizeF(130.0!, 16.0!)
        Me.combinedpay52.Text = "combinedpay52"
        Me.combinedpay52.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.c2pay52.CanGrow = False
        Me.c2pay52.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_pay_52_payments_premium", "{0:#,##0.00}")})
        Me.c2pay52.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2pay52.KeepTogether = True
        Me.c2pay52.LocationFloat = New DevExpress.Utils.PointFloat(492.0!, 0.0!)
        Me.c2pay52.Name = "c2pay52"
        Me.c2pay52.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2pay52.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c2pay52.Text = "c2pay52"
        Me.c2pay52.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.c1pay52.CanGrow = False
        Me.c1pay52.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_pay_52_payments_premium", "{0:#,##0.00}")})
        Me.c1pay52.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1pay52.KeepTogether = True
        Me.c1pay52.LocationFloat = New DevExpress.Utils.PointFloat(308.0!, 0.0!)
        Me.c1pay52.Name = "c1pay52"
        Me.c1pay52.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1pay52.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c1pay52.Text = "c1pay52"
        Me.c1pay52.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.hdr52pay.CanGrow = False
        Me.hdr52pay.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_52_payments_premium")})
        Me.hdr52pay.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdr52pay.KeepTogether = True
        Me.hdr52pay.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdr52pay.Name = "hdr52pay"
        Me.hdr52pay.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdr52pay.SizeF = New System.Drawing.SizeF(275.0!, 16.0!)
        Me.hdr52pay.Text = "hdr52pay"
        Me.hdr52pay.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.band26Pay.BorderWidth = 0
        Me.band26Pay.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.combinedpay26, Me.c2pay26, Me.c1pay26, Me.hdr26pay})
        Me.band26Pay.HeightF = 16.0!
        Me.band26Pay.Level = 3
        Me.band26Pay.Name = "band26Pay"
        Me.band26Pay.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.band26Pay.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.combinedpay26.CanGrow = False
        Me.combinedpay26.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.combined_pay_26_payments_premium", "{0:#,##0.00}")})
        Me.combinedpay26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combinedpay26.KeepTogether = True
        Me.combinedpay26.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 0.0!)
        Me.combinedpay26.Name = "combinedpay26"
        Me.combinedpay26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.combinedpay26.SizeF = New System.Drawing.SizeF(130.0!, 16.0!)
        Me.combinedpay26.Text = "combinedpay26"
        Me.combinedpay26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.c2pay26.CanGrow = False
        Me.c2pay26.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_pay_26_payments_premium", "{0:#,##0.00}")})
        Me.c2pay26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2pay26.KeepTogether = True
        Me.c2pay26.LocationFloat = New DevExpress.Utils.PointFloat(492.0!, 0.0!)
        Me.c2pay26.Name = "c2pay26"
        Me.c2pay26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2pay26.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c2pay26.Text = "c2pay26"
        Me.c2pay26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.c1pay26.CanGrow = False
        Me.c1pay26.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_pay_26_payments_premium", "{0:#,##0.00}")})
        Me.c1pay26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1pay26.KeepTogether = True
        Me.c1pay26.LocationFloat = New DevExpress.Utils.PointFloat(308.0!, 0.0!)
        Me.c1pay26.Name = "c1pay26"
        Me.c1pay26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1pay26.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c1pay26.Text = "c1pay26"
        Me.c1pay26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.hdr26pay.CanGrow = False
        Me.hdr26pay.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_26_payments_premium")})
        Me.hdr26pay.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdr26pay.KeepTogether = True
        Me.hdr26pay.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdr26pay.Name = "hdr26pay"
        Me.hdr26pay.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdr26pay.SizeF = New System.Drawing.SizeF(275.0!, 16.0!)
        Me.hdr26pay.Text = "hdr26pay"
        Me.hdr26pay.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.band24Pay.BorderWidth = 0
        Me.band24Pay.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.combinedpay24, Me.c2pay24, Me.c1pay24, Me.hdr24pay})
        Me.band24Pay.HeightF = 16.0!
        Me.band24Pay.Level = 4
        Me.band24Pay.Name = "band24Pay"
        Me.band24Pay.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.band24Pay.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.combinedpay24.CanGrow = False
        Me.combinedpay24.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.combined_pay_24_payments_premium", "{0:#,##0.00}")})
        Me.combinedpay24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combinedpay24.KeepTogether = True
        Me.combinedpay24.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 0.0!)
        Me.combinedpay24.Name = "combinedpay24"
        Me.combinedpay24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.combinedpay24.SizeF = New System.Drawing.SizeF(130.0!, 16.0!)
        Me.combinedpay24.Text = "combinedpay24"
        Me.combinedpay24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.c2pay24.CanGrow = False
        Me.c2pay24.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_pay_24_payments_premium", "{0:#,##0.00}")})
        Me.c2pay24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2pay24.KeepTogether = True
        Me.c2pay24.LocationFloat = New DevExpress.Utils.PointFloat(492.0!, 0.0!)
        Me.c2pay24.Name = "c2pay24"
        Me.c2pay24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2pay24.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c2pay24.Text = "c2pay24"
        Me.c2pay24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.c1pay24.CanGrow = False
        Me.c1pay24.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_pay_24_payments_premium", "{0:#,##0.00}")})
        Me.c1pay24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1pay24.KeepTogether = True
        Me.c1pay24.LocationFloat = New DevExpress.Utils.PointFloat(308.0!, 0.0!)
        Me.c1pay24.Name = "c1pay24"
        Me.c1pay24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1pay24.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c1pay24.Text = "c1pay24"
        Me.c1pay24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.hdr24pay.CanGrow = False
        Me.hdr24pay.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_24_payments_premium")})
        Me.hdr24pay.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdr24pay.KeepTogether = True
        Me.hdr24pay.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdr24pay.Name = "hdr24pay"
        Me.hdr24pay.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdr24pay.SizeF = New System.Drawing.SizeF(275.0!, 16.0!)
        Me.hdr24pay.Text = "hdr24pay"
        Me.hdr24pay.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.band11Pay.BorderWidth = 0
        Me.band11Pay.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.combinedpay11, Me.c2pay11, Me.c1pay11, Me.hdr11pay})
        Me.band11Pay.HeightF = 16.0!
        Me.band11Pay.Level = 5
        Me.band11Pay.Name = "band11Pay"
        Me.band11Pay.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.band11Pay.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.combinedpay11.CanGrow = False
        Me.combinedpay11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.combined_pay_11_payments_premium", "{0:#,##0.00}")})
        Me.combinedpay11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combinedpay11.KeepTogether = True
        Me.combinedpay11.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 0.0!)
        Me.combinedpay11.Name = "combinedpay11"
        Me.combinedpay11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.combinedpay11.SizeF = New System.Drawing.SizeF(130.0!, 16.0!)
        Me.combinedpay11.Text = "combinedpay11"
        Me.combinedpay11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.c2pay11.CanGrow = False
        Me.c2pay11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_pay_11_payments_premium", "{0:#,##0.00}")})
        Me.c2pay11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2pay11.KeepTogether = True
        Me.c2pay11.LocationFloat = New DevExpress.Utils.PointFloat(492.0!, 0.0!)
        Me.c2pay11.Name = "c2pay11"
        Me.c2pay11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2pay11.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c2pay11.Text = "c2pay11"
        Me.c2pay11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.c1pay11.CanGrow = False
        Me.c1pay11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_pay_11_payments_premium", "{0:#,##0.00}")})
        Me.c1pay11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1pay11.KeepTogether = True
        Me.c1pay11.LocationFloat = New DevExpress.Utils.PointFloat(308.0!, 0.0!)
        Me.c1pay11.Name = "c1pay11"
        Me.c1pay11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1pay11.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c1pay11.Text = "c1pay11"
        Me.c1pay11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.hdr11pay.CanGrow = False
        Me.hdr11pay.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_11_payments_premium")})
        Me.hdr11pay.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdr11pay.KeepTogether = True
        Me.hdr11pay.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdr11pay.Name = "hdr11pay"
        Me.hdr11pay.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdr11pay.SizeF = New System.Drawing.SizeF(275.0!, 16.0!)
        Me.hdr11pay.Text = "hdr11pay"
        Me.hdr11pay.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.band10Pay.BorderWidth = 0
        Me.band10Pay.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.combinedpay10, Me.c2pay10, Me.c1pay10, Me.hdr10pay})
        Me.band10Pay.HeightF = 16.0!
        Me.band10Pay.Level = 6
        Me.band10Pay.Name = "band10Pay"
        Me.band10Pay.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.band10Pay.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.combinedpay10.CanGrow = False
        Me.combinedpay10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.combined_pay_10_payments_premium", "{0:#,##0.00}")})
        Me.combinedpay10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combinedpay10.KeepTogether = True
        Me.combinedpay10.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 0.0!)
        Me.combinedpay10.Name = "combinedpay10"
        Me.combinedpay10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.combinedpay10.SizeF = New System.Drawing.SizeF(130.0!, 16.0!)
        Me.combinedpay10.Text = "combinedpay10"
        Me.combinedpay10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.c2pay10.CanGrow = False
        Me.c2pay10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_pay_10_payments_premium", "{0:#,##0.00}")})
        Me.c2pay10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2pay10.KeepTogether = True
        Me.c2pay10.LocationFloat = New DevExpress.Utils.PointFloat(492.0!, 0.0!)
        Me.c2pay10.Name = "c2pay10"
        Me.c2pay10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2pay10.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c2pay10.Text = "c2pay10"
        Me.c2pay10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.c1pay10.CanGrow = False
        Me.c1pay10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_pay_10_payments_premium", "{0:#,##0.00}")})
        Me.c1pay10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1pay10.KeepTogether = True
        Me.c1pay10.LocationFloat = New DevExpress.Utils.PointFloat(308.0!, 0.0!)
        Me.c1pay10.Name = "c1pay10"
        Me.c1pay10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1pay10.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c1pay10.Text = "c1pay10"
        Me.c1pay10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.hdr10pay.CanGrow = False
        Me.hdr10pay.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_10_payments_premium")})
        Me.hdr10pay.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdr10pay.KeepTogether = True
        Me.hdr10pay.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdr10pay.Name = "hdr10pay"
        Me.hdr10pay.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdr10pay.SizeF = New System.Drawing.SizeF(275.0!, 16.0!)
        Me.hdr10pay.Text = "hdr10pay"
        Me.hdr10pay.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.band9Pay.BorderWidth = 0
        Me.band9Pay.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.combinedpay9, Me.c2pay9, Me.c1pay9, Me.hdr9pay})
        Me.band9Pay.HeightF = 16.0!
        Me.band9Pay.Level = 7
        Me.band9Pay.Name = "band9Pay"
        Me.band9Pay.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.band9Pay.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.combinedpay9.CanGrow = False
        Me.combinedpay9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.combined_pay_9_payments_premium", "{0:#,##0.00}")})
        Me.combinedpay9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combinedpay9.KeepTogether = True
        Me.combinedpay9.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 0.0!)
        Me.combinedpay9.Name = "combinedpay9"
        Me.combinedpay9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.combinedpay9.SizeF = New System.Drawing.SizeF(130.0!, 16.0!)
        Me.combinedpay9.Text = "combinedpay9"
        Me.combinedpay9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.c2pay9.CanGrow = False
        Me.c2pay9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_pay_9_payments_premium", "{0:#,##0.00}")})
        Me.c2pay9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2pay9.KeepTogether = True
        Me.c2pay9.LocationFloat = New DevExpress.Utils.PointFloat(492.0!, 0.0!)
        Me.c2pay9.Name = "c2pay9"
        Me.c2pay9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2pay9.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c2pay9.Text = "c2pay9"
        Me.c2pay9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.c1pay9.CanGrow = False
        Me.c1pay9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_pay_9_payments_premium", "{0:#,##0.00}")})
        Me.c1pay9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1pay9.KeepTogether = True
        Me.c1pay9.LocationFloat = New DevExpress.Utils.PointFloat(308.0!, 0.0!)
        Me.c1pay9.Name = "c1pay9"
        Me.c1pay9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1pay9.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c1pay9.Text = "c1pay9"
        Me.c1pay9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.hdr9pay.CanGrow = False
        Me.hdr9pay.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_9_payments_premium")})
        Me.hdr9pay.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdr9pay.KeepTogether = True
        Me.hdr9pay.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdr9pay.Name = "hdr9pay"
        Me.hdr9pay.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdr9pay.SizeF = New System.Drawing.SizeF(275.0!, 16.0!)
        Me.hdr9pay.Text = "hdr9pay"
        Me.hdr9pay.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.bandMonthly.BorderWidth = 0
        Me.bandMonthly.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.combinedmonthly, Me.c2monthly, Me.c1monthly, Me.hdrMonthly})
        Me.bandMonthly.HeightF = 16.0!
        Me.bandMonthly.Level = 8
        Me.bandMonthly.Name = "bandMonthly"
        Me.bandMonthly.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandMonthly.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.combinedmonthly.CanGrow = False
    End Sub

End Class
