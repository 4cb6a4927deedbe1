Option Strict Off
Option Explicit On

Partial Public Class dsOneQuote
    Inherits Global.System.Data.DataSet
    
    Partial Public Class quotePageRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_modal_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_modal_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_modal_premiumNull()
            Me(Me.tablequotePage.client_2_modal_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_amount_to_collectNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_amount_to_collectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_amount_to_collectNull()
            Me(Me.tablequotePage.client_2_amount_to_collectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_annual_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_annual_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_annual_premiumNull()
            Me(Me.tablequotePage.client_2_annual_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_semi_annual_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_semi_annual_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_semi_annual_premiumNull()
            Me(Me.tablequotePage.client_2_semi_annual_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_quarterly_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_quarterly_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_quarterly_premiumNull()
            Me(Me.tablequotePage.client_2_quarterly_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_monthly_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_monthly_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_monthly_premiumNull()
            Me(Me.tablequotePage.client_2_monthly_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_pay_9_payments_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_pay_9_payments_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_pay_9_payments_premiumNull()
            Me(Me.tablequotePage.client_2_pay_9_payments_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_pay_10_payments_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_pay_10_payments_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_pay_10_payments_premiumNull()
            Me(Me.tablequotePage.client_2_pay_10_payments_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_pay_11_payments_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_pay_11_payments_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_pay_11_payments_premiumNull()
            Me(Me.tablequotePage.client_2_pay_11_payments_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_pay_24_payments_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_pay_24_payments_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_pay_24_payments_premiumNull()
            Me(Me.tablequotePage.client_2_pay_24_payments_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_pay_26_payments_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_pay_26_payments_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_pay_26_payments_premiumNull()
            Me(Me.tablequotePage.client_2_pay_26_payments_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_pay_52_payments_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_pay_52_payments_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_pay_52_payments_premiumNull()
            Me(Me.tablequotePage.client_2_pay_52_payments_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_future_value_daily_years_1Null() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_future_value_daily_years_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_future_value_daily_years_1Null()
            Me(Me.tablequotePage.client_2_future_value_daily_years_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_future_value_max_years_1Null() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_future_value_max_years_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_future_value_max_years_1Null()
            Me(Me.tablequotePage.client_2_future_value_max_years_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_future_value_daily_years_2Null() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_future_value_daily_years_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_future_value_daily_years_2Null()
            Me(Me.tablequotePage.client_2_future_value_daily_years_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_future_value_max_years_2Null() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_future_value_max_years_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_future_value_max_years_2Null()
            Me(Me.tablequotePage.client_2_future_value_max_years_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_future_value_daily_years_3Null() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_future_value_daily_years_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_future_value_daily_years_3Null()
            Me(Me.tablequotePage.client_2_future_value_daily_years_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_future_value_max_years_3Null() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_future_value_max_years_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_future_value_max_years_3Null()
            Me(Me.tablequotePage.client_2_future_value_max_years_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_future_value_daily_years_4Null() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_future_value_daily_years_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_future_value_daily_years_4Null()
            Me(Me.tablequotePage.client_2_future_value_daily_years_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_future_value_max_years_4Null() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_future_value_max_years_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_future_value_max_years_4Null()
            Me(Me.tablequotePage.client_2_future_value_max_years_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_future_value_daily_years_5Null() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_future_value_daily_years_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_future_value_daily_years_5Null()
            Me(Me.tablequotePage.client_2_future_value_daily_years_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_future_value_max_years_5Null() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_future_value_max_years_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_future_value_max_years_5Null()
            Me(Me.tablequotePage.client_2_future_value_max_years_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_future_value_daily_years_6Null() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_future_value_daily_years_6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_future_value_daily_years_6Null()
            Me(Me.tablequotePage.client_2_future_value_daily_years_6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_2_future_value_max_years_6Null() As Boolean
            Return Me.IsNull(Me.tablequotePage.client_2_future_value_max_years_6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_2_future_value_max_years_6Null()
            Me(Me.tablequotePage.client_2_future_value_max_years_6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscombined_group_discountNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.combined_group_discountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcombined_group_discountNull()
            Me(Me.tablequotePage.combined_group_discountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscombined_marriage_household_discountNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.combined_marriage_household_discountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcombined_marriage_household_discountNull()
            Me(Me.tablequotePage.combined_marriage_household_discountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscombined_rate_discountNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.combined_rate_discountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcombined_rate_discountNull()
            Me(Me.tablequotePage.combined_rate_discountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscombined_modal_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.combined_modal_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcombined_modal_premiumNull()
            Me(Me.tablequotePage.combined_modal_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscombined_amount_to_collectNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.combined_amount_to_collectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcombined_amount_to_collectNull()
            Me(Me.tablequotePage.combined_amount_to_collectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscombined_annual_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.combined_annual_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcombined_annual_premiumNull()
            Me(Me.tablequotePage.combined_annual_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscombined_semi_annual_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.combined_semi_annual_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcombined_semi_annual_premiumNull()
            Me(Me.tablequotePage.combined_semi_annual_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscombined_quarterly_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.combined_quarterly_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcombined_quarterly_premiumNull()
            Me(Me.tablequotePage.combined_quarterly_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscombined_monthly_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.combined_monthly_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcombined_monthly_premiumNull()
            Me(Me.tablequotePage.combined_monthly_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscombined_pay_9_payments_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.combined_pay_9_payments_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcombined_pay_9_payments_premiumNull()
            Me(Me.tablequotePage.combined_pay_9_payments_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscombined_pay_10_payments_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.combined_pay_10_payments_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcombined_pay_10_payments_premiumNull()
            Me(Me.tablequotePage.combined_pay_10_payments_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscombined_pay_11_payments_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.combined_pay_11_payments_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcombined_pay_11_payments_premiumNull()
            Me(Me.tablequotePage.combined_pay_11_payments_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscombined_pay_24_payments_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.combined_pay_24_payments_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcombined_pay_24_payments_premiumNull()
            Me(Me.tablequotePage.combined_pay_24_payments_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscombined_pay_26_payments_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.combined_pay_26_payments_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcombined_pay_26_payments_premiumNull()
            Me(Me.tablequotePage.combined_pay_26_payments_premiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscombined_pay_52_payments_premiumNull() As Boolean
            Return Me.IsNull(Me.tablequotePage.combined_pay_52_payments_premiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcombined_pay_52_payments_premiumNull()
            Me(Me.tablequotePage.combined_pay_52_payments_premiumColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class coverPageRow
        Inherits Global.System.Data.DataRow
        
        Private tablecoverPage As coverPageDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecoverPage = CType(Me.Table,coverPageDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property agent_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecoverPage.agent_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'agent_name' in table 'coverPage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecoverPage.agent_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property agent_phone_number() As String
            Get
                Try 
                    Return CType(Me(Me.tablecoverPage.agent_phone_numberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'agent_phone_number' in table 'coverPage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecoverPage.agent_phone_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property designed_for() As String
            Get
                Try 
                    Return CType(Me(Me.tablecoverPage.designed_forColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'designed_for' in table 'coverPage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecoverPage.designed_forColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _date() As String
            Get
                Try 
                    Return CType(Me(Me.tablecoverPage._dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date' in table 'coverPage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecoverPage._dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property quoteName() As String
            Get
                Return CType(Me(Me.tablecoverPage.quoteNameColumn),String)
            End Get
            Set
                Me(Me.tablecoverPage.quoteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isagent_nameNull() As Boolean
            Return Me.IsNull(Me.tablecoverPage.agent_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setagent_nameNull()
            Me(Me.tablecoverPage.agent_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isagent_phone_numberNull() As Boolean
            Return Me.IsNull(Me.tablecoverPage.agent_phone_numberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setagent_phone_numberNull()
            Me(Me.tablecoverPage.agent_phone_numberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdesigned_forNull() As Boolean
            Return Me.IsNull(Me.tablecoverPage.designed_forColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdesigned_forNull()
            Me(Me.tablecoverPage.designed_forColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_dateNull() As Boolean
            Return Me.IsNull(Me.tablecoverPage._dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_dateNull()
            Me(Me.tablecoverPage._dateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class mainRow
        Inherits Global.System.Data.DataRow
        
        Private tablemain As mainDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablemain = CType(Me.Table,mainDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property logo() As String
            Get
                Try 
                    Return CType(Me(Me.tablemain.logoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'logo' in table 'main' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemain.logoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property agent_name_and_number() As String
            Get
                Try 
                    Return CType(Me(Me.tablemain.agent_name_and_numberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'agent_name_and_number' in table 'main' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemain.agent_name_and_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property product() As String
            Get
                Try 
                    Return CType(Me(Me.tablemain.productColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'product' in table 'main' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemain.productColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property description() As String
            Get
                Try 
                    Return CType(Me(Me.tablemain.descriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'description' in table 'main' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemain.descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property underwritten_by() As String
            Get
                Try 
                    Return CType(Me(Me.tablemain.underwritten_byColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'underwritten_by' in table 'main' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemain.underwritten_byColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property drarino_form_number() As String
            Get
                Try 
                    Return CType(Me(Me.tablemain.drarino_form_numberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'drarino_form_number' in table 'main' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemain.drarino_form_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property disclaimer_general() As String
            Get
                Try 
                    Return CType(Me(Me.tablemain.disclaimer_generalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'disclaimer_general' in table 'main' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemain.disclaimer_generalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property software_version() As String
            Get
                Try 
                    Return CType(Me(Me.tablemain.software_versionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'software_version' in table 'main' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemain.software_versionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property policy_form() As String
            Get
                Try 
                    Return CType(Me(Me.tablemain.policy_formColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'policy_form' in table 'main' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemain.policy_formColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property state() As String
            Get
                Try 
                    Return CType(Me(Me.tablemain.stateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'state' in table 'main' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemain.stateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
