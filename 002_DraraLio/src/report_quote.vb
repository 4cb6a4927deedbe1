Partial Public Class report_quote
    Inherits DevExpress.XtraReports.UI.XtraReport

#Region " Designer generated code"

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        '
        'c2WaiverOfElim
        '
        Me.c2WaiverOfElim.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2WaiverOfElim.KeepTogether = True
        Me.c2WaiverOfElim.LocationFloat = New DevExpress.Utils.PointFloat(517.0!, 0.0!)
        Me.c2WaiverOfElim.Name = "c2WaiverOfElim"
        Me.c2WaiverOfElim.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2WaiverOfElim.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
        Me.c2WaiverOfElim.Text = "c2WaiverOfElim"
        Me.c2WaiverOfElim.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c1WaiverOfElim
        '
        Me.c1WaiverOfElim.CanGrow = False
        Me.c1WaiverOfElim.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_waiver_of_elimination")})
        Me.c1WaiverOfElim.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1WaiverOfElim.KeepTogether = True
        Me.c1WaiverOfElim.LocationFloat = New DevExpress.Utils.PointFloat(308.0!, 0.0!)
        Me.c1WaiverOfElim.Name = "c1WaiverOfElim"
        Me.c1WaiverOfElim.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1WaiverOfElim.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
        Me.c1WaiverOfElim.Text = "c1WaiverOfElim"
        Me.c1WaiverOfElim.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'hdrWaiverOfElim
        '
        Me.hdrWaiverOfElim.CanGrow = False
        Me.hdrWaiverOfElim.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_waiver_of_elimination")})
        Me.hdrWaiverOfElim.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrWaiverOfElim.KeepTogether = True
        Me.hdrWaiverOfElim.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrWaiverOfElim.Name = "hdrWaiverOfElim"
        Me.hdrWaiverOfElim.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrWaiverOfElim.SizeF = New System.Drawing.SizeF(292.0!, 16.0!)
        Me.hdrWaiverOfElim.Text = "hdrWaiverOfElim"
        Me.hdrWaiverOfElim.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandOptionalMonthlyHHC
        '
        Me.bandOptionalMonthlyHHC.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2MonthlyHhc, Me.c1MonthlyHhc, Me.hdrMonthlyHhc})
        Me.bandOptionalMonthlyHHC.HeightF = 16.0!
        Me.bandOptionalMonthlyHHC.Level = 33
        Me.bandOptionalMonthlyHHC.Name = "bandOptionalMonthlyHHC"
        Me.bandOptionalMonthlyHHC.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandOptionalMonthlyHHC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c2MonthlyHhc
        '
        Me.c2MonthlyHhc.CanGrow = False
        Me.c2MonthlyHhc.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_monthly_home_health_care")})
        Me.c2MonthlyHhc.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2MonthlyHhc.KeepTogether = True
        Me.c2MonthlyHhc.LocationFloat = New DevExpress.Utils.PointFloat(517.0!, 0.0!)
        Me.c2MonthlyHhc.Name = "c2MonthlyHhc"
        Me.c2MonthlyHhc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2MonthlyHhc.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
        Me.c2MonthlyHhc.Text = "c2MonthlyHhc"
        Me.c2MonthlyHhc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c1MonthlyHhc
        '
        Me.c1MonthlyHhc.BackColor = System.Drawing.Color.Transparent
        Me.c1MonthlyHhc.CanGrow = False
        Me.c1MonthlyHhc.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_monthly_home_health_care")})
        Me.c1MonthlyHhc.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1MonthlyHhc.KeepTogether = True
        Me.c1MonthlyHhc.LocationFloat = New DevExpress.Utils.PointFloat(308.0!, 0.0!)
        Me.c1MonthlyHhc.Name = "c1MonthlyHhc"
        Me.c1MonthlyHhc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1MonthlyHhc.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
        Me.c1MonthlyHhc.Text = "c1MonthlyHhc"
        Me.c1MonthlyHhc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'hdrMonthlyHhc
        '
        Me.hdrMonthlyHhc.CanGrow = False
        Me.hdrMonthlyHhc.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_monthly_home_health_care")})
        Me.hdrMonthlyHhc.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrMonthlyHhc.KeepTogether = True
        Me.hdrMonthlyHhc.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrMonthlyHhc.Name = "hdrMonthlyHhc"
        Me.hdrMonthlyHhc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrMonthlyHhc.SizeF = New System.Drawing.SizeF(292.0!, 16.0!)
        Me.hdrMonthlyHhc.Text = "hdrMonthlyHhc"
        Me.hdrMonthlyHhc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandOptionalFeaturesHeader
        '
        Me.bandOptionalFeaturesHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.mainhdrOptional})
        Me.bandOptionalFeaturesHeader.HeightF = 19.0!
        Me.bandOptionalFeaturesHeader.Level = 34
        Me.bandOptionalFeaturesHeader.Name = "bandOptionalFeaturesHeader"
        Me.bandOptionalFeaturesHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandOptionalFeaturesHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'mainhdrOptional
        '
        Me.mainhdrOptional.BackColor = System.Drawing.Color.Black
        Me.mainhdrOptional.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.mainhdrOptional.CanGrow = False
        Me.mainhdrOptional.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.mainheader_optional_features")})
        Me.mainhdrOptional.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.mainhdrOptional.ForeColor = System.Drawing.Color.White
        Me.mainhdrOptional.KeepTogether = True
        Me.mainhdrOptional.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.mainhdrOptional.Name = "mainhdrOptional"
        Me.mainhdrOptional.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.mainhdrOptional.SizeF = New System.Drawing.SizeF(780.0!, 19.0!)
        Me.mainhdrOptional.Text = "mainhdrOptional"
        Me.mainhdrOptional.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'bandClient2FutureBenefits
        '
        Me.bandClient2FutureBenefits.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2table})
        Me.bandClient2FutureBenefits.HeightF = 51.0!
        Me.bandClient2FutureBenefits.Level = 35
        Me.bandClient2FutureBenefits.Name = "bandClient2FutureBenefits"
        Me.bandClient2FutureBenefits.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandClient2FutureBenefits.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c2table
        '
        Me.c2table.Borders = DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Top
        Me.c2table.KeepTogether = True
        Me.c2table.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.c2table.Name = "c2table"
        Me.c2table.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.c2table.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.rc2hdr, Me.rc2max, Me.rc2daily})
        Me.c2table.SizeF = New System.Drawing.SizeF(780.0!, 51.0!)
        Me.c2table.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'rc2hdr
        '
        Me.rc2hdr.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cc2nameandage, Me.cc2hdryears1, Me.cc2hdryears2, Me.cc2hdryears3, Me.cc2hdryears4, Me.cc2hdryears5, Me.cc2hdryears6})
        Me.rc2hdr.Name = "rc2hdr"
        Me.rc2hdr.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.rc2hdr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.rc2hdr.Weight = 0.3333333333333333R
        '
        'cc2nameandage
        '
        Me.cc2nameandage.CanGrow = False
        Me.cc2nameandage.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_name_and_age")})
        Me.cc2nameandage.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cc2nameandage.Name = "cc2nameandage"
        Me.cc2nameandage.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cc2nameandage.Text = "XrTableCell1"
        Me.cc2nameandage.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cc2nameandage.Weight = 0.30769230769230771R
        '
        'cc2hdryears1
        '
        Me.cc2hdryears1.CanGrow = False
        Me.cc2hdryears1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_future_value_years_1")})
        Me.cc2hdryears1.Name = "cc2hdryears1"
        Me.cc2hdryears1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cc2hdryears1.Text = "XrTableCell5"
        Me.cc2hdryears1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cc2hdryears1.Weight = 0.11538461538461539R
        '
        'cc2hdryears2
        '
        Me.cc2hdryears2.CanGrow = False
        Me.cc2hdryears2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_future_value_years_2")})
        Me.cc2hdryears2.Name = "cc2hdryears2"
        Me.cc2hdryears2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cc2hdryears2.Text = "XrTableCell2"
        Me.cc2hdryears2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cc2hdryears2.Weight = 0.11538461538461539R
        '
        'cc2hdryears3
        '
        Me.cc2hdryears3.CanGrow = False
        Me.cc2hdryears3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_future_value_years_3")})
        Me.cc2hdryears3.Name = "cc2hdryears3"
        Me.cc2hdryears3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cc2hdryears3.Text = "XrTableCell7"
        Me.cc2hdryears3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cc2hdryears3.Weight = 0.11538461538461539R
        '
        'cc2hdryears4
        '
        Me.cc2hdryears4.CanGrow = False
        Me.cc2hdryears4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_future_value_years_4")})
        Me.cc2hdryears4.Name = "cc2hdryears4"
        Me.cc2hdryears4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cc2hdryears4.Text = "XrTableCell4"
        Me.cc2hdryears4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cc2hdryears4.Weight = 0.11538461538461539R
        '
        'cc2hdryears5
        '
        Me.cc2hdryears5.CanGrow = False
        Me.cc2hdryears5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_future_value_years_5")})
        Me.cc2hdryears5.Name = "cc2hdryears5"
        Me.cc2hdryears5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cc2hdryears5.Text = "XrTableCell6"
        Me.cc2hdryears5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cc2hdryears5.Weight = 0.11538461538461539R
        '
        'cc2hdryears6
        '
        Me.cc2hdryears6.CanGrow = False
        Me.cc2hdryears6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_future_value_years_6")})
        Me.cc2hdryears6.Name = "cc2hdryears6"
        Me.cc2hdryears6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cc2hdryears6.Text = "XrTableCell3"
        Me.cc2hdryears6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cc2hdryears6.Weight = 0.11538461538461539R
        '
        'rc2max
        '
        Me.rc2max.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cc2hdrmaxben, Me.cc2maxyears1, Me.cc2maxyears2, Me.cc2maxyears3, Me.cc2maxyears4, Me.cc2maxyears5, Me.cc2maxyears6})
        Me.rc2max.Name = "rc2max"
        Me.rc2max.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.rc2max.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.rc2max.Weight = 0.3333333333333333R
        '
        'cc2hdrmaxben
        '
        Me.cc2hdrmaxben.CanGrow = False
        Me.cc2hdrmaxben.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.mainheader_future_value_max_benefit")})
        Me.cc2hdrmaxben.Name = "cc2hdrmaxben"
        Me.cc2hdrmaxben.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cc2hdrmaxben.Text = "XrTableCell8"
        Me.cc2hdrmaxben.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cc2hdrmaxben.Weight = 0.30769230769230771R
        '
        'cc2maxyears1
        '
        Me.cc2maxyears1.CanGrow = False
        Me.cc2maxyears1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_future_value_max_years_1", "{0:$#,###}")})
        Me.cc2maxyears1.Name = "cc2maxyears1"
        Me.cc2maxyears1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cc2maxyears1.Text = "XrTableCell9"
        Me.cc2maxyears1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cc2maxyears1.Weight = 0.11538461538461539R
        '
        'cc2maxyears2
        '
        Me.cc2maxyears2.CanGrow = False
        Me.cc2maxyears2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_future_value_max_years_2", "{0:$#,###}")})
        Me.cc2maxyears2.Name = "cc2maxyears2"
        Me.cc2maxyears2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cc2maxyears2.Text = "XrTableCell10"
        Me.cc2maxyears2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cc2maxyears2.Weight = 0.11538461538461539R
        '
        'cc2maxyears3
        '
        Me.cc2maxyears3.CanGrow = False
        Me.cc2maxyears3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_future_value_max_years_3", "{0:$#,###}")})
        Me.cc2maxyears3.Name = "cc2maxyears3"
        Me.cc2maxyears3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cc2maxyears3.Text = "XrTableCell11"
        Me.cc2maxyears3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cc2maxyears3.Weight = 0.11538461538461539R
        '
        'cc2maxyears4
        '
        Me.cc2maxyears4.CanGrow = False
        Me.cc2maxyears4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_future_value_max_years_4", "{0:$#,###}")})
        Me.cc2maxyears4.Name = "cc2maxyears4"
        Me.cc2maxyears4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cc2maxyears4.Text = "XrTableCell12"
        Me.cc2maxyears4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cc2maxyears4.Weight = 0.11538461538461539R
        '
        'cc2maxyears5
        '
        Me.cc2maxyears5.CanGrow = False
        Me.cc2maxyears5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_future_value_max_years_5", "{0:$#,###}")})
        Me.cc2maxyears5.Name = "cc2maxyears5"
        Me.cc2maxyears5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cc2maxyears5.Text = "XrTableCell13"
        Me.cc2maxyears5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cc2maxyears5.Weight = 0.11538461538461539R
        '
        'cc2maxyears6
        '
        Me.cc2maxyears6.CanGrow = False
        Me.cc2maxyears6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_future_value_max_years_6", "{0:$#,###}")})
        Me.cc2maxyears6.Name = "cc2maxyears6"
        Me.cc2maxyears6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cc2maxyears6.Text = "XrTableCell14"
        Me.cc2maxyears6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cc2maxyears6.Weight = 0.11538461538461539R
        '
        'rc2daily
        '
        Me.rc2daily.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cc2hdrmaxdaily, Me.cc2dailyyears1, Me.cc2dailyyears2, Me.cc2dailyyears3, Me.cc2dailyyears4, Me.cc2dailyyears5, Me.cc2dailyyears6})
        Me.rc2daily.Name = "rc2daily"
        Me.rc2daily.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.rc2daily.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.rc2daily.Weight = 0.3333333333333333R
        '
        'cc2hdrmaxdaily
        '
        Me.cc2hdrmaxdaily.CanGrow = False
        Me.cc2hdrmaxdaily.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.mainheader_future_value_daily_benefit")})
        Me.cc2hdrmaxdaily.Name = "cc2hdrmaxdaily"
        Me.cc2hdrmaxdaily.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cc2hdrmaxdaily.Text = "XrTableCell15"
        Me.cc2hdrmaxdaily.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cc2hdrmaxdaily.Weight = 0.30769230769230771R
        '
        'cc2dailyyears1
        '
        Me.cc2dailyyears1.CanGrow = False
        Me.cc2dailyyears1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_future_value_daily_years_1", "{0:$#,###}")})
        Me.cc2dailyyears1.Name = "cc2dailyyears1"
        Me.cc2dailyyears1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cc2dailyyears1.Text = "XrTableCell16"
        Me.cc2dailyyears1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cc2dailyyears1.Weight = 0.11538461538461539R
        '
        'cc2dailyyears2
        '
        Me.cc2dailyyears2.CanGrow = False
        Me.cc2dailyyears2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_future_value_daily_years_2", "{0:$#,###}")})
        Me.cc2dailyyears2.Name = "cc2dailyyears2"
        Me.cc2dailyyears2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cc2dailyyears2.Text = "XrTableCell17"
        Me.cc2dailyyears2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cc2dailyyears2.Weight = 0.11538461538461539R
        '
        'cc2dailyyears3
        '
        Me.cc2dailyyears3.CanGrow = False
        Me.cc2dailyyears3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_future_value_daily_years_3", "{0:$#,###}")})
        Me.cc2dailyyears3.Name = "cc2dailyyears3"
        Me.cc2dailyyears3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cc2dailyyears3.Text = "XrTableCell18"
        Me.cc2dailyyears3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cc2dailyyears3.Weight = 0.11538461538461539R
        '
        'cc2dailyyears4
        '
        Me.cc2dailyyears4.CanGrow = False
        Me.cc2dailyyears4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_future_value_daily_years_4", "{0:$#,###}")})
        Me.cc2dailyyears4.Name = "cc2dailyyears4"
        Me.cc2dailyyears4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cc2dailyyears4.Text = "XrTableCell19"
        Me.cc2dailyyears4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cc2dailyyears4.Weight = 0.11538461538461539R
        '
        'cc2dailyyears5
        '
        Me.cc2dailyyears5.CanGrow = False
        Me.cc2dailyyears5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_future_value_daily_years_5", "{0:$#,###}")})
        Me.cc2dailyyears5.Name = "cc2dailyyears5"
        Me.cc2dailyyears5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cc2dailyyears5.Text = "XrTableCell20"
        Me.cc2dailyyears5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cc2dailyyears5.Weight = 0.11538461538461539R
        '
        'cc2dailyyears6
        '
        Me.cc2dailyyears6.CanGrow = False
        Me.cc2dailyyears6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_future_value_daily_years_6", "{0:$#,###}")})
        Me.cc2dailyyears6.Name = "cc2dailyyears6"
        Me.cc2dailyyears6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cc2dailyyears6.Text = "XrTableCell21"
        Me.cc2dailyyears6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cc2dailyyears6.Weight = 0.11538461538461539R
        '
        'bandClient1FutureBenefits
        '
        Me.bandClient1FutureBenefits.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c1table})
        Me.bandClient1FutureBenefits.HeightF = 51.0!
        Me.bandClient1FutureBenefits.Level = 36
        Me.bandClient1FutureBenefits.Name = "bandClient1FutureBenefits"
        Me.bandClient1FutureBenefits.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandClient1FutureBenefits.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c1table
        '
        Me.c1table.Borders = DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Top
        Me.c1table.KeepTogether = True
        Me.c1table.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.c1table.Name = "c1table"
        Me.c1table.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.c1table.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.rc1hdr, Me.rc1max, Me.rc1daily})
        Me.c1table.SizeF = New System.Drawing.SizeF(780.0!, 51.0!)
        Me.c1table.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'rc1hdr
        '
        Me.rc1hdr.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cc1nameandage, Me.cc1hdryears1, Me.cc1hdryears2, Me.cc1hdryears3, Me.cc1hdryears4, Me.cc1hdryears5, Me.cc1hdryears6})
        Me.rc1hdr.Name = "rc1hdr"
        Me.rc1hdr.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.rc1hdr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.rc1hdr.Weight = 0.3333333333333333R
        '
        'cc1nameandage
        '
        Me.cc1nameandage.CanGrow = False
        Me.cc1nameandage.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_name_and_age")})
        Me.cc1nameandage.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cc1nameandage.Name = "cc1nameandage"
        Me.cc1nameandage.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cc1nameandage.Text = "XrTableCell1"
        Me.cc1nameandage.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cc1nameandage.Weight = 0.30769230769230771R
        '
        'cc1hdryears1
        '
        Me.cc1hdryears1.CanGrow = False
        Me.cc1hdryears1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_future_value_years_1", "{0:$#,###}")})
        Me.cc1hdryears1.Name = "cc1hdryears1"
        Me.cc1hdryears1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cc1hdryears1.Text = "XrTableCell5"
        Me.cc1hdryears1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cc1hdryears1.Weight = 0.11538461538461539R
        '
        'cc1hdryears2
        '
        Me.cc1hdryears2.CanGrow = False
        Me.cc1hdryears2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_future_value_years_2", "{0:$#,###}")})
        Me.cc1hdryears2.Name = "cc1hdryears2"
        Me.cc1hdryears2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cc1hdryears2.Text = "XrTableCell2"
        Me.cc1hdryears2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cc1hdryears2.Weight = 0.11538461538461539R
        '
        'cc1hdryears3
        '
        Me.cc1hdryears3.CanGrow = False
        Me.cc1hdryears3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_future_value_years_3", "{0:$#,###}")})
        Me.cc1hdryears3.Name = "cc1hdryears3"
        Me.cc1hdryears3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cc1hdryears3.Text = "XrTableCell7"
        Me.cc1hdryears3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cc1hdryears3.Weight = 0.11538461538461539R
        '
        'cc1hdryears4
        '
        Me.cc1hdryears4.CanGrow = False
        Me.cc1hdryears4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_future_value_years_4", "{0:$#,###}")})
        Me.cc1hdryears4.Name = "cc1hdryears4"
        Me.cc1hdryears4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cc1hdryears4.Text = "XrTableCell4"
        Me.cc1hdryears4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cc1hdryears4.Weight = 0.11538461538461539R
        '
        'cc1hdryears5
        '
        Me.cc1hdryears5.CanGrow = False
        Me.cc1hdryears5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_future_value_years_5", "{0:$#,###}")})
        Me.cc1hdryears5.Name = "cc1hdryears5"
        Me.cc1hdryears5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cc1hdryears5.Text = "XrTableCell6"
        Me.cc1hdryears5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cc1hdryears5.Weight = 0.11538461538461539R
        '
        'cc1hdryears6
        '
        Me.cc1hdryears6.CanGrow = False
        Me.cc1hdryears6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_future_value_years_6", "{0:$#,###}")})
        Me.cc1hdryears6.Name = "cc1hdryears6"
        Me.cc1hdryears6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cc1hdryears6.Text = "XrTableCell3"
        Me.cc1hdryears6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cc1hdryears6.Weight = 0.11538461538461539R
        '
        'rc1max
        '
        Me.rc1max.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cc1hdrmaxben, Me.cc1maxyears1, Me.cc1maxyears2, Me.cc1maxyears3, Me.cc1maxyears4, Me.cc1maxyears5, Me.cc1maxyears6})
        Me.rc1max.Name = "rc1max"
        Me.rc1max.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.rc1max.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.rc1max.Weight = 0.3333333333333333R
        '
        'cc1hdrmaxben
        '
        Me.cc1hdrmaxben.CanGrow = False
        Me.cc1hdrmaxben.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.mainheader_future_value_max_benefit")})
        Me.cc1hdrmaxben.Name = "cc1hdrmaxben"
        Me.cc1hdrmaxben.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cc1hdrmaxben.Text = "XrTableCell8"
        Me.cc1hdrmaxben.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cc1hdrmaxben.Weight = 0.30769230769230771R
        '
        'cc1maxyears1
        '
        Me.cc1maxyears1.CanGrow = False
        Me.cc1maxyears1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_future_value_max_years_1", "{0:$#,###}")})
        Me.cc1maxyears1.Name = "cc1maxyears1"
        Me.cc1maxyears1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cc1maxyears1.Text = "XrTableCell9"
        Me.cc1maxyears1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cc1maxyears1.Weight = 0.11538461538461539R
        '
        'cc1maxyears2
        '
        Me.cc1maxyears2.CanGrow = False
        Me.cc1maxyears2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_future_value_max_years_2", "{0:$#,###}")})
        Me.cc1maxyears2.Name = "cc1maxyears2"
        Me.cc1maxyears2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cc1maxyears2.Text = "XrTableCell10"
        Me.cc1maxyears2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cc1maxyears2.Weight = 0.11538461538461539R
        '
        'cc1maxyears3
        '
        Me.cc1maxyears3.CanGrow = False
        Me.cc1maxyears3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_future_value_max_years_3", "{0:$#,###}")})
        Me.cc1maxyears3.Name = "cc1maxyears3"
        Me.cc1maxyears3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cc1maxyears3.Text = "XrTableCell11"
        Me.cc1maxyears3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cc1maxyears3.Weight = 0.11538461538461539R
        '
        'cc1maxyears4
        '
        Me.cc1maxyears4.CanGrow = False
        Me.cc1maxyears4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_future_value_max_years_4", "{0:$#,###}")})
        Me.cc1maxyears4.Name = "cc1maxyears4"
        Me.cc1maxyears4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cc1maxyears4.Text = "XrTableCell12"
        Me.cc1maxyears4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cc1maxyears4.Weight = 0.11538461538461539R
        '
        'cc1maxyears5
        '
        Me.cc1maxyears5.CanGrow = False
        Me.cc1maxyears5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_future_value_max_years_5", "{0:$#,###}")})
        Me.cc1maxyears5.Name = "cc1maxyears5"
        Me.cc1maxyears5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cc1maxyears5.Text = "XrTableCell13"
        Me.cc1maxyears5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cc1maxyears5.Weight = 0.11538461538461539R
        '
        'cc1maxyears6
        '
        Me.cc1maxyears6.CanGrow = False
        Me.cc1maxyears6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_future_value_max_years_6", "{0:$#,###}")})
        Me.cc1maxyears6.Name = "cc1maxyears6"
        Me.cc1maxyears6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cc1maxyears6.Text = "XrTableCell14"
        Me.cc1maxyears6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cc1maxyears6.Weight = 0.11538461538461539R
        '
        'rc1daily
        '
        Me.rc1daily.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cc1hdrmaxdaily, Me.cc1dailyyears1, Me.cc1dailyyears2, Me.cc1dailyyears3, Me.cc1dailyyears4, Me.cc1dailyyears5, Me.cc1dailyyears6})
        Me.rc1daily.Name = "rc1daily"
        Me.rc1daily.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.rc1daily.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.rc1daily.Weight = 0.3333333333333333R
        '
        'cc1hdrmaxdaily
        '
        Me.cc1hdrmaxdaily.CanGrow = False
        Me.cc1hdrmaxdaily.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.mainheader_future_value_daily_benefit")})
        Me.cc1hdrmaxdaily.Name = "cc1hdrmaxdaily"
        Me.cc1hdrmaxdaily.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cc1hdrmaxdaily.Text = "XrTableCell15"
    End Sub

#End Region

End Class
