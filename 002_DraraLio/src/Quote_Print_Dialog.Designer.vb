<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Quote_Print_Dialog
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Quote_Print_Dialog))
        Me.showCostOfWaitingPage = New System.Windows.Forms.CheckBox
        Me.showInflationComparisonPage = New System.Windows.Forms.CheckBox
        Me.showAlternateHHCALFPage = New System.Windows.Forms.CheckBox
        Me.showAlternateInflationPage = New System.Windows.Forms.CheckBox
        Me.showQuotePage = New System.Windows.Forms.CheckBox
        Me.showCoverPage = New System.Windows.Forms.CheckBox
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.FootnoteLabel = New System.Windows.Forms.Label
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.showBreakEvenAnalysisPage = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.PrintPicture = New DevExpress.XtraEditors.PictureEdit
        Me.PreviewPicture = New DevExpress.XtraEditors.PictureEdit
        Me.EmailPicture = New DevExpress.XtraEditors.PictureEdit
        Me.PdfPicture = New DevExpress.XtraEditors.PictureEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.SimpleCancelButton = New DevExpress.XtraEditors.SimpleButton
        Me.OkButton = New DevExpress.XtraEditors.SimpleButton
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PrintPicture.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PreviewPicture.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmailPicture.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PdfPicture.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'showCostOfWaitingPage
        '
        Me.showCostOfWaitingPage.Enabled = False
        Me.showCostOfWaitingPage.ForeColor = System.Drawing.Color.MidnightBlue
        Me.showCostOfWaitingPage.Location = New System.Drawing.Point(16, 121)
        Me.showCostOfWaitingPage.Name = "showCostOfWaitingPage"
        Me.showCostOfWaitingPage.Size = New System.Drawing.Size(200, 18)
        Me.showCostOfWaitingPage.TabIndex = 11
        Me.showCostOfWaitingPage.Text = "Cost of Waiting*"
        Me.showCostOfWaitingPage.Visible = False
        '
        'showInflationComparisonPage
        '
        Me.showInflationComparisonPage.Enabled = False
        Me.showInflationComparisonPage.ForeColor = System.Drawing.Color.MidnightBlue
        Me.showInflationComparisonPage.Location = New System.Drawing.Point(16, 105)
        Me.showInflationComparisonPage.Name = "showInflationComparisonPage"
        Me.showInflationComparisonPage.Size = New System.Drawing.Size(200, 18)
        Me.showInflationComparisonPage.TabIndex = 10
        Me.showInflationComparisonPage.Text = "Inflation Protection Comparison*"
        Me.showInflationComparisonPage.Visible = False
        '
        'showAlternateHHCALFPage
        '
        Me.showAlternateHHCALFPage.Enabled = False
        Me.showAlternateHHCALFPage.ForeColor = System.Drawing.Color.MidnightBlue
        Me.showAlternateHHCALFPage.Location = New System.Drawing.Point(16, 89)
        Me.showAlternateHHCALFPage.Name = "showAlternateHHCALFPage"
        Me.showAlternateHHCALFPage.Size = New System.Drawing.Size(200, 18)
        Me.showAlternateHHCALFPage.TabIndex = 9
        Me.showAlternateHHCALFPage.Text = "Alternate HHC & ALF Options"
        Me.showAlternateHHCALFPage.Visible = False
        '
        'showAlternateInflationPage
        '
        Me.showAlternateInflationPage.Enabled = False
        Me.showAlternateInflationPage.ForeColor = System.Drawing.Color.MidnightBlue
        Me.showAlternateInflationPage.Location = New System.Drawing.Point(16, 73)
        Me.showAlternateInflationPage.Name = "showAlternateInflationPage"
        Me.showAlternateInflationPage.Size = New System.Drawing.Size(200, 18)
        Me.showAlternateInflationPage.TabIndex = 8
        Me.showAlternateInflationPage.Text = "Alternate Inflation Options*"
        Me.showAlternateInflationPage.Visible = False
        '
        'showQuotePage
        '
        Me.showQuotePage.Checked = True
        Me.showQuotePage.CheckState = System.Windows.Forms.CheckState.Checked
        Me.showQuotePage.ForeColor = System.Drawing.Color.MidnightBlue
        Me.showQuotePage.Location = New System.Drawing.Point(16, 57)
        Me.showQuotePage.Name = "showQuotePage"
        Me.showQuotePage.Size = New System.Drawing.Size(200, 18)
        Me.showQuotePage.TabIndex = 7
        Me.showQuotePage.Text = "Quote Page"
        '
        'showCoverPage
        '
        Me.showCoverPage.ForeColor = System.Drawing.Color.MidnightBlue
        Me.showCoverPage.Location = New System.Drawing.Point(16, 41)
        Me.showCoverPage.Name = "showCoverPage"
        Me.showCoverPage.Size = New System.Drawing.Size(200, 18)
        Me.showCoverPage.TabIndex = 6
        Me.showCoverPage.Text = "Cover Page"
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PanelControl1.Appearance.BackColor2 = System.Drawing.Color.SteelBlue
        Me.PanelControl1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.Controls.Add(Me.XtraTabControl1)
        Me.PanelControl1.Controls.Add(Me.PanelControl3)
        Me.PanelControl1.Controls.Add(Me.SimpleCancelButton)
        Me.PanelControl1.Controls.Add(Me.OkButton)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(592, 438)
        Me.PanelControl1.TabIndex = 21
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.HeaderOrientation = DevExpress.XtraTab.TabOrientation.Horizontal
        Me.XtraTabControl1.Images = Me.ImageCollection1
        Me.XtraTabControl1.Location = New System.Drawing.Point(16, 96)
        Me.XtraTabControl1.LookAndFeel.SkinName = "AimSkin"
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(560, 280)
        Me.XtraTabControl1.TabIndex = 23
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4})
        '
        'ImageCollection1
        '
        Me.ImageCollection1.ImageSize = New System.Drawing.Size(32, 32)
        Me.ImageCollection1.ImageStream = CType(resources.GetObject("ImageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.FootnoteLabel)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage1.ImageIndex = 0
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(554, 235)
        Me.XtraTabPage1.Text = "Print a Quote"
        '
        'FootnoteLabel
        '
        Me.FootnoteLabel.AutoSize = True
        Me.FootnoteLabel.Enabled = False
        Me.FootnoteLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.FootnoteLabel.Location = New System.Drawing.Point(48, 208)
        Me.FootnoteLabel.Name = "FootnoteLabel"
        Me.FootnoteLabel.Size = New System.Drawing.Size(462, 13)
        Me.FootnoteLabel.TabIndex = 24
        Me.FootnoteLabel.Text = "*These pages may not be available depending on the selected State, Age and Inflation option."
        Me.FootnoteLabel.Visible = False
        '
        'GroupControl1
        '
        Me.GroupControl1.Appearance.BorderColor = System.Drawing.Color.MidnightBlue
        Me.GroupControl1.Appearance.Options.UseBorderColor = True
        Me.GroupControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl1.Controls.Add(Me.showBreakEvenAnalysisPage)
        Me.GroupControl1.Controls.Add(Me.showCostOfWaitingPage)
        Me.GroupControl1.Controls.Add(Me.showInflationComparisonPage)
        Me.GroupControl1.Controls.Add(Me.showAlternateHHCALFPage)
        Me.GroupControl1.Controls.Add(Me.showAlternateInflationPage)
        Me.GroupControl1.Controls.Add(Me.showQuotePage)
        Me.GroupControl1.Controls.Add(Me.showCoverPage)
        Me.GroupControl1.Controls.Add(Me.Label3)
        Me.GroupControl1.Controls.Add(Me.Label4)
        Me.GroupControl1.Controls.Add(Me.Label2)
        Me.GroupControl1.Location = New System.Drawing.Point(160, 8)
        Me.GroupControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(233, 184)
        Me.GroupControl1.TabIndex = 23
        '
        'showBreakEvenAnalysisPage
        '
        Me.showBreakEvenAnalysisPage.Enabled = False
        Me.showBreakEvenAnalysisPage.ForeColor = System.Drawing.Color.MidnightBlue
        Me.showBreakEvenAnalysisPage.Location = New System.Drawing.Point(16, 137)
        Me.showBreakEvenAnalysisPage.Name = "showBreakEvenAnalysisPage"
        Me.showBreakEvenAnalysisPage.Size = New System.Drawing.Size(200, 18)
        Me.showBreakEvenAnalysisPage.TabIndex = 26
        Me.showBreakEvenAnalysisPage.Text = "Break Even Analysis*"
        Me.showBreakEvenAnalysisPage.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Enabled = False
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(16, 160)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 13)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Select All"
        Me.Label3.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Enabled = False
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(72, 160)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 13)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "Select None"
        Me.Label4.Visible = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline)
        Me.Label2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label2.Location = New System.Drawing.Point(8, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(216, 24)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "Select the Pages to Include:"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.ImageIndex = 1
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(554, 235)
        Me.XtraTabPage2.Text = "Preview a Quote"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.ImageIndex = 2
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(554, 235)
        Me.XtraTabPage3.Text = "Email a Quote (PDF)"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.ImageIndex = 3
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(554, 235)
        Me.XtraTabPage4.Text = "Save a Quote as a PDF"
        '
        'PanelControl3
        '
        Me.PanelControl3.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl3.Appearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.PanelControl3.Appearance.Options.UseBackColor = True
        Me.PanelControl3.Appearance.Options.UseBorderColor = True
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl3.Controls.Add(Me.PrintPicture)
        Me.PanelControl3.Controls.Add(Me.PreviewPicture)
        Me.PanelControl3.Controls.Add(Me.EmailPicture)
        Me.PanelControl3.Controls.Add(Me.PdfPicture)
        Me.PanelControl3.Controls.Add(Me.Label1)
        Me.PanelControl3.Location = New System.Drawing.Point(16, 16)
        Me.PanelControl3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(560, 64)
        Me.PanelControl3.TabIndex = 21
        '
        'PrintPicture
        '
        Me.PrintPicture.EditValue = resources.GetObject("PrintPicture.EditValue")
        Me.PrintPicture.Location = New System.Drawing.Point(8, 8)
        Me.PrintPicture.Name = "PrintPicture"
        Me.PrintPicture.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PrintPicture.Size = New System.Drawing.Size(48, 48)
        Me.PrintPicture.TabIndex = 19
        '
        'PreviewPicture
        '
        Me.PreviewPicture.EditValue = resources.GetObject("PreviewPicture.EditValue")
        Me.PreviewPicture.Location = New System.Drawing.Point(8, 8)
        Me.PreviewPicture.Name = "PreviewPicture"
        Me.PreviewPicture.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PreviewPicture.Size = New System.Drawing.Size(48, 48)
        Me.PreviewPicture.TabIndex = 19
        Me.PreviewPicture.Visible = False
        '
        'EmailPicture
        '
        Me.EmailPicture.EditValue = resources.GetObject("EmailPicture.EditValue")
        Me.EmailPicture.Location = New System.Drawing.Point(8, 8)
        Me.EmailPicture.Name = "EmailPicture"
        Me.EmailPicture.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.EmailPicture.Size = New System.Drawing.Size(48, 48)
        Me.EmailPicture.TabIndex = 19
        Me.EmailPicture.Visible = False
        '
        'PdfPicture
        '
        Me.PdfPicture.EditValue = resources.GetObject("PdfPicture.EditValue")
        Me.PdfPicture.Location = New System.Drawing.Point(8, 8)
        Me.PdfPicture.Name = "PdfPicture"
        Me.PdfPicture.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PdfPicture.Size = New System.Drawing.Size(48, 48)
        Me.PdfPicture.TabIndex = 19
        Me.PdfPicture.Visible = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 28.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Location = New System.Drawing.Point(40, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(488, 48)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Print Quote"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SimpleCancelButton
        '
        Me.SimpleCancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleCancelButton.Location = New System.Drawing.Point(304, 392)
        Me.SimpleCancelButton.Name = "SimpleCancelButton"
        Me.SimpleCancelButton.Size = New System.Drawing.Size(88, 32)
        Me.SimpleCancelButton.TabIndex = 3
        Me.SimpleCancelButton.Text = "Cancel"
        '
        'OkButton
        '
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkButton.Location = New System.Drawing.Point(200, 392)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(88, 32)
        Me.OkButton.TabIndex = 2
        Me.OkButton.Text = "OK"
        '
        'Quote_Print_Dialog
        '
        Me.AcceptButton = Me.OkButton
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.CancelButton = Me.SimpleCancelButton
        Me.ClientSize = New System.Drawing.Size(592, 438)
        Me.Controls.Add(Me.PanelControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Quote_Print_Dialog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Print - DraraLio"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.PrintPicture.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PreviewPicture.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmailPicture.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PdfPicture.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents showCostOfWaitingPage As System.Windows.Forms.CheckBox
    Friend WithEvents showInflationComparisonPage As System.Windows.Forms.CheckBox
    Friend WithEvents showAlternateHHCALFPage As System.Windows.Forms.CheckBox
    Friend WithEvents showAlternateInflationPage As System.Windows.Forms.CheckBox
    Friend WithEvents showQuotePage As System.Windows.Forms.CheckBox
    Friend WithEvents showCoverPage As System.Windows.Forms.CheckBox
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PrintPicture As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PreviewPicture As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents EmailPicture As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PdfPicture As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OkButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SimpleCancelButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents showBreakEvenAnalysisPage As System.Windows.Forms.CheckBox
    Friend WithEvents FootnoteLabel As System.Windows.Forms.Label
End Class
