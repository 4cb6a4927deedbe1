Option Explicit On 
Option Strict On

Imports System.Data.SqlClient

Partial Public Class DrariNoRateEngine

#Region "Private Members"

#Region "Constants"
#End Region

#End Region

#Region "Main Query Methods"

#End Region

#Region "Private Methods"

    ''' <summary>
    ''' Each rule is checked in order and the first failure is returned, so the order decides which
    ''' code the user sees when several rules fail at once. Error_None comes back only when every
    ''' check, including the partnership checks, passes.
    ''' </summary>
    Private Function Verify(ByVal i As Inputs) As ErrorCodeEnum
         


        ' All Products, All States
        ' Application age must be 18 to 79. (Insurable ages) 
        If (i.Age < 18) Or (i.Age > FINAL_AGE) Then
            Return ErrorCodeEnum.Error_ApplicationAge
        End If

        ' All Products, All States
        ' Inflation Options 3,4,5 (None, Automatic COLA(GPO), Reduced Benefit (GPO)) are only available for issue ages 18-79" 
        If (i.Inflation <> Enums.Inflation.None) And (i.Inflation <> Enums.Inflation.Gpo) Then
            If i.Age >= 80 Then
                Return ErrorCodeEnum.Error_Inflation_Ages18to79
            End If
        End If

        ' All Products, All States
        ' Single must have 1 insured
        If i.Married <> Enums.Married.MarriedOneInsured Then
            ' Security is allowed only for MarriedOneInsured. Any other marital value combined
            ' with Security is rejected here.
            If i.Security = Enums.Security.Yes Then
                Return ErrorCodeEnum.Error_Married_Security
            End If
        End If

        ' All Products, All States
        ' Must be 2 insured for Married,
        '       Survival, or SSB
        If i.Married <> Enums.Married.MarriedTwoInsured Then
            ' Survival and SSB both require MarriedTwoInsured. Survival is tested first, so a
            ' quote with both options reports the Survive error.
            If i.Survive <> Enums.Survive.None Then
                Return ErrorCodeEnum.Error_Married_Survive
            End If
            If i.Ssb = Enums.Ssb.Yes Then
                Return ErrorCodeEnum.Error_Married_Ssb
            End If
        End If


        ' All Products, All States
        ' Preffered Class only available for Ages up to 70
        If i.Rateclass = Enums.Rateclass.ClassPreferred Then
            ' The test is strictly greater than 70, so age 70 still qualifies for Preferred and 71
            ' does not.
            If i.Age > 70 Then
                Return ErrorCodeEnum.Error_RateclassPreferred_Age70
            End If
        End If

        ' All Products, All States
        ' Age Options Unavailable
        '   CLASS I
        '   CLASS II
        '       Benefit Period 2, Continuous
        '       Elimination Period 2 No Elim in Georgia, CLASS I CLASS II 1 Year choice is 60 days not 30
        '       Survival
        '       SSB 
        '       Pay Period 0 (full pay to age 65)
        '       Annual Inflation
        '       Multi Company - 2 years RG is not available
        If i.Rateclass = Enums.Rateclass.ClassI Then
            If (i.Benefit = Enums.Benefit.Years6 Or _
            i.Benefit = Enums.Benefit.Years8 Or _
            i.Benefit = Enums.Benefit.Unlimited) Then
                Return ErrorCodeEnum.Error_ClassI_Benefit
            End If
            If i.State = Enums.State.Georgia Then
                ' Georgia allows 60 days for Class I. Elim Days60 passes in Georgia but returns
                ' Error_ClassI_Elim anywhere else.
                If (i.Elim = Enums.Elim.Days0 Or _
                    i.Elim = Enums.Elim.Days15 Or _
                    i.Elim = Enums.Elim.Days20 Or _
                    i.Elim = Enums.Elim.Days30) Then
                    Return ErrorCodeEnum.Error_ClassI_Elim_GA
                End If
            Else
                If (i.Elim = Enums.Elim.Days0 Or _
                    i.Elim = Enums.Elim.Days15 Or _
                    i.Elim = Enums.Elim.Days20 Or _
                    i.Elim = Enums.Elim.Days30 Or _
                    i.Elim = Enums.Elim.Days60) Then
                    Return ErrorCodeEnum.Error_ClassI_Elim
                End If
            End If
            If (i.Survive <> Enums.Survive.None) Then
                Return ErrorCodeEnum.Error_ClassI_Survive
            End If
            If (i.Ssb = Enums.Ssb.Yes) Then
                Return ErrorCodeEnum.Error_ClassI_Ssb
            End If
            If (i.Security = Enums.Security.Yes) Then
                Return ErrorCodeEnum.Error_ClassI_Security
            End If
            If (i.PayPeriod = Enums.PayPeriod.Pay10) Then
                Return ErrorCodeEnum.Error_ClassI_Pay10
            End If
            If (i.PayPeriod = Enums.PayPeriod.Pay20) Then
                If (i.Group <> Enums.Group.None) Then
                    Return ErrorCodeEnum.Error_ClassI_Pay20_Group
                End If
            End If
            If (i.PayPeriod = Enums.PayPeriod.PayTo65) Then
                Return ErrorCodeEnum.Error_ClassI_Payto65
            End If
            If i.RgBuiltIn = Enums.RgBuiltIn.None Then
                ' Without a built-in RG, only no RG or the 5-year RG may be chosen.
                If i.Rg <> Enums.Rg.None And i.Rg <> Enums.Rg.Years5 Then
                    Return ErrorCodeEnum.Error_ClassI_Rg
                End If
            Else
                ' With a built-in RG, no RG add-on may be chosen.
                If i.RgBuiltInAdd <> Enums.RgBuiltInAdd.None Then
                    Return ErrorCodeEnum.Error_ClassI_Rg
                End If
            End If
        End If
        ' This block mirrors Class I, except that Pay20 is rejected for Class II whether or not a
        ' group is set.
        If i.Rateclass = Enums.Rateclass.ClassII Then
            If (i.Benefit = Enums.Benefit.Years6 Or _
            i.Benefit = Enums.Benefit.Years8 Or _
            i.Benefit = Enums.Benefit.Unlimited) Then
                Return ErrorCodeEnum.Error_ClassII_Benefit
            End If
            If i.State = Enums.State.Georgia Then
                ' Georgia allows 60 days for Class II, the same as for Class I.
                If (i.Elim = Enums.Elim.Days0 Or _
                    i.Elim = Enums.Elim.Days15 Or _
                    i.Elim = Enums.Elim.Days20 Or _
                    i.Elim = Enums.Elim.Days30) Then
                    Return ErrorCodeEnum.Error_ClassII_Elim_GA
                End If
            Else
                If (i.Elim = Enums.Elim.Days0 Or _
                    i.Elim = Enums.Elim.Days15 Or _
                    i.Elim = Enums.Elim.Days20 Or _
                    i.Elim = Enums.Elim.Days30 Or _
                    i.Elim = Enums.Elim.Days60) Then
                    Return ErrorCodeEnum.Error_ClassII_Elim
                End If
            End If
            If (i.Survive <> Enums.Survive.None) Then
                Return ErrorCodeEnum.Error_ClassII_Survive
            End If
            If (i.Ssb = Enums.Ssb.Yes) Then
                Return ErrorCodeEnum.Error_ClassII_Ssb
            End If
            If (i.Security = Enums.Security.Yes) Then
                Return ErrorCodeEnum.Error_ClassII_Security
            End If
            If (i.PayPeriod = Enums.PayPeriod.Pay10) Then
                Return ErrorCodeEnum.Error_ClassII_Pay10
            End If
            If (i.PayPeriod = Enums.PayPeriod.Pay20) Then
                Return ErrorCodeEnum.Error_ClassII_Pay20
            End If
            If (i.PayPeriod = Enums.PayPeriod.PayTo65) Then
                Return ErrorCodeEnum.Error_ClassII_Payto65
            End If
            If i.RgBuiltIn = Enums.RgBuiltIn.None Then
                If i.Rg <> Enums.Rg.None And i.Rg <> Enums.Rg.Years5 Then
                    Return ErrorCodeEnum.Error_ClassII_Rg
                End If
            Else
                If i.RgBuiltInAdd <> Enums.RgBuiltInAdd.None Then
                    Return ErrorCodeEnum.Error_ClassII_Rg
                End If
            End If
        End If

        ' All Products, All States 
        ' Group is only available for Pay Period 0
        ' Exceptions CLASS I CLASS II
        If (i.Group <> Enums.Group.None) Then
            If (i.PayPeriod <> Enums.PayPeriod.Lifetime) Then
                Return ErrorCodeEnum.Error_Group_PayPeriod
            End If
        End If

        ' All Products, California
        ' California has limits on Units Purchased
        If (i.State = Enums.State.California) Then
            ' Both bounds are inclusive, so 100 and 400 units are accepted and 99 or 401 are
            ' rejected.
            If (i.Units < 100 Or i.Units > 400) Then
                Return ErrorCodeEnum.Error_Nhf_100_CA
            End If
        End If

        ' All Products, Wisconsin
        ' Wisconsin has a limit on Units Purchased
        If (i.State = Enums.State.Wisconsin) Then
            ' Wisconsin has only a lower bound, and 60 units is accepted.
            If (i.Units < 60) Then
                Return ErrorCodeEnum.Error_Nhf_60_WI
            End If
        End If

        ' All Products, All States
        ' NTQ (California Only)
        If (i.Ntq = Enums.Ntq.Yes) Then
            ' Group is Disabled when NTQ is selected
            If (i.Cash = Enums.Cash.Yes) Then
                ' The test is on Cash even though the comment above mentions Group.
                Return ErrorCodeEnum.Error_Ntq_Cash
            End If
            ' Restore of Benefit is Disabled, when NTQ is selected
            If (i.RgBuiltIn = Enums.RgBuiltIn.None) Then
                If i.Rg <> Enums.Rg.None And i.Rg <> Enums.Rg.Years5 Then
                    Return ErrorCodeEnum.Error_Ntq_Rg
                End If
            Else
                If i.RgBuiltInAdd <> Enums.RgBuiltInAdd.None Then
                    Return ErrorCodeEnum.Error_Ntq_Rg
                End If
            End If
            ' Waiver of Premium is not available, when NTQ is selected
            If (i.Security = Enums.Security.Yes) Then
                Return ErrorCodeEnum.Error_Ntq_Security
            End If
        End If

        ' All Products, All States
        ' Survival Options 2  Survivorship Years3
        '                      3 Survivorship Years5
        If (i.Survive <> Enums.Survive.None) Then
            ' Premium Waivers are not available with Survival Options
            If (i.Security = Enums.Security.Yes) Then
                Return ErrorCodeEnum.Error_Survive_Security
            End If
            ' Pay Period must be Lifetime
            If (i.PayPeriod <> Enums.PayPeriod.Lifetime) Then
                ' Survival requires the Lifetime pay period. Security is checked before pay
                ' period, so a quote failing both reports the Security error.
                Return ErrorCodeEnum.Error_Survive_PayPeriod
            End If
        End If

        ' All Products, All States
        ' SSB Options limitations
        If (i.Ssb = Enums.Ssb.Yes) Then
            ' GOP inflation option 3 is not available with SSB
            If (i.Inflation = Enums.Inflation.Gpo) Then
                ' These run only when SSB is Yes. GPO is rejected before the benefit, ROP and
                ' Security checks.
                Return ErrorCodeEnum.Error_Ssb_InflationGPO
            End If
            ' Unlimited benefit period is not available with SSB
            If (i.Benefit = Enums.Benefit.Unlimited) Then
                Return ErrorCodeEnum.Error_Ssb_BenefitUnlimited
            End If
            ' Return of Premiums at lapse of coverage 2 (original) 3 (only paid claims deducted) are'not available with SSB
            If (i.Rop = Enums.Rop.Full Or i.Rop = Enums.Rop.LessClaims) Then
                Return ErrorCodeEnum.Error_Ssb_RopFullRopLessClaims
            End If
            ' Waiver of Premium not available with SSB
            If (i.Security = Enums.Security.Yes) Then
                Return ErrorCodeEnum.Error_Ssb_Security
            End If
        End If

        ' MIll Levy - GPO is only available for Pay Period 0
        If (i.Inflation = Enums.Inflation.Gpo) Then
            ' GPO requires the Lifetime pay period for every product and state.
            If (i.PayPeriod <> Enums.PayPeriod.Lifetime) Then
                Return ErrorCodeEnum.Error_GPO_PayPeriod
            End If
        End If

        If (i.ZeroDay = Enums.ZeroDay.Yes) Then
            If (i.Rateclass = Enums.Rateclass.ClassI) Then
                Return ErrorCodeEnum.Error_ClassI_Zeroday
            End If
            If (i.Rateclass = Enums.Rateclass.ClassII) Then
                Return ErrorCodeEnum.Error_ClassII_Zeroday
            End If
        End If

        ' All Product, All States
        ' Restore of Benefit is not allowed with Unlimited Benefit Period
        '       Note: may need to adjust when added to the database
        If (i.Restore = Enums.Restore.Yes) Then
            If (i.Benefit = Enums.Benefit.Unlimited) Then
                Return ErrorCodeEnum.Error_Restore_BenefitUnlimited
            End If
        End If

        ' All Products, All States
        ' Waiver Premimum provision is not available at ages 70-75
        If (i.Security = Enums.Security.Yes) Then
            ' This rejects Security at age 70 and above, which covers 70 to 79 given the opening
            ' age check.
            If (i.Age > 69) Then
                Return ErrorCodeEnum.Error_Security_Age69
            End If
        End If

        ' All Products, All States
        ' ROP Options 3,4 (500,100 Plan) are only available for issue ages 18-65
        '           Smaller products, dependent on state
        If (i.Rop = Enums.Rop.Full Or i.Rop = Enums.Rop.LessClaims) Then
            ' Full and LessClaims ROP are allowed through age 65, and age 66 is rejected.
            If (i.Age > 65) Then
                Return ErrorCodeEnum.Error_RopFullRopLessClaims_Age65
            End If
        End If

        ' All Products, All States
        ' Only Applicants aged 0-54 can choose Pay Period 4 (Payto65)
        If (i.PayPeriod = Enums.PayPeriod.PayTo65) Then
            ' PayTo65 is allowed through age 54, and age 55 is rejected.
            If (i.Age > 54) Then
                Return ErrorCodeEnum.Error_PayPeriodPayto65_Age54
            End If
        End If

        ' All Products, All States
        ' Injury Waiting Period option (no elimination period except Georgia) is only available for issue ages 18-64
        If (i.Injury = Enums.Injury.Yes) Then
            ' The Injury option is allowed through age 64, and age 65 is rejected.
            If (i.Age > 64) Then
                Return ErrorCodeEnum.Error_Injury_Age64
            End If
        End If

        ' All Product, State Specific
        ' All states should use age 65
        '       except State of Minnesota
        If (i.Rop = Enums.Rop.BeforeAge65) Then
            ' Minnesota rejects BeforeAge65 from age 60, and other states from age 65. Age 62
            ' passes everywhere except Minnesota.
            If (i.State = Enums.State.Minnesota) Then
                If (i.Age >= 60) Then
                    Return ErrorCodeEnum.Error_RopBeforeAge65_Age60_MN
                End If
            Else
                If (i.Age >= 65) Then
                    Return ErrorCodeEnum.Error_RopBeforeAge65_Age65
                End If
            End If
        End If

        ' NHF only Universal and CA
        If (i.Product = Enums.Product.Universal) Or (i.State = Enums.State.California) Then
            ' HHC 150 CA 200 UL 200
            If (i.Hhc = Enums.Hhc.Basic150) Or (i.Hhc = Enums.Hhc.Professional150) Then
                ' Within this branch, the units cap applies only outside California. A Universal
                ' quote in California with HHC 150 and 250 units passes, while the same quote in
                ' another state fails.
                If (i.Units > 200) Then
                    If i.State <> Enums.State.California Then
                        Return ErrorCodeEnum.Error_Hhc150_Nhf_200
                    End If
                End If
            End If
            ' HHC 100 CA300 UL 300
            If (i.Hhc = Enums.Hhc.Basic100) Or (i.Hhc = Enums.Hhc.Professional100) Then
                If (i.Units > 300) Then
                    If i.State <> Enums.State.California Then
                        Return ErrorCodeEnum.Error_Hhc100_Nhf_300
                    End If
                End If
            End If
        Else
            ' HHC 150 CA 200 UL 200
            If (i.Hhc = Enums.Hhc.Basic150) Or (i.Hhc = Enums.Hhc.Professional150) Then
                ' Outside Universal and California, the caps always apply: more than 200 units for
                ' HHC 150, and more than 300 units for HHC 100.
                If (i.Units > 200) Then
                    Return ErrorCodeEnum.Error_Hhc300_Nhf_200
                End If
            End If
            ' HHC 100 CA300 UL 300
            If (i.Hhc = Enums.Hhc.Basic100) Or (i.Hhc = Enums.Hhc.Professional100) Then
                If (i.Units > 300) Then
                    Return ErrorCodeEnum.Error_Hhc200_Nhf_300
                End If
            End If
        End If

        If (i.State = Enums.State.Tennessee) Then

            'User must choose a non-forfeiture provision on policies issued with any of the pay periods listed below.
            If i.PayPeriod <> Enums.PayPeriod.Lifetime Then
                ' When the pay period is not Lifetime, Tennessee requires some Sbpn choice. An
                ' empty branch means any non-None value passes.
                If i.Sbpn <> Enums.Sbpn.None Then
                    'Non-Forfeiture Benefit Options - nothing to enforce here
                Else
                    'if no NFBO it is picked up under rep has issue 
                    Return ErrorCodeEnum.Error_PayPeriod_Nonforfeiture
                End If
            End If

        End If
        ' Elimination periods of 90 days or more are allowed in Georgia only with Zero Day.
        ' Periods of 60 days or less pass this check.
        If (i.State = Enums.State.Georgia) Then
            'Georgia limits elimination to 60 days unless zero day is chosen.
            If i.Elim = Enums.Elim.Days90 Or _
            i.Elim = Enums.Elim.Days100 Or _
            i.Elim = Enums.Elim.Days180 Or _
            i.Elim = Enums.Elim.Days365 Then
                If i.ZeroDay = Enums.ZeroDay.None Then
                    Return ErrorCodeEnum.Error_ZeroDay_Elim_60_GA
                End If
            End If
        End If

        ' This is a second Tennessee block. The nonforfeiture check above wins when both fail.
        If (i.State = Enums.State.Tennessee) Then
            If i.Product = Enums.Product.Universal Then
                ' A Tennessee Universal quote without a built-in RG cannot pick the 3-year RG.
                ' Washington applies the same rule to the 5-year RG below.
                If i.RgBuiltInEnabled = Enums.RgBuiltInEnabled.None Then
                    If i.RgYears = Enums.RgYears.Years3 Then
                        Return ErrorCodeEnum.Error_Rg_RgBuiltIn
                    End If
                End If
            End If
            
        End If
        If (i.State = Enums.State.Washington) Then
            If i.Product = Enums.Product.Universal Then
                If i.RgBuiltInEnabled = Enums.RgBuiltInEnabled.None Then
                    If i.RgYears = Enums.RgYears.Years5 Then
                        Return ErrorCodeEnum.Error_Rg_RgBuiltIn
                    End If
                End If
            End If
        End If

        If (i.State = Enums.State.New_Jersey) Then
            If i.PayPeriod <> Enums.PayPeriod.Lifetime Then
                ' New Jersey works the opposite way from Tennessee. When the pay period is not
                ' Lifetime, choosing Sbpn Yes is rejected.
                If i.Sbpn = Enums.Sbpn.Yes Then
                    Return ErrorCodeEnum.Error_PayPeriod_Nonforfeiture_NJ
                End If
            End If
        End If

        ' All products, State Specific
        '   Partnership
        Dim errorReturned As ErrorCodeEnum
        ' Each shown partnership check returns Error_None unless the quote's state matches and NTQ
        ' is None. The first code other than None is returned.
        errorReturned = VerifyIdahoPartnership(i)
        If errorReturned <> ErrorCodeEnum.Error_None Then Return errorReturned
        errorReturned = VerifySouthDakotaPartnership(i)
        If errorReturned <> ErrorCodeEnum.Error_None Then Return errorReturned
        errorReturned = VerifyOregonPartnership(i)
        If errorReturned <> ErrorCodeEnum.Error_None Then Return errorReturned
        errorReturned = VerifyPennsylvaniaPartnership(i)
        If errorReturned <> ErrorCodeEnum.Error_None Then Return errorReturned
        errorReturned = VerifyVirginiaPartnership(i)
        If errorReturned <> ErrorCodeEnum.Error_None Then Return errorReturned
        errorReturned = VerifyNebraskaPartnership(i)
        If errorReturned <> ErrorCodeEnum.Error_None Then Return errorReturned
        errorReturned = VerifyFloridaPartnership(i)
        If errorReturned <> ErrorCodeEnum.Error_None Then Return errorReturned
        errorReturned = VerifyKansasPartnership(i)
        If errorReturned <> ErrorCodeEnum.Error_None Then Return errorReturned
        errorReturned = VerifyNorthDakotaPartnership(i)
        If errorReturned <> ErrorCodeEnum.Error_None Then Return errorReturned
        errorReturned = VerifyMinnesotaPartnership(i)
        If errorReturned <> ErrorCodeEnum.Error_None Then Return errorReturned
        errorReturned = VerifyColoradoPartnership(i)
        If errorReturned <> ErrorCodeEnum.Error_None Then Return errorReturned
        errorReturned = VerifyArkansasPartnership(i)
        If errorReturned <> ErrorCodeEnum.Error_None Then Return errorReturned
        errorReturned = VerifyOhioPartnership(i)
        If errorReturned <> ErrorCodeEnum.Error_None Then Return errorReturned
        errorReturned = VerifyMissouriPartnership(i)
        If errorReturned <> ErrorCodeEnum.Error_None Then Return errorReturned

        Return ErrorCodeEnum.Error_None
    End Function


    ''' <summary>
    ''' Minnesota partnership rules for quotes without NTQ. Under age 76, choosing partnership
    ''' requires a qualifying inflation option. Declining partnership is rejected when the quote
    ''' would qualify anyway.
    ''' </summary>
    Private Function VerifyMinnesotaPartnership(i As Inputs) As ErrorCodeEnum
        If (i.State = Enums.State.Minnesota) And (i.Ntq = Enums.Ntq.None) Then
            ' If choose partnership yes and the age is less than 76 then must choose a inflation contractual option automatic or true compounding 5% or 3.5%
            If (i.Partnership = Enums.Partnership.Yes) And (i.Age < 76) Then
                ' VB Select Case does not fall through. The empty Compound5, 45, 4 and 35 cases
                ' therefore accept those options at any age.
                Select Case i.Inflation
                    Case Enums.Inflation.Compound5 'Automatic 5 % compound inflation rider
                    Case Enums.Inflation.Compound45 'Automatic 4.5% compound inflation rider
                    Case Enums.Inflation.Compound4 'Automatic 4 % compound inflation rider
                    Case Enums.Inflation.Compound35 'Automatic 3.5% compound inflation rider
                    Case Enums.Inflation.Years20Compound5 '20 year 5 % compound inflation rider
                        ' This applies only to Years20Compound5. At age 50 it returns the
                        ' Less_Than_56 error, and at age 56 it passes.
                        If i.Age < 56 Then Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_56
                    Case Enums.Inflation.Simple5
                        If i.Age < 61 Then Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_61
                    Case Enums.Inflation.Years10Compound5
                        If i.Age < 66 Then Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_66
                    Case Enums.Inflation.None
                        If i.Age < 76 Then Return ErrorCodeEnum.Error_Partnership_Must_Pick_Inflation
                    Case Enums.Inflation.Gpo
                        If i.Age < 76 Then Return ErrorCodeEnum.Error_Partnership_Must_Pick_Inflation
                    Case Else
                        If i.Age < 76 Then Return ErrorCodeEnum.Error_Partnership_Must_Pick_Inflation
                End Select
            End If
            ' If chooses partnership no check to see if qualify
            If (i.Partnership = Enums.Partnership.None) Then
                ' Age 76 and over always returns Qualified when partnership is declined, whatever
                ' the inflation option.
                If (i.Age >= 76) Then
                    Return ErrorCodeEnum.Error_Partnership_Qualified
                End If
                Select Case i.Inflation
                    Case Enums.Inflation.Compound5 'Automatic 5 % compound inflation rider
                        Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Compound45 'Automatic 4.5% compound inflation rider
                        Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Compound4 'Automatic 4 % compound inflation rider
                        Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Compound35 'Automatic 3.5% compound inflation rider
                        Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Simple5
                        If i.Age >= 61 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Years10Compound5
                        If i.Age >= 66 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Years20Compound5
                        If i.Age >= 56 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.None
                        If i.Age >= 76 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Gpo
                        If i.Age >= 76 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                End Select
            End If
        End If
        Return ErrorCodeEnum.Error_None
    End Function

    ''' <summary>
    ''' Idaho partnership rules for quotes without NTQ. Under age 76 with partnership chosen,
    ''' Compound5 passes at any age, Simple5 and Years20Compound5 need age 61 or more, and every
    ''' other inflation option is rejected.
    ''' </summary>
    Private Function VerifyIdahoPartnership(i As Inputs) As ErrorCodeEnum
        If (i.State = Enums.State.Idaho) And (i.Ntq = Enums.Ntq.None) Then
            ' If choose partnership yes and the age is less than 76 then must choose a inflation contractual option automatic or true compounding 5% 
            If (i.Partnership = Enums.Partnership.Yes) And (i.Age < 76) Then
                Select Case i.Inflation

                    Case Enums.Inflation.Compound5 'Automatic 5 % compound inflation rider

                    Case Enums.Inflation.Simple5
                        If i.Age < 61 Then Return ErrorCodeEnum.Error_Partnership_InflationSimple5_Age61Plus

                    Case Enums.Inflation.Years20Compound5 '20 year 5 % compound inflation rider
                        If i.Age < 61 Then Return ErrorCodeEnum.Error_Partnership_InflationCompound5Years20_Age61Plus

                    Case Else
                        Return ErrorCodeEnum.Error_Partnership_Must_Pick_Inflation
                End Select
            End If
            ' If chooses partnership no check to see if qualify
            If (i.Partnership = Enums.Partnership.None) Then
                ' When partnership is declined, age 76 or more, Compound5, or Simple5 or
                ' Years20Compound5 at age 61 or more each return Qualified. Other options pass.
                If (i.Age >= 76) Then
                    Return ErrorCodeEnum.Error_Partnership_Qualified
                End If
                Select Case i.Inflation
                    Case Enums.Inflation.Compound5 'Automatic 5 % compound inflation rider
                        Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Simple5
                        If i.Age >= 61 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Years20Compound5
                        If i.Age >= 61 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                End Select
            End If
        End If
        Return ErrorCodeEnum.Error_None
    End Function

    ''' <summary>
    ''' South Dakota partnership rules for quotes without NTQ. The empty Compound5, 45, 4, 35 and 3
    ''' cases are accepted at any age under 76.
    ''' </summary>
    Private Function VerifySouthDakotaPartnership(i As Inputs) As ErrorCodeEnum
        If (i.State = Enums.State.South_Dakota) And (i.Ntq = Enums.Ntq.None) Then
            ' If choose partnership yes and the age is less than 76 then must choose a inflation contractual option automatic or true compounding 5% 
            If (i.Partnership = Enums.Partnership.Yes) And (i.Age < 76) Then
                Select Case i.Inflation
                    Case Enums.Inflation.Compound5 'Automatic 5 % compound inflation rider
                    Case Enums.Inflation.Compound45 'Automatic 4.5% compound inflation rider
                    Case Enums.Inflation.Compound4 'Automatic 4 % compound inflation rider
                    Case Enums.Inflation.Compound35 'Automatic 3.5% compound inflation rider
                    Case Enums.Inflation.Compound3 'Automatic 3% compound inflation rider
                    Case Enums.Inflation.Compound25 'Automatic 2.5% compound inflation rider
                        ' Only Compound25 reaches this line. Because the outer test already
                        ' requires an age under 76, Compound25 with partnership chosen is always
                        ' rejected here.
                        If i.Age < 76 Then Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_76
                    Case Enums.Inflation.Simple5
                        ' The age floors are 61 for Simple5, 56 for Years20Compound5 and 66 for
                        ' Years10Compound5. Age 58 with Years10Compound5 is rejected, and the same
                        ' age with Years20Compound5 passes.
                        If i.Age < 61 Then Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_61
                    Case Enums.Inflation.Years20Compound5 '20 year 5 % compound inflation rider
                        If i.Age < 56 Then Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_56
                    Case Enums.Inflation.Years10Compound5 '10 year 5 % compound inflation rider
                        If i.Age < 66 Then Return ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_66
                    Case Enums.Inflation.None
                        If i.Age < 76 Then Return ErrorCodeEnum.Error_Partnership_Must_Pick_Inflation
                    Case Enums.Inflation.Gpo
                        If i.Age < 76 Then Return ErrorCodeEnum.Error_Partnership_Must_Pick_Inflation
                    Case Else
                        If i.Age < 76 Then Return ErrorCodeEnum.Error_Partnership_Must_Pick_Inflation
                End Select
            End If
            ' If chooses partnership no check to see if qualify
            If (i.Partnership = Enums.Partnership.None) Then
                If (i.Age >= 76) Then
                    Return ErrorCodeEnum.Error_Partnership_Qualified
                End If
                ' When partnership is declined, Compound5 through Compound3 always return
                ' Qualified. The other options return Qualified from the same age floors used
                ' above.
                Select Case i.Inflation
                    Case Enums.Inflation.Compound5 'Automatic 5 % compound inflation rider
                        Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Compound45 'Automatic 4.5% compound inflation rider
                        Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Compound4 'Automatic 4 % compound inflation rider
                        Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Compound35 'Automatic 3.5% compound inflation rider
                        Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Compound3 'Automatic 3% compound inflation rider
                        Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Compound25 'Automatic 2.5% compound inflation rider
                        If i.Age >= 76 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Simple5
                        If i.Age >= 61 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Years10Compound5 '10 year 5 % compound inflation rider
                        If i.Age >= 66 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Years20Compound5 '20 year 5 % compound inflation rider
                        If i.Age >= 56 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.None
                        If i.Age >= 76 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                    Case Enums.Inflation.Gpo
                        If i.Age >= 76 Then Return ErrorCodeEnum.Error_Partnership_Qualified
                End Select
            End If
        End If
        Return ErrorCodeEnum.Error_None
    End Function


#End Region

End Class
