' Holds the rating constants and factor arrays for a premium engine, and loads its lookup data
' from an XML resource embedded in the assembly into a typed data set. The constructor first tries
' to fill that data set and then calls InitFactors with Alabama. Private predicates sort states
' into four numbered sets. Matching helpers return a state's abbreviation for each set, or "NA"
' for any state outside it. Each helper keeps its own list, and those lists do not always match
' the predicate with the same number, so the two must be edited separately.
Partial Public Class DrariNoRateEngine

#Region "Declarations"

    ''' <summary>
    ''' Created with the field, so the data set exists even when the constructor's read fails. The
    ''' constructor empties it and refills it from the embedded XML.
    ''' </summary>
    Private LTC06ds As New LTC06DataSet

#Region "Counts and consts"
    ''' <summary>
    ''' START_AGE through FINAL_AGE inclusive covers 79 - 35 + 1 = 45 ages, which is the value of
    ''' COUNT_AGE.
    ''' </summary>
    Private Const FINAL_AGE As Integer = 79
    Private Const START_AGE As Integer = 35
    Private Const COUNT_AGE As Integer = 45
    Private Const COUNT_STATE As Integer = 51
    Private Const COUNT_MARRIED As Integer = 6
    Private Const COUNT_GROUP As Integer = 4
    Private Const COUNT_RATECLASS As Integer = 4
    Private Const COUNT_MODE As Integer = 10
    Private Const COUNT_BENEFIT As Integer = 7
    Private Const COUNT_ELIM As Integer = 9
    Private Const COUNT_NTQ As Integer = 2
    Private Const COUNT_INFLATION As Integer = 14
    Private Const COUNT_SBPN As Integer = 2
    Private Const COUNT_SURVIVE As Integer = 4
    Private Const COUNT_ROP As Integer = 4
    Private Const COUNT_PAYPERIOD As Integer = 4
    Private Const COUNT_MONTHLYHHC As Integer = 2
    Private Const COUNT_INDEMNITY As Integer = 4
    Private Const COUNT_SECURITY As Integer = 2
    Private Const COUNT_HHC As Integer = 6
    Private Const COUNT_ALF As Integer = 6
    Private Const COUNT_INJURY As Integer = 2
    Private Const COUNT_WAR As Integer = 2
    Private Const COUNT_RG As Integer = 7
    Private Const COUNT_RGBUILTIN As Integer = 3
    Private Const COUNT_RGBUILTINADD As Integer = 6
#End Region

#Region "Individual factors grouped by outermost lookup inside master factor table."

    ''' <summary>
    ''' In VB the number in an array declaration is the upper index, not the length, so each array
    ''' here has one slot more than its COUNT constant. For example,
    ''' ModalFrequencyFactors(COUNT_MODE) has indices 0 to 10, which is eleven entries.
    ''' </summary>
    Private ModalFrequencyFactors(COUNT_MODE) As Decimal
    Private MarriedFactors(COUNT_MARRIED) As Decimal
    Private GroupFactors(COUNT_GROUP) As Decimal
    Private RateclassFactors(COUNT_RATECLASS) As Decimal
    ''' <summary>
    ''' Sized by the same COUNT_MODE as ModalFrequencyFactors, so both arrays always have the same
    ''' length.
    ''' </summary>
    Private ModeFactors(COUNT_MODE) As Decimal
    ''' <summary>
    ''' Two-dimensional, with age first and benefit option second. With COUNT_AGE 45 the first index
    ''' runs from 0 to 45, which gives 46 rows for the 45 ages from START_AGE.
    ''' </summary>
    Private BenefitFactors(COUNT_AGE, COUNT_BENEFIT) As Decimal
    Private ElimFactors(COUNT_ELIM) As Decimal
    ''' <summary>
    ''' Sized by COUNT_BENEFIT, so it has as many slots as the benefit dimension of BenefitFactors.
    ''' </summary>
    Private RestoreFactors(COUNT_BENEFIT) As Decimal
    Private NtqFactors(COUNT_NTQ) As Decimal
    Private InflationFactors(COUNT_AGE, COUNT_INFLATION) As Decimal
    ''' <summary>
    ''' Shares COUNT_ELIM with ElimFactors, so the two arrays have the same length.
    ''' </summary>
    Private ZeroDayFactors(COUNT_ELIM) As Decimal
    Private SbpnFactors(COUNT_AGE, COUNT_SBPN) As Decimal
    ''' <summary>
    ''' Same shape as SbpnFactors: 46 age rows by 3 columns.
    ''' </summary>
    Private SbpnFactorsMD(COUNT_AGE, COUNT_SBPN) As Decimal
    Private SurviveFactors(COUNT_SURVIVE) As Decimal
    Private RopFactors(COUNT_AGE, COUNT_ROP) As Decimal
    Private PayPeriodFactors(COUNT_AGE, COUNT_PAYPERIOD) As Decimal
    ''' <summary>
    ''' One-dimensional and indexed by age only, unlike the other age-based tables, which also have
    ''' an option dimension.
    ''' </summary>
    Private NJLimitedPayAdjustmentFactors(COUNT_AGE) As Decimal
    Private MonthlyHhcFactors(COUNT_MONTHLYHHC) As Decimal
    Private IndemnityFactors(COUNT_INDEMNITY) As Decimal
    Private SecurityFactors(COUNT_SECURITY) As Decimal
    Private HhcFactors(COUNT_HHC) As Decimal
    Private AlfFactors(COUNT_ALF) As Decimal
    ''' <summary>
    ''' Sized by COUNT_ALF rather than a constant of its own, so its length changes whenever the ALF
    ''' count changes.
    ''' </summary>
    Private CashFactors(COUNT_ALF) As Decimal
    ''' <summary>
    ''' Shares COUNT_BENEFIT with RestoreFactors and with the benefit dimension of BenefitFactors.
    ''' </summary>
    Private SsbFactors(COUNT_BENEFIT) As Decimal
    Private InjuryFactors(COUNT_INJURY) As Decimal
    Private WarFactors(COUNT_WAR) As Decimal
    Private RgFactors(COUNT_RG) As Decimal
    Private RgBuiltInFactors(COUNT_RGBUILTIN) As Decimal
    Private RgBuiltInAddFactors(COUNT_RGBUILTINADD) As Decimal

#End Region

#End Region

#Region "IntializeFactors"
    Public Sub New()
        ' Any exception raised while opening or parsing the resource is caught and dropped.
        ' Construction then goes on to InitFactors with whatever the data set holds.
        Try
            ' GetManifestResourceStream returns Nothing when no embedded resource has exactly this
            ' name, and the StreamReader constructor then throws. The string must therefore match
            ' the resource's full manifest name.
            Using strmReader As System.IO.StreamReader = New System.IO.StreamReader(Me.GetType.Assembly.GetManifestResourceStream("DraraLio.LTC06DataSet.xml"))
                ' The data set is cleared before ReadXml, which adds rows to existing tables, so
                ' rows from an earlier load are not merged with the new ones.
                LTC06ds.Clear()
                LTC06ds.ReadXml(strmReader)
                strmReader.Close()
            End Using
        Catch
        End Try
        ' Runs after the load attempt whatever its outcome, with Alabama as the state passed in.
        InitFactors(Enums.State.Alabama)
    End Sub
#End Region

#Region "SOME FACTOR TABLES ARE ONLY VALID/REQUIRED FOR CERTAIN STATES"
    ''' <summary>
    ''' Only tests membership. getRefreshStateAbbr4 holds the same list of states, so here the
    ''' predicate and the abbreviation helper agree for every state.
    ''' </summary>
    Private Function isRefresh4State(ByVal state As Enums.State) As Boolean
        Select Case state
            Case Enums.State.Georgia, _
                Enums.State.Iowa, _
                Enums.State.Mississippi, _
                Enums.State.Nevada, _
                Enums.State.North_Dakota, _
                Enums.State.Ohio, _
                Enums.State.Oklahoma, _
                Enums.State.Pennsylvania, _
                Enums.State.South_Carolina
                Return True
            Case Else
                Return False
        End Select
    End Function
    Private Function getRefreshStateAbbr4(ByVal state As Enums.State) As String

        ' The enum converts implicitly to Integer. The abbreviation array is indexed by this
        ' numeric value, so its order must follow the enum's values exactly.
        Dim enumIndex As Integer = state
        Select Case state
            Case Enums.State.Georgia, _
                Enums.State.Iowa, _
                Enums.State.Mississippi, _
                Enums.State.Nevada, _
                Enums.State.North_Dakota, _
                Enums.State.Ohio, _
                Enums.State.Oklahoma, _
                Enums.State.Pennsylvania, _
                Enums.State.South_Carolina
                Return States.GetAbbrs()(enumIndex)
            Case Else
                ' "NA" is the value a caller gets for any state outside this set, rather than
                ' Nothing or an empty string.
                Return "NA"
        End Select

    End Function
    ''' <summary>
    ''' Broader than getRefreshStateAbbr3's list, so True here does not guarantee that an
    ''' abbreviation comes back from that helper.
    ''' </summary>
    Private Function isRefresh3State(ByVal state As Enums.State) As Boolean
        Select Case state
            Case Enums.State.Alabama, _
                Enums.State.Delaware, _
                Enums.State.District_of_Columbia, _
                Enums.State.Florida, _
                Enums.State.Georgia, _
                Enums.State.Idaho, _
                Enums.State.Illinois, _
                Enums.State.Iowa, _
                Enums.State.Kansas, _
                Enums.State.Kentucky, _
                Enums.State.Louisiana, _
                Enums.State.Maryland, _
                Enums.State.Michigan, _
                Enums.State.Minnesota, _
                Enums.State.Mississippi, _
                Enums.State.Missouri, _
                Enums.State.Montana, _
                Enums.State.Nebraska, _
                Enums.State.Nevada, _
                Enums.State.New_Hampshire, _
                Enums.State.New_Jersey, _
                Enums.State.North_Dakota, _
                Enums.State.Ohio, _
                Enums.State.Oklahoma, _
                Enums.State.Oregon, _
                Enums.State.Pennsylvania, _
                Enums.State.South_Carolina, _
                Enums.State.South_Dakota, _
                Enums.State.Tennessee, _
                Enums.State.Utah, _
                Enums.State.Washington, _
                Enums.State.West_Virginia, _
                Enums.State.Wisconsin, _
                Enums.State.Wyoming
                Return True
            Case Else
                Return False
        End Select
    End Function
    Private Function getRefreshStateAbbr3(ByVal state As Enums.State) As String

        ' Same conversion as in the other helpers: the enum's numeric value is used directly as
        ' the index into the abbreviation array.
        Dim enumIndex As Integer = state
        ' This list is a subset of isRefresh3State's. For example, Alabama, Illinois and Kentucky
        ' return True there but fall to Case Else here and get "NA".
        Select Case state
            Case Enums.State.Delaware, _
                Enums.State.District_of_Columbia, _
                Enums.State.Florida, _
                Enums.State.Georgia, _
                Enums.State.Idaho, _
                Enums.State.Iowa, _
                Enums.State.Kansas, _
                Enums.State.Louisiana, _
                Enums.State.Maryland, _
                Enums.State.Minnesota, _
                Enums.State.Mississippi, _
                Enums.State.Nevada, _
                Enums.State.New_Jersey, _
                Enums.State.North_Dakota, _
                Enums.State.Ohio, _
                Enums.State.Oklahoma, _
                Enums.State.Pennsylvania, _
                Enums.State.South_Carolina
                Return States.GetAbbrs()(enumIndex)
            Case Else
                Return "NA"
        End Select

    End Function
    ''' <summary>
    ''' Maryland is not in this list, so isRefresh2State(Maryland) is False even though
    ''' getRefreshStateAbbr2 returns its abbreviation.
    ''' </summary>
    Private Function isRefresh2State(ByVal state As Enums.State) As Boolean
        Select Case state
            Case Enums.State.Alaska, _
                Enums.State.Arkansas, _
                Enums.State.District_of_Columbia, _
                Enums.State.Florida, _
                Enums.State.Georgia, _
                Enums.State.Iowa, _
                Enums.State.Kansas, _
                Enums.State.Massachusetts, _
                Enums.State.Minnesota, _
                Enums.State.Mississippi, _
                Enums.State.Montana, _
                Enums.State.Nevada, _
                Enums.State.New_Jersey, _
                Enums.State.North_Carolina, _
                Enums.State.North_Dakota, _
                Enums.State.Ohio, _
                Enums.State.Oklahoma, _
                Enums.State.Pennsylvania, _
                Enums.State.South_Carolina, _
                Enums.State.Texas, _
                Enums.State.Virginia
                Return True
            Case Else
                Return False
        End Select
    End Function
    Private Function getRefreshStateAbbr2(ByVal state As Enums.State) As String

        Dim enumIndex As Integer = state
        ' The list includes Maryland, which isRefresh2State leaves out. Apart from that it matches
        ' the predicate's list.
        Select Case state
            Case Enums.State.Alaska, _
                Enums.State.Arkansas, _
                Enums.State.District_of_Columbia, _
                Enums.State.Florida, _
                Enums.State.Georgia, _
                Enums.State.Iowa, _
                Enums.State.Kansas, _
                Enums.State.Maryland, _
                Enums.State.Massachusetts, _
                Enums.State.Minnesota, _
                Enums.State.Mississippi, _
                Enums.State.Montana, _
                Enums.State.Nevada, _
                Enums.State.New_Jersey, _
                Enums.State.North_Carolina, _
                Enums.State.North_Dakota, _
                Enums.State.Ohio, _
                Enums.State.Oklahoma, _
                Enums.State.Pennsylvania, _
                Enums.State.South_Carolina, _
                Enums.State.Texas, _
                Enums.State.Virginia
                Return States.GetAbbrs()(enumIndex)
            Case Else
                Return "NA"
        End Select

    End Function
    ''' <summary>
    ''' The broadest of the four sets. Georgia, for example, returns True from all four predicates
    ''' and gets its abbreviation from all four helpers.
    ''' </summary>
    Private Function isRefresh1State(ByVal state As Enums.State) As Boolean
        Select Case state
            Case Enums.State.Alabama, _
                Enums.State.Alaska, _
                Enums.State.Arizona, _
                Enums.State.Arkansas, _
                Enums.State.Colorado, _
                Enums.State.Connecticut, _
                Enums.State.District_of_Columbia, _
                Enums.State.Florida, _
                Enums.State.Georgia, _
                Enums.State.Idaho, _
                Enums.State.Illinois, _
                Enums.State.Iowa, _
                Enums.State.Kansas, _
                Enums.State.Kentucky, _
                Enums.State.Maryland, _
                Enums.State.Massachusetts, _
                Enums.State.Michigan, _
                Enums.State.Minnesota, _
                Enums.State.Mississippi, _
                Enums.State.Missouri, _
                Enums.State.Montana, _
                Enums.State.Nebraska, _
                Enums.State.Nevada, _
                Enums.State.New_Hampshire, _
                Enums.State.New_Jersey, _
                Enums.State.New_Mexico, _
                Enums.State.North_Carolina, _
                Enums.State.North_Dakota, _
                Enums.State.Ohio, _
                Enums.State.Oklahoma, _
                Enums.State.Oregon, _
                Enums.State.Pennsylvania, _
                Enums.State.Rhode_Island, _
                Enums.State.South_Carolina, _
                Enums.State.South_Dakota, _
                Enums.State.Tennessee, _
                Enums.State.Texas, _
                Enums.State.Utah, _
                Enums.State.Virginia, _
                Enums.State.Washington, _
                Enums.State.West_Virginia, _
                Enums.State.Wisconsin, _
                Enums.State.Wyoming
                Return True
            Case Else
                Return False
        End Select
    End Function
    Private Function getRefreshStateAbbr1(ByVal state As Enums.State) As String

        Dim enumIndex As Integer = state
        ' Narrower than isRefresh1State's list. For example, Alabama, Alaska, Ohio and Texas pass
        ' that test but return "NA" here.
        Select Case state
            Case Enums.State.Arkansas, Enums.State.Colorado, _
                Enums.State.Connecticut, Enums.State.District_of_Columbia, _
                Enums.State.Florida, Enums.State.Georgia, Enums.State.Iowa, _
                Enums.State.Kansas, Enums.State.Maryland, Enums.State.Massachusetts, _
                Enums.State.Minnesota, Enums.State.Mississippi, Enums.State.Montana, _
                Enums.State.Nevada, Enums.State.New_Jersey, Enums.State.New_Mexico, _
                Enums.State.North_Carolina, Enums.State.North_Dakota, Enums.State.Oklahoma, _
                Enums.State.Pennsylvania, Enums.State.Rhode_Island, Enums.State.South_Carolina, _
                Enums.State.Virginia
                ' The abbreviation array is fetched again on each call and indexed by the enum's
                ' numeric value, the same way the other three helpers do it.
                Return States.GetAbbrs()(enumIndex)

            Case Else
                Return "NA"
        End Select

    End Function


#End Region

End Class
