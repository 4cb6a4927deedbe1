Option Strict Off
Option Explicit On

Partial Public Class dsOneQuote
    Inherits Global.System.Data.DataSet
    
    Partial Public Class quotePageDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_pay_11_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_pay_11_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_pay_24_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_pay_24_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_pay_26_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_pay_26_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_pay_52_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_pay_52_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_future_value_daily_years_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_future_value_daily_years_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_future_value_max_years_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_future_value_max_years_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_future_value_daily_years_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_future_value_daily_years_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_future_value_max_years_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_future_value_max_years_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_future_value_daily_years_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_future_value_daily_years_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_future_value_max_years_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_future_value_max_years_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_future_value_daily_years_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_future_value_daily_years_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_future_value_max_years_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_future_value_max_years_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_future_value_daily_years_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_future_value_daily_years_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_future_value_max_years_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_future_value_max_years_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_future_value_daily_years_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_future_value_daily_years_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_future_value_max_years_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_future_value_max_years_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property combined_group_discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_group_discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property combined_marriage_household_discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_marriage_household_discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property combined_rate_discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_rate_discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property combined_modal_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_modal_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property combined_amount_to_collectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_amount_to_collect
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property combined_annual_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_annual_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property combined_semi_annual_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_semi_annual_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property combined_quarterly_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_quarterly_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property combined_monthly_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_monthly_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property combined_pay_9_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_pay_9_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property combined_pay_10_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_pay_10_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property combined_pay_11_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_pay_11_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property combined_pay_24_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_pay_24_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property combined_pay_26_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_pay_26_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property combined_pay_52_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_pay_52_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property quoteNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnquoteName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As quotePageRow
            Get
                Return CType(Me.Rows(index),quotePageRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddquotePageRow(ByVal row As quotePageRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddquotePageRow( _
                    ByVal show_client_2 As Boolean,  _
                    ByVal show_all_modes As Boolean,  _
                    ByVal show_future_values_client_1 As Boolean,  _
                    ByVal show_future_values_client_2 As Boolean,  _
                    ByVal client_1_first_name As String,  _
                    ByVal client_2_first_name As String,  _
                    ByVal client_1_name_and_age As String,  _
                    ByVal client_2_name_and_age As String,  _
                    ByVal designed_for As String,  _
                    ByVal disclaimer_footer_1 As String,  _
                    ByVal disclaimer_footer_2 As String,  _
                    ByVal underwritten_by As String,  _
                    ByVal header_benefit_multiplier As String,  _
                    ByVal header_nursing_home_mdb As String,  _
                    ByVal header_rate_class As String,  _
                    ByVal header_elimination_period As String,  _
                    ByVal header_inflation_protection As String,  _
                    ByVal header_maximum_lifetime As String,  _
                    ByVal header_assisted_living As String,  _
                    ByVal header_professional_services As String,  _
                    ByVal header_basic_services As String,  _
                    ByVal header_monthly_home_health_care As String,  _
                    ByVal header_waiver_of_elimination As String,  _
                    ByVal header_spouse_shared As String,  _
                    ByVal header_spouse_security As String,  _
                    ByVal header_spouse_waiver As String,  _
                    ByVal header_rate_guarantee As String,  _
                    ByVal header_restoration As String,  _
                    ByVal header_return_of_premium As String,  _
                    ByVal header_nonforfeiture As String,  _
                    ByVal header_cash_benefit As String,  _
                    ByVal header_injury_benefit As String,  _
                    ByVal header_double_professional As String,  _
                    ByVal header_removal_of_war As String,  _
                    ByVal header_indemnity As String,  _
                    ByVal header_partnership As String,  _
                    ByVal header_premium_payment_period As String,  _
                    ByVal header_group_discount As String,  _
                    ByVal header_marriage_household_discount As String,  _
                    ByVal header_marriage_household_value As String,  _
                    ByVal header_rate_discount As String,  _
                    ByVal header_modal_premium As String,  _
                    ByVal header_amount_to_collect As String,  _
                    ByVal header_annual_premium As String,  _
                    ByVal header_semi_annual_premium As String,  _
                    ByVal header_quarterly_premium As String,  _
                    ByVal header_monthly_premium As String,  _
                    ByVal header_9_payments_premium As String,  _
                    ByVal header_10_payments_premium As String,  _
                    ByVal header_11_payments_premium As String,  _
                    ByVal header_24_payments_premium As String,  _
                    ByVal header_26_payments_premium As String,  _
                    ByVal header_52_payments_premium As String,  _
                    ByVal header_future_value_years_1 As String,  _
                    ByVal header_future_value_years_2 As String,  _
                    ByVal header_future_value_years_3 As String,  _
                    ByVal header_future_value_years_4 As String,  _
                    ByVal header_future_value_years_5 As String,  _
                    ByVal header_future_value_years_6 As String,  _
                    ByVal header_future_value_header As String,  _
                    ByVal mainheader_future_value_max_benefit As String,  _
                    ByVal mainheader_future_value_daily_benefit As String,  _
                    ByVal mainheader_plan_design As String,  _
                    ByVal mainheader_inflation_protection As String,  _
                    ByVal mainheader_optional_features As String,  _
                    ByVal mainheader_total_premium As String,  _
                    ByVal mainheader_other_modes As String,  _
                    ByVal client_1_benefit_multiplier As String,  _
                    ByVal client_1_nursing_home_mdb As String,  _
                    ByVal client_1_rate_class As String,  _
                    ByVal client_1_elimination_period As String,  _
                    ByVal client_1_inflation_protection As String,  _
                    ByVal client_1_maximum_lifetime As String,  _
                    ByVal client_1_assisted_living As String,  _
                    ByVal client_1_professional_services As String,  _
                    ByVal client_1_basic_services As String,  _
                    ByVal client_1_monthly_home_health_care As String,  _
                    ByVal client_1_waiver_of_elimination As String,  _
                    ByVal client_1_spouse_shared As String,  _
                    ByVal client_1_spouse_security As String,  _
                    ByVal client_1_spouse_waiver As String,  _
                    ByVal client_1_rate_guarantee As String,  _
                    ByVal client_1_restoration As String,  _
                    ByVal client_1_return_of_premium As String,  _
                    ByVal client_1_nonforfeiture As String,  _
                    ByVal client_1_cash_benefit As String,  _
                    ByVal client_1_injury_benefit As String,  _
                    ByVal client_1_double_professional As String,  _
                    ByVal client_1_removal_of_war As String,  _
                    ByVal client_1_indemnity As String,  _
                    ByVal client_1_partnership As String,  _
                    ByVal client_1_premium_payment_period As String,  _
                    ByVal client_1_group_discount As Decimal,  _
                    ByVal client_1_marriage_household_discount As Decimal,  _
                    ByVal client_1_marriage_household_value As String,  _
                    ByVal client_1_rate_discount As Decimal,  _
                    ByVal client_1_modal_premium As Decimal,  _
                    ByVal client_1_amount_to_collect As Decimal,  _
                    ByVal client_1_annual_premium As Decimal,  _
                    ByVal client_1_semi_annual_premium As Decimal,  _
                    ByVal client_1_quarterly_premium As Decimal,  _
                    ByVal client_1_monthly_premium As Decimal,  _
                    ByVal client_1_pay_9_payments_premium As Decimal,  _
                    ByVal client_1_pay_10_payments_premium As Decimal,  _
                    ByVal client_1_pay_11_payments_premium As Decimal,  _
                    ByVal client_1_pay_24_payments_premium As Decimal,  _
                    ByVal client_1_pay_26_payments_premium As Decimal,  _
                    ByVal client_1_pay_52_payments_premium As Decimal,  _
                    ByVal client_1_future_value_daily_years_1 As Decimal,  _
                    ByVal client_1_future_value_max_years_1 As Decimal,  _
                    ByVal client_1_future_value_daily_years_2 As Decimal,  _
                    ByVal client_1_future_value_max_years_2 As Decimal,  _
                    ByVal client_1_future_value_daily_years_3 As Decimal,  _
                    ByVal client_1_future_value_max_years_3 As Decimal,  _
                    ByVal client_1_future_value_daily_years_4 As Decimal,  _
                    ByVal client_1_future_value_max_years_4 As Decimal,  _
                    ByVal client_1_future_value_daily_years_5 As Decimal,  _
                    ByVal client_1_future_value_max_years_5 As Decimal,  _
                    ByVal client_1_future_value_daily_years_6 As Decimal,  _
                    ByVal client_1_future_value_max_years_6 As Decimal,  _
                    ByVal client_2_benefit_multiplier As String,  _
                    ByVal client_2_nursing_home_mdb As String,  _
                    ByVal client_2_rate_class As String,  _
                    ByVal client_2_elimination_period As String,  _
                    ByVal client_2_inflation_protection As String,  _
                    ByVal client_2_maximum_lifetime As String,  _
                    ByVal client_2_assisted_living As String,  _
                    ByVal client_2_professional_services As String,  _
                    ByVal client_2_basic_services As String,  _
                    ByVal client_2_monthly_home_health_care As String,  _
                    ByVal client_2_waiver_of_elimination As String,  _
                    ByVal client_2_spouse_shared As String,  _
                    ByVal client_2_spouse_security As String,  _
                    ByVal client_2_spouse_waiver As String,  _
                    ByVal client_2_rate_guarantee As String,  _
                    ByVal client_2_restoration As String,  _
                    ByVal client_2_return_of_premium As String,  _
                    ByVal client_2_nonforfeiture As String,  _
                    ByVal client_2_cash_benefit As String,  _
                    ByVal client_2_injury_benefit As String,  _
                    ByVal client_2_double_professional As String,  _
                    ByVal client_2_removal_of_war As String,  _
                    ByVal client_2_indemnity As String,  _
                    ByVal client_2_partnership As String,  _
                    ByVal client_2_premium_payment_period As String,  _
                    ByVal client_2_group_discount As Decimal,  _
                    ByVal client_2_marriage_household_discount As Decimal,  _
                    ByVal client_2_marriage_household_value As String,  _
                    ByVal client_2_rate_discount As Decimal,  _
                    ByVal client_2_modal_premium As Decimal,  _
                    ByVal client_2_amount_to_collect As Decimal,  _
                    ByVal client_2_annual_premium As Decimal,  _
                    ByVal client_2_semi_annual_premium As Decimal,  _
                    ByVal client_2_quarterly_premium As Decimal,  _
                    ByVal client_2_monthly_premium As Decimal,  _
                    ByVal client_2_pay_9_payments_premium As Decimal,  _
                    ByVal client_2_pay_10_payments_premium As Decimal,  _
                    ByVal client_2_pay_11_payments_premium As Decimal,  _
                    ByVal client_2_pay_24_payments_premium As Decimal,  _
                    ByVal client_2_pay_26_payments_premium As Decimal,  _
                    ByVal client_2_pay_52_payments_premium As Decimal,  _
                    ByVal client_2_future_value_daily_years_1 As Decimal,  _
                    ByVal client_2_future_value_max_years_1 As Decimal,  _
                    ByVal client_2_future_value_daily_years_2 As Decimal,  _
                    ByVal client_2_future_value_max_years_2 As Decimal,  _
                    ByVal client_2_future_value_daily_years_3 As Decimal,  _
                    ByVal client_2_future_value_max_years_3 As Decimal,  _
                    ByVal client_2_future_value_daily_years_4 As Decimal,  _
                    ByVal client_2_future_value_max_years_4 As Decimal,  _
                    ByVal client_2_future_value_daily_years_5 As Decimal,  _
                    ByVal client_2_future_value_max_years_5 As Decimal,  _
                    ByVal client_2_future_value_daily_years_6 As Decimal,  _
                    ByVal client_2_future_value_max_years_6 As Decimal,  _
                    ByVal combined_group_discount As Decimal,  _
                    ByVal combined_marriage_household_discount As Decimal,  _
                    ByVal combined_rate_discount As Decimal,  _
                    ByVal combined_modal_premium As Decimal,  _
                    ByVal combined_amount_to_collect As Decimal,  _
                    ByVal combined_annual_premium As Decimal,  _
                    ByVal combined_semi_annual_premium As Decimal,  _
                    ByVal combined_quarterly_premium As Decimal,  _
                    ByVal combined_monthly_premium As Decimal,  _
                    ByVal combined_pay_9_payments_premium As Decimal,  _
                    ByVal combined_pay_10_payments_premium As Decimal,  _
                    ByVal combined_pay_11_payments_premium As Decimal,  _
                    ByVal combined_pay_24_payments_premium As Decimal,  _
                    ByVal combined_pay_26_payments_premium As Decimal,  _
                    ByVal combined_pay_52_payments_premium As Decimal,  _
                    ByVal quoteName As String) As quotePageRow
            Dim rowquotePageRow As quotePageRow = CType(Me.NewRow,quotePageRow)
            Dim columnValuesArray() As Object = New Object() {show_client_2, show_all_modes, show_future_values_client_1, show_future_values_client_2, client_1_first_name, client_2_first_name, client_1_name_and_age, client_2_name_and_age, designed_for, disclaimer_footer_1, disclaimer_footer_2, underwritten_by, header_benefit_multiplier, header_nursing_home_mdb, header_rate_class, header_elimination_period, header_inflation_protection, header_maximum_lifetime, header_assisted_living, header_professional_services, header_basic_services, header_monthly_home_health_care, header_waiver_of_elimination, header_spouse_shared, header_spouse_security, header_spouse_waiver, header_rate_guarantee, header_restoration, header_return_of_premium, header_nonforfeiture, header_cash_benefit, header_injury_benefit, header_double_professional, header_removal_of_war, header_indemnity, header_partnership, header_premium_payment_period, header_group_discount, header_marriage_household_discount, header_marriage_household_value, header_rate_discount, header_modal_premium, header_amount_to_collect, header_annual_premium, header_semi_annual_premium, header_quarterly_premium, header_monthly_premium, header_9_payments_premium, header_10_payments_premium, header_11_payments_premium, header_24_payments_premium, header_26_payments_premium, header_52_payments_premium, header_future_value_years_1, header_future_value_years_2, header_future_value_years_3, header_future_value_years_4, header_future_value_years_5, header_future_value_years_6, header_future_value_header, mainheader_future_value_max_benefit, mainheader_future_value_daily_benefit, mainheader_plan_design, mainheader_inflation_protection, mainheader_optional_features, mainheader_total_premium, mainheader_other_modes, client_1_benefit_multiplier, client_1_nursing_home_mdb, client_1_rate_class, client_1_elimination_period, client_1_inflation_protection, client_1_maximum_lifetime, client_1_assisted_living, client_1_professional_services, client_1_basic_services, client_1_monthly_home_health_care, client_1_waiver_of_elimination, client_1_spouse_shared, client_1_spouse_security, client_1_spouse_waiver, client_1_rate_guarantee, client_1_restoration, client_1_return_of_premium, client_1_nonforfeiture, client_1_cash_benefit, client_1_injury_benefit, client_1_double_professional, client_1_removal_of_war, client_1_indemnity, client_1_partnership, client_1_premium_payment_period, client_1_group_discount, client_1_marriage_household_discount, client_1_marriage_household_value, client_1_rate_discount, client_1_modal_premium, client_1_amount_to_collect, client_1_annual_premium, client_1_semi_annual_premium, client_1_quarterly_premium, client_1_monthly_premium, client_1_pay_9_payments_premium, client_1_pay_10_payments_premium, client_1_pay_11_payments_premium, client_1_pay_24_payments_premium, client_1_pay_26_payments_premium, client_1_pay_52_payments_premium, client_1_future_value_daily_years_1, client_1_future_value_max_years_1, client_1_future_value_daily_years_2, client_1_future_value_max_years_2, client_1_future_value_daily_years_3, client_1_future_value_max_years_3, client_1_future_value_daily_years_4, client_1_future_value_max_years_4, client_1_future_value_daily_years_5, client_1_future_value_max_years_5, client_1_future_value_daily_years_6, client_1_future_value_max_years_6, client_2_benefit_multiplier, client_2_nursing_home_mdb, client_2_rate_class, client_2_elimination_period, client_2_inflation_protection, client_2_maximum_lifetime, client_2_assisted_living, client_2_professional_services, client_2_basic_services, client_2_monthly_home_health_care, client_2_waiver_of_elimination, client_2_spouse_shared, client_2_spouse_security, client_2_spouse_waiver, client_2_rate_guarantee, client_2_restoration, client_2_return_of_premium, client_2_nonforfeiture, client_2_cash_benefit, client_2_injury_benefit, client_2_double_professional, client_2_removal_of_war, client_2_indemnity, client_2_partnership, client_2_premium_payment_period, client_2_group_discount, client_2_marriage_household_discount, client_2_marriage_household_value, client_2_rate_discount, client_2_modal_premium, client_2_amount_to_collect, client_2_annual_premium, client_2_semi_annual_premium, client_2_quarterly_premium, client_2_monthly_premium, client_2_pay_9_payments_premium, client_2_pay_10_payments_premium, client_2_pay_11_payments_premium, client_2_pay_24_payments_premium, client_2_pay_26_payments_premium, client_2_pay_52_payments_premium, client_2_future_value_daily_years_1, client_2_future_value_max_years_1, client_2_future_value_daily_years_2, client_2_future_value_max_years_2, client_2_future_value_daily_years_3, client_2_future_value_max_years_3, client_2_future_value_daily_years_4, client_2_future_value_max_years_4, client_2_future_value_daily_years_5, client_2_future_value_max_years_5, client_2_future_value_daily_years_6, client_2_future_value_max_years_6, combined_group_discount, combined_marriage_household_discount, combined_rate_discount, combined_modal_premium, combined_amount_to_collect, combined_annual_premium, combined_semi_annual_premium, combined_quarterly_premium, combined_monthly_premium, combined_pay_9_payments_premium, combined_pay_10_payments_premium, combined_pay_11_payments_premium, combined_pay_24_payments_premium, combined_pay_26_payments_premium, combined_pay_52_payments_premium, quoteName}
            rowquotePageRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowquotePageRow)
            Return rowquotePageRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As quotePageDataTable = CType(MyBase.Clone,quotePageDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New quotePageDataTable
        End Function
        
    End Class
    
End Class
