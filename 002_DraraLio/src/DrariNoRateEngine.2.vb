' Supplies the rate engine's user-facing validation text and a fixed table of New Jersey
' limited-pay adjustment factors. getErrorMessage is shared and keeps no state: it turns an
' ErrorCodeEnum value into a sentence saying which combination of age, rate class, pay period,
' benefit option, plan type or state rule was rejected, or an empty string when there is nothing
' to report. InitNJLimitedPayAdjustmentFactors is an instance method that writes constant Decimal
' values into the NJLimitedPayAdjustmentFactors array of this partial class, so it has to run
' before anything reads those entries. The two routines share no state and can be used
' independently.
Partial Public Class DrariNoRateEngine

#Region "Const"

#End Region

#Region "Member Data"

#End Region

#Region "Public Methods and Properties"
    Public Shared Function getErrorMessage(ByVal n As ErrorCodeEnum) As String
        ' s is assigned in every branch, including Case Else, so the function never returns an
        ' unassigned value.
        Dim s As String
        ' Error status constants
        Select Case n 'Error Values
            ' An empty result means there is nothing to display to the user.
            Case ErrorCodeEnum.Error_None
                s = ""
            Case ErrorCodeEnum.Error_Inflation_Ages18to79
                s = "The Inflation Options are only available for ages 18-79."
            Case ErrorCodeEnum.Error_Married_Security
                s = "The Spouse Security Benefit option is only available to Married clients when only one is insured."
            Case ErrorCodeEnum.Error_Married_Survive
                ' Visual Basic string literals do not escape the ampersand, so this text holds two
                ' ampersand characters exactly as written; a control that treats & as a mnemonic
                ' marker shows the pair as a single ampersand.
                s = "The Spouse Waiver of Premium && Survivorship option is only available to Married clients who are both insured."
            Case ErrorCodeEnum.Error_Married_Ssb
                s = "The Spouse Shared Benefit option is only available to Married clients who are both insured."
            Case ErrorCodeEnum.Error_ClassI_Survive
                s = "The Spouse Waiver of Premium && Survivorship option is not available with the Class I rate."
            Case ErrorCodeEnum.Error_ClassI_Ssb
                s = "The Spouse Shared Benefit option is not available with the Class I rate."
            Case ErrorCodeEnum.Error_ClassI_Security
                s = "The Spouse Security Benefit option is not available with the Class I rate."
            Case ErrorCodeEnum.Error_ClassI_Pay10
                s = "The 10 Year Pay Period option is not available with the Class I rate."
            Case ErrorCodeEnum.Error_ClassI_Pay20_Group
                s = "The 20 Year Pay Period option is not available with the Class I rate when a Group Discount is applied."
            Case ErrorCodeEnum.Error_ClassI_Payto65
                s = "The Pay to 65 Pay Period option is not available with the Class I rate."
            Case ErrorCodeEnum.Error_ClassI_Rg
                s = "The extended Rate Guarantee options are not available with the Class I rate."
            Case ErrorCodeEnum.Error_ClassII_Survive
                s = "The Spouse Waiver of Premium && Survivorship option is not available with the Class II rate."
            Case ErrorCodeEnum.Error_ClassII_Ssb
                s = "The Spouse Shared Benefit option is not available with the Class II rate."
            Case ErrorCodeEnum.Error_ClassII_Security
                s = "The Spouse Security Benefit option is not available with the Class II rate."
            Case ErrorCodeEnum.Error_ClassII_Pay10
                s = "The 10 Year Pay Period option is not available with the Class II rate."
            Case ErrorCodeEnum.Error_ClassII_Pay20
                s = "The 20 Year Pay Period option is not available with the Class II rate."
            Case ErrorCodeEnum.Error_ClassII_Payto65
                s = "The Pay to 65 Pay Period option is not available with the Class II rate."
            Case ErrorCodeEnum.Error_ClassII_Rg
                s = "The extended Rate Guarantee options are not available with the Class II rate."
            Case ErrorCodeEnum.Error_Group_PayPeriod
                s = "The Limited Pay Period options are not available when a Group discount is applied."
            Case ErrorCodeEnum.Error_Ntq_Cash
                s = "The Cash Benefit is not available with the Non-Tax Qualified plan."
            Case ErrorCodeEnum.Error_Ntq_Rg
                s = "The extended Rate Guarantee options are not available with the Non-Tax Qualified plan."
            Case ErrorCodeEnum.Error_Ntq_Security
                s = "The Spouse Security Benefit is not available with the Non-Tax Qualified plan."
            Case ErrorCodeEnum.Error_Survive_Security
                s = "The Spouse Waiver of Premium and Survivorship option is not available with the Spouse Security Benefit."
            Case ErrorCodeEnum.Error_Survive_PayPeriod
                s = "The Spouse Waiver of Premium and Survivorship option is not available with the Limited Pay Periods."
            Case ErrorCodeEnum.Error_Ssb_InflationGPO
                s = "The Spouse Shared Benefit is not available with the GPO Inflation option."
            Case ErrorCodeEnum.Error_Ssb_BenefitUnlimited
                s = "The Spouse Shared Benefit is not available with the Unlimited Benefit."
            Case ErrorCodeEnum.Error_Ssb_RopFullRopLessClaims
                s = "The Full ROP and ROP Less Claims options are not available with the Spouse Shared Benefit."
            Case ErrorCodeEnum.Error_Ssb_Security
                s = "The Spouse Shared Benefit is not available with the Spouse Security Benefit."
            Case ErrorCodeEnum.Error_GPO_PayPeriod
                s = "The GPO Inflation option is not available with the Limited Pay Periods."
            Case ErrorCodeEnum.Error_Restore_BenefitUnlimited
                s = "The Restoration of Benefits option is not available with the Unlimited Benefit."
            ' Each age-limited option has its own upper bound (69, 65, 54, 64) but every one
            ' starts at 18, the same floor as the 18-79 application age message below.
            Case ErrorCodeEnum.Error_Security_Age69
                s = "The Spouse Security Benefit is only available to ages 18-69."
            Case ErrorCodeEnum.Error_RopFullRopLessClaims_Age65
                s = "The Full ROP and ROP Less Claims options are only available to ages 18-65."
            Case ErrorCodeEnum.Error_PayPeriodPayto65_Age54
                s = "The Pay to 65 Pay Period is only available to ages 18-54."
            Case ErrorCodeEnum.Error_Injury_Age64
                s = "The Injury Benefit is only available to ages 18-64."
            Case ErrorCodeEnum.Error_RopBeforeAge65_Age65
                s = "The ROP Before Age 65 option is only available to ages 18-64."
            ' This Minnesota-suffixed variant of the ROP Before Age 65 rule lowers the upper bound
            ' to 59, one stricter limit for the same option.
            Case ErrorCodeEnum.Error_RopBeforeAge65_Age60_MN
                s = "The ROP Before Age 65 option is only available to ages 18-59."
            ' The general home health care rules use the Nursing Home Daily Benefit with a $50
            ' floor. The ceiling is $200 for the 150% and 300% options and $300 for the 100% and
            ' 200% options, the latter pair appearing further down.
            Case ErrorCodeEnum.Error_Hhc150_Nhf_200
                s = "The Nursing Home Daily Benefit must be $50-$200 when the 150% HHC option is selected."
            Case ErrorCodeEnum.Error_Hhc100_Nhf_300
                s = "The Nursing Home Daily Benefit must be $50-$300 when the 100% HHC option is selected."
            ' The California variants name the benefit Maximum Daily Benefit and raise the floor
            ' to $100, keeping the same $200 and $300 ceilings as the general rules.
            Case ErrorCodeEnum.Error_Hhc150_Nhf_200_CA
                s = "The Maximum Daily Benefit must be $100-$200 when the 150% Home Care Benefit Increase Option is selected."
            Case ErrorCodeEnum.Error_Hhc100_Nhf_300_CA
                s = "The Maximum Daily Benefit must be $100-$300 when the 100% Home Care Benefit Increase Option is selected."
            ' These codes check a couple quoted together, so they describe agreement between both
            ' clients rather than a single client's option choice.
            Case ErrorCodeEnum.Error_Ssb_Identical
                s = "When the Spouse Shared Benefit is selected, both clients must choose identical benefits."
            Case ErrorCodeEnum.Error_Survive_Both
                s = "If the Spouse Waiver of Premium and Survivorship option is selected, both clients must select the same option."
            Case ErrorCodeEnum.Error_Ssb_Both
                s = "If the Spouse Shared Benefit is selected, both clients must select it."
            Case ErrorCodeEnum.Error_RateclassPreferred_Age70
                s = "The Preferred rate class is only available to ages 18-70."
            Case ErrorCodeEnum.Error_Ssb_BothQuoted
                s = "When the Spouse Shared Benefit is selected, both clients must be quoted at the same time."
            Case ErrorCodeEnum.Error_sAppling_Married
                s = "The currently selected Relationship Status is not available when both clients are quoted."
            Case ErrorCodeEnum.Error_ApplicationAge
                s = "Please select an Application Age between 18 and 79."
            Case ErrorCodeEnum.Error_Survive_BothQuoted
                s = "When the Spouse Waiver of Premium and Survivorship option is selected, both clients must be quoted at the same time."
            Case ErrorCodeEnum.Error_Hhc300_Nhf_200
                s = "The Nursing Home Daily Benefit must be $50-$200 when the 300% HHC option is selected."
            Case ErrorCodeEnum.Error_Hhc200_Nhf_300
                s = "The Nursing Home Daily Benefit must be $50-$300 when the 200% HHC option is selected."
            Case ErrorCodeEnum.Error_ClassI_Benefit
                s = "The 6 Year, 8 Year and Unlimited Benefit periods are not available with the Class I rate class."
            Case ErrorCodeEnum.Error_ClassII_Benefit
                s = "The 6 Year, 8 Year and Unlimited Benefit periods are not available with the Class II rate class."
            Case ErrorCodeEnum.Error_ClassI_Elim
                s = "Elimination periods shorter than 90 days are not available with the Class I rate class."
            Case ErrorCodeEnum.Error_ClassII_Elim
                s = "Elimination periods shorter than 90 days are not available with the Class II rate class."
            Case ErrorCodeEnum.Error_ClassI_Elim_GA
                s = "Elimination periods shorter than 60 days are not available with the Class I rate class."
            Case ErrorCodeEnum.Error_ClassII_Elim_GA
                s = "Elimination periods shorter than 60 days are not available with the Class II rate class."
            Case ErrorCodeEnum.Error_PayPeriod_Nonforfeiture
                s = "When a Limited Pay Period is selected, the Shortened Benefit Period must also be selected."
            Case ErrorCodeEnum.Error_Nhf_60_WI
                s = "The Nursing Home Daily Benefit must be between $60-$500."
            Case ErrorCodeEnum.Error_Nhf_100_CA
                s = "The Maximum Daily Benefit must be between $100-$400."
            Case ErrorCodeEnum.Error_Rg_RgBuiltIn
                s = "Please select the Built-In Method when selecting the Rate Guarantee in this state."
            ' Georgia also restricts elimination periods over 60 days unless the HHC Waiver of
            ' Elimination is chosen, while both rate classes below refuse that waiver.
            Case ErrorCodeEnum.Error_ZeroDay_Elim_60_GA
                s = "In Georgia, Elimination periods longer than 60 days are not available unless the HHC Waiver of Elimination is selected."
            Case ErrorCodeEnum.Error_ClassI_Zeroday
                s = "The HHC Waiver of Elimination Period is not available with the Class I rate class."
            Case ErrorCodeEnum.Error_ClassII_Zeroday
                s = "The HHC Waiver of Elimination Period is not available with the Class II rate class."
            ' The Partnership messages tie qualification to age and inflation choice: under 76 an
            ' inflation option is required, and some options are only allowed from a minimum age.
            Case ErrorCodeEnum.Error_Partnership_Must_Pick_Inflation
                s = "To qualify for Partnership, Ages less than 76 must select a qualified Inflation option."
            Case ErrorCodeEnum.Error_Partnership_InflationSimple5_Age61Plus
                s = "To qualify for Partnership, the Simple 5% Inflation option is only available for Ages 61+."
            Case ErrorCodeEnum.Error_Partnership_InflationCompound5Years20_Age61Plus
                s = "To qualify for Partnership, the Compound 20 Years-5% Inflation option is only available for Ages 61+"
            ' This code carries a positive notice that the plan qualifies rather than a rejection,
            ' so a non-empty result does not by itself mean the quote failed.
            Case ErrorCodeEnum.Error_Partnership_Qualified
                s = "This plan qualifies for Partnership.  Selecting Partnership does not add any additional premium."
            ' The South Dakota minimum of $100 counts coverage from all inforce policies,
            ' according to the message, not only the one being quoted.
            Case ErrorCodeEnum.Error_SD_NhfMdb_100
                s = "The minimum Nursing Home Daily Benefit in South Dakota is $100 which includes coverage from all inforce policies."
            Case ErrorCodeEnum.Error_PayPeriod_Nonforfeiture_NJ
                s = "In New Jersey, the Shortened Benefit Period option is not available with the Limited Pay Periods."
            ' These four cases differ only in the minimum age stated (56, 66, 61, 76); the caller
            ' decides which code to raise, and this method just supplies the matching text.
            Case ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_56
                s = "To qualify for Partnership, the selected Inflation option is only available for Ages 56+."
            Case ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_66
                s = "To qualify for Partnership, the selected Inflation option is only available for Ages 66+."
            Case ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_61
                s = "To qualify for Partnership, the selected Inflation option is only available for Ages 61+."
            Case ErrorCodeEnum.Error_Partnership_Selected_Inflation_NA_With_Age_Less_Than_76
                s = "To qualify for Partnership, the selected Inflation option is only available for Ages 76+."
            Case ErrorCodeEnum.Error_Shared_Application_Not_Available
                s = "Shared Application is not available."
            ' Any value without its own Case falls back to the same empty string as Error_None, so
            ' by text alone it cannot be told apart from no error.
            Case Else
                s = ""
        End Select


        'Return text
        Return s
    End Function
#End Region


    ''' <summary>
    ''' When the ratebook is set to NJ
    ''' and the mode is limited pay
    ''' certain ages need to be adjusted
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitNJLimitedPayAdjustmentFactors()

        ' Writes indices 0 through 44, 45 entries in all, so the array must already be allocated
        ' with at least 45 elements or an IndexOutOfRangeException is thrown at the first missing
        ' index. The D suffix makes each literal a Decimal, so the four-decimal values are stored
        ' exactly, with no binary floating-point rounding. Until this runs, any element not set
        ' elsewhere holds the Decimal default of zero.
        NJLimitedPayAdjustmentFactors(0) = 1.3305D
        NJLimitedPayAdjustmentFactors(1) = 1.3309D
        NJLimitedPayAdjustmentFactors(2) = 1.3295D
        ' The table is not strictly decreasing: index 3 holds 1.3315, above both index 2 (1.3295)
        ' and index 4 (1.3305), so code scanning it must not assume sorted order.
        NJLimitedPayAdjustmentFactors(3) = 1.3315D
        NJLimitedPayAdjustmentFactors(4) = 1.3305D
        ' Values step down in groups, for example from 1.3305 at index 4 to 1.3201 at index 5 and
        ' from 1.3201 at index 9 to 1.309 at index 10. Within a group they differ only in the
        ' third or fourth decimal place.
        NJLimitedPayAdjustmentFactors(5) = 1.3201D
        NJLimitedPayAdjustmentFactors(6) = 1.3197D
        NJLimitedPayAdjustmentFactors(7) = 1.3193D
        NJLimitedPayAdjustmentFactors(8) = 1.32D
        NJLimitedPayAdjustmentFactors(9) = 1.3201D
        NJLimitedPayAdjustmentFactors(10) = 1.309D
        NJLimitedPayAdjustmentFactors(11) = 1.3093D
        NJLimitedPayAdjustmentFactors(12) = 1.3094D
        NJLimitedPayAdjustmentFactors(13) = 1.3102D
        NJLimitedPayAdjustmentFactors(14) = 1.3092D
        NJLimitedPayAdjustmentFactors(15) = 1.2985D
        NJLimitedPayAdjustmentFactors(16) = 1.2974D
        NJLimitedPayAdjustmentFactors(17) = 1.2984D
        NJLimitedPayAdjustmentFactors(18) = 1.2976D
        NJLimitedPayAdjustmentFactors(19) = 1.2988D
        ' From here the groups stop being five entries long: 20-23 sit near 1.287, 24-25 near
        ' 1.275 and 26-29 near 1.266, so no formula over the index reproduces the table.
        NJLimitedPayAdjustmentFactors(20) = 1.2877D
        NJLimitedPayAdjustmentFactors(21) = 1.2857D
        NJLimitedPayAdjustmentFactors(22) = 1.2866D
        NJLimitedPayAdjustmentFactors(23) = 1.288D
        NJLimitedPayAdjustmentFactors(24) = 1.2773D
        NJLimitedPayAdjustmentFactors(25) = 1.275D
        NJLimitedPayAdjustmentFactors(26) = 1.2667D
        NJLimitedPayAdjustmentFactors(27) = 1.266D
        NJLimitedPayAdjustmentFactors(28) = 1.2655D
        NJLimitedPayAdjustmentFactors(29) = 1.2653D
        NJLimitedPayAdjustmentFactors(30) = 1.255D
        NJLimitedPayAdjustmentFactors(31) = 1.2537D
        NJLimitedPayAdjustmentFactors(32) = 1.253D
        NJLimitedPayAdjustmentFactors(33) = 1.2539D
        NJLimitedPayAdjustmentFactors(34) = 1.2541D
        NJLimitedPayAdjustmentFactors(35) = 1.2553D
        ' The spread keeps narrowing toward the end, falling from 1.2553 at index 35 to 1.2435 at
        ' index 36.
        NJLimitedPayAdjustmentFactors(36) = 1.2435D
        NJLimitedPayAdjustmentFactors(37) = 1.2408D
        NJLimitedPayAdjustmentFactors(38) = 1.2438D
        NJLimitedPayAdjustmentFactors(39) = 1.2349D
        NJLimitedPayAdjustmentFactors(40) = 1.2337D
        NJLimitedPayAdjustmentFactors(41) = 1.2198D
        NJLimitedPayAdjustmentFactors(42) = 1.2202D
        NJLimitedPayAdjustmentFactors(43) = 1.2206D
        ' Index 44 is the last entry written; reading index 45 or beyond gets nothing from this
        ' routine and depends on how the array was sized and filled elsewhere.
        NJLimitedPayAdjustmentFactors(44) = 1.2087D


    End Sub


End Class
