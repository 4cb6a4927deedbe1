Partial Public Class dsOneQuote
    Inherits Global.System.Data.DataSet
    
    Partial Public Class quotePageRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_future_value_daily_years_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_future_value_daily_years_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_future_value_daily_years_4' in table 'quotePage' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_future_value_daily_years_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_future_value_max_years_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_future_value_max_years_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_future_value_max_years_4' in table 'quotePage' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_future_value_max_years_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_future_value_daily_years_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_future_value_daily_years_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_future_value_daily_years_5' in table 'quotePage' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_future_value_daily_years_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_future_value_max_years_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_future_value_max_years_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_future_value_max_years_5' in table 'quotePage' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_future_value_max_years_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_future_value_daily_years_6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_future_value_daily_years_6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_future_value_daily_years_6' in table 'quotePage' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_future_value_daily_years_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_future_value_max_years_6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_future_value_max_years_6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_future_value_max_years_6' in table 'quotePage' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_future_value_max_years_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_2_benefit_multiplier() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_2_benefit_multiplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_benefit_multiplier' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_benefit_multiplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_2_nursing_home_mdb() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_2_nursing_home_mdbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_nursing_home_mdb' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_nursing_home_mdbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_2_rate_class() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_2_rate_classColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_rate_class' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_rate_classColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_2_elimination_period() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_2_elimination_periodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_elimination_period' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_elimination_periodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_2_inflation_protection() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_2_inflation_protectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_inflation_protection' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_inflation_protectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_2_maximum_lifetime() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_2_maximum_lifetimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_maximum_lifetime' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_maximum_lifetimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_2_assisted_living() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_2_assisted_livingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_assisted_living' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_assisted_livingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_2_professional_services() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_2_professional_servicesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_professional_services' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_professional_servicesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_2_basic_services() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_2_basic_servicesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_basic_services' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_basic_servicesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_2_monthly_home_health_care() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_2_monthly_home_health_careColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_monthly_home_health_care' in table 'quotePage' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_monthly_home_health_careColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_2_waiver_of_elimination() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_2_waiver_of_eliminationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_waiver_of_elimination' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_waiver_of_eliminationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_2_spouse_shared() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_2_spouse_sharedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_spouse_shared' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_spouse_sharedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_2_spouse_security() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_2_spouse_securityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_spouse_security' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_spouse_securityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_2_spouse_waiver() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_2_spouse_waiverColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_spouse_waiver' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_spouse_waiverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_2_rate_guarantee() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_2_rate_guaranteeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_rate_guarantee' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_rate_guaranteeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_2_restoration() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_2_restorationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_restoration' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_restorationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_2_return_of_premium() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_2_return_of_premiumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_return_of_premium' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_return_of_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_2_nonforfeiture() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_2_nonforfeitureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_nonforfeiture' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_nonforfeitureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_2_cash_benefit() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_2_cash_benefitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_cash_benefit' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_cash_benefitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_2_injury_benefit() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_2_injury_benefitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_injury_benefit' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_injury_benefitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_2_double_professional() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_2_double_professionalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_double_professional' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_double_professionalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_2_removal_of_war() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_2_removal_of_warColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_removal_of_war' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_removal_of_warColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_2_indemnity() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_2_indemnityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_indemnity' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_indemnityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_2_partnership() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_2_partnershipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_partnership' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_partnershipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_2_premium_payment_period() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_2_premium_payment_periodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_premium_payment_period' in table 'quotePage' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_premium_payment_periodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_2_group_discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_2_group_discountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_group_discount' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_group_discountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_2_marriage_household_discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_2_marriage_household_discountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_marriage_household_discount' in table 'quotePage' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_marriage_household_discountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_2_marriage_household_value() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_2_marriage_household_valueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_marriage_household_value' in table 'quotePage' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_marriage_household_valueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_2_rate_discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_2_rate_discountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_rate_discount' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_rate_discountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_2_modal_premium() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_2_modal_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_modal_premium' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_modal_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_2_amount_to_collect() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_2_amount_to_collectColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_amount_to_collect' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_amount_to_collectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_2_annual_premium() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_2_annual_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_annual_premium' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_annual_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_2_semi_annual_premium() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_2_semi_annual_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_semi_annual_premium' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_semi_annual_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_2_quarterly_premium() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_2_quarterly_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_quarterly_premium' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_quarterly_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_2_monthly_premium() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_2_monthly_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_monthly_premium' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_monthly_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_2_pay_9_payments_premium() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_2_pay_9_payments_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_pay_9_payments_premium' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_pay_9_payments_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_2_pay_10_payments_premium() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_2_pay_10_payments_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_pay_10_payments_premium' in table 'quotePage' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_pay_10_payments_premiumColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
