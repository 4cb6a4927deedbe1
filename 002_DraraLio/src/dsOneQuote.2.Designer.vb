Option Strict Off
Option Explicit On

Partial Public Class dsOneQuote
    Inherits Global.System.Data.DataSet
    
    Partial Public Class quotePageDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "quotePage"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property show_client_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnshow_client_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property show_all_modesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshow_all_modes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property show_future_values_client_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnshow_future_values_client_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property show_future_values_client_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnshow_future_values_client_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_first_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_first_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_first_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_first_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_name_and_ageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_name_and_age
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_name_and_ageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_name_and_age
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property designed_forColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesigned_for
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property disclaimer_footer_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndisclaimer_footer_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property disclaimer_footer_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndisclaimer_footer_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property underwritten_byColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunderwritten_by
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_benefit_multiplierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_benefit_multiplier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_nursing_home_mdbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_nursing_home_mdb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_rate_classColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_rate_class
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_elimination_periodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_elimination_period
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_inflation_protectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_inflation_protection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_maximum_lifetimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_maximum_lifetime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_assisted_livingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_assisted_living
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_professional_servicesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_professional_services
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_basic_servicesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_basic_services
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_monthly_home_health_careColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_monthly_home_health_care
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_waiver_of_eliminationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_waiver_of_elimination
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_spouse_sharedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_spouse_shared
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_spouse_securityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_spouse_security
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_spouse_waiverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_spouse_waiver
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_rate_guaranteeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_rate_guarantee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_restorationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_restoration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_return_of_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_return_of_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_nonforfeitureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_nonforfeiture
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_cash_benefitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_cash_benefit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_injury_benefitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_injury_benefit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_double_professionalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_double_professional
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_removal_of_warColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_removal_of_war
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_indemnityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_indemnity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_partnershipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_partnership
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_premium_payment_periodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_premium_payment_period
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_group_discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_group_discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_marriage_household_discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_marriage_household_discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_marriage_household_valueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_marriage_household_value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_rate_discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_rate_discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_modal_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_modal_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_amount_to_collectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_amount_to_collect
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_annual_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_annual_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_semi_annual_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_semi_annual_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_quarterly_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_quarterly_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_monthly_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_monthly_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_9_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_9_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_10_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_10_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_11_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_11_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_24_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_24_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_26_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_26_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_52_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_52_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_future_value_years_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_future_value_years_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_future_value_years_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_future_value_years_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_future_value_years_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_future_value_years_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_future_value_years_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_future_value_years_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_future_value_years_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_future_value_years_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_future_value_years_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_future_value_years_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_future_value_headerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_future_value_header
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mainheader_future_value_max_benefitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmainheader_future_value_max_benefit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mainheader_future_value_daily_benefitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmainheader_future_value_daily_benefit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mainheader_plan_designColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmainheader_plan_design
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mainheader_inflation_protectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmainheader_inflation_protection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mainheader_optional_featuresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmainheader_optional_features
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mainheader_total_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmainheader_total_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mainheader_other_modesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmainheader_other_modes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_benefit_multiplierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_benefit_multiplier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_nursing_home_mdbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_nursing_home_mdb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_rate_classColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_rate_class
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_elimination_periodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_elimination_period
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_inflation_protectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_inflation_protection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_maximum_lifetimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_maximum_lifetime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_assisted_livingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_assisted_living
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_professional_servicesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_professional_services
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_basic_servicesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_basic_services
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_monthly_home_health_careColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_monthly_home_health_care
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_waiver_of_eliminationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_waiver_of_elimination
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_spouse_sharedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_spouse_shared
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_spouse_securityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_spouse_security
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_spouse_waiverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_spouse_waiver
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_rate_guaranteeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_rate_guarantee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_restorationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_restoration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_return_of_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_return_of_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_nonforfeitureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_nonforfeiture
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_cash_benefitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_cash_benefit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_injury_benefitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_injury_benefit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_double_professionalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_double_professional
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_removal_of_warColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_removal_of_war
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_indemnityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_indemnity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_partnershipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_partnership
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_premium_payment_periodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_premium_payment_period
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_group_discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_group_discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_marriage_household_discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_marriage_household_discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_marriage_household_valueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_marriage_household_value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_rate_discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_rate_discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_modal_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_modal_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_amount_to_collectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_amount_to_collect
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_annual_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_annual_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_semi_annual_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_semi_annual_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_quarterly_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_quarterly_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_monthly_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_monthly_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_pay_9_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_pay_9_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_pay_10_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_pay_10_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_pay_11_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_pay_11_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_pay_24_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_pay_24_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_pay_26_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_pay_26_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_pay_52_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_pay_52_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_future_value_daily_years_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_future_value_daily_years_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_future_value_max_years_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_future_value_max_years_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_future_value_daily_years_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_future_value_daily_years_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_future_value_max_years_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_future_value_max_years_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_future_value_daily_years_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_future_value_daily_years_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_future_value_max_years_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_future_value_max_years_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_future_value_daily_years_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_future_value_daily_years_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_future_value_max_years_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_future_value_max_years_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_future_value_daily_years_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_future_value_daily_years_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_future_value_max_years_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_future_value_max_years_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_future_value_daily_years_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_future_value_daily_years_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_1_future_value_max_years_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_future_value_max_years_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_benefit_multiplierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_benefit_multiplier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_nursing_home_mdbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_nursing_home_mdb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_rate_classColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_rate_class
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_elimination_periodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_elimination_period
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_inflation_protectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_inflation_protection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_maximum_lifetimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_maximum_lifetime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_assisted_livingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_assisted_living
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_professional_servicesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_professional_services
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_basic_servicesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_basic_services
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_monthly_home_health_careColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_monthly_home_health_care
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_waiver_of_eliminationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_waiver_of_elimination
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_spouse_sharedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_spouse_shared
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_spouse_securityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_spouse_security
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_spouse_waiverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_spouse_waiver
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_rate_guaranteeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_rate_guarantee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_restorationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_restoration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_return_of_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_return_of_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_nonforfeitureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_nonforfeiture
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_cash_benefitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_cash_benefit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_injury_benefitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_injury_benefit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_double_professionalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_double_professional
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_removal_of_warColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_removal_of_war
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_indemnityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_indemnity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_partnershipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_partnership
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_premium_payment_periodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_premium_payment_period
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_group_discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_group_discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_marriage_household_discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_marriage_household_discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_marriage_household_valueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_marriage_household_value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_rate_discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_rate_discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_modal_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_modal_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_amount_to_collectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_amount_to_collect
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_annual_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_annual_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_semi_annual_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_semi_annual_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_quarterly_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_quarterly_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_monthly_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_monthly_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_pay_9_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_pay_9_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_2_pay_10_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_pay_10_payments_premium
            End Get
        End Property
        
    End Class
    
End Class
