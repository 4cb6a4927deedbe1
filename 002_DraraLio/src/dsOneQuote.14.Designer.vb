Option Strict Off
Option Explicit On

Partial Public Class dsOneQuote
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class quotePageRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_maximum_lifetime() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_maximum_lifetimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_maximum_lifetime' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_maximum_lifetimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_assisted_living() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_assisted_livingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_assisted_living' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_assisted_livingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_professional_services() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_professional_servicesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_professional_services' in table 'quotePage' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_professional_servicesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_basic_services() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_basic_servicesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_basic_services' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_basic_servicesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_monthly_home_health_care() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_monthly_home_health_careColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_monthly_home_health_care' in table 'quotePage' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_monthly_home_health_careColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_waiver_of_elimination() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_waiver_of_eliminationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_waiver_of_elimination' in table 'quotePage' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_waiver_of_eliminationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_spouse_shared() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_spouse_sharedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_spouse_shared' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_spouse_sharedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_spouse_security() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_spouse_securityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_spouse_security' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_spouse_securityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_spouse_waiver() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_spouse_waiverColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_spouse_waiver' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_spouse_waiverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_rate_guarantee() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_rate_guaranteeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_rate_guarantee' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_rate_guaranteeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_restoration() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_restorationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_restoration' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_restorationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_return_of_premium() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_return_of_premiumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_return_of_premium' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_return_of_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_nonforfeiture() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_nonforfeitureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_nonforfeiture' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_nonforfeitureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_cash_benefit() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_cash_benefitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_cash_benefit' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_cash_benefitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_injury_benefit() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_injury_benefitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_injury_benefit' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_injury_benefitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_double_professional() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_double_professionalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_double_professional' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_double_professionalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_removal_of_war() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_removal_of_warColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_removal_of_war' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_removal_of_warColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_indemnity() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_indemnityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_indemnity' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_indemnityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_partnership() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_partnershipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_partnership' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_partnershipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_premium_payment_period() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_premium_payment_periodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_premium_payment_period' in table 'quotePage' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_premium_payment_periodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_group_discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_group_discountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_group_discount' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_group_discountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_marriage_household_discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_marriage_household_discountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_marriage_household_discount' in table 'quotePage' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_marriage_household_discountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_marriage_household_value() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_marriage_household_valueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_marriage_household_value' in table 'quotePage' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_marriage_household_valueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_rate_discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_rate_discountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_rate_discount' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_rate_discountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_modal_premium() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_modal_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_modal_premium' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_modal_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_amount_to_collect() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_amount_to_collectColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_amount_to_collect' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_amount_to_collectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_annual_premium() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_annual_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_annual_premium' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_annual_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_semi_annual_premium() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_semi_annual_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_semi_annual_premium' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_semi_annual_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_quarterly_premium() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_quarterly_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_quarterly_premium' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_quarterly_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_monthly_premium() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_monthly_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_monthly_premium' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_monthly_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_pay_9_payments_premium() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_pay_9_payments_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_pay_9_payments_premium' in table 'quotePage' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_pay_9_payments_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_pay_10_payments_premium() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_pay_10_payments_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_pay_10_payments_premium' in table 'quotePage' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_pay_10_payments_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_pay_11_payments_premium() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_pay_11_payments_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_pay_11_payments_premium' in table 'quotePage' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_pay_11_payments_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_pay_24_payments_premium() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_pay_24_payments_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_pay_24_payments_premium' in table 'quotePage' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_pay_24_payments_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_pay_26_payments_premium() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_pay_26_payments_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_pay_26_payments_premium' in table 'quotePage' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_pay_26_payments_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_pay_52_payments_premium() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_pay_52_payments_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_pay_52_payments_premium' in table 'quotePage' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_pay_52_payments_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_future_value_daily_years_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_future_value_daily_years_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_future_value_daily_years_1' in table 'quotePage' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_future_value_daily_years_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_future_value_max_years_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_future_value_max_years_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_future_value_max_years_1' in table 'quotePage' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_future_value_max_years_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_future_value_daily_years_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_future_value_daily_years_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_future_value_daily_years_2' in table 'quotePage' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_future_value_daily_years_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_future_value_max_years_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_future_value_max_years_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_future_value_max_years_2' in table 'quotePage' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_future_value_max_years_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_future_value_daily_years_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_future_value_daily_years_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_future_value_daily_years_3' in table 'quotePage' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_future_value_daily_years_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_future_value_max_years_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_future_value_max_years_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_future_value_max_years_3' in table 'quotePage' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_future_value_max_years_3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
