Partial Class report_main
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the XtraReport Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Private WithEvents bandPageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Private WithEvents bandPageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents quoteName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents productName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents description As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents underwrittenBy As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents drarinoFormNumber As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents disclaimerGeneral As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents softwareVersion As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents policyForm As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents datePrinted As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbGroupPageNumber As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel

    'NOTE: The following procedure is required for the XtraReport Designer
    'It can be modified using the XtraReport Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(report_main))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.bandPageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine
        Me.productName = New DevExpress.XtraReports.UI.XRLabel
        Me.description = New DevExpress.XtraReports.UI.XRLabel
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox
        Me.bandPageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.lbGroupPageNumber = New DevExpress.XtraReports.UI.XRLabel
        Me.quoteName = New DevExpress.XtraReports.UI.XRLabel
        Me.underwrittenBy = New DevExpress.XtraReports.UI.XRLabel
        Me.drarinoFormNumber = New DevExpress.XtraReports.UI.XRLabel
        Me.disclaimerGeneral = New DevExpress.XtraReports.UI.XRLabel
        Me.softwareVersion = New DevExpress.XtraReports.UI.XRLabel
        Me.policyForm = New DevExpress.XtraReports.UI.XRLabel
        Me.datePrinted = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.Gainsboro
        Me.Detail.Height = 0
        Me.Detail.Name = "Detail"
        Me.Detail.ParentStyleUsing.UseBackColor = False
        Me.Detail.Visible = False
        '
        'bandPageHeader
        '
        Me.bandPageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine1, Me.productName, Me.description, Me.XrPictureBox1})
        Me.bandPageHeader.Name = "bandPageHeader"
        '
        'XrLine1
        '
        Me.XrLine1.LineWidth = 3
        Me.XrLine1.Location = New System.Drawing.Point(0, 97)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.Size = New System.Drawing.Size(780, 3)
        '
        'productName
        '
        Me.productName.CanGrow = False
        Me.productName.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "main.product", "")})
        Me.productName.Font = New System.Drawing.Font("Times New Roman", 20.0!, System.Drawing.FontStyle.Bold)
        Me.productName.KeepTogether = True
        Me.productName.Location = New System.Drawing.Point(0, 33)
        Me.productName.Name = "productName"
        Me.productName.ParentStyleUsing.UseFont = False
        Me.productName.Size = New System.Drawing.Size(600, 33)
        Me.productName.Text = "productName"
        '
        'description
        '
        Me.description.CanGrow = False
        Me.description.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "main.description", "")})
        Me.description.Font = New System.Drawing.Font("Times New Roman", 14.0!)
        Me.description.KeepTogether = True
        Me.description.Location = New System.Drawing.Point(0, 67)
        Me.description.Name = "description"
        Me.description.ParentStyleUsing.UseFont = False
        Me.description.Size = New System.Drawing.Size(600, 25)
        Me.description.Text = "description"
        '
        'XrPictureBox1
        '
        Me.XrPictureBox1.Image = CType(resources.GetObject("XrPictureBox1.Image"), System.Drawing.Image)
        Me.XrPictureBox1.Location = New System.Drawing.Point(600, 0)
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.XrPictureBox1.Size = New System.Drawing.Size(176, 100)
        Me.XrPictureBox1.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        '
        'bandPageFooter
        '
        Me.bandPageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel2, Me.XrLabel1, Me.lbGroupPageNumber, Me.quoteName, Me.underwrittenBy, Me.drarinoFormNumber, Me.disclaimerGeneral, Me.softwareVersion, Me.policyForm, Me.datePrinted, Me.XrLine2, Me.XrLine3})
        Me.bandPageFooter.Height = 135
        Me.bandPageFooter.Name = "bandPageFooter"
        Me.bandPageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.CanGrow = False
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "main.agent_name_and_number", "")})
        Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.XrLabel1.KeepTogether = True
        Me.XrLabel1.Location = New System.Drawing.Point(270, 74)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.ParentStyleUsing.UseFont = False
        Me.XrLabel1.Size = New System.Drawing.Size(322, 17)
        Me.XrLabel1.Text = "XrLabel1"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lbGroupPageNumber
        '
        Me.lbGroupPageNumber.CanGrow = False
        Me.lbGroupPageNumber.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.lbGroupPageNumber.KeepTogether = True
        Me.lbGroupPageNumber.Location = New System.Drawing.Point(595, 92)
        Me.lbGroupPageNumber.Name = "lbGroupPageNumber"
        Me.lbGroupPageNumber.ParentStyleUsing.UseFont = False
        Me.lbGroupPageNumber.Size = New System.Drawing.Size(185, 17)
        Me.lbGroupPageNumber.Text = "lbGroupPageNumber"
        Me.lbGroupPageNumber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'quoteName
        '
        Me.quoteName.CanGrow = False
        Me.quoteName.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "main.quoteName", "")})
        Me.quoteName.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.quoteName.KeepTogether = True
        Me.quoteName.Location = New System.Drawing.Point(595, 74)
        Me.quoteName.Name = "quoteName"
        Me.quoteName.ParentStyleUsing.UseFont = False
        Me.quoteName.Size = New System.Drawing.Size(185, 17)
        Me.quoteName.Text = "quoteName"
        Me.quoteName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'underwrittenBy
        '
        Me.underwrittenBy.CanGrow = False
        Me.underwrittenBy.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "main.underwritten_by", "")})
        Me.underwrittenBy.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.underwrittenBy.KeepTogether = True
        Me.underwrittenBy.Location = New System.Drawing.Point(0, 110)
        Me.underwrittenBy.Name = "underwrittenBy"
        Me.underwrittenBy.ParentStyleUsing.UseFont = False
        Me.underwrittenBy.Size = New System.Drawing.Size(675, 17)
        Me.underwrittenBy.Text = "underwrittenBy"
        Me.underwrittenBy.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'drarinoFormNumber
        '
        Me.drarinoFormNumber.CanGrow = False
        Me.drarinoFormNumber.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "main.drarino_form_number", "")})
        Me.drarinoFormNumber.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.drarinoFormNumber.KeepTogether = True
        Me.drarinoFormNumber.Location = New System.Drawing.Point(0, 74)
        Me.drarinoFormNumber.Name = "drarinoFormNumber"
        Me.drarinoFormNumber.ParentStyleUsing.UseFont = False
        Me.drarinoFormNumber.Size = New System.Drawing.Size(267, 17)
        Me.drarinoFormNumber.Text = "drarinoFormNumber"
        '
        'disclaimerGeneral
        '
        Me.disclaimerGeneral.CanGrow = False
        Me.disclaimerGeneral.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "main.disclaimer_general", "")})
        Me.disclaimerGeneral.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.disclaimerGeneral.KeepTogether = True
        Me.disclaimerGeneral.Location = New System.Drawing.Point(0, 8)
        Me.disclaimerGeneral.Multiline = True
        Me.disclaimerGeneral.Name = "disclaimerGeneral"
        Me.disclaimerGeneral.ParentStyleUsing.UseFont = False
        Me.disclaimerGeneral.Size = New System.Drawing.Size(780, 58)
        Me.disclaimerGeneral.Text = "disclaimerGeneral"
        '
        'softwareVersion
        '
        Me.softwareVersion.CanGrow = False
        Me.softwareVersion.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "main.software_version", "")})
        Me.softwareVersion.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.softwareVersion.KeepTogether = True
        Me.softwareVersion.Location = New System.Drawing.Point(270, 92)
        Me.softwareVersion.Name = "softwareVersion"
        Me.softwareVersion.ParentStyleUsing.UseFont = False
        Me.softwareVersion.Size = New System.Drawing.Size(166, 17)
        Me.softwareVersion.Text = "softwareVersion"
        Me.softwareVersion.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'policyForm
        '
        Me.policyForm.CanGrow = False
        Me.policyForm.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "main.policy_form", "")})
        Me.policyForm.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.policyForm.KeepTogether = True
        Me.policyForm.Location = New System.Drawing.Point(0, 92)
        Me.policyForm.Name = "policyForm"
        Me.policyForm.ParentStyleUsing.UseFont = False
        Me.policyForm.Size = New System.Drawing.Size(267, 17)
        Me.policyForm.Text = "policyForm"
        '
        'datePrinted
        '
        Me.datePrinted.CanGrow = False
        Me.datePrinted.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "main.date", "")})
        Me.datePrinted.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.datePrinted.KeepTogether = True
        Me.datePrinted.Location = New System.Drawing.Point(680, 110)
        Me.datePrinted.Name = "datePrinted"
        Me.datePrinted.ParentStyleUsing.UseFont = False
        Me.datePrinted.Size = New System.Drawing.Size(100, 17)
        Me.datePrinted.Text = "datePrinted"
        Me.datePrinted.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLine2
        '
        Me.XrLine2.Location = New System.Drawing.Point(0, 0)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.Size = New System.Drawing.Size(780, 4)
        '
        'XrLine3
        '
        Me.XrLine3.Location = New System.Drawing.Point(0, 132)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.Size = New System.Drawing.Size(780, 3)
        '
        'XrLabel2
        '
        Me.XrLabel2.CanGrow = False
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "main.state", "")})
        Me.XrLabel2.KeepTogether = True
        Me.XrLabel2.Location = New System.Drawing.Point(439, 92)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Size = New System.Drawing.Size(154, 17)
        Me.XrLabel2.Text = "XrLabel2"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'report_main
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.bandPageHeader, Me.bandPageFooter})
        Me.DataMember = "main"
        Me.Margins = New System.Drawing.Printing.Margins(35, 35, 35, 35)
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
