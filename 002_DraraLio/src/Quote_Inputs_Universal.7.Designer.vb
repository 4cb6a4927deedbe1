Partial Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Quote_Inputs_Universal))
        Me.ErrorPanel = New DevExpress.XtraEditors.PanelControl
        Me.ErrorLabel = New System.Windows.Forms.Label
        Me.PremiumsPanel = New DevExpress.XtraEditors.GroupControl
        Me.tPremiumImage = New DevExpress.XtraEditors.PictureEdit
        Me.tPremium = New DevExpress.XtraEditors.TextEdit
        Me.sPremiumImage = New DevExpress.XtraEditors.PictureEdit
        Me.sPremium = New DevExpress.XtraEditors.TextEdit
        Me.cPremiumImage = New DevExpress.XtraEditors.PictureEdit
        Me.cPremium = New DevExpress.XtraEditors.TextEdit
        Me.CheckButton1 = New DevExpress.XtraEditors.CheckButton
        Me.OtherBenefitsPanel = New DevExpress.XtraEditors.GroupControl
        Me.PartnershipGridButton = New DevExpress.XtraEditors.SimpleButton
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.sPartnership = New DevExpress.XtraEditors.CheckEdit
        Me.cPartnership = New DevExpress.XtraEditors.CheckEdit
        Me.PartnershipLabel = New System.Windows.Forms.Label
        Me.WarGridButton = New DevExpress.XtraEditors.SimpleButton
        Me.SbpnGridButton = New DevExpress.XtraEditors.SimpleButton
        Me.sWar = New DevExpress.XtraEditors.CheckEdit
        Me.cWar = New DevExpress.XtraEditors.CheckEdit
        Me.WarLabel = New System.Windows.Forms.Label
        Me.sSbpn = New DevExpress.XtraEditors.CheckEdit
        Me.cSbpn = New DevExpress.XtraEditors.CheckEdit
        Me.SbpnLabel = New System.Windows.Forms.Label
        Me.RestoreGridButton = New DevExpress.XtraEditors.SimpleButton
        Me.InjuryGridButton = New DevExpress.XtraEditors.SimpleButton
        Me.sRestore = New DevExpress.XtraEditors.CheckEdit
        Me.cRestore = New DevExpress.XtraEditors.CheckEdit
        Me.RestoreLabel = New System.Windows.Forms.Label
        Me.sInjury = New DevExpress.XtraEditors.CheckEdit
        Me.cInjury = New DevExpress.XtraEditors.CheckEdit
        Me.InjuryLabel = New System.Windows.Forms.Label
        Me.sOtherBenefitsImage = New DevExpress.XtraEditors.PictureEdit
        Me.cOtherBenefitsImage = New DevExpress.XtraEditors.PictureEdit
        Me.NtqLabel = New System.Windows.Forms.Label
        Me.SurvivePanel = New DevExpress.XtraEditors.GroupControl
        Me.sSurviveYears10 = New DevExpress.XtraEditors.CheckEdit
        Me.cSurviveYears10 = New DevExpress.XtraEditors.CheckEdit
        Me.SurviveYears10Label = New System.Windows.Forms.Label
        Me.sSurviveYears8 = New DevExpress.XtraEditors.CheckEdit
        Me.cSurviveYears8 = New DevExpress.XtraEditors.CheckEdit
        Me.SurviveYears8Label = New System.Windows.Forms.Label
        Me.sSurviveYears7 = New DevExpress.XtraEditors.CheckEdit
        Me.cSurviveYears7 = New DevExpress.XtraEditors.CheckEdit
        Me.SurviveYears7Label = New System.Windows.Forms.Label
        Me.sSurviveNone = New DevExpress.XtraEditors.CheckEdit
        Me.cSurviveNone = New DevExpress.XtraEditors.CheckEdit
        Me.SurviveNoneLabel = New System.Windows.Forms.Label
        Me.sSurviveImage = New DevExpress.XtraEditors.PictureEdit
        Me.cSurviveImage = New DevExpress.XtraEditors.PictureEdit
        Me.SurviveGridButton = New DevExpress.XtraEditors.SimpleButton
        Me.ClientSpouseImage = New DevExpress.XtraEditors.PictureEdit
        Me.CensusImage = New DevExpress.XtraEditors.PictureEdit
        Me.SpouseImage = New DevExpress.XtraEditors.PictureEdit
        Me.ClientImage = New DevExpress.XtraEditors.PictureEdit
        Me.SpouseBenefitsPanel = New DevExpress.XtraEditors.GroupControl
        Me.SecurityGridButton = New DevExpress.XtraEditors.SimpleButton
        Me.SsbGridButton = New DevExpress.XtraEditors.SimpleButton
        Me.sSecurity = New DevExpress.XtraEditors.CheckEdit
        Me.cSecurity = New DevExpress.XtraEditors.CheckEdit
        Me.SecurityLabel = New System.Windows.Forms.Label
        Me.sSsb = New DevExpress.XtraEditors.CheckEdit
        Me.cSsb = New DevExpress.XtraEditors.CheckEdit
        Me.SsbLabel = New System.Windows.Forms.Label
        Me.sSpouseBenefitsImage = New DevExpress.XtraEditors.PictureEdit
        Me.cSpouseBenefitsImage = New DevExpress.XtraEditors.PictureEdit
        Me.IndemnityPanel = New DevExpress.XtraEditors.GroupControl
        Me.sIndemnityNhfAlfHhc = New DevExpress.XtraEditors.CheckEdit
        Me.cIndemnityNhfAlfHhc = New DevExpress.XtraEditors.CheckEdit
        Me.IndemnityNhfAlfHhcLabel = New System.Windows.Forms.Label
        Me.sIndemnityNhfAlf = New DevExpress.XtraEditors.CheckEdit
        Me.cIndemnityNhfAlf = New DevExpress.XtraEditors.CheckEdit
        Me.IndemnityNhfAlfLabel = New System.Windows.Forms.Label
        Me.sIndemnityNhfOnly = New DevExpress.XtraEditors.CheckEdit
        Me.cIndemnityNhfOnly = New DevExpress.XtraEditors.CheckEdit
        Me.IndemnityNhfOnlyLabel = New System.Windows.Forms.Label
        Me.sIndemnityNone = New DevExpress.XtraEditors.CheckEdit
        Me.cIndemnityNone = New DevExpress.XtraEditors.CheckEdit
        Me.IndemnityNoneLabel = New System.Windows.Forms.Label
        Me.sIndemnityImage = New DevExpress.XtraEditors.PictureEdit
        Me.cIndemnityImage = New DevExpress.XtraEditors.PictureEdit
        Me.IndemnityGridButton = New DevExpress.XtraEditors.SimpleButton
        Me.ModePanel = New DevExpress.XtraEditors.GroupControl
        Me.ModeOtherLabel = New System.Windows.Forms.Label
        Me.modeOther = New DevExpress.XtraEditors.ComboBoxEdit
        Me.sModeMonthly = New DevExpress.XtraEditors.CheckEdit
        Me.cModeMonthly = New DevExpress.XtraEditors.CheckEdit
        Me.ModeMonthlyLabel = New System.Windows.Forms.Label
        Me.sModeQuarterly = New DevExpress.XtraEditors.CheckEdit
        Me.cModeQuarterly = New DevExpress.XtraEditors.CheckEdit
        Me.ModeQuarterlyLabel = New System.Windows.Forms.Label
        Me.sModeSemiAnnual = New DevExpress.XtraEditors.CheckEdit
        Me.cModeSemiAnnual = New DevExpress.XtraEditors.CheckEdit
        Me.ModeSemiAnnualLabel = New System.Windows.Forms.Label
        Me.sModeAnnual = New DevExpress.XtraEditors.CheckEdit
        Me.cModeAnnual = New DevExpress.XtraEditors.CheckEdit
        Me.ModeAnnualLabel = New System.Windows.Forms.Label
        Me.sModeImage = New DevExpress.XtraEditors.PictureEdit
        Me.cModeImage = New DevExpress.XtraEditors.PictureEdit
        Me.ModeGridButton = New DevExpress.XtraEditors.SimpleButton
        Me.RopPanel = New DevExpress.XtraEditors.GroupControl
        Me.sRopBeforeAge65 = New DevExpress.XtraEditors.CheckEdit
        Me.cRopBeforeAge65 = New DevExpress.XtraEditors.CheckEdit
        Me.RopBeforeAge65Label = New System.Windows.Forms.Label
        Me.sRopLessClaims = New DevExpress.XtraEditors.CheckEdit
        Me.cRopLessClaims = New DevExpress.XtraEditors.CheckEdit
        Me.RopLessClaimsLabel = New System.Windows.Forms.Label
        Me.sRopFull = New DevExpress.XtraEditors.CheckEdit
        Me.cRopFull = New DevExpress.XtraEditors.CheckEdit
        Me.RopFullLabel = New System.Windows.Forms.Label
        Me.sRopNone = New DevExpress.XtraEditors.CheckEdit
        Me.cRopNone = New DevExpress.XtraEditors.CheckEdit
        Me.RopNoneLabel = New System.Windows.Forms.Label
        Me.sRopImage = New DevExpress.XtraEditors.PictureEdit
        Me.cRopImage = New DevExpress.XtraEditors.PictureEdit
        Me.RopGridButton = New DevExpress.XtraEditors.SimpleButton
        Me.InflationPanel = New DevExpress.XtraEditors.GroupControl
        Me.sInflationNone = New DevExpress.XtraEditors.CheckEdit
        Me.cInflationNone = New DevExpress.XtraEditors.CheckEdit
        Me.sInflationGPO = New DevExpress.XtraEditors.CheckEdit
        Me.cInflationGPO = New DevExpress.XtraEditors.CheckEdit
        Me.sInflationSimple5 = New DevExpress.XtraEditors.CheckEdit
        Me.cInflationSimple5 = New DevExpress.XtraEditors.CheckEdit
        Me.sInflationCompound5 = New DevExpress.XtraEditors.CheckEdit
        Me.cInflationCompound5 = New DevExpress.XtraEditors.CheckEdit
        Me.sInflationCompound45 = New DevExpress.XtraEditors.CheckEdit
        Me.cInflationCompound45 = New DevExpress.XtraEditors.CheckEdit
        Me.sInflationCompound4 = New DevExpress.XtraEditors.CheckEdit
        Me.cInflationCompound4 = New DevExpress.XtraEditors.CheckEdit
        Me.sInflationCompound35 = New DevExpress.XtraEditors.CheckEdit
        Me.cInflationCompound35 = New DevExpress.XtraEditors.CheckEdit
        Me.sInflationCompound3 = New DevExpress.XtraEditors.CheckEdit
        Me.cInflationCompound3 = New DevExpress.XtraEditors.CheckEdit
        Me.sInflationCompound25 = New DevExpress.XtraEditors.CheckEdit
        Me.cInflationCompound25 = New DevExpress.XtraEditors.CheckEdit
        Me.sInflationYears10Compound5 = New DevExpress.XtraEditors.CheckEdit
        Me.cInflationYears10Compound5 = New DevExpress.XtraEditors.CheckEdit
        Me.sInflationYears20Compound5 = New DevExpress.XtraEditors.CheckEdit
        Me.cInflationYears20Compound5 = New DevExpress.XtraEditors.CheckEdit
        Me.sInflationStepRate5 = New DevExpress.XtraEditors.CheckEdit
        Me.cInflationStepRate5 = New DevExpress.XtraEditors.CheckEdit
        Me.sInflationStepRate4 = New DevExpress.XtraEditors.CheckEdit
        Me.cInflationStepRate4 = New DevExpress.XtraEditors.CheckEdit
        Me.sInflationStepRate3 = New DevExpress.XtraEditors.CheckEdit
        Me.cInflationStepRate3 = New DevExpress.XtraEditors.CheckEdit
        Me.InflationDivider2 = New DevExpress.XtraEditors.PanelControl
        Me.InflationDivider1 = New DevExpress.XtraEditors.PanelControl
        Me.InflationStepRate3Label = New System.Windows.Forms.Label
        Me.InflationStepRate4Label = New System.Windows.Forms.Label
        Me.InflationYears20Compound5Label = New System.Windows.Forms.Label
        Me.InflationYears10Compound5Label = New System.Windows.Forms.Label
        Me.InflationCompound25Label = New System.Windows.Forms.Label
        Me.InflationCompound3Label = New System.Windows.Forms.Label
        Me.InflationCompound35Label = New System.Windows.Forms.Label
        Me.InflationCompound4Label = New System.Windows.Forms.Label
        Me.InflationSimple5Label = New System.Windows.Forms.Label
        Me.InflationGPOLabel = New System.Windows.Forms.Label
        Me.InflationNoneLabel = New System.Windows.Forms.Label
        Me.sInflationImage = New DevExpress.XtraEditors.PictureEdit
        Me.cInflationImage = New DevExpress.XtraEditors.PictureEdit
        Me.InflationGridButton = New DevExpress.XtraEditors.SimpleButton
        Me.InflationCompound45Label = New System.Windows.Forms.Label
        Me.InflationCompoundLabel = New System.Windows.Forms.Label
        Me.InflationCompound5Label = New System.Windows.Forms.Label
        Me.InflationStepRateLabel = New System.Windows.Forms.Label
        Me.InflationStepRate5Label = New System.Windows.Forms.Label
        Me.PayPeriodPanel = New DevExpress.XtraEditors.GroupControl
        Me.sPayPeriodPayto65 = New DevExpress.XtraEditors.CheckEdit
        Me.cPayPeriodPayto65 = New DevExpress.XtraEditors.CheckEdit
        Me.PayPeriodPayto65Label = New System.Windows.Forms.Label
        Me.sPayPeriodPay20 = New DevExpress.XtraEditors.CheckEdit
        Me.cPayPeriodPay20 = New DevExpress.XtraEditors.CheckEdit
        Me.PayPeriodPay20Label = New System.Windows.Forms.Label
        Me.sPayPeriodPay10 = New DevExpress.XtraEditors.CheckEdit
        Me.cPayPeriodPay10 = New DevExpress.XtraEditors.CheckEdit
        Me.PayPeriodPay10Label = New System.Windows.Forms.Label
        Me.sPayPeriodLifetime = New DevExpress.XtraEditors.CheckEdit
        Me.cPayPeriodLifetime = New DevExpress.XtraEditors.CheckEdit
        Me.PayPeriodLifetimeLabel = New System.Windows.Forms.Label
        Me.sPayPeriodImage = New DevExpress.XtraEditors.PictureEdit
        Me.cPayPeriodImage = New DevExpress.XtraEditors.PictureEdit
        Me.PayPeriodGridButton = New DevExpress.XtraEditors.SimpleButton
        Me.RgPanel = New DevExpress.XtraEditors.GroupControl
        Me.sRgBuiltIn = New DevExpress.XtraEditors.CheckEdit
        Me.rgBuiltInLabel = New System.Windows.Forms.Label
        Me.sRgYears10 = New DevExpress.XtraEditors.CheckEdit
        Me.cRgYears10 = New DevExpress.XtraEditors.CheckEdit
        Me.RgYears10Label = New System.Windows.Forms.Label
        Me.sRgYears9 = New DevExpress.XtraEditors.CheckEdit
        Me.cRgYears9 = New DevExpress.XtraEditors.CheckEdit
        Me.RgYears9Label = New System.Windows.Forms.Label
        Me.sRgYears8 = New DevExpress.XtraEditors.CheckEdit
        Me.cRgYears8 = New DevExpress.XtraEditors.CheckEdit
        Me.RgYears8Label = New System.Windows.Forms.Label
        Me.sRgYears7 = New DevExpress.XtraEditors.CheckEdit
        Me.cRgYears7 = New DevExpress.XtraEditors.CheckEdit
        Me.RgYears7Label = New System.Windows.Forms.Label
        Me.sRgYears6 = New DevExpress.XtraEditors.CheckEdit
        Me.cRgYears6 = New DevExpress.XtraEditors.CheckEdit
        Me.RgYears6Label = New System.Windows.Forms.Label
        Me.sRgYears5 = New DevExpress.XtraEditors.CheckEdit
        Me.cRgYears5 = New DevExpress.XtraEditors.CheckEdit
        Me.RgYears5Label = New System.Windows.Forms.Label
        Me.sRgNone = New DevExpress.XtraEditors.CheckEdit
        Me.cRgNone = New DevExpress.XtraEditors.CheckEdit
        Me.RgNoneLabel = New System.Windows.Forms.Label
        Me.sRgImage = New DevExpress.XtraEditors.PictureEdit
        Me.cRgImage = New DevExpress.XtraEditors.PictureEdit
        Me.RgGridButton = New DevExpress.XtraEditors.SimpleButton
        Me.cRgBuiltIn = New DevExpress.XtraEditors.CheckEdit
        Me.sRgYears3 = New DevExpress.XtraEditors.CheckEdit
        Me.cRgYears3 = New DevExpress.XtraEditors.CheckEdit
        Me.RgYears3Label = New System.Windows.Forms.Label
        Me.HhcPanel = New DevExpress.XtraEditors.GroupControl
        Me.sMonthlyHhc = New DevExpress.XtraEditors.CheckEdit
        Me.cMonthlyHhc = New DevExpress.XtraEditors.CheckEdit
        Me.sPsb = New DevExpress.XtraEditors.CheckEdit
        Me.cPsb = New DevExpress.XtraEditors.CheckEdit
        Me.PsbLabel = New System.Windows.Forms.Label
        Me.PsbGridButton = New DevExpress.XtraEditors.SimpleButton
        Me.MonthlyHhcGridButton = New DevExpress.XtraEditors.SimpleButton
        Me.MonthlyHhcLabel = New System.Windows.Forms.Label
        Me.ZeroDayLabel = New System.Windows.Forms.Label
        Me.sHhcImage = New DevExpress.XtraEditors.PictureEdit
        Me.cHhcImage = New DevExpress.XtraEditors.PictureEdit
        Me.ZeroDayGridButton = New DevExpress.XtraEditors.SimpleButton
        Me.sZeroDay = New DevExpress.XtraEditors.CheckEdit
        Me.sZeroDayAlways = New DevExpress.XtraEditors.CheckEdit
        Me.cZeroDay = New DevExpress.XtraEditors.CheckEdit
        Me.cZeroDayAlways = New DevExpress.XtraEditors.CheckEdit
        Me.CashGridButton = New DevExpress.XtraEditors.SimpleButton
        Me.CashLabel = New System.Windows.Forms.Label
        Me.sCFBI = New DevExpress.XtraEditors.CheckEdit
        Me.cCFBI = New DevExpress.XtraEditors.CheckEdit
        Me.CFBILabel = New System.Windows.Forms.Label
        Me.CFBIGridButton = New DevExpress.XtraEditors.SimpleButton
        Me.sCashAlways = New DevExpress.XtraEditors.CheckEdit
        Me.cCashAlways = New DevExpress.XtraEditors.CheckEdit
        Me.sCash = New DevExpress.XtraEditors.CheckEdit
        Me.cCash = New DevExpress.XtraEditors.CheckEdit
        Me.ElimPanel = New DevExpress.XtraEditors.GroupControl
        Me.sElimDays365 = New DevExpress.XtraEditors.CheckEdit
        Me.cElimDays365 = New DevExpress.XtraEditors.CheckEdit
        Me.ElimDays365Label = New System.Windows.Forms.Label
        Me.sElimDays180 = New DevExpress.XtraEditors.CheckEdit
        Me.cElimDays180 = New DevExpress.XtraEditors.CheckEdit
        Me.ElimDays180Label = New System.Windows.Forms.Label
        Me.sElimDays100 = New DevExpress.XtraEditors.CheckEdit
        Me.cElimDays100 = New DevExpress.XtraEditors.CheckEdit
        Me.ElimDays100Label = New System.Windows.Forms.Label
        Me.sElimDays90 = New DevExpress.XtraEditors.CheckEdit
        Me.cElimDays90 = New DevExpress.XtraEditors.CheckEdit
        Me.ElimDays90Label = New System.Windows.Forms.Label
        Me.sElimDays60 = New DevExpress.XtraEditors.CheckEdit
        Me.cElimDays60 = New DevExpress.XtraEditors.CheckEdit
        Me.ElimDays60Label = New System.Windows.Forms.Label
        Me.sElimDays30 = New DevExpress.XtraEditors.CheckEdit
        Me.cElimDays30 = New DevExpress.XtraEditors.CheckEdit
        Me.ElimDays30Label = New System.Windows.Forms.Label
        Me.sElimDays20 = New DevExpress.XtraEditors.CheckEdit
        Me.cElimDays20 = New DevExpress.XtraEditors.CheckEdit
        Me.ElimDays20Label = New System.Windows.Forms.Label
        Me.sElimDays15 = New DevExpress.XtraEditors.CheckEdit
        Me.cElimDays15 = New DevExpress.XtraEditors.CheckEdit
        Me.ElimDays15Label = New System.Windows.Forms.Label
        Me.sElimDays0 = New DevExpress.XtraEditors.CheckEdit
        Me.cElimDays0 = New DevExpress.XtraEditors.CheckEdit
        Me.ElimDays0Label = New System.Windows.Forms.Label
        Me.sElimImage = New DevExpress.XtraEditors.PictureEdit
        Me.cElimImage = New DevExpress.XtraEditors.PictureEdit
        Me.ElimGridButton = New DevExpress.XtraEditors.SimpleButton
        Me.BenefitPanel = New DevExpress.XtraEditors.GroupControl
        Me.BenefitUnlimitedLabel = New System.Windows.Forms.Label
        Me.sBenefitUnlimited = New DevExpress.XtraEditors.CheckEdit
        Me.cBenefitUnlimited = New DevExpress.XtraEditors.CheckEdit
        Me.sBenefitYears8 = New DevExpress.XtraEditors.CheckEdit
        Me.cBenefitYears8 = New DevExpress.XtraEditors.CheckEdit
        Me.BenefitYears8Label = New System.Windows.Forms.Label
        Me.sBenefitYears6 = New DevExpress.XtraEditors.CheckEdit
        Me.cBenefitYears6 = New DevExpress.XtraEditors.CheckEdit
        Me.BenefitYears6Label = New System.Windows.Forms.Label
        Me.sBenefitYears5 = New DevExpress.XtraEditors.CheckEdit
        Me.cBenefitYears5 = New DevExpress.XtraEditors.CheckEdit
        Me.BenefitYears5Label = New System.Windows.Forms.Label
        Me.sBenefitYears4 = New DevExpress.XtraEditors.CheckEdit
        Me.cBenefitYears4 = New DevExpress.XtraEditors.CheckEdit
        Me.BenefitYears4Label = New System.Windows.Forms.Label
        Me.sBenefitYears3 = New DevExpress.XtraEditors.CheckEdit
        Me.cBenefitYears3 = New DevExpress.XtraEditors.CheckEdit
        Me.BenefitYears3Label = New System.Windows.Forms.Label
        Me.sBenefitYears2 = New DevExpress.XtraEditors.CheckEdit
        Me.cBenefitYears2 = New DevExpress.XtraEditors.CheckEdit
        Me.BenefitYears2Label = New System.Windows.Forms.Label
        Me.sBenefitImage = New DevExpress.XtraEditors.PictureEdit
        Me.cBenefitImage = New DevExpress.XtraEditors.PictureEdit
        Me.BenefitGridButton = New DevExpress.XtraEditors.SimpleButton
        Me.DailyBenefitPanel = New DevExpress.XtraEditors.GroupControl
        Me.sAlf = New DevExpress.XtraEditors.ComboBoxEdit
        Me.cAlf = New DevExpress.XtraEditors.ComboBoxEdit
        Me.AlfGridButton = New DevExpress.XtraEditors.SimpleButton
        Me.AlfLabel = New System.Windows.Forms.Label
        Me.sHhc = New DevExpress.XtraEditors.ComboBoxEdit
        Me.cHhc = New DevExpress.XtraEditors.ComboBoxEdit
        Me.sNhf = New DevExpress.XtraEditors.ComboBoxEdit
        Me.cNhf = New DevExpress.XtraEditors.ComboBoxEdit
        Me.HhcGridButton = New DevExpress.XtraEditors.SimpleButton
        Me.NhfGridButton = New DevExpress.XtraEditors.SimpleButton
        Me.sDailyBenefitImage = New DevExpress.XtraEditors.PictureEdit
        Me.cDailyBenefitImage = New DevExpress.XtraEditors.PictureEdit
        Me.HhcLabel = New System.Windows.Forms.Label
        Me.NhfLabel = New System.Windows.Forms.Label
        Me.RateclassPanel = New DevExpress.XtraEditors.GroupControl
        Me.sRateclassClassII = New DevExpress.XtraEditors.CheckEdit
        Me.cRateclassClassII = New DevExpress.XtraEditors.CheckEdit
        Me.RateclassClassIILabel = New System.Windows.Forms.Label
        Me.sRateclassClassI = New DevExpress.XtraEditors.CheckEdit
        Me.cRateclassClassI = New DevExpress.XtraEditors.CheckEdit
        Me.RateclassClassILabel = New System.Windows.Forms.Label
        Me.sRateclassClassSelect = New DevExpress.XtraEditors.CheckEdit
        Me.cRateclassClassSelect = New DevExpress.XtraEditors.CheckEdit
        Me.RateclassClassSelectLabel = New System.Windows.Forms.Label
        Me.sRateclassClassPreferred = New DevExpress.XtraEditors.CheckEdit
        Me.cRateclassClassPreferred = New DevExpress.XtraEditors.CheckEdit
        Me.RateclassClassPreferredLabel = New System.Windows.Forms.Label
        Me.sRateclassImage = New DevExpress.XtraEditors.PictureEdit
        Me.cRateclassImage = New DevExpress.XtraEditors.PictureEdit
        Me.RateclassGridButton = New DevExpress.XtraEditors.SimpleButton
        Me.ClientPanel = New DevExpress.XtraEditors.GroupControl
        Me.sAge = New DevExpress.XtraEditors.ComboBoxEdit
        Me.cAge = New DevExpress.XtraEditors.ComboBoxEdit
        Me.sClientImage = New DevExpress.XtraEditors.PictureEdit
        Me.cClientImage = New DevExpress.XtraEditors.PictureEdit
        Me.sName = New DevExpress.XtraEditors.TextEdit
        Me.NameLabel = New System.Windows.Forms.Label
        Me.cName = New DevExpress.XtraEditors.TextEdit
        Me.AgeLabel = New System.Windows.Forms.Label
        Me.MarriedLabel = New System.Windows.Forms.Label
        Me.Married = New DevExpress.XtraEditors.ComboBoxEdit
        Me.sApplyingLabel = New System.Windows.Forms.Label
        Me.StatePanel = New DevExpress.XtraEditors.GroupControl
        Me.Product = New DevExpress.XtraEditors.ComboBoxEdit
        Me.StateLabel = New System.Windows.Forms.Label
        Me.ProductLabel = New System.Windows.Forms.Label
        Me.State = New DevExpress.XtraEditors.ComboBoxEdit
        Me.NTQ = New DevExpress.XtraEditors.ComboBoxEdit
        Me.GroupPanel = New DevExpress.XtraEditors.GroupControl
        Me.sGroup15Percent = New DevExpress.XtraEditors.CheckEdit
        Me.cGroup15Percent = New DevExpress.XtraEditors.CheckEdit
        Me.Group15PercentLabel = New System.Windows.Forms.Label
        Me.sGroup10Percent = New DevExpress.XtraEditors.CheckEdit
        Me.cGroup10Percent = New DevExpress.XtraEditors.CheckEdit
        Me.Group10PercentLabel = New System.Windows.Forms.Label
        Me.sGroup5Percent = New DevExpress.XtraEditors.CheckEdit
        Me.cGroup5Percent = New DevExpress.XtraEditors.CheckEdit
        Me.Group5PercentLabel = New System.Windows.Forms.Label
        Me.sGroupNone = New DevExpress.XtraEditors.CheckEdit
        Me.cGroupNone = New DevExpress.XtraEditors.CheckEdit
        Me.GroupNoneLabel = New System.Windows.Forms.Label
        Me.sGroupImage = New DevExpress.XtraEditors.PictureEdit
        Me.cGroupImage = New DevExpress.XtraEditors.PictureEdit
        Me.GroupGridButton = New DevExpress.XtraEditors.SimpleButton
        Me.tCashImage = New DevExpress.XtraEditors.PictureEdit
        Me.tCashBenefitLabel = New System.Windows.Forms.Label
        Me.cCashBenefitLabel = New System.Windows.Forms.Label
        Me.sCashImage = New DevExpress.XtraEditors.PictureEdit
        Me.cCashImage = New DevExpress.XtraEditors.PictureEdit
        Me.sCashBenefitLabel = New System.Windows.Forms.Label
        Me.tPolicyMaxImage = New DevExpress.XtraEditors.PictureEdit
        Me.tPolicyMaxLabel = New System.Windows.Forms.Label
        Me.cPolicyMaxLabel = New System.Windows.Forms.Label
        Me.sPolicyMaxImage = New DevExpress.XtraEditors.PictureEdit
        Me.cPolicyMaxImage = New DevExpress.XtraEditors.PictureEdit
        Me.sPolicyMaxLabel = New System.Windows.Forms.Label
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.MaxTabControl = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage
        Me.CashBenefitDivider = New DevExpress.XtraEditors.PanelControl
        Me.CashBenefitDivider1 = New DevExpress.XtraEditors.PanelControl
        Me.DisabledStatesPanel = New DevExpress.XtraEditors.PanelControl
        Me.DisabledStatesLabel = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.tPremiumOldImage = New DevExpress.XtraEditors.PictureEdit
        Me.tPremiumOld = New DevExpress.XtraEditors.TextEdit
        Me.sPremiumOldImage = New DevExpress.XtraEditors.PictureEdit
        Me.sPremiumOld = New DevExpress.XtraEditors.TextEdit
        Me.cPremiumOldImage = New DevExpress.XtraEditors.PictureEdit
        Me.cPremiumOld = New DevExpress.XtraEditors.TextEdit
        Me.CheckButton2 = New DevExpress.XtraEditors.CheckButton
        CType(Me.ErrorPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ErrorPanel.SuspendLayout()
        CType(Me.PremiumsPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PremiumsPanel.SuspendLayout()
        CType(Me.tPremiumImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tPremium.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPremiumImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPremium.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cPremiumImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cPremium.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OtherBenefitsPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OtherBenefitsPanel.SuspendLayout()
        CType(Me.sPartnership.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cPartnership.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sWar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cWar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSbpn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cSbpn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRestore.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cRestore.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sInjury.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cInjury.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sOtherBenefitsImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cOtherBenefitsImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SurvivePanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SurvivePanel.SuspendLayout()
        CType(Me.sSurviveYears10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cSurviveYears10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSurviveYears8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cSurviveYears8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSurviveYears7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cSurviveYears7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSurviveNone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cSurviveNone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSurviveImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cSurviveImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientSpouseImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CensusImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpouseImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpouseBenefitsPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SpouseBenefitsPanel.SuspendLayout()
        CType(Me.sSecurity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cSecurity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSsb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cSsb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSpouseBenefitsImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cSpouseBenefitsImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IndemnityPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.IndemnityPanel.SuspendLayout()
        CType(Me.sIndemnityNhfAlfHhc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cIndemnityNhfAlfHhc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sIndemnityNhfAlf.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cIndemnityNhfAlf.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sIndemnityNhfOnly.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cIndemnityNhfOnly.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sIndemnityNone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cIndemnityNone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sIndemnityImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cIndemnityImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModePanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ModePanel.SuspendLayout()
        CType(Me.modeOther.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sModeMonthly.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cModeMonthly.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sModeQuarterly.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cModeQuarterly.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sModeSemiAnnual.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cModeSemiAnnual.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sModeAnnual.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cModeAnnual.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sModeImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cModeImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RopPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RopPanel.SuspendLayout()
        CType(Me.sRopBeforeAge65.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cRopBeforeAge65.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRopLessClaims.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cRopLessClaims.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRopFull.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cRopFull.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRopNone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cRopNone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRopImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cRopImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InflationPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InflationPanel.SuspendLayout()
        CType(Me.sInflationNone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cInflationNone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sInflationGPO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cInflationGPO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sInflationSimple5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cInflationSimple5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sInflationCompound5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cInflationCompound5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sInflationCompound45.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cInflationCompound45.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sInflationCompound4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cInflationCompound4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sInflationCompound35.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cInflationCompound35.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sInflationCompound3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cInflationCompound3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sInflationCompound25.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cInflationCompound25.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sInflationYears10Compound5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cInflationYears10Compound5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sInflationYears20Compound5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cInflationYears20Compound5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sInflationStepRate5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cInflationStepRate5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sInflationStepRate4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cInflationStepRate4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sInflationStepRate3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cInflationStepRate3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InflationDivider2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InflationDivider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sInflationImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cInflationImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PayPeriodPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PayPeriodPanel.SuspendLayout()
        CType(Me.sPayPeriodPayto65.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cPayPeriodPayto65.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPayPeriodPay20.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cPayPeriodPay20.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPayPeriodPay10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cPayPeriodPay10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPayPeriodLifetime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cPayPeriodLifetime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPayPeriodImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cPayPeriodImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RgPanel.SuspendLayout()
        CType(Me.sRgBuiltIn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRgYears10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cRgYears10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRgYears9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cRgYears9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRgYears8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cRgYears8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRgYears7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cRgYears7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRgYears6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cRgYears6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRgYears5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cRgYears5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRgNone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cRgNone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRgImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cRgImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cRgBuiltIn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRgYears3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cRgYears3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HhcPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HhcPanel.SuspendLayout()
        CType(Me.sMonthlyHhc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cMonthlyHhc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPsb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cPsb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sHhcImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cHhcImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sZeroDay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sZeroDayAlways.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cZeroDay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cZeroDayAlways.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCFBI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cCFBI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCashAlways.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cCashAlways.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCash.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cCash.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElimPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElimPanel.SuspendLayout()
        CType(Me.sElimDays365.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cElimDays365.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sElimDays180.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cElimDays180.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sElimDays100.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cElimDays100.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sElimDays90.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cElimDays90.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sElimDays60.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cElimDays60.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sElimDays30.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cElimDays30.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sElimDays20.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cElimDays20.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sElimDays15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cElimDays15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sElimDays0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cElimDays0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sElimImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cElimImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BenefitPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BenefitPanel.SuspendLayout()
        CType(Me.sBenefitUnlimited.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cBenefitUnlimited.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sBenefitYears8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cBenefitYears8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sBenefitYears6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cBenefitYears6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sBenefitYears5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cBenefitYears5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sBenefitYears4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cBenefitYears4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sBenefitYears3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cBenefitYears3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sBenefitYears2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cBenefitYears2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sBenefitImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cBenefitImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DailyBenefitPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DailyBenefitPanel.SuspendLayout()
        CType(Me.sAlf.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cAlf.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sHhc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cHhc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNhf.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cNhf.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDailyBenefitImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cDailyBenefitImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RateclassPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RateclassPanel.SuspendLayout()
        CType(Me.sRateclassClassII.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cRateclassClassII.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRateclassClassI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cRateclassClassI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRateclassClassSelect.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cRateclassClassSelect.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRateclassClassPreferred.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cRateclassClassPreferred.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRateclassImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cRateclassImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ClientPanel.SuspendLayout()
        CType(Me.sAge.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cAge.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sClientImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cClientImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Married.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatePanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatePanel.SuspendLayout()
        CType(Me.Product.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.State.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NTQ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel.SuspendLayout()
        CType(Me.sGroup15Percent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cGroup15Percent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sGroup10Percent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cGroup10Percent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sGroup5Percent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cGroup5Percent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sGroupNone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cGroupNone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sGroupImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cGroupImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tCashImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCashImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cCashImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tPolicyMaxImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPolicyMaxImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cPolicyMaxImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.MaxTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MaxTabControl.SuspendLayout()
        CType(Me.CashBenefitDivider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CashBenefitDivider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DisabledStatesPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DisabledStatesPanel.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.tPremiumOldImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tPremiumOld.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPremiumOldImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPremiumOld.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cPremiumOldImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cPremiumOld.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ErrorPanel
        '
        Me.ErrorPanel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ErrorPanel.Appearance.Options.UseBackColor = True
        Me.ErrorPanel.Controls.Add(Me.ErrorLabel)
        Me.ErrorPanel.Location = New System.Drawing.Point(4, 392)
        Me.ErrorPanel.Name = "ErrorPanel"
        Me.ErrorPanel.Size = New System.Drawing.Size(888, 23)
        Me.ErrorPanel.TabIndex = 289
        '
        'ErrorLabel
        '
        Me.ErrorLabel.BackColor = System.Drawing.Color.Transparent
        Me.ErrorLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ErrorLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ErrorLabel.Location = New System.Drawing.Point(2, 2)
        Me.ErrorLabel.Name = "ErrorLabel"
        Me.ErrorLabel.Size = New System.Drawing.Size(884, 19)
        Me.ErrorLabel.TabIndex = 277
        Me.ErrorLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PremiumsPanel
        '
        Me.PremiumsPanel.Controls.Add(Me.tPremiumImage)
        Me.PremiumsPanel.Controls.Add(Me.tPremium)
        Me.PremiumsPanel.Controls.Add(Me.sPremiumImage)
        Me.PremiumsPanel.Controls.Add(Me.sPremium)
        Me.PremiumsPanel.Controls.Add(Me.cPremiumImage)
        Me.PremiumsPanel.Controls.Add(Me.cPremium)
        Me.PremiumsPanel.Location = New System.Drawing.Point(649, 268)
        Me.PremiumsPanel.Name = "PremiumsPanel"
        Me.PremiumsPanel.Size = New System.Drawing.Size(120, 120)
        Me.PremiumsPanel.TabIndex = 288
        Me.PremiumsPanel.Text = "New/Current Rate"
        '
        'tPremiumImage
        '
        Me.tPremiumImage.EditValue = resources.GetObject("tPremiumImage.EditValue")
        Me.tPremiumImage.Location = New System.Drawing.Point(101, 73)
        Me.tPremiumImage.Name = "tPremiumImage"
        Me.tPremiumImage.Properties.AllowFocused = False
        Me.tPremiumImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tPremiumImage.Properties.Appearance.Options.UseBackColor = True
        Me.tPremiumImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.tPremiumImage.Size = New System.Drawing.Size(16, 16)
        Me.tPremiumImage.TabIndex = 5
        '
        'tPremium
        '
        Me.tPremium.EditValue = "$999,999.99"
        Me.tPremium.Location = New System.Drawing.Point(9, 70)
        Me.tPremium.Name = "tPremium"
        Me.tPremium.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.tPremium.Properties.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tPremium.Properties.Appearance.Options.UseFont = True
        Me.tPremium.Properties.Appearance.Options.UseForeColor = True
        Me.tPremium.Properties.Appearance.Options.UseTextOptions = True
        Me.tPremium.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.tPremium.Properties.AutoHeight = False
        Me.tPremium.Properties.DisplayFormat.FormatString = "c2"
        Me.tPremium.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.tPremium.Properties.ReadOnly = True
        Me.tPremium.Size = New System.Drawing.Size(92, 23)
        Me.tPremium.TabIndex = 4
        Me.tPremium.TabStop = False
        '
        'sPremiumImage
        '
        Me.sPremiumImage.EditValue = resources.GetObject("sPremiumImage.EditValue")
        Me.sPremiumImage.Location = New System.Drawing.Point(101, 49)
        Me.sPremiumImage.Name = "sPremiumImage"
        Me.sPremiumImage.Properties.AllowFocused = False
        Me.sPremiumImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sPremiumImage.Properties.Appearance.Options.UseBackColor = True
        Me.sPremiumImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sPremiumImage.Size = New System.Drawing.Size(16, 16)
        Me.sPremiumImage.TabIndex = 3
        '
        'sPremium
        '
        Me.sPremium.EditValue = "$999,999.99"
        Me.sPremium.Location = New System.Drawing.Point(9, 46)
        Me.sPremium.Name = "sPremium"
        Me.sPremium.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.sPremium.Properties.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.sPremium.Properties.Appearance.Options.UseFont = True
        Me.sPremium.Properties.Appearance.Options.UseForeColor = True
        Me.sPremium.Properties.Appearance.Options.UseTextOptions = True
        Me.sPremium.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.sPremium.Properties.AutoHeight = False
        Me.sPremium.Properties.DisplayFormat.FormatString = "c2"
        Me.sPremium.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.sPremium.Properties.ReadOnly = True
        Me.sPremium.Size = New System.Drawing.Size(92, 23)
        Me.sPremium.TabIndex = 2
        Me.sPremium.TabStop = False
        '
        'cPremiumImage
        '
        Me.cPremiumImage.EditValue = resources.GetObject("cPremiumImage.EditValue")
        Me.cPremiumImage.Location = New System.Drawing.Point(101, 29)
        Me.cPremiumImage.Name = "cPremiumImage"
        Me.cPremiumImage.Properties.AllowFocused = False
        Me.cPremiumImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cPremiumImage.Properties.Appearance.Options.UseBackColor = True
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
    End Sub

End Class
