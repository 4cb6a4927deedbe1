Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraTreeList
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting.BarCode
Imports DevExpress.Utils.Drawing
Imports System.Drawing.Text
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Partial Public Class report_quote
	Inherits DevExpress.XtraReports.UI.XtraReport

	<System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeComponentPart3()
		'
		'cc1hdrmaxdaily
		'
		Me.cc1hdrmaxdaily.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		Me.cc1hdrmaxdaily.Weight = 0.30769230769230771
		'
		'cc1dailyyears1
		'
		Me.cc1dailyyears1.CanGrow = False
		Me.cc1dailyyears1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_future_value_daily_years_1", "{0:$#,###}")})
		Me.cc1dailyyears1.Name = "cc1dailyyears1"
		Me.cc1dailyyears1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.cc1dailyyears1.Text = "XrTableCell16"
		Me.cc1dailyyears1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
		Me.cc1dailyyears1.Weight = 0.11538461538461539
		'
		'cc1dailyyears2
		'
		Me.cc1dailyyears2.CanGrow = False
		Me.cc1dailyyears2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_future_value_daily_years_2", "{0:$#,###}")})
		Me.cc1dailyyears2.Name = "cc1dailyyears2"
		Me.cc1dailyyears2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.cc1dailyyears2.Text = "XrTableCell17"
		Me.cc1dailyyears2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
		Me.cc1dailyyears2.Weight = 0.11538461538461539
		'
		'cc1dailyyears3
		'
		Me.cc1dailyyears3.CanGrow = False
		Me.cc1dailyyears3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_future_value_daily_years_3", "{0:$#,###}")})
		Me.cc1dailyyears3.Name = "cc1dailyyears3"
		Me.cc1dailyyears3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.cc1dailyyears3.Text = "XrTableCell18"
		Me.cc1dailyyears3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
		Me.cc1dailyyears3.Weight = 0.11538461538461539
		'
		'cc1dailyyears4
		'
		Me.cc1dailyyears4.CanGrow = False
		Me.cc1dailyyears4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_future_value_daily_years_4", "{0:$#,###}")})
		Me.cc1dailyyears4.Name = "cc1dailyyears4"
		Me.cc1dailyyears4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.cc1dailyyears4.Text = "XrTableCell19"
		Me.cc1dailyyears4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
		Me.cc1dailyyears4.Weight = 0.11538461538461539
		'
		'cc1dailyyears5
		'
		Me.cc1dailyyears5.CanGrow = False
		Me.cc1dailyyears5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_future_value_daily_years_5", "{0:$#,###}")})
		Me.cc1dailyyears5.Name = "cc1dailyyears5"
		Me.cc1dailyyears5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.cc1dailyyears5.Text = "XrTableCell20"
		Me.cc1dailyyears5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
		Me.cc1dailyyears5.Weight = 0.11538461538461539
		'
		'cc1dailyyears6
		'
		Me.cc1dailyyears6.CanGrow = False
		Me.cc1dailyyears6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_future_value_daily_years_6", "{0:$#,###}")})
		Me.cc1dailyyears6.Name = "cc1dailyyears6"
		Me.cc1dailyyears6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.cc1dailyyears6.Text = "XrTableCell21"
		Me.cc1dailyyears6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
		Me.cc1dailyyears6.Weight = 0.11538461538461539
		'
		'hdrFutureValue
		'
		Me.hdrFutureValue.CanGrow = False
		Me.hdrFutureValue.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_future_value_header")})
		Me.hdrFutureValue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.hdrFutureValue.KeepTogether = True
		Me.hdrFutureValue.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 8.0!)
		Me.hdrFutureValue.Name = "hdrFutureValue"
		Me.hdrFutureValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.hdrFutureValue.SizeF = New System.Drawing.SizeF(780.0!, 18.0!)
		Me.hdrFutureValue.Text = "hdrFutureValue"
		Me.hdrFutureValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'bandInflationProtection
		'
		Me.bandInflationProtection.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2Inflation, Me.c1Inflation, Me.hdrInflation})
		Me.bandInflationProtection.HeightF = 16.0!
		Me.bandInflationProtection.Level = 38
		Me.bandInflationProtection.Name = "bandInflationProtection"
		Me.bandInflationProtection.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
		Me.bandInflationProtection.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'c2Inflation
		'
		Me.c2Inflation.CanGrow = False
		Me.c2Inflation.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_inflation_protection")})
		Me.c2Inflation.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.c2Inflation.KeepTogether = True
		Me.c2Inflation.LocationFloat = New DevExpress.Utils.PointFloat(525.0!, 0.0!)
		Me.c2Inflation.Name = "c2Inflation"
		Me.c2Inflation.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.c2Inflation.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
		Me.c2Inflation.Text = "c2Inflation"
		Me.c2Inflation.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'c1Inflation
		'
		Me.c1Inflation.BackColor = System.Drawing.Color.Transparent
		Me.c1Inflation.CanGrow = False
		Me.c1Inflation.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_inflation_protection")})
		Me.c1Inflation.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.c1Inflation.KeepTogether = True
		Me.c1Inflation.LocationFloat = New DevExpress.Utils.PointFloat(308.0!, 0.0!)
		Me.c1Inflation.Name = "c1Inflation"
		Me.c1Inflation.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.c1Inflation.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
		Me.c1Inflation.Text = "c1Inflation"
		Me.c1Inflation.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'hdrInflation
		'
		Me.hdrInflation.CanGrow = False
		Me.hdrInflation.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_inflation_protection")})
		Me.hdrInflation.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.hdrInflation.KeepTogether = True
		Me.hdrInflation.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
		Me.hdrInflation.Name = "hdrInflation"
		Me.hdrInflation.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.hdrInflation.SizeF = New System.Drawing.SizeF(292.0!, 16.0!)
		Me.hdrInflation.Text = "hdrInflation"
		Me.hdrInflation.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'bandInflationProtectionHeader
		'
		Me.bandInflationProtectionHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.mainhdrInflation})
		Me.bandInflationProtectionHeader.HeightF = 19.0!
		Me.bandInflationProtectionHeader.Level = 39
		Me.bandInflationProtectionHeader.Name = "bandInflationProtectionHeader"
		Me.bandInflationProtectionHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
		Me.bandInflationProtectionHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'mainhdrInflation
		'
		Me.mainhdrInflation.BackColor = System.Drawing.Color.Black
		Me.mainhdrInflation.Borders = DevExpress.XtraPrinting.BorderSide.Top
		Me.mainhdrInflation.CanGrow = False
		Me.mainhdrInflation.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.mainheader_inflation_protection")})
		Me.mainhdrInflation.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
		Me.mainhdrInflation.ForeColor = System.Drawing.Color.White
		Me.mainhdrInflation.KeepTogether = True
		Me.mainhdrInflation.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
		Me.mainhdrInflation.Name = "mainhdrInflation"
		Me.mainhdrInflation.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.mainhdrInflation.SizeF = New System.Drawing.SizeF(780.0!, 19.0!)
		Me.mainhdrInflation.Text = "mainhdrInflation"
		Me.mainhdrInflation.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
		'
		'bandBasicHHC
		'
		Me.bandBasicHHC.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2BasicMdb, Me.c1BasicMdb, Me.hdrBasicMdb})
		Me.bandBasicHHC.HeightF = 16.0!
		Me.bandBasicHHC.Level = 42
		Me.bandBasicHHC.Name = "bandBasicHHC"
		Me.bandBasicHHC.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
		Me.bandBasicHHC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'c2BasicMdb
		'
		Me.c2BasicMdb.CanGrow = False
		Me.c2BasicMdb.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_basic_services")})
		Me.c2BasicMdb.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.c2BasicMdb.KeepTogether = True
		Me.c2BasicMdb.LocationFloat = New DevExpress.Utils.PointFloat(517.0!, 0.0!)
		Me.c2BasicMdb.Name = "c2BasicMdb"
		Me.c2BasicMdb.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.c2BasicMdb.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
		Me.c2BasicMdb.Text = "c2BasicMdb"
		Me.c2BasicMdb.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'c1BasicMdb
		'
		Me.c1BasicMdb.BackColor = System.Drawing.Color.Transparent
		Me.c1BasicMdb.CanGrow = False
		Me.c1BasicMdb.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_basic_services")})
		Me.c1BasicMdb.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.c1BasicMdb.KeepTogether = True
		Me.c1BasicMdb.LocationFloat = New DevExpress.Utils.PointFloat(308.0!, 0.0!)
		Me.c1BasicMdb.Name = "c1BasicMdb"
		Me.c1BasicMdb.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.c1BasicMdb.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
		Me.c1BasicMdb.Text = "c1BasicMdb"
		Me.c1BasicMdb.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'hdrBasicMdb
		'
		Me.hdrBasicMdb.CanGrow = False
		Me.hdrBasicMdb.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_basic_services")})
		Me.hdrBasicMdb.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.hdrBasicMdb.KeepTogether = True
		Me.hdrBasicMdb.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
		Me.hdrBasicMdb.Name = "hdrBasicMdb"
		Me.hdrBasicMdb.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.hdrBasicMdb.SizeF = New System.Drawing.SizeF(292.0!, 16.0!)
		Me.hdrBasicMdb.Text = "hdrBasicMdb"
		Me.hdrBasicMdb.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'bandProfessionalHHC
		'
		Me.bandProfessionalHHC.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2ProfMdb, Me.c1ProfMdb, Me.hdrProfMdb})
		Me.bandProfessionalHHC.HeightF = 16.0!
		Me.bandProfessionalHHC.Level = 43
		Me.bandProfessionalHHC.Name = "bandProfessionalHHC"
		Me.bandProfessionalHHC.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
		Me.bandProfessionalHHC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'c2ProfMdb
		'
		Me.c2ProfMdb.CanGrow = False
		Me.c2ProfMdb.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_professional_services")})
		Me.c2ProfMdb.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.c2ProfMdb.KeepTogether = True
		Me.c2ProfMdb.LocationFloat = New DevExpress.Utils.PointFloat(517.0!, 0.0!)
		Me.c2ProfMdb.Name = "c2ProfMdb"
		Me.c2ProfMdb.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.c2ProfMdb.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
		Me.c2ProfMdb.Text = "c2ProfMdb"
		Me.c2ProfMdb.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'c1ProfMdb
		'
		Me.c1ProfMdb.BackColor = System.Drawing.Color.Transparent
		Me.c1ProfMdb.CanGrow = False
		Me.c1ProfMdb.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_professional_services")})
		Me.c1ProfMdb.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.c1ProfMdb.KeepTogether = True
		Me.c1ProfMdb.LocationFloat = New DevExpress.Utils.PointFloat(308.0!, 0.0!)
		Me.c1ProfMdb.Name = "c1ProfMdb"
		Me.c1ProfMdb.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.c1ProfMdb.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
		Me.c1ProfMdb.Text = "c1ProfMdb"
		Me.c1ProfMdb.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'hdrProfMdb
		'
		Me.hdrProfMdb.CanGrow = False
		Me.hdrProfMdb.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_professional_services")})
		Me.hdrProfMdb.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.hdrProfMdb.KeepTogether = True
		Me.hdrProfMdb.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
		Me.hdrProfMdb.Name = "hdrProfMdb"
		Me.hdrProfMdb.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.hdrProfMdb.SizeF = New System.Drawing.SizeF(292.0!, 16.0!)
		Me.hdrProfMdb.Text = "hdrProfMdb"
		Me.hdrProfMdb.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'bandAssistedLiving
		'
		Me.bandAssistedLiving.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2AlfMdb, Me.c1AlfMdb, Me.hdrAlfMdb})
		Me.bandAssistedLiving.HeightF = 16.0!
		Me.bandAssistedLiving.Level = 44
		Me.bandAssistedLiving.Name = "bandAssistedLiving"
		Me.bandAssistedLiving.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
		Me.bandAssistedLiving.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'c2AlfMdb
		'
		Me.c2AlfMdb.CanGrow = False
		Me.c2AlfMdb.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_assisted_living")})
		Me.c2AlfMdb.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.c2AlfMdb.KeepTogether = True
		Me.c2AlfMdb.LocationFloat = New DevExpress.Utils.PointFloat(517.0!, 0.0!)
		Me.c2AlfMdb.Name = "c2AlfMdb"
		Me.c2AlfMdb.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.c2AlfMdb.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
		Me.c2AlfMdb.Text = "c2AlfMdb"
		Me.c2AlfMdb.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'c1AlfMdb
		'
		Me.c1AlfMdb.BackColor = System.Drawing.Color.Transparent
		Me.c1AlfMdb.CanGrow = False
		Me.c1AlfMdb.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_assisted_living")})
		Me.c1AlfMdb.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.c1AlfMdb.KeepTogether = True
		Me.c1AlfMdb.LocationFloat = New DevExpress.Utils.PointFloat(308.0!, 0.0!)
		Me.c1AlfMdb.Name = "c1AlfMdb"
		Me.c1AlfMdb.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.c1AlfMdb.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
		Me.c1AlfMdb.Text = "c1AlfMdb"
		Me.c1AlfMdb.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'hdrAlfMdb
		'
		Me.hdrAlfMdb.CanGrow = False
		Me.hdrAlfMdb.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_assisted_living")})
		Me.hdrAlfMdb.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.hdrAlfMdb.KeepTogether = True
		Me.hdrAlfMdb.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
		Me.hdrAlfMdb.Name = "hdrAlfMdb"
		Me.hdrAlfMdb.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.hdrAlfMdb.SizeF = New System.Drawing.SizeF(292.0!, 16.0!)
		Me.hdrAlfMdb.Text = "hdrAlfMdb"
		Me.hdrAlfMdb.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'bandNursingHome
		'
		Me.bandNursingHome.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2NhMdb, Me.c1NhMdb, Me.hdrNhAlf})
		Me.bandNursingHome.HeightF = 16.0!
		Me.bandNursingHome.Level = 45
		Me.bandNursingHome.Name = "bandNursingHome"
		Me.bandNursingHome.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
		Me.bandNursingHome.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'c2NhMdb
		'
		Me.c2NhMdb.CanGrow = False
		Me.c2NhMdb.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_nursing_home_mdb")})
		Me.c2NhMdb.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.c2NhMdb.KeepTogether = True
		Me.c2NhMdb.LocationFloat = New DevExpress.Utils.PointFloat(517.0!, 0.0!)
		Me.c2NhMdb.Name = "c2NhMdb"
		Me.c2NhMdb.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.c2NhMdb.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
		Me.c2NhMdb.Text = "c2NhMdb"
		Me.c2NhMdb.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'c1NhMdb
		'
		Me.c1NhMdb.BackColor = System.Drawing.Color.Transparent
		Me.c1NhMdb.CanGrow = False
		Me.c1NhMdb.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_nursing_home_mdb")})
		Me.c1NhMdb.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.c1NhMdb.KeepTogether = True
		Me.c1NhMdb.LocationFloat = New DevExpress.Utils.PointFloat(308.0!, 0.0!)
		Me.c1NhMdb.Name = "c1NhMdb"
		Me.c1NhMdb.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.c1NhMdb.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
		Me.c1NhMdb.Text = "c1NhMdb"
		Me.c1NhMdb.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'hdrNhAlf
		'
		Me.hdrNhAlf.CanGrow = False
		Me.hdrNhAlf.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_nursing_home_mdb")})
		Me.hdrNhAlf.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.hdrNhAlf.KeepTogether = True
		Me.hdrNhAlf.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
		Me.hdrNhAlf.Name = "hdrNhAlf"
		Me.hdrNhAlf.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.hdrNhAlf.SizeF = New System.Drawing.SizeF(292.0!, 16.0!)
		Me.hdrNhAlf.Text = "hdrNhAlf"
		Me.hdrNhAlf.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'bandBenefitMultiplier
		'
		Me.bandBenefitMultiplier.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2Multiplier, Me.c1Multiplier, Me.hdrMultiplier})
		Me.bandBenefitMultiplier.HeightF = 16.0!
		Me.bandBenefitMultiplier.Level = 46
		Me.bandBenefitMultiplier.Name = "bandBenefitMultiplier"
		Me.bandBenefitMultiplier.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
		Me.bandBenefitMultiplier.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'c2Multiplier
		'
		Me.c2Multiplier.CanGrow = False
		Me.c2Multiplier.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_benefit_multiplier")})
		Me.c2Multiplier.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.c2Multiplier.KeepTogether = True
		Me.c2Multiplier.LocationFloat = New DevExpress.Utils.PointFloat(517.0!, 0.0!)
		Me.c2Multiplier.Name = "c2Multiplier"
		Me.c2Multiplier.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.c2Multiplier.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
		Me.c2Multiplier.Text = "c2Multiplier"
		Me.c2Multiplier.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'c1Multiplier
		'
		Me.c1Multiplier.BackColor = System.Drawing.Color.Transparent
		Me.c1Multiplier.CanGrow = False
		Me.c1Multiplier.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_benefit_multiplier")})
		Me.c1Multiplier.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.c1Multiplier.KeepTogether = True
		Me.c1Multiplier.LocationFloat = New DevExpress.Utils.PointFloat(308.0!, 0.0!)
		Me.c1Multiplier.Name = "c1Multiplier"
		Me.c1Multiplier.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.c1Multiplier.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
		Me.c1Multiplier.Text = "c1Multiplier"
		Me.c1Multiplier.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'hdrMultiplier
		'
		Me.hdrMultiplier.CanGrow = False
		Me.hdrMultiplier.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_benefit_multiplier")})
		Me.hdrMultiplier.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.hdrMultiplier.KeepTogether = True
		Me.hdrMultiplier.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
		Me.hdrMultiplier.Name = "hdrMultiplier"
		Me.hdrMultiplier.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.hdrMultiplier.SizeF = New System.Drawing.SizeF(292.0!, 16.0!)
		Me.hdrMultiplier.Text = "hdrMultiplier"
		Me.hdrMultiplier.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'bandMaximumLifetime
		'
		Me.bandMaximumLifetime.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c1MaxLifetime, Me.c2MaxLifetime, Me.hdrMaxLifetime})
		Me.bandMaximumLifetime.HeightF = 16.0!
		Me.bandMaximumLifetime.Level = 47
		Me.bandMaximumLifetime.Name = "bandMaximumLifetime"
		Me.bandMaximumLifetime.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
		Me.bandMaximumLifetime.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'c1MaxLifetime
		'
		Me.c1MaxLifetime.CanGrow = False
		Me.c1MaxLifetime.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_maximum_lifetime")})
		Me.c1MaxLifetime.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.c1MaxLifetime.KeepTogether = True
		Me.c1MaxLifetime.LocationFloat = New DevExpress.Utils.PointFloat(308.0!, 0.0!)
		Me.c1MaxLifetime.Name = "c1MaxLifetime"
		Me.c1MaxLifetime.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.c1MaxLifetime.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
		Me.c1MaxLifetime.Text = "c1MaxLifetime"
		Me.c1MaxLifetime.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'c2MaxLifetime
		'
		Me.c2MaxLifetime.CanGrow = False
		Me.c2MaxLifetime.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_maximum_lifetime")})
		Me.c2MaxLifetime.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.c2MaxLifetime.KeepTogether = True
		Me.c2MaxLifetime.LocationFloat = New DevExpress.Utils.PointFloat(517.0!, 0.0!)
		Me.c2MaxLifetime.Name = "c2MaxLifetime"
		Me.c2MaxLifetime.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.c2MaxLifetime.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
		Me.c2MaxLifetime.Text = "c2MaxLifetime"
		Me.c2MaxLifetime.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'hdrMaxLifetime
		'
		Me.hdrMaxLifetime.CanGrow = False
		Me.hdrMaxLifetime.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_maximum_lifetime")})
		Me.hdrMaxLifetime.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.hdrMaxLifetime.KeepTogether = True
		Me.hdrMaxLifetime.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
		Me.hdrMaxLifetime.Name = "hdrMaxLifetime"
		Me.hdrMaxLifetime.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.hdrMaxLifetime.SizeF = New System.Drawing.SizeF(292.0!, 16.0!)
		Me.hdrMaxLifetime.Text = "hdrMaxLifetime"
		Me.hdrMaxLifetime.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'bandRateClassification
		'
		Me.bandRateClassification.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2RateClass, Me.c1RateClass, Me.hdrRateClass})
		Me.bandRateClassification.HeightF = 16.0!
		Me.bandRateClassification.Level = 48
		Me.bandRateClassification.Name = "bandRateClassification"
		Me.bandRateClassification.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
		Me.bandRateClassification.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'c2RateClass
		'
		Me.c2RateClass.CanGrow = False
		Me.c2RateClass.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_rate_class")})
		Me.c2RateClass.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.c2RateClass.KeepTogether = True
		Me.c2RateClass.LocationFloat = New DevExpress.Utils.PointFloat(517.0!, 0.0!)
		Me.c2RateClass.Name = "c2RateClass"
		Me.c2RateClass.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.c2RateClass.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
		Me.c2RateClass.Text = "c2RateClass"
		Me.c2RateClass.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'c1RateClass
		'
		Me.c1RateClass.BackColor = System.Drawing.Color.Transparent
		Me.c1RateClass.CanGrow = False
		Me.c1RateClass.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_rate_class")})
		Me.c1RateClass.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.c1RateClass.KeepTogether = True
		Me.c1RateClass.LocationFloat = New DevExpress.Utils.PointFloat(308.0!, 0.0!)
		Me.c1RateClass.Name = "c1RateClass"
		Me.c1RateClass.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.c1RateClass.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
		Me.c1RateClass.Text = "c1RateClass"
		Me.c1RateClass.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'hdrRateClass
		'
		Me.hdrRateClass.CanGrow = False
		Me.hdrRateClass.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_rate_class")})
		Me.hdrRateClass.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.hdrRateClass.KeepTogether = True
		Me.hdrRateClass.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
		Me.hdrRateClass.Name = "hdrRateClass"
		Me.hdrRateClass.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.hdrRateClass.SizeF = New System.Drawing.SizeF(292.0!, 16.0!)
		Me.hdrRateClass.Text = "hdrRateClass"
		Me.hdrRateClass.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'bandPlanDesignHeader
		'
		Me.bandPlanDesignHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.designedFor, Me.hdrDesignedFor, Me.c2nameandage, Me.c1nameandage, Me.mainhdrPlanDesign})
		Me.bandPlanDesignHeader.HeightF = 37.0!
		Me.bandPlanDesignHeader.Level = 50
		Me.bandPlanDesignHeader.Name = "bandPlanDesignHeader"
		Me.bandPlanDesignHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
		Me.bandPlanDesignHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'c2nameandage
		'
		Me.c2nameandage.Borders = DevExpress.XtraPrinting.BorderSide.Top
		Me.c2nameandage.CanGrow = False
		Me.c2nameandage.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_name_and_age")})
		Me.c2nameandage.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.c2nameandage.ForeColor = System.Drawing.Color.White
		Me.c2nameandage.KeepTogether = True
		Me.c2nameandage.LocationFloat = New DevExpress.Utils.PointFloat(517.0!, 18.0!)
		Me.c2nameandage.Name = "c2nameandage"
		Me.c2nameandage.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.c2nameandage.SizeF = New System.Drawing.SizeF(200.0!, 19.0!)
		Me.c2nameandage.Text = "c2nameandage"
	End Sub
End Class
