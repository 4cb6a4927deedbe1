Partial Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents PremiumsPanel As DevExpress.XtraEditors.GroupControl
    Friend WithEvents OtherBenefitsPanel As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SurvivePanel As DevExpress.XtraEditors.GroupControl
    Friend WithEvents sSurviveNone As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cSurviveNone As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SurviveNoneLabel As System.Windows.Forms.Label
    Friend WithEvents sSurviveImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents cSurviveImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents SurviveGridButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SpouseBenefitsPanel As DevExpress.XtraEditors.GroupControl
    Friend WithEvents sSpouseBenefitsImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents cSpouseBenefitsImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents IndemnityPanel As DevExpress.XtraEditors.GroupControl
    Friend WithEvents sIndemnityNhfAlfHhc As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cIndemnityNhfAlfHhc As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents IndemnityNhfAlfHhcLabel As System.Windows.Forms.Label
    Friend WithEvents sIndemnityNhfAlf As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cIndemnityNhfAlf As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents IndemnityNhfAlfLabel As System.Windows.Forms.Label
    Friend WithEvents sIndemnityNhfOnly As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cIndemnityNhfOnly As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents IndemnityNhfOnlyLabel As System.Windows.Forms.Label
    Friend WithEvents sIndemnityNone As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cIndemnityNone As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents IndemnityNoneLabel As System.Windows.Forms.Label
    Friend WithEvents sIndemnityImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents cIndemnityImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents IndemnityGridButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ModePanel As DevExpress.XtraEditors.GroupControl
    Friend WithEvents RopPanel As DevExpress.XtraEditors.GroupControl
    Friend WithEvents sRopBeforeAge65 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cRopBeforeAge65 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents RopBeforeAge65Label As System.Windows.Forms.Label
    Friend WithEvents sRopLessClaims As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cRopLessClaims As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents RopLessClaimsLabel As System.Windows.Forms.Label
    Friend WithEvents sRopFull As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cRopFull As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents RopFullLabel As System.Windows.Forms.Label
    Friend WithEvents sRopNone As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cRopNone As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents RopNoneLabel As System.Windows.Forms.Label
    Friend WithEvents sRopImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents cRopImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents RopGridButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents InflationPanel As DevExpress.XtraEditors.GroupControl
    Friend WithEvents InflationDivider2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents InflationDivider1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents sInflationCompound25 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cInflationCompound25 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents InflationCompound25Label As System.Windows.Forms.Label
    Friend WithEvents sInflationCompound3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cInflationCompound3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents InflationCompound3Label As System.Windows.Forms.Label
    Friend WithEvents sInflationCompound35 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cInflationCompound35 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents InflationCompound35Label As System.Windows.Forms.Label
    Friend WithEvents sInflationCompound4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cInflationCompound4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents InflationCompound4Label As System.Windows.Forms.Label

End Class
