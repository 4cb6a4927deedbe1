Partial Public Class report_quote
    Inherits DevExpress.XtraReports.UI.XtraReport

    '''<summary>
    ''' Required method for Designer support - do not modify
    ''' the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(report_quote))
        '
        'hdrMarriageDiscountValue
        '
        Me.hdrMarriageDiscountValue.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrMarriageDiscountValue.Name = "hdrMarriageDiscountValue"
        Me.hdrMarriageDiscountValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrMarriageDiscountValue.SizeF = New System.Drawing.SizeF(292.0!, 16.0!)
        Me.hdrMarriageDiscountValue.Text = "hdrMarriageDiscountValue"
        Me.hdrMarriageDiscountValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'discountDisclaimer
        '
        Me.discountDisclaimer.CanGrow = False
        Me.discountDisclaimer.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.disclaimer_footer_2")})
        Me.discountDisclaimer.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.discountDisclaimer.KeepTogether = True
        Me.discountDisclaimer.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 12.0!)
        Me.discountDisclaimer.Name = "discountDisclaimer"
        Me.discountDisclaimer.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.discountDisclaimer.SizeF = New System.Drawing.SizeF(780.0!, 32.0!)
        Me.discountDisclaimer.Text = "** The total premium quoted and the total discounts quoted are accurate. However," & _
            " individual discount amounts are estimates and are shown for illustrative purpo" & _
            "ses only."
        Me.discountDisclaimer.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'discountFooter
        '
        Me.discountFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.discountDisclaimer})
        Me.discountFooter.HeightF = 44.0!
        Me.discountFooter.Name = "discountFooter"
        Me.discountFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.discountFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'monthlyHhcFooter
        '
        Me.monthlyHhcFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.monthlyHHCdisclaimer})
        Me.monthlyHhcFooter.HeightF = 44.0!
        Me.monthlyHhcFooter.Level = 1
        Me.monthlyHhcFooter.Name = "monthlyHhcFooter"
        Me.monthlyHhcFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.monthlyHhcFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'monthlyHHCdisclaimer
        '
        Me.monthlyHHCdisclaimer.CanGrow = False
        Me.monthlyHHCdisclaimer.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.disclaimer_footer_1")})
        Me.monthlyHHCdisclaimer.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.monthlyHHCdisclaimer.KeepTogether = True
        Me.monthlyHHCdisclaimer.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 12.0!)
        Me.monthlyHHCdisclaimer.Name = "monthlyHHCdisclaimer"
        Me.monthlyHHCdisclaimer.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.monthlyHHCdisclaimer.SizeF = New System.Drawing.SizeF(780.0!, 32.0!)
        Me.monthlyHHCdisclaimer.Text = resources.GetString("monthlyHHCdisclaimer.Text")
        Me.monthlyHHCdisclaimer.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandPartnership
        '
        Me.bandPartnership.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2partnership, Me.c1partnership, Me.hdrPartnership})
        Me.bandPartnership.HeightF = 16.0!
        Me.bandPartnership.Level = 40
        Me.bandPartnership.Name = "bandPartnership"
        Me.bandPartnership.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandPartnership.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c2partnership
        '
        Me.c2partnership.CanGrow = False
        Me.c2partnership.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_partnership")})
        Me.c2partnership.KeepTogether = True
        Me.c2partnership.LocationFloat = New DevExpress.Utils.PointFloat(517.0!, 0.0!)
        Me.c2partnership.Name = "c2partnership"
        Me.c2partnership.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2partnership.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
        Me.c2partnership.Text = "c2partnership"
        Me.c2partnership.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c1partnership
        '
        Me.c1partnership.CanGrow = False
        Me.c1partnership.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_partnership")})
        Me.c1partnership.KeepTogether = True
        Me.c1partnership.LocationFloat = New DevExpress.Utils.PointFloat(308.0!, 0.0!)
        Me.c1partnership.Name = "c1partnership"
        Me.c1partnership.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1partnership.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
        Me.c1partnership.Text = "c1partnership"
        Me.c1partnership.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'hdrPartnership
        '
        Me.hdrPartnership.CanGrow = False
        Me.hdrPartnership.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_partnership")})
        Me.hdrPartnership.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.hdrPartnership.KeepTogether = True
        Me.hdrPartnership.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrPartnership.Name = "hdrPartnership"
        Me.hdrPartnership.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrPartnership.SizeF = New System.Drawing.SizeF(292.0!, 16.0!)
        Me.hdrPartnership.Text = "hdrPartnership"
        Me.hdrPartnership.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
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
        'report_quote
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.bandPageHeader, Me.bandPageFooter, Me.bandOptionalReturnOfPremium, Me.bandOptionalRestoration, Me.bandOptionalRateGuarantee, Me.bandOptionalSpouseWaiver, Me.bandOptionalSpouseSecurity, Me.bandOptionalSpouseShared, Me.bandOptionalWaiverOfElimination, Me.bandOptionalMonthlyHHC, Me.bandOptionalFeaturesHeader, Me.bandClient2FutureBenefits, Me.bandClient1FutureBenefits, Me.bandInflationProtection, Me.bandInflationProtectionHeader, Me.bandBasicHHC, Me.bandProfessionalHHC, Me.bandAssistedLiving, Me.bandNursingHome, Me.bandBenefitMultiplier, Me.bandMaximumLifetime, Me.bandRateClassification, Me.bandPlanDesignHeader, Me.bandOptionalNonforfeiture, Me.bandElimination, Me.band52Pay, Me.band26Pay, Me.band24Pay, Me.band11Pay, Me.band10Pay, Me.band9Pay, Me.bandMonthly, Me.bandQuarterly, Me.bandSemi, Me.bandAnnual, Me.bandCollect, Me.bandModalPremium, Me.bandRateDiscount, Me.bandHouseholdDiscount, Me.bandGroupDiscount, Me.bandPremiumPay, Me.bandTotalPremiumHeader, Me.bandOptionalCash, Me.bandOptionalIndemnity, Me.bandOptionalWar, Me.bandOptionalDoubleProf, Me.bandOptionalInjury, Me.bandOtherModes, Me.bandFutureBenefitsHeader, Me.bandHouseholdValues, Me.discountFooter, Me.monthlyHhcFooter, Me.bandPartnership, Me.TopMarginBand1, Me.BottomMarginBand1})
        Me.DataMember = "quotePage"
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(35, 35, 35, 35)
        Me.Version = "11.1"
        CType(Me.c2table, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c1table, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
