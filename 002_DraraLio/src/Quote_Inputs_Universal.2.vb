' Holds the per-form state of a quote input window: one rate engine instance, paired input and
' output slots, lookup arrays for enumerated choices, and a large set of Boolean flags. On
' construction the form builds its designer controls first and then calls MyInit. Every field
' below already has its initial value before either of those calls runs. The input arrays q, v and
' qs and the output array o each have two slots, indexed 0 and 1. All flags in the Disable Events
' region start True, while gridbuttonsenabled starts False and init starts at 0.
Imports System.Data.OleDb

Partial Public Class Quote_Inputs_Universal

    ''' <summary>
    ''' Starts False, the opposite of every flag in the region further down.
    ''' </summary>
    Private gridbuttonsenabled As Boolean = False

    Private init As Int32 = 0
    ''' <summary>
    ''' Created by its field initializer, so this engine instance exists before InitializeComponent
    ''' and MyInit run, and the form keeps the same instance for its whole life.
    ''' </summary>
    Private re As New DrariNoRateEngine()
    ''' <summary>
    ''' Defaults to QuoteType.Two until something reassigns it.
    ''' </summary>
    Private qt As QuoteType = QuoteType.Two
    ''' <summary>
    ''' A VB array bound is the upper index, so q(1) and v(1) each hold two Inputs, at 0 and 1. Both
    ''' names share the one As clause and so the same element type.
    ''' </summary>
    Private q(1), v(1) As DrariNoRateEngine.Inputs
    ''' <summary>
    ''' Two Outputs slots, matching the two Inputs slots in q and v.
    ''' </summary>
    Private o(1) As DrariNoRateEngine.Outputs
    ''' <summary>
    ''' Bounds are inclusive here too: aHhcPercentItems(2) and aNtqItems(2) hold three entries each,
    ''' while aAlfItems(5), aMarriedItems(5) and aProductItems(5) hold six each.
    ''' </summary>
    Private aHhcPercentItems(2) As DrariNoRateEngine.Enums.HhcPercent
    Private aAlfItems(5) As DrariNoRateEngine.Enums.Alf
    Private aNtqItems(2) As DrariNoRateEngine.Enums.Ntq
    ''' <summary>
    ''' Holds 51 entries, indices 0 through 50.
    ''' </summary>
    Private aStateItems(50) As DrariNoRateEngine.Enums.State
    Private aMarriedItems(5) As DrariNoRateEngine.Enums.Married
    Private aProductItems(5) As DrariNoRateEngine.Enums.Product
    ''' <summary>
    ''' A further pair of Inputs slots, separate from q and v.
    ''' </summary>
    Private qs(1) As DrariNoRateEngine.Inputs

#Region " Disable Events "

    ''' <summary>
    ''' Every flag in this region starts True, and the constructor does not change any of them.
    ''' </summary>
    Private aGroupNone As Boolean = True
    Private aGroup5Percent As Boolean = True
    Private aGroup10Percent As Boolean = True
    Private aGroup15Percent As Boolean = True

    Private aRgBuiltin As Boolean = True
    Private aBenefitUnlimited As Boolean = True
    Private aBenefitYears2 As Boolean = True
    Private aBenefitYears3 As Boolean = True
    Private aBenefitYears4 As Boolean = True
    Private aBenefitYears5 As Boolean = True
    Private aBenefitYears6 As Boolean = True
    Private aBenefitYears8 As Boolean = True
    Private aAge As Boolean = True
    Private aName As Boolean = True
    Private aStatus As Boolean = True
    Private aAlf As Boolean = True
    Private aHhc As Boolean = True
    Private aNhf As Boolean = True
    Private aElimDays0 As Boolean = True
    Private aElimDays100 As Boolean = True
    Private aElimDays15 As Boolean = True
    Private aElimDays180 As Boolean = True
    Private aElimDays20 As Boolean = True
    Private aElimDays30 As Boolean = True
    Private aElimDays365 As Boolean = True
    Private aElimDays60 As Boolean = True
    Private aElimDays90 As Boolean = True
    Private aError As Boolean = True
    Private aPsb As Boolean = True
    Private aCash As Boolean = True
    Private aMonthlyHhc As Boolean = True
    Private aZeroDay As Boolean = True


    Private aIndemnityNhfAlfHhc As Boolean = True
    Private aIndemnityNhfAlf As Boolean = True
    Private aIndemnityNhfOnly As Boolean = True
    Private aIndemnityNone As Boolean = True

    Private aInflationCompound25 As Boolean = True
    Private aInflationCompound35 As Boolean = True
    Private aInflationCompound3 As Boolean = True
    Private aInflationCompound45 As Boolean = True
    Private aInflationCompound4 As Boolean = True
    Private aInflationCompound5 As Boolean = True
    Private aInflationCompound As Boolean = True
    Private aInflationGPO As Boolean = True
    Private aInflationNone As Boolean = True
    Private aInflationSimple5 As Boolean = True
    Private aInflationStepRate3 As Boolean = True
    Private aInflationStepRate4 As Boolean = True
    Private aInflationStepRate5 As Boolean = True
    Private aInflationStepRated As Boolean = True
    Private aInflationYears10Compound5 As Boolean = True
    Private aInflationYears20Compound5 As Boolean = True

    Private aModeAnnual As Boolean = True
    Private aModeMonthly As Boolean = True
    Private aModeOther As Boolean = True
    Private aModeQuarterly As Boolean = True
    Private aModeSemiAnnual As Boolean = True
    Private aModePayments9 As Boolean = True
    Private aModePayments10 As Boolean = True
    Private aModePayments11 As Boolean = True
    Private aModePayments24 As Boolean = True
    Private aModePayments26 As Boolean = True
    Private aModePayments52 As Boolean = True

    Private aInjury As Boolean = True
    Private aNtq As Boolean = True
    Private aRestore As Boolean = True
    Private aSbpn As Boolean = True
    Private aWar As Boolean = True

    Private aPayPeriodLifetime As Boolean = True
    Private aPayPeriodPay10 As Boolean = True
    Private aPayPeriodPay20 As Boolean = True
    Private aPayPeriodPayto65 As Boolean = True
    Private aRateclassClassII As Boolean = True
    Private aRateclassClassI As Boolean = True
    Private aRateclassClassPreferred As Boolean = True
    Private aRateclassClassSelect As Boolean = True

    Private aRgNone As Boolean = True
    Private aRgYears10 As Boolean = True
    Private aRgYears3 As Boolean = True
    Private aRgYears5 As Boolean = True
    Private aRgYears6 As Boolean = True
    Private aRgYears7 As Boolean = True
    Private aRgYears8 As Boolean = True
    Private aRgYears9 As Boolean = True


    Private aRopBeforeAge65 As Boolean = True
    Private aRopBeforeAge65Spouse As Boolean = True
    Private aRopFull As Boolean = True
    Private aRopLessClaims As Boolean = True
    Private aRopNone As Boolean = True
    Private aRopNoneSpouse As Boolean = True

    Private aSecurity As Boolean = True
    Private aSsb As Boolean = True

    Private aProduct As Boolean = True


    Private aState As Boolean = True
    Private aSurviveNone As Boolean = True
    Private aSurviveYears10 As Boolean = True
    Private aSurviveYears7 As Boolean = True
    Private aSurviveYears8 As Boolean = True
    Private aPolicyMax As Boolean = True
    Private aPartnership As Boolean = True


#End Region

    ''' <summary>
    ''' Order matters: the designer-built controls exist only after InitializeComponent returns, so
    ''' MyInit runs second and anything it does with those controls finds them already created.
    ''' </summary>
    Public Sub New()


        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        MyInit()
    End Sub

End Class
