Partial Class report_cover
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
    Friend WithEvents TopMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents designedFor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents agentName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents agentPhoneNumber As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents datePrepared As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents quoteName As DevExpress.XtraReports.UI.XRLabel

    'InitializeComponent lays out the cover page: whom the proposal is for, the agent, the date and the quote name.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.designedFor = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.agentName = New DevExpress.XtraReports.UI.XRLabel()
        Me.agentPhoneNumber = New DevExpress.XtraReports.UI.XRLabel()
        Me.datePrepared = New DevExpress.XtraReports.UI.XRLabel()
        Me.quoteName = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1, Me.XrLabel2, Me.designedFor, Me.XrLabel3, Me.agentName, Me.agentPhoneNumber, Me.datePrepared, Me.quoteName})
        Me.Detail.HeightF = 480.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.CanGrow = False
        Me.XrLabel1.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 150.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(780.0!, 30.0!)
        Me.XrLabel1.Text = "Long-Term Care Insurance Proposal"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.CanGrow = False
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 230.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(780.0!, 20.0!)
        Me.XrLabel2.Text = "Prepared for"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'designedFor
        '
        Me.designedFor.CanGrow = False
        Me.designedFor.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "coverPage.designed_for")})
        Me.designedFor.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.designedFor.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 255.0!)
        Me.designedFor.Name = "designedFor"
        Me.designedFor.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.designedFor.SizeF = New System.Drawing.SizeF(780.0!, 25.0!)
        Me.designedFor.Text = "designedFor"
        Me.designedFor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel3
        '
        Me.XrLabel3.CanGrow = False
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 330.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(780.0!, 20.0!)
        Me.XrLabel3.Text = "Presented by"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'agentName
        '
        Me.agentName.CanGrow = False
        Me.agentName.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "coverPage.agent_name")})
        Me.agentName.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 355.0!)
        Me.agentName.Name = "agentName"
        Me.agentName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.agentName.SizeF = New System.Drawing.SizeF(780.0!, 20.0!)
        Me.agentName.Text = "agentName"
        Me.agentName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'agentPhoneNumber
        '
        Me.agentPhoneNumber.CanGrow = False
        Me.agentPhoneNumber.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "coverPage.agent_phone_number")})
        Me.agentPhoneNumber.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 375.0!)
        Me.agentPhoneNumber.Name = "agentPhoneNumber"
        Me.agentPhoneNumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.agentPhoneNumber.SizeF = New System.Drawing.SizeF(780.0!, 20.0!)
        Me.agentPhoneNumber.Text = "agentPhoneNumber"
        Me.agentPhoneNumber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'datePrepared
        '
        Me.datePrepared.CanGrow = False
        Me.datePrepared.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "coverPage.date")})
        Me.datePrepared.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 425.0!)
        Me.datePrepared.Name = "datePrepared"
        Me.datePrepared.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.datePrepared.SizeF = New System.Drawing.SizeF(780.0!, 20.0!)
        Me.datePrepared.Text = "datePrepared"
        Me.datePrepared.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'quoteName
        '
        Me.quoteName.CanGrow = False
        Me.quoteName.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "coverPage.quoteName")})
        Me.quoteName.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 445.0!)
        Me.quoteName.Name = "quoteName"
        Me.quoteName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.quoteName.SizeF = New System.Drawing.SizeF(780.0!, 20.0!)
        Me.quoteName.Text = "quoteName"
        Me.quoteName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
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
        'report_cover
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMarginBand1, Me.BottomMarginBand1})
        Me.DataMember = "coverPage"
        Me.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Margins = New System.Drawing.Printing.Margins(35, 35, 35, 35)
        Me.Version = "11.1"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
