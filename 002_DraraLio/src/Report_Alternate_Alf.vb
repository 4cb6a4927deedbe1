Imports DevExpress.XtraReports.UI

''' <summary>
''' The report prints rows of the alternateAlf data member, and every bound label reads a column of
''' it. The page header carries titles and headings, groups nest hhcorder outside alforder, and each
''' detail row shows alf_value beside seven premiums. DetailPrintCountOnEmptyDataSource is 0, so an
''' empty source prints no detail rows.
''' </summary>
Public Class report_alternate_alf

    Inherits DevExpress.XtraReports.UI.XtraReport
    ''' <summary>
    ''' Draws a full border around the premium cell whose column number (1 to 7) matches the row's
    ''' same_as_quote value. The premium columns are bound to premium_1 through premium_7.
    ''' </summary>
    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        ' All seven borders are cleared first, so a value outside 1 to 7 leaves none.
        Me.premium1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.premium2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.premium3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.premium4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.premium5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.premium6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.premium7.Borders = DevExpress.XtraPrinting.BorderSide.None
        ' The same seven labels are reused for every detail row, so a border set for one row would
        ' stay on later rows without the clearing above. Example: same_as_quote 4 borders premium4
        ' at x 440. CInt rounds fractions to even, so 2.5 gives 2.
        Select Case CInt(GetCurrentColumnValue("same_as_quote"))
            Case 1
                Me.premium1.Borders = DevExpress.XtraPrinting.BorderSide.All
            Case 2
                Me.premium2.Borders = DevExpress.XtraPrinting.BorderSide.All
            Case 3
                Me.premium3.Borders = DevExpress.XtraPrinting.BorderSide.All
            Case 4
                Me.premium4.Borders = DevExpress.XtraPrinting.BorderSide.All
            Case 5
                Me.premium5.Borders = DevExpress.XtraPrinting.BorderSide.All
            Case 6
                Me.premium6.Borders = DevExpress.XtraPrinting.BorderSide.All
            Case 7
                Me.premium7.Borders = DevExpress.XtraPrinting.BorderSide.All
        End Select
    End Sub

    ''' <summary>
    ''' Adding the report to the container lets that container dispose it.
    ''' </summary>
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        ' MyClass.New runs this class's own parameterless constructor, so InitializeComponent
        ' finishes before the report joins the container.
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        Container.Add(Me)

    End Sub

    Public Sub New()
        ' InitializeComponent must run before printing, because Detail_BeforePrint uses premium1
        ' to premium7, which it creates.
        MyBase.New()

        'This call is required by the Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

    End Sub

    'Report overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Owned components are released only on an explicit Dispose, not during finalization.
        If disposing Then
            ' components stays Nothing unless something assigns it, and this check then skips the
            ' call.
            If (Not (components) Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base Dispose runs in both cases, so the report's own resources are released even
        ' when disposing is False.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    ''' <summary>
    ''' PageHeader is 199 high, and XrLine2 at y 195 with height 4 ends exactly at its bottom (195 +
    ''' 4 = 199).
    ''' </summary>
    Private WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Private WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    ''' <summary>
    ''' GroupHeader1 has Level 1, so it is the outer group. It sorts and groups by hhcorder and
    ''' prints hhc_value as a black bar.
    ''' </summary>
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    ''' <summary>
    ''' GroupHeader2 is the inner group on alforder with zero height. It only orders rows within
    ''' each hhcorder group.
    ''' </summary>
    Friend WithEvents GroupHeader2 As DevExpress.XtraReports.UI.GroupHeaderBand
    ''' <summary>
    ''' GroupFooter1 has Level 1 like GroupHeader1, so its 780-wide line closes each hhcorder group.
    ''' GroupFooter2 has zero height and pairs with GroupHeader2.
    ''' </summary>
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents GroupFooter2 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    ''' <summary>
    ''' XrLabel1 to XrLabel7 show the header_ columns in two 375-wide stacks at x 0 and x 392,
    ''' stepping down by 20.
    ''' </summary>
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' XrLabel10 and alfheader are multiline, 80 high and bottom aligned. They end at 113 + 80 =
    ''' 193, the same bottom as the premium headings at 173 + 20.
    ''' </summary>
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' XrLabel12 spans from x 183 to 183 + 592 = 775, above the seven premium headings.
    ''' </summary>
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' XrLabel20 is the black hhc_value bar in GroupHeader1, 775 wide. It starts at y 8, so it ends
    ''' at 33 inside the 42-high band.
    ''' </summary>
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    ''' <summary>
    ''' alfvalue runs from x 108 to 183, just left of premium1 at 185. alfheader uses the same x and
    ''' width, so both must move together.
    ''' </summary>
    Friend WithEvents alfvalue As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents alfheader As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents reportTitle As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' The premium cells are 85 wide and step right by 85 from x 185. For example, premium4 sits at
    ''' 185 + 3 × 85 = 440. The benefit_multiplier_theader_1 to _7 header labels use the same x
    ''' positions, so header and cell positions must change together.
    ''' </summary>
    Friend WithEvents premium7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents premium6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents premium5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents premium4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents premium3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents premium2 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Both margin bands are 35 high, matching the report's Margins of 35 on each side.
    ''' </summary>
    Friend WithEvents TopMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    ''' <summary>
    ''' premium1 is bound to premium_1 at x 185. It is the cell Detail_BeforePrint borders when
    ''' same_as_quote is 1.
    ''' </summary>
    Friend WithEvents premium1 As DevExpress.XtraReports.UI.XRLabel
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.premium7 = New DevExpress.XtraReports.UI.XRLabel
        Me.premium6 = New DevExpress.XtraReports.UI.XRLabel
        Me.premium5 = New DevExpress.XtraReports.UI.XRLabel
        Me.premium4 = New DevExpress.XtraReports.UI.XRLabel
        Me.premium3 = New DevExpress.XtraReports.UI.XRLabel
        Me.premium2 = New DevExpress.XtraReports.UI.XRLabel
        Me.premium1 = New DevExpress.XtraReports.UI.XRLabel
        Me.alfvalue = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel
        Me.alfheader = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel
        Me.reportTitle = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine
        Me.GroupFooter2 = New DevExpress.XtraReports.UI.GroupFooterBand
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.premium7, Me.premium6, Me.premium5, Me.premium4, Me.premium3, Me.premium2, Me.premium1, Me.alfvalue})
        Me.Detail.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Detail.HeightF = 20.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'premium7
        '
        Me.premium7.CanGrow = False
        Me.premium7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateAlf.premium_7")})
        Me.premium7.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.premium7.KeepTogether = True
        Me.premium7.LocationFloat = New DevExpress.Utils.PointFloat(695.0!, 0.0!)
        Me.premium7.Name = "premium7"
        Me.premium7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.premium7.SizeF = New System.Drawing.SizeF(85.0!, 20.0!)
        Me.premium7.Text = "premium7"
        Me.premium7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'premium6
        '
        Me.premium6.CanGrow = False
        Me.premium6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateAlf.premium_6")})
        Me.premium6.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.premium6.KeepTogether = True
        Me.premium6.LocationFloat = New DevExpress.Utils.PointFloat(610.0!, 0.0!)
        Me.premium6.Name = "premium6"
        Me.premium6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.premium6.SizeF = New System.Drawing.SizeF(85.0!, 20.0!)
        Me.premium6.Text = "premium6"
        Me.premium6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'premium5
        '
        Me.premium5.CanGrow = False
        Me.premium5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateAlf.premium_5")})
        Me.premium5.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.premium5.KeepTogether = True
        Me.premium5.LocationFloat = New DevExpress.Utils.PointFloat(525.0!, 0.0!)
        Me.premium5.Name = "premium5"
        Me.premium5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.premium5.SizeF = New System.Drawing.SizeF(85.0!, 20.0!)
        Me.premium5.Text = "premium5"
        Me.premium5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'premium4
        '
        Me.premium4.CanGrow = False
        Me.premium4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateAlf.premium_4")})
        Me.premium4.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.premium4.KeepTogether = True
        Me.premium4.LocationFloat = New DevExpress.Utils.PointFloat(440.0!, 0.0!)
        Me.premium4.Name = "premium4"
        Me.premium4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.premium4.SizeF = New System.Drawing.SizeF(85.0!, 20.0!)
        Me.premium4.Text = "premium4"
        Me.premium4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'premium3
        '
        Me.premium3.CanGrow = False
        Me.premium3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateAlf.premium_3")})
        Me.premium3.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.premium3.KeepTogether = True
        Me.premium3.LocationFloat = New DevExpress.Utils.PointFloat(355.0!, 0.0!)
        Me.premium3.Name = "premium3"
        Me.premium3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.premium3.SizeF = New System.Drawing.SizeF(85.0!, 20.0!)
        Me.premium3.Text = "premium3"
        Me.premium3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'premium2
        '
        Me.premium2.CanGrow = False
        Me.premium2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateAlf.premium_2")})
        Me.premium2.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.premium2.KeepTogether = True
        Me.premium2.LocationFloat = New DevExpress.Utils.PointFloat(270.0!, 0.0!)
        Me.premium2.Name = "premium2"
        Me.premium2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.premium2.SizeF = New System.Drawing.SizeF(85.0!, 20.0!)
        Me.premium2.Text = "premium2"
        Me.premium2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'premium1
        '
        Me.premium1.CanGrow = False
        Me.premium1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateAlf.premium_1")})
        Me.premium1.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.premium1.KeepTogether = True
        Me.premium1.LocationFloat = New DevExpress.Utils.PointFloat(185.0!, 0.0!)
        Me.premium1.Name = "premium1"
        Me.premium1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.premium1.SizeF = New System.Drawing.SizeF(85.0!, 20.0!)
        Me.premium1.Text = "premium1"
        Me.premium1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'alfvalue
        '
        Me.alfvalue.CanGrow = False
        Me.alfvalue.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateAlf.alf_value")})
        Me.alfvalue.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.alfvalue.KeepTogether = True
        Me.alfvalue.LocationFloat = New DevExpress.Utils.PointFloat(108.0!, 0.0!)
        Me.alfvalue.Name = "alfvalue"
        Me.alfvalue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.alfvalue.SizeF = New System.Drawing.SizeF(75.0!, 20.0!)
        Me.alfvalue.Text = "alfvalue"
        Me.alfvalue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel20
        '
        Me.XrLabel20.BackColor = System.Drawing.Color.Black
        Me.XrLabel20.CanGrow = False
        Me.XrLabel20.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateAlf.hhc_value")})
        Me.XrLabel20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel20.ForeColor = System.Drawing.Color.White
        Me.XrLabel20.KeepTogether = True
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 8.0!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(775.0!, 25.0!)
        Me.XrLabel20.Text = "XrLabel20"
        Me.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine2, Me.XrLabel13, Me.XrLabel19, Me.XrLabel18, Me.XrLabel17, Me.XrLabel16, Me.XrLabel15, Me.XrLabel14, Me.XrLabel12, Me.alfheader, Me.XrLabel10, Me.reportTitle, Me.XrLabel7, Me.XrLabel6, Me.XrLabel5, Me.XrLabel4, Me.XrLabel3, Me.XrLabel2, Me.XrLabel1})
        Me.PageHeader.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.PageHeader.HeightF = 199.0!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLine2
        '
        Me.XrLine2.LineWidth = 3
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 195.0!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrLine2.SizeF = New System.Drawing.SizeF(780.0!, 4.0!)
        '
        'XrLabel13
        '
        Me.XrLabel13.CanGrow = False
        Me.XrLabel13.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateAlf.benefit_multiplier_theader_1")})
        Me.XrLabel13.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel13.KeepTogether = True
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(185.0!, 173.0!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(85.0!, 20.0!)
        Me.XrLabel13.Text = "XrLabel13"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLabel19
        '
        Me.XrLabel19.CanGrow = False
        Me.XrLabel19.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateAlf.benefit_multiplier_theader_7")})
        Me.XrLabel19.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel19.KeepTogether = True
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(695.0!, 173.0!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(85.0!, 20.0!)
        Me.XrLabel19.Text = "XrLabel19"
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLabel18
        '
        Me.XrLabel18.CanGrow = False
        Me.XrLabel18.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateAlf.benefit_multiplier_theader_6")})
        Me.XrLabel18.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel18.KeepTogether = True
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(610.0!, 173.0!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(85.0!, 20.0!)
        Me.XrLabel18.Text = "XrLabel18"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLabel17
        '
        Me.XrLabel17.CanGrow = False
        Me.XrLabel17.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateAlf.benefit_multiplier_theader_5")})
        Me.XrLabel17.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel17.KeepTogether = True
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(525.0!, 173.0!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(85.0!, 20.0!)
        Me.XrLabel17.Text = "XrLabel17"
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLabel16
        '
        Me.XrLabel16.CanGrow = False
        Me.XrLabel16.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateAlf.benefit_multiplier_theader_4")})
        Me.XrLabel16.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel16.KeepTogether = True
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(440.0!, 173.0!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(85.0!, 20.0!)
        Me.XrLabel16.Text = "XrLabel16"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLabel15
        '
        Me.XrLabel15.CanGrow = False
        Me.XrLabel15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateAlf.benefit_multiplier_theader_3")})
        Me.XrLabel15.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel15.KeepTogether = True
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(355.0!, 173.0!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(85.0!, 20.0!)
        Me.XrLabel15.Text = "XrLabel15"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLabel14
        '
        Me.XrLabel14.CanGrow = False
        Me.XrLabel14.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateAlf.benefit_multiplier_theader_2")})
        Me.XrLabel14.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel14.KeepTogether = True
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(270.0!, 173.0!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(85.0!, 20.0!)
        Me.XrLabel14.Text = "XrLabel14"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLabel12
        '
        Me.XrLabel12.CanGrow = False
        Me.XrLabel12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateAlf.benefit_multiplier_theader")})
        Me.XrLabel12.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel12.KeepTogether = True
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(183.0!, 148.0!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(592.0!, 25.0!)
        Me.XrLabel12.Text = "XrLabel12"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'alfheader
        '
        Me.alfheader.CanGrow = False
        Me.alfheader.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateAlf.alf_theader")})
        Me.alfheader.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.alfheader.KeepTogether = True
        Me.alfheader.LocationFloat = New DevExpress.Utils.PointFloat(108.0!, 113.0!)
        Me.alfheader.Multiline = True
        Me.alfheader.Name = "alfheader"
        Me.alfheader.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.alfheader.SizeF = New System.Drawing.SizeF(75.0!, 80.0!)
        Me.alfheader.Text = "alfheader"
        Me.alfheader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'XrLabel10
        '
        Me.XrLabel10.CanGrow = False
        Me.XrLabel10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateAlf.hhc_theader")})
        Me.XrLabel10.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel10.KeepTogether = True
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 113.0!)
        Me.XrLabel10.Multiline = True
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(100.0!, 80.0!)
        Me.XrLabel10.Text = "XrLabel10"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'reportTitle
        '
        Me.reportTitle.CanGrow = False
        Me.reportTitle.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateAlf.report_title")})
        Me.reportTitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.reportTitle.KeepTogether = True
        Me.reportTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 85.0!)
        Me.reportTitle.Name = "reportTitle"
        Me.reportTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.reportTitle.SizeF = New System.Drawing.SizeF(780.0!, 25.0!)
        Me.reportTitle.Text = "reportTitle"
        Me.reportTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel7
        '
        Me.XrLabel7.CanGrow = False
        Me.XrLabel7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateAlf.header_mode")})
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
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateAlf.header_inflation_protection")})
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
        Me.XrLabel5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateAlf.header_elimination_period")})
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
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateAlf.header_rate_class")})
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
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateAlf.header_nursing_home_mdb")})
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
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateAlf.header_benefit_multiplier")})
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
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateAlf.header_designed_for")})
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
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel9})
        Me.PageFooter.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.PageFooter.HeightF = 30.0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel9
        '
        Me.XrLabel9.CanGrow = False
        Me.XrLabel9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "alternateAlf.disclaimer")})
        Me.XrLabel9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel9.KeepTogether = True
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(780.0!, 25.0!)
        Me.XrLabel9.Text = "XrLabel9"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel20})
        Me.GroupHeader1.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("hhcorder", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader1.HeightF = 42.0!
        Me.GroupHeader1.Level = 1
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.GroupHeader1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'GroupHeader2
        '
        Me.GroupHeader2.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("alforder", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader2.HeightF = 0.0!
        Me.GroupHeader2.Name = "GroupHeader2"
        Me.GroupHeader2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.GroupHeader2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine1})
        Me.GroupFooter1.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.GroupFooter1.HeightF = 8.0!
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
        Me.XrLine1.SizeF = New System.Drawing.SizeF(780.0!, 8.0!)
        '
        'GroupFooter2
        '
        Me.GroupFooter2.HeightF = 0.0!
        Me.GroupFooter2.Name = "GroupFooter2"
        Me.GroupFooter2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.GroupFooter2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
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
        'report_alternate_alf
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.GroupHeader1, Me.GroupHeader2, Me.GroupFooter1, Me.GroupFooter2, Me.TopMarginBand1, Me.BottomMarginBand1})
        Me.DataMember = "alternateAlf"
        Me.DetailPrintCountOnEmptyDataSource = 0
        Me.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Margins = New System.Drawing.Printing.Margins(35, 35, 35, 35)
        Me.Version = "11.1"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
