Option Strict Off
Option Explicit On

Partial Public Class dsOneQuote
    Inherits Global.System.Data.DataSet
    
    Partial Public Class quotePageRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_nonforfeitureNull()
            Me(Me.tablequotePage.client_1_nonforfeitureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_cash_benefitNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_cash_benefitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_cash_benefitNull()
            Me(Me.tablequotePage.client_1_cash_benefitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_injury_benefitNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_injury_benefitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_injury_benefitNull()
            Me(Me.tablequotePage.client_1_injury_benefitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_double_professionalNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_double_professionalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_double_professionalNull()
            Me(Me.tablequotePage.client_1_double_professionalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_removal_of_warNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_removal_of_warColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_removal_of_warNull()
            Me(Me.tablequotePage.client_1_removal_of_warColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_indemnityNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_indemnityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_indemnityNull()
            Me(Me.tablequotePage.client_1_indemnityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_partnershipNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_partnershipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_partnershipNull()
            Me(Me.tablequotePage.client_1_partnershipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_premium_payment_periodNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_premium_payment_periodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_premium_payment_periodNull()
            Me(Me.tablequotePage.client_1_premium_payment_periodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_group_discountNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_group_discountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_group_discountNull()
            Me(Me.tablequotePage.client_1_group_discountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_marriage_household_discountNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_marriage_household_discountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_marriage_household_discountNull()
            Me(Me.tablequotePage.client_1_marriage_household_discountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_marriage_household_valueNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_marriage_household_valueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_marriage_household_valueNull()
            Me(Me.tablequotePage.client_1_marriage_household_valueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_rate_discountNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_rate_discountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_rate_discountNull()
            Me(Me.tablequotePage.client_1_rate_discountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_modal_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_modal_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_modal_premiumNull()
            Me(Me.tablequotePage.client_1_modal_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_amount_to_collectNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_amount_to_collectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_amount_to_collectNull()
            Me(Me.tablequotePage.client_1_amount_to_collectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_annual_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_annual_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_annual_premiumNull()
            Me(Me.tablequotePage.client_1_annual_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_semi_annual_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_semi_annual_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_semi_annual_premiumNull()
            Me(Me.tablequotePage.client_1_semi_annual_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_quarterly_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_quarterly_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_quarterly_premiumNull()
            Me(Me.tablequotePage.client_1_quarterly_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_monthly_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_monthly_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_monthly_premiumNull()
            Me(Me.tablequotePage.client_1_monthly_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_pay_9_payments_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_pay_9_payments_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_pay_9_payments_premiumNull()
            Me(Me.tablequotePage.client_1_pay_9_payments_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_pay_10_payments_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_pay_10_payments_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_pay_10_payments_premiumNull()
            Me(Me.tablequotePage.client_1_pay_10_payments_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_pay_11_payments_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_pay_11_payments_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_pay_11_payments_premiumNull()
            Me(Me.tablequotePage.client_1_pay_11_payments_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_pay_24_payments_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_pay_24_payments_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_pay_24_payments_premiumNull()
            Me(Me.tablequotePage.client_1_pay_24_payments_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_pay_26_payments_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_pay_26_payments_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_pay_26_payments_premiumNull()
            Me(Me.tablequotePage.client_1_pay_26_payments_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_pay_52_payments_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_pay_52_payments_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_pay_52_payments_premiumNull()
            Me(Me.tablequotePage.client_1_pay_52_payments_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_future_value_daily_years_1Null() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_future_value_daily_years_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_future_value_daily_years_1Null()
            Me(Me.tablequotePage.client_1_future_value_daily_years_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_future_value_max_years_1Null() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_future_value_max_years_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_future_value_max_years_1Null()
            Me(Me.tablequotePage.client_1_future_value_max_years_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_future_value_daily_years_2Null() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_future_value_daily_years_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_future_value_daily_years_2Null()
            Me(Me.tablequotePage.client_1_future_value_daily_years_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_future_value_max_years_2Null() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_future_value_max_years_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_future_value_max_years_2Null()
            Me(Me.tablequotePage.client_1_future_value_max_years_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_future_value_daily_years_3Null() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_future_value_daily_years_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_future_value_daily_years_3Null()
            Me(Me.tablequotePage.client_1_future_value_daily_years_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_future_value_max_years_3Null() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_future_value_max_years_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_future_value_max_years_3Null()
            Me(Me.tablequotePage.client_1_future_value_max_years_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_future_value_daily_years_4Null() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_future_value_daily_years_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_future_value_daily_years_4Null()
            Me(Me.tablequotePage.client_1_future_value_daily_years_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_future_value_max_years_4Null() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_future_value_max_years_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_future_value_max_years_4Null()
            Me(Me.tablequotePage.client_1_future_value_max_years_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_future_value_daily_years_5Null() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_future_value_daily_years_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_future_value_daily_years_5Null()
            Me(Me.tablequotePage.client_1_future_value_daily_years_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_future_value_max_years_5Null() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_future_value_max_years_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_future_value_max_years_5Null()
            Me(Me.tablequotePage.client_1_future_value_max_years_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_future_value_daily_years_6Null() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_future_value_daily_years_6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_future_value_daily_years_6Null()
            Me(Me.tablequotePage.client_1_future_value_daily_years_6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_1_future_value_max_years_6Null() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_1_future_value_max_years_6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_1_future_value_max_years_6Null()
            Me(Me.tablequotePage.client_1_future_value_max_years_6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_benefit_multiplierNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_benefit_multiplierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_benefit_multiplierNull()
            Me(Me.tablequotePage.client_2_benefit_multiplierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_nursing_home_mdbNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_nursing_home_mdbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_nursing_home_mdbNull()
            Me(Me.tablequotePage.client_2_nursing_home_mdbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_rate_classNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_rate_classColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_rate_classNull()
            Me(Me.tablequotePage.client_2_rate_classColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_elimination_periodNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_elimination_periodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_elimination_periodNull()
            Me(Me.tablequotePage.client_2_elimination_periodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_inflation_protectionNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_inflation_protectionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_inflation_protectionNull()
            Me(Me.tablequotePage.client_2_inflation_protectionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_maximum_lifetimeNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_maximum_lifetimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_maximum_lifetimeNull()
            Me(Me.tablequotePage.client_2_maximum_lifetimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_assisted_livingNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_assisted_livingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_assisted_livingNull()
            Me(Me.tablequotePage.client_2_assisted_livingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_professional_servicesNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_professional_servicesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_professional_servicesNull()
            Me(Me.tablequotePage.client_2_professional_servicesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_basic_servicesNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_basic_servicesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_basic_servicesNull()
            Me(Me.tablequotePage.client_2_basic_servicesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_monthly_home_health_careNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_monthly_home_health_careColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_monthly_home_health_careNull()
            Me(Me.tablequotePage.client_2_monthly_home_health_careColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_waiver_of_eliminationNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_waiver_of_eliminationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_waiver_of_eliminationNull()
            Me(Me.tablequotePage.client_2_waiver_of_eliminationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_spouse_sharedNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_spouse_sharedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_spouse_sharedNull()
            Me(Me.tablequotePage.client_2_spouse_sharedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_spouse_securityNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_spouse_securityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_spouse_securityNull()
            Me(Me.tablequotePage.client_2_spouse_securityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_spouse_waiverNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_spouse_waiverColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_spouse_waiverNull()
            Me(Me.tablequotePage.client_2_spouse_waiverColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_rate_guaranteeNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_rate_guaranteeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_rate_guaranteeNull()
            Me(Me.tablequotePage.client_2_rate_guaranteeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_restorationNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_restorationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_restorationNull()
            Me(Me.tablequotePage.client_2_restorationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_return_of_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_return_of_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_return_of_premiumNull()
            Me(Me.tablequotePage.client_2_return_of_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_nonforfeitureNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_nonforfeitureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_nonforfeitureNull()
            Me(Me.tablequotePage.client_2_nonforfeitureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_cash_benefitNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_cash_benefitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_cash_benefitNull()
            Me(Me.tablequotePage.client_2_cash_benefitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_injury_benefitNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_injury_benefitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_injury_benefitNull()
            Me(Me.tablequotePage.client_2_injury_benefitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_double_professionalNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_double_professionalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_double_professionalNull()
            Me(Me.tablequotePage.client_2_double_professionalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_removal_of_warNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_removal_of_warColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_removal_of_warNull()
            Me(Me.tablequotePage.client_2_removal_of_warColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_indemnityNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_indemnityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_indemnityNull()
            Me(Me.tablequotePage.client_2_indemnityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_partnershipNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_partnershipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_partnershipNull()
            Me(Me.tablequotePage.client_2_partnershipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_premium_payment_periodNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_premium_payment_periodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_premium_payment_periodNull()
            Me(Me.tablequotePage.client_2_premium_payment_periodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_group_discountNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_group_discountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_group_discountNull()
            Me(Me.tablequotePage.client_2_group_discountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_marriage_household_discountNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_marriage_household_discountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_marriage_household_discountNull()
            Me(Me.tablequotePage.client_2_marriage_household_discountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_marriage_household_valueNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_marriage_household_valueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_marriage_household_valueNull()
            Me(Me.tablequotePage.client_2_marriage_household_valueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_rate_discountNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_rate_discountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_rate_discountNull()
            Me(Me.tablequotePage.client_2_rate_discountColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
