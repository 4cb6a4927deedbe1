Partial Public Class dsOneQuote
    Inherits Global.System.Data.DataSet
    
    Partial Public Class quotePageRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_return_of_premium() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_return_of_premiumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_return_of_premium' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_return_of_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_nonforfeiture() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_nonforfeitureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_nonforfeiture' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_nonforfeitureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_cash_benefit() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_cash_benefitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_cash_benefit' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_cash_benefitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_injury_benefit() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_injury_benefitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_injury_benefit' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_injury_benefitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_double_professional() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_double_professionalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_double_professional' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_double_professionalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_removal_of_war() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_removal_of_warColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_removal_of_war' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_removal_of_warColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_indemnity() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_indemnityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_indemnity' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_indemnityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_partnership() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_partnershipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_partnership' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_partnershipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_premium_payment_period() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_premium_payment_periodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_premium_payment_period' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_premium_payment_periodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_group_discount() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_group_discountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_group_discount' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_group_discountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_marriage_household_discount() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_marriage_household_discountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_marriage_household_discount' in table 'quotePage' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_marriage_household_discountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_marriage_household_value() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_marriage_household_valueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_marriage_household_value' in table 'quotePage' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_marriage_household_valueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_rate_discount() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_rate_discountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_rate_discount' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_rate_discountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_modal_premium() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_modal_premiumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_modal_premium' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_modal_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_amount_to_collect() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_amount_to_collectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_amount_to_collect' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_amount_to_collectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_annual_premium() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_annual_premiumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_annual_premium' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_annual_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_semi_annual_premium() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_semi_annual_premiumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_semi_annual_premium' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_semi_annual_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_quarterly_premium() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_quarterly_premiumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_quarterly_premium' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_quarterly_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_monthly_premium() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_monthly_premiumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_monthly_premium' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_monthly_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_9_payments_premium() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_9_payments_premiumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_9_payments_premium' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_9_payments_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_10_payments_premium() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_10_payments_premiumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_10_payments_premium' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_10_payments_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_11_payments_premium() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_11_payments_premiumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_11_payments_premium' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_11_payments_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_24_payments_premium() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_24_payments_premiumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_24_payments_premium' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_24_payments_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_26_payments_premium() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_26_payments_premiumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_26_payments_premium' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_26_payments_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_52_payments_premium() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_52_payments_premiumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_52_payments_premium' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_52_payments_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_future_value_years_1() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_future_value_years_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_future_value_years_1' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_future_value_years_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_future_value_years_2() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_future_value_years_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_future_value_years_2' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_future_value_years_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_future_value_years_3() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_future_value_years_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_future_value_years_3' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_future_value_years_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_future_value_years_4() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_future_value_years_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_future_value_years_4' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_future_value_years_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_future_value_years_5() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_future_value_years_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_future_value_years_5' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_future_value_years_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_future_value_years_6() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_future_value_years_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_future_value_years_6' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_future_value_years_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_future_value_header() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_future_value_headerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_future_value_header' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_future_value_headerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mainheader_future_value_max_benefit() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.mainheader_future_value_max_benefitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mainheader_future_value_max_benefit' in table 'quotePage' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.mainheader_future_value_max_benefitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mainheader_future_value_daily_benefit() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.mainheader_future_value_daily_benefitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mainheader_future_value_daily_benefit' in table 'quotePage' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.mainheader_future_value_daily_benefitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mainheader_plan_design() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.mainheader_plan_designColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mainheader_plan_design' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.mainheader_plan_designColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mainheader_inflation_protection() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.mainheader_inflation_protectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mainheader_inflation_protection' in table 'quotePage' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.mainheader_inflation_protectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mainheader_optional_features() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.mainheader_optional_featuresColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mainheader_optional_features' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.mainheader_optional_featuresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mainheader_total_premium() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.mainheader_total_premiumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mainheader_total_premium' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.mainheader_total_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mainheader_other_modes() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.mainheader_other_modesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mainheader_other_modes' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.mainheader_other_modesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_benefit_multiplier() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_benefit_multiplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_benefit_multiplier' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_benefit_multiplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_nursing_home_mdb() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_nursing_home_mdbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_nursing_home_mdb' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_nursing_home_mdbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_rate_class() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_rate_classColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_rate_class' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_rate_classColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_elimination_period() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_elimination_periodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_elimination_period' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_elimination_periodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_inflation_protection() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_inflation_protectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_inflation_protection' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_inflation_protectionColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
