Partial Class Mainform
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TabControlBackgroundImages As DevExpress.Utils.ImageCollection
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SelectAllQuotes As System.Windows.Forms.Label
    Friend WithEvents SelectOneQuote As System.Windows.Forms.Label
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents miAbout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cFullName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents sFullName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sPolicyMaxImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents cPolicyMaxImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents aFullname As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents SavePdfDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents RememberAgentCheckbox As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
End Class
