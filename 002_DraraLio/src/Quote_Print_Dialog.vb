' Implements a quote output dialog whose four tabs stand for print, preview, email-as-PDF and
' save-as-PDF, with PrintMode holding the mode that matches the selected tab. On load the caller's
' PrintMode picks the starting tab. After that, each tab change sets the mode again and moves the
' shared options group and footnote onto the active page. Two link labels tick either every
' available optional page or only the quote page. Double-clicking the mode picture opens a
' secondary options form that edits the shared settings object.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.ViewInfo

Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.Utils

Public Class Quote_Print_Dialog

    ''' <summary>
    ''' Each value must equal the index of its tab page, because Load and SelectedPageChanged
    ''' convert between the two directly (for example, tab 2 gives EmailAPdfFile).
    ''' </summary>
    Public Enum PrintModeEnum
        PrintQuote = 0
        PrintPreview = 1
        EmailAPdfFile = 2
        SaveAPdfFile = 3
    End Enum
    ''' <summary>
    ''' Starts as PrintQuote, so a caller that never sets PrintMode gets the first tab.
    ''' </summary>
    Private pm As PrintModeEnum = PrintModeEnum.PrintQuote


    ''' <summary>
    ''' Must be assigned before the hidden options form is opened, since getHiddenPrintOptions reads
    ''' and writes it without a null check and would throw NullReferenceException otherwise.
    ''' </summary>
    Private pApplicationDefaultSettings As QuoteSoftwareSettings
    Public Property ApplicationDefaultSettings() As QuoteSoftwareSettings
        Get
            Return pApplicationDefaultSettings
        End Get
        Set(ByVal Value As QuoteSoftwareSettings)
            pApplicationDefaultSettings = Value
        End Set
    End Property


    ''' <summary>
    ''' Has no Handles clause, so nothing in this class wires it to a button.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showQuotePage.Checked = True
    End Sub


    Public Property PrintMode() As PrintModeEnum
        Get
            Return pm
        End Get
        Set(ByVal value As PrintModeEnum)
            pm = value
        End Set
    End Property

    ''' <summary>
    ''' The four cases differ only in mode, parent page, caption and picture. Reparenting
    ''' GroupControl1 and FootnoteLabel lets a single set of option checkboxes appear on whichever
    ''' tab is active. An index outside 0 to 3 leaves all of these untouched.
    ''' </summary>
    Private Sub XtraTabControl1_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles XtraTabControl1.SelectedPageChanged
        Select Case XtraTabControl1.SelectedTabPageIndex
            Case 0
                pm = PrintModeEnum.PrintQuote
                GroupControl1.Parent = XtraTabPage1
                FootnoteLabel.Parent = XtraTabPage1

                Label1.Text = "Print a Quote"
                PrintPicture.Visible = True
                PreviewPicture.Visible = False
                EmailPicture.Visible = False
                PdfPicture.Visible = False
            Case 1
                pm = PrintModeEnum.PrintPreview
                GroupControl1.Parent = XtraTabPage2
                FootnoteLabel.Parent = XtraTabPage2

                Label1.Text = "Preview a Quote"
                PrintPicture.Visible = False
                PreviewPicture.Visible = True
                EmailPicture.Visible = False
                PdfPicture.Visible = False
            Case 2
                pm = PrintModeEnum.EmailAPdfFile
                GroupControl1.Parent = XtraTabPage3
                FootnoteLabel.Parent = XtraTabPage3

                Label1.Text = "Email a Quote (PDF)"
                PrintPicture.Visible = False
                PreviewPicture.Visible = False
                EmailPicture.Visible = True
                PdfPicture.Visible = False
            Case 3
                pm = PrintModeEnum.SaveAPdfFile
                GroupControl1.Parent = XtraTabPage4
                FootnoteLabel.Parent = XtraTabPage4

                Label1.Text = "Save a Quote as a PDF"
                PrintPicture.Visible = False
                PreviewPicture.Visible = False
                EmailPicture.Visible = False
                PdfPicture.Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' Pressing OK forces the quote page back on, so the output always includes it even if the user
    ''' cleared that box.
    ''' </summary>
    Private Sub SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkButton.Click
        showQuotePage.Checked = True
    End Sub

    ''' <summary>
    ''' The new Font keeps the label's family and size but has only the given style. Any bold or
    ''' italic set on the label is therefore dropped after the first hover.
    ''' </summary>
    Private Sub HotLinkHover(ByVal sender As Label, ByVal onOff As Boolean)
        If onOff Then
            sender.Font = New System.Drawing.Font(sender.Font, FontStyle.Underline)
        Else
            sender.Font = New System.Drawing.Font(sender.Font, FontStyle.Regular)
        End If
    End Sub

    ''' <summary>
    ''' Red while the mouse button is held down, blue once it is released, so it looks like a
    ''' pressed hyperlink.
    ''' </summary>
    Private Sub HotLinkActive(ByVal sender As Label, ByVal onOff As Boolean)
        If onOff Then
            sender.ForeColor = Color.Red
        Else
            sender.ForeColor = Color.Blue
        End If
    End Sub

    ''' <summary>
    ''' The "all" link. Each optional page is ticked only if its checkbox is both enabled and
    ''' visible, so pages that don't apply end up unchecked rather than hidden but ticked. The quote
    ''' and cover pages are ticked unconditionally.
    ''' </summary>
    Private Sub Label3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.Click
        Dim CheckTheBox As Boolean = True
        showBreakEvenAnalysisPage.Checked = CheckTheBox And showBreakEvenAnalysisPage.Enabled And showBreakEvenAnalysisPage.Visible
        showCostOfWaitingPage.Checked = CheckTheBox And showCostOfWaitingPage.Enabled And showCostOfWaitingPage.Visible
        showInflationComparisonPage.Checked = CheckTheBox And showInflationComparisonPage.Enabled And showInflationComparisonPage.Visible
        showAlternateHHCALFPage.Checked = CheckTheBox And showAlternateHHCALFPage.Enabled And showAlternateHHCALFPage.Visible
        showAlternateInflationPage.Checked = CheckTheBox And showAlternateInflationPage.Enabled And showAlternateInflationPage.Visible
        showQuotePage.Checked = True
        showCoverPage.Checked = True

    End Sub
    ''' <summary>
    ''' The "minimum" link clears every optional page and the cover, leaving only the quote page
    ''' checked.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.Click
        showBreakEvenAnalysisPage.Checked = False
        showCostOfWaitingPage.Checked = False
        showInflationComparisonPage.Checked = False
        showAlternateHHCALFPage.Checked = False
        showAlternateInflationPage.Checked = False
        showQuotePage.Checked = True
        showCoverPage.Checked = False
    End Sub

    Private Sub Label3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.MouseEnter
        HotLinkHover(sender, True)
    End Sub

    Private Sub Label3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.MouseLeave
        HotLinkHover(sender, False)
    End Sub

    Private Sub Label3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label3.MouseDown
        HotLinkActive(sender, True)
    End Sub

    Private Sub Label3_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label3.MouseUp
        HotLinkActive(sender, False)
    End Sub
    Private Sub label4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.MouseEnter
        HotLinkHover(sender, True)
    End Sub

    Private Sub label4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.MouseLeave
        HotLinkHover(sender, False)
    End Sub

    Private Sub label4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label4.MouseDown
        HotLinkActive(sender, True)
    End Sub
    Private Sub label4_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label4.MouseUp
        HotLinkActive(sender, False)
    End Sub

    Private Sub PanelControl1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelControl1.Paint

    End Sub

    ''' <summary>
    ''' Casts the enum straight to a tab index. Setting PrintMode to EmailAPdfFile before ShowDialog
    ''' therefore opens on the third tab.
    ''' </summary>
    Private Sub Quote_Print_Dialog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        XtraTabControl1.SelectedTabPageIndex = pm
    End Sub

    Private Sub PrintPicture_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintPicture.EditValueChanged

    End Sub


#Region "popup for hidden Print Options"

    ''' <summary>
    ''' Loads the current RemoveDarkReportBanners value into the modal form and copies the value
    ''' back only when the form returns OK. Cancel or close leaves the settings unchanged. The
    ''' change is made on the settings object this dialog holds, so the caller reads it back through
    ''' ApplicationDefaultSettings.
    ''' </summary>
    Private Sub getHiddenPrintOptions()
        Dim f As Quote_Hidden_Print_Options = New Quote_Hidden_Print_Options
        f.chkRemoveDarkReportBanners.Checked = pApplicationDefaultSettings.RemoveDarkReportBanners

        If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
            pApplicationDefaultSettings.RemoveDarkReportBanners = f.chkRemoveDarkReportBanners.Checked
        End If
        ' The form was shown modally, so ShowDialog does not dispose it on close and it is
        ' disposed explicitly here.
        f.Dispose()
        f = Nothing

    End Sub

    ''' <summary>
    ''' All four mode pictures route here, but only the picture for the active tab is visible, so
    ''' only one can be double-clicked at a time.
    ''' </summary>
    Private Sub PrintPicture_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintPicture.DoubleClick
        getHiddenPrintOptions()
    End Sub

    Private Sub PreviewPicture_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PreviewPicture.DoubleClick
        getHiddenPrintOptions()
    End Sub

    Private Sub EmailPicture_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles EmailPicture.DoubleClick
        getHiddenPrintOptions()
    End Sub

    Private Sub PdfPicture_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PdfPicture.DoubleClick
        getHiddenPrintOptions()
    End Sub

#End Region

End Class
