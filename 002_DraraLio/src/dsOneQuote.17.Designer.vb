Option Strict Off
Option Explicit On

Partial Public Class dsOneQuote
    Inherits Global.System.Data.DataSet
    
    Partial Public Class quotePageRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_maximum_lifetimeNull()
            Me(Me.tablequotePage.header_maximum_lifetimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_assisted_livingNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_assisted_livingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_assisted_livingNull()
            Me(Me.tablequotePage.header_assisted_livingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_professional_servicesNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_professional_servicesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_professional_servicesNull()
            Me(Me.tablequotePage.header_professional_servicesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_basic_servicesNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_basic_servicesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_basic_servicesNull()
            Me(Me.tablequotePage.header_basic_servicesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_monthly_home_health_careNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_monthly_home_health_careColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_monthly_home_health_careNull()
            Me(Me.tablequotePage.header_monthly_home_health_careColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_waiver_of_eliminationNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_waiver_of_eliminationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_waiver_of_eliminationNull()
            Me(Me.tablequotePage.header_waiver_of_eliminationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_spouse_sharedNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_spouse_sharedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_spouse_sharedNull()
            Me(Me.tablequotePage.header_spouse_sharedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_spouse_securityNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_spouse_securityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_spouse_securityNull()
            Me(Me.tablequotePage.header_spouse_securityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_spouse_waiverNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_spouse_waiverColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_spouse_waiverNull()
            Me(Me.tablequotePage.header_spouse_waiverColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_rate_guaranteeNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_rate_guaranteeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_rate_guaranteeNull()
            Me(Me.tablequotePage.header_rate_guaranteeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_restorationNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_restorationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_restorationNull()
            Me(Me.tablequotePage.header_restorationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_return_of_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_return_of_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_return_of_premiumNull()
            Me(Me.tablequotePage.header_return_of_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_nonforfeitureNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_nonforfeitureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_nonforfeitureNull()
            Me(Me.tablequotePage.header_nonforfeitureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_cash_benefitNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_cash_benefitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_cash_benefitNull()
            Me(Me.tablequotePage.header_cash_benefitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_injury_benefitNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_injury_benefitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_injury_benefitNull()
            Me(Me.tablequotePage.header_injury_benefitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_double_professionalNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_double_professionalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_double_professionalNull()
            Me(Me.tablequotePage.header_double_professionalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_removal_of_warNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_removal_of_warColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_removal_of_warNull()
            Me(Me.tablequotePage.header_removal_of_warColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_indemnityNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_indemnityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_indemnityNull()
            Me(Me.tablequotePage.header_indemnityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_partnershipNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_partnershipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_partnershipNull()
            Me(Me.tablequotePage.header_partnershipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_premium_payment_periodNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_premium_payment_periodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_premium_payment_periodNull()
            Me(Me.tablequotePage.header_premium_payment_periodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_group_discountNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_group_discountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_group_discountNull()
            Me(Me.tablequotePage.header_group_discountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_marriage_household_discountNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_marriage_household_discountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_marriage_household_discountNull()
            Me(Me.tablequotePage.header_marriage_household_discountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_marriage_household_valueNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_marriage_household_valueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_marriage_household_valueNull()
            Me(Me.tablequotePage.header_marriage_household_valueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_rate_discountNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_rate_discountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_rate_discountNull()
            Me(Me.tablequotePage.header_rate_discountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_modal_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_modal_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_modal_premiumNull()
            Me(Me.tablequotePage.header_modal_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_amount_to_collectNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_amount_to_collectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_amount_to_collectNull()
            Me(Me.tablequotePage.header_amount_to_collectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_annual_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_annual_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_annual_premiumNull()
            Me(Me.tablequotePage.header_annual_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_semi_annual_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_semi_annual_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_semi_annual_premiumNull()
            Me(Me.tablequotePage.header_semi_annual_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_quarterly_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_quarterly_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_quarterly_premiumNull()
            Me(Me.tablequotePage.header_quarterly_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_monthly_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_monthly_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_monthly_premiumNull()
            Me(Me.tablequotePage.header_monthly_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_9_payments_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_9_payments_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_9_payments_premiumNull()
            Me(Me.tablequotePage.header_9_payments_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_10_payments_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_10_payments_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_10_payments_premiumNull()
            Me(Me.tablequotePage.header_10_payments_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_11_payments_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_11_payments_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_11_payments_premiumNull()
            Me(Me.tablequotePage.header_11_payments_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_24_payments_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_24_payments_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_24_payments_premiumNull()
            Me(Me.tablequotePage.header_24_payments_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_26_payments_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_26_payments_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_26_payments_premiumNull()
            Me(Me.tablequotePage.header_26_payments_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_52_payments_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_52_payments_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_52_payments_premiumNull()
            Me(Me.tablequotePage.header_52_payments_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_future_value_years_1Null() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_future_value_years_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_future_value_years_1Null()
            Me(Me.tablequotePage.header_future_value_years_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_future_value_years_2Null() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_future_value_years_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_future_value_years_2Null()
            Me(Me.tablequotePage.header_future_value_years_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_future_value_years_3Null() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_future_value_years_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_future_value_years_3Null()
            Me(Me.tablequotePage.header_future_value_years_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_future_value_years_4Null() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_future_value_years_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_future_value_years_4Null()
            Me(Me.tablequotePage.header_future_value_years_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_future_value_years_5Null() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_future_value_years_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_future_value_years_5Null()
            Me(Me.tablequotePage.header_future_value_years_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_future_value_years_6Null() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_future_value_years_6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_future_value_years_6Null()
            Me(Me.tablequotePage.header_future_value_years_6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_future_value_headerNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.header_future_value_headerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_future_value_headerNull()
            Me(Me.tablequotePage.header_future_value_headerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismainheader_future_value_max_benefitNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.mainheader_future_value_max_benefitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmainheader_future_value_max_benefitNull()
            Me(Me.tablequotePage.mainheader_future_value_max_benefitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismainheader_future_value_daily_benefitNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.mainheader_future_value_daily_benefitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmainheader_future_value_daily_benefitNull()
            Me(Me.tablequotePage.mainheader_future_value_daily_benefitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismainheader_plan_designNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.mainheader_plan_designColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmainheader_plan_designNull()
            Me(Me.tablequotePage.mainheader_plan_designColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismainheader_inflation_protectionNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.mainheader_inflation_protectionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmainheader_inflation_protectionNull()
            Me(Me.tablequotePage.mainheader_inflation_protectionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismainheader_optional_featuresNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.mainheader_optional_featuresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmainheader_optional_featuresNull()
            Me(Me.tablequotePage.mainheader_optional_featuresColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismainheader_total_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.mainheader_total_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmainheader_total_premiumNull()
            Me(Me.tablequotePage.mainheader_total_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismainheader_other_modesNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.mainheader_other_modesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmainheader_other_modesNull()
            Me(Me.tablequotePage.mainheader_other_modesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_benefit_multiplierNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_benefit_multiplierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_benefit_multiplierNull()
            Me(Me.tablequotePage.client_1_benefit_multiplierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_nursing_home_mdbNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_nursing_home_mdbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_nursing_home_mdbNull()
            Me(Me.tablequotePage.client_1_nursing_home_mdbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_rate_classNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_rate_classColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_rate_classNull()
            Me(Me.tablequotePage.client_1_rate_classColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_elimination_periodNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_elimination_periodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_elimination_periodNull()
            Me(Me.tablequotePage.client_1_elimination_periodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_inflation_protectionNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_inflation_protectionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_inflation_protectionNull()
            Me(Me.tablequotePage.client_1_inflation_protectionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_maximum_lifetimeNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_maximum_lifetimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_maximum_lifetimeNull()
            Me(Me.tablequotePage.client_1_maximum_lifetimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_assisted_livingNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_assisted_livingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_assisted_livingNull()
            Me(Me.tablequotePage.client_1_assisted_livingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_professional_servicesNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_professional_servicesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_professional_servicesNull()
            Me(Me.tablequotePage.client_1_professional_servicesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_basic_servicesNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_basic_servicesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_basic_servicesNull()
            Me(Me.tablequotePage.client_1_basic_servicesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_monthly_home_health_careNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_monthly_home_health_careColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_monthly_home_health_careNull()
            Me(Me.tablequotePage.client_1_monthly_home_health_careColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_waiver_of_eliminationNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_waiver_of_eliminationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_waiver_of_eliminationNull()
            Me(Me.tablequotePage.client_1_waiver_of_eliminationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_spouse_sharedNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_spouse_sharedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_spouse_sharedNull()
            Me(Me.tablequotePage.client_1_spouse_sharedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_spouse_securityNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_spouse_securityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_spouse_securityNull()
            Me(Me.tablequotePage.client_1_spouse_securityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_spouse_waiverNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_spouse_waiverColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_spouse_waiverNull()
            Me(Me.tablequotePage.client_1_spouse_waiverColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_rate_guaranteeNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_rate_guaranteeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_rate_guaranteeNull()
            Me(Me.tablequotePage.client_1_rate_guaranteeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_restorationNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_restorationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_restorationNull()
            Me(Me.tablequotePage.client_1_restorationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_return_of_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_return_of_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_return_of_premiumNull()
            Me(Me.tablequotePage.client_1_return_of_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_nonforfeitureNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_nonforfeitureColumn)
        End Function
        
    End Class
    
End Class
