Option Strict Off
Option Explicit On

Partial Public Class dsOneQuote
    Inherits Global.System.Data.DataSet
    
    Partial Public Class costOfWaitingRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property disclaimer_3_text() As String
            Get
                Try 
                    Return CType(Me(Me.tablecostOfWaiting.disclaimer_3_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'disclaimer_3_text' in table 'costOfWaiting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecostOfWaiting.disclaimer_3_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property disclaimer_4_text() As String
            Get
                Try 
                    Return CType(Me(Me.tablecostOfWaiting.disclaimer_4_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'disclaimer_4_text' in table 'costOfWaiting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecostOfWaiting.disclaimer_4_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property theorder() As Integer
            Get
                Return CType(Me(Me.tablecostOfWaiting.theorderColumn),Integer)
            End Get
            Set
                Me(Me.tablecostOfWaiting.theorderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property quoteName() As String
            Get
                Return CType(Me(Me.tablecostOfWaiting.quoteNameColumn),String)
            End Get
            Set
                Me(Me.tablecostOfWaiting.quoteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_designed_forNull() As Boolean
            Return Me.IsNull(Me.tablecostOfWaiting.header_designed_forColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_designed_forNull()
            Me(Me.tablecostOfWaiting.header_designed_forColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_benefit_multiplierNull() As Boolean
            Return Me.IsNull(Me.tablecostOfWaiting.header_benefit_multiplierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_benefit_multiplierNull()
            Me(Me.tablecostOfWaiting.header_benefit_multiplierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_nursing_home_mdbNull() As Boolean
            Return Me.IsNull(Me.tablecostOfWaiting.header_nursing_home_mdbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_nursing_home_mdbNull()
            Me(Me.tablecostOfWaiting.header_nursing_home_mdbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_rate_classNull() As Boolean
            Return Me.IsNull(Me.tablecostOfWaiting.header_rate_classColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_rate_classNull()
            Me(Me.tablecostOfWaiting.header_rate_classColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_elimination_periodNull() As Boolean
            Return Me.IsNull(Me.tablecostOfWaiting.header_elimination_periodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_elimination_periodNull()
            Me(Me.tablecostOfWaiting.header_elimination_periodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_inflation_protectionNull() As Boolean
            Return Me.IsNull(Me.tablecostOfWaiting.header_inflation_protectionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_inflation_protectionNull()
            Me(Me.tablecostOfWaiting.header_inflation_protectionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_modeNull() As Boolean
            Return Me.IsNull(Me.tablecostOfWaiting.header_modeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_modeNull()
            Me(Me.tablecostOfWaiting.header_modeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isreport_titleNull() As Boolean
            Return Me.IsNull(Me.tablecostOfWaiting.report_titleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setreport_titleNull()
            Me(Me.tablecostOfWaiting.report_titleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isreport_descriptionNull() As Boolean
            Return Me.IsNull(Me.tablecostOfWaiting.report_descriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setreport_descriptionNull()
            Me(Me.tablecostOfWaiting.report_descriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdisclaimerNull() As Boolean
            Return Me.IsNull(Me.tablecostOfWaiting.disclaimerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdisclaimerNull()
            Me(Me.tablecostOfWaiting.disclaimerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Israte_class_a_headerNull() As Boolean
            Return Me.IsNull(Me.tablecostOfWaiting.rate_class_a_headerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrate_class_a_headerNull()
            Me(Me.tablecostOfWaiting.rate_class_a_headerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Israte_class_b_headerNull() As Boolean
            Return Me.IsNull(Me.tablecostOfWaiting.rate_class_b_headerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrate_class_b_headerNull()
            Me(Me.tablecostOfWaiting.rate_class_b_headerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isyears_headerNull() As Boolean
            Return Me.IsNull(Me.tablecostOfWaiting.years_headerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setyears_headerNull()
            Me(Me.tablecostOfWaiting.years_headerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isage_headerNull() As Boolean
            Return Me.IsNull(Me.tablecostOfWaiting.age_headerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setage_headerNull()
            Me(Me.tablecostOfWaiting.age_headerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnursing_home_mdb_headerNull() As Boolean
            Return Me.IsNull(Me.tablecostOfWaiting.nursing_home_mdb_headerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnursing_home_mdb_headerNull()
            Me(Me.tablecostOfWaiting.nursing_home_mdb_headerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isannual_premium_headerNull() As Boolean
            Return Me.IsNull(Me.tablecostOfWaiting.annual_premium_headerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setannual_premium_headerNull()
            Me(Me.tablecostOfWaiting.annual_premium_headerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istotal85_premium_headerNull() As Boolean
            Return Me.IsNull(Me.tablecostOfWaiting.total85_premium_headerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settotal85_premium_headerNull()
            Me(Me.tablecostOfWaiting.total85_premium_headerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscost_of_waiting_headerNull() As Boolean
            Return Me.IsNull(Me.tablecostOfWaiting.cost_of_waiting_headerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcost_of_waiting_headerNull()
            Me(Me.tablecostOfWaiting.cost_of_waiting_headerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsyearsNull() As Boolean
            Return Me.IsNull(Me.tablecostOfWaiting.yearsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetyearsNull()
            Me(Me.tablecostOfWaiting.yearsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsageNull() As Boolean
            Return Me.IsNull(Me.tablecostOfWaiting.ageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetageNull()
            Me(Me.tablecostOfWaiting.ageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnursing_home_mdb_valueNull() As Boolean
            Return Me.IsNull(Me.tablecostOfWaiting.nursing_home_mdb_valueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnursing_home_mdb_valueNull()
            Me(Me.tablecostOfWaiting.nursing_home_mdb_valueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Israte_class_a_annual_premium_valueNull() As Boolean
            Return Me.IsNull(Me.tablecostOfWaiting.rate_class_a_annual_premium_valueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrate_class_a_annual_premium_valueNull()
            Me(Me.tablecostOfWaiting.rate_class_a_annual_premium_valueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Israte_class_a_total85_premium_valueNull() As Boolean
            Return Me.IsNull(Me.tablecostOfWaiting.rate_class_a_total85_premium_valueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrate_class_a_total85_premium_valueNull()
            Me(Me.tablecostOfWaiting.rate_class_a_total85_premium_valueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Israte_class_a_cost_of_waiting_valueNull() As Boolean
            Return Me.IsNull(Me.tablecostOfWaiting.rate_class_a_cost_of_waiting_valueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrate_class_a_cost_of_waiting_valueNull()
            Me(Me.tablecostOfWaiting.rate_class_a_cost_of_waiting_valueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Israte_class_b_annual_premium_valueNull() As Boolean
            Return Me.IsNull(Me.tablecostOfWaiting.rate_class_b_annual_premium_valueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrate_class_b_annual_premium_valueNull()
            Me(Me.tablecostOfWaiting.rate_class_b_annual_premium_valueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Israte_class_b_total85_premium_valueNull() As Boolean
            Return Me.IsNull(Me.tablecostOfWaiting.rate_class_b_total85_premium_valueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrate_class_b_total85_premium_valueNull()
            Me(Me.tablecostOfWaiting.rate_class_b_total85_premium_valueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Israte_class_b_cost_of_waiting_valueNull() As Boolean
            Return Me.IsNull(Me.tablecostOfWaiting.rate_class_b_cost_of_waiting_valueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrate_class_b_cost_of_waiting_valueNull()
            Me(Me.tablecostOfWaiting.rate_class_b_cost_of_waiting_valueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdisclaimer_1_textNull() As Boolean
            Return Me.IsNull(Me.tablecostOfWaiting.disclaimer_1_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdisclaimer_1_textNull()
            Me(Me.tablecostOfWaiting.disclaimer_1_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdisclaimer_2_textNull() As Boolean
            Return Me.IsNull(Me.tablecostOfWaiting.disclaimer_2_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdisclaimer_2_textNull()
            Me(Me.tablecostOfWaiting.disclaimer_2_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdisclaimer_3_textNull() As Boolean
            Return Me.IsNull(Me.tablecostOfWaiting.disclaimer_3_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdisclaimer_3_textNull()
            Me(Me.tablecostOfWaiting.disclaimer_3_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdisclaimer_4_textNull() As Boolean
            Return Me.IsNull(Me.tablecostOfWaiting.disclaimer_4_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdisclaimer_4_textNull()
            Me(Me.tablecostOfWaiting.disclaimer_4_textColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class breakEvenRow
        Inherits Global.System.Data.DataRow
        
        Private tablebreakEven As breakEvenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablebreakEven = CType(Me.Table,breakEvenDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_designed_for() As String
            Get
                Try 
                    Return CType(Me(Me.tablebreakEven.header_designed_forColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_designed_for' in table 'breakEven' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebreakEven.header_designed_forColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_benefit_multiplier() As String
            Get
                Try 
                    Return CType(Me(Me.tablebreakEven.header_benefit_multiplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_benefit_multiplier' in table 'breakEven' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebreakEven.header_benefit_multiplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_nursing_home_mdb() As String
            Get
                Try 
                    Return CType(Me(Me.tablebreakEven.header_nursing_home_mdbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_nursing_home_mdb' in table 'breakEven' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebreakEven.header_nursing_home_mdbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_rate_class() As String
            Get
                Try 
                    Return CType(Me(Me.tablebreakEven.header_rate_classColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_rate_class' in table 'breakEven' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebreakEven.header_rate_classColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_elimination_period() As String
            Get
                Try 
                    Return CType(Me(Me.tablebreakEven.header_elimination_periodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_elimination_period' in table 'breakEven' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebreakEven.header_elimination_periodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_inflation_protection() As String
            Get
                Try 
                    Return CType(Me(Me.tablebreakEven.header_inflation_protectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_inflation_protection' in table 'breakEven' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebreakEven.header_inflation_protectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_mode() As String
            Get
                Try 
                    Return CType(Me(Me.tablebreakEven.header_modeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_mode' in table 'breakEven' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebreakEven.header_modeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property report_title() As String
            Get
                Try 
                    Return CType(Me(Me.tablebreakEven.report_titleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'report_title' in table 'breakEven' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebreakEven.report_titleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property years_paid_header() As String
            Get
                Try 
                    Return CType(Me(Me.tablebreakEven.years_paid_headerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'years_paid_header' in table 'breakEven' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebreakEven.years_paid_headerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property annualized_premium_header() As String
            Get
                Try 
                    Return CType(Me(Me.tablebreakEven.annualized_premium_headerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'annualized_premium_header' in table 'breakEven' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebreakEven.annualized_premium_headerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property future_daily_benefit_header() As String
            Get
                Try 
                    Return CType(Me(Me.tablebreakEven.future_daily_benefit_headerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'future_daily_benefit_header' in table 'breakEven' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebreakEven.future_daily_benefit_headerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property days_to_recover_header() As String
            Get
                Try 
                    Return CType(Me(Me.tablebreakEven.days_to_recover_headerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'days_to_recover_header' in table 'breakEven' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebreakEven.days_to_recover_headerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property years() As String
            Get
                Try 
                    Return CType(Me(Me.tablebreakEven.yearsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'years' in table 'breakEven' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebreakEven.yearsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property annualized_premium() As String
            Get
                Try 
                    Return CType(Me(Me.tablebreakEven.annualized_premiumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'annualized_premium' in table 'breakEven' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebreakEven.annualized_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property future_daily_benefit() As String
            Get
                Try 
                    Return CType(Me(Me.tablebreakEven.future_daily_benefitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'future_daily_benefit' in table 'breakEven' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebreakEven.future_daily_benefitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property days_to_recover() As String
            Get
                Try 
                    Return CType(Me(Me.tablebreakEven.days_to_recoverColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'days_to_recover' in table 'breakEven' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebreakEven.days_to_recoverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property report_description() As String
            Get
                Return CType(Me(Me.tablebreakEven.report_descriptionColumn),String)
            End Get
            Set
                Me(Me.tablebreakEven.report_descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property yearsorder() As Integer
            Get
                Return CType(Me(Me.tablebreakEven.yearsorderColumn),Integer)
            End Get
            Set
                Me(Me.tablebreakEven.yearsorderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property quoteName() As String
            Get
                Return CType(Me(Me.tablebreakEven.quoteNameColumn),String)
            End Get
            Set
                Me(Me.tablebreakEven.quoteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_designed_forNull() As Boolean
            Return Me.IsNull(Me.tablebreakEven.header_designed_forColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_designed_forNull()
            Me(Me.tablebreakEven.header_designed_forColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_benefit_multiplierNull() As Boolean
            Return Me.IsNull(Me.tablebreakEven.header_benefit_multiplierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_benefit_multiplierNull()
            Me(Me.tablebreakEven.header_benefit_multiplierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_nursing_home_mdbNull() As Boolean
            Return Me.IsNull(Me.tablebreakEven.header_nursing_home_mdbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_nursing_home_mdbNull()
            Me(Me.tablebreakEven.header_nursing_home_mdbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_rate_classNull() As Boolean
            Return Me.IsNull(Me.tablebreakEven.header_rate_classColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_rate_classNull()
            Me(Me.tablebreakEven.header_rate_classColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
