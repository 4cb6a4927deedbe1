Option Strict Off
Option Explicit On

Partial Public Class dsOneQuote
    Inherits Global.System.Data.DataSet
    
    Partial Public Class inflationProjectionRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_inflation_protectionNull() As Boolean
            Return Me.IsNull(Me.tableinflationProjection.header_inflation_protectionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_inflation_protectionNull()
            Me(Me.tableinflationProjection.header_inflation_protectionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_modeNull() As Boolean
            Return Me.IsNull(Me.tableinflationProjection.header_modeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_modeNull()
            Me(Me.tableinflationProjection.header_modeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isreport_titleNull() As Boolean
            Return Me.IsNull(Me.tableinflationProjection.report_titleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setreport_titleNull()
            Me(Me.tableinflationProjection.report_titleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnursing_home_headerNull() As Boolean
            Return Me.IsNull(Me.tableinflationProjection.nursing_home_headerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnursing_home_headerNull()
            Me(Me.tableinflationProjection.nursing_home_headerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinflation_protection_header_1Null() As Boolean
            Return Me.IsNull(Me.tableinflationProjection.inflation_protection_header_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinflation_protection_header_1Null()
            Me(Me.tableinflationProjection.inflation_protection_header_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinflation_protection_header_2Null() As Boolean
            Return Me.IsNull(Me.tableinflationProjection.inflation_protection_header_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinflation_protection_header_2Null()
            Me(Me.tableinflationProjection.inflation_protection_header_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinflation_protection_header_3Null() As Boolean
            Return Me.IsNull(Me.tableinflationProjection.inflation_protection_header_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinflation_protection_header_3Null()
            Me(Me.tableinflationProjection.inflation_protection_header_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinflation_protection_header_4Null() As Boolean
            Return Me.IsNull(Me.tableinflationProjection.inflation_protection_header_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinflation_protection_header_4Null()
            Me(Me.tableinflationProjection.inflation_protection_header_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinflation_protection_header_5Null() As Boolean
            Return Me.IsNull(Me.tableinflationProjection.inflation_protection_header_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinflation_protection_header_5Null()
            Me(Me.tableinflationProjection.inflation_protection_header_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinflation_protection_header_6Null() As Boolean
            Return Me.IsNull(Me.tableinflationProjection.inflation_protection_header_6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinflation_protection_header_6Null()
            Me(Me.tableinflationProjection.inflation_protection_header_6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinflation_protection_header_7Null() As Boolean
            Return Me.IsNull(Me.tableinflationProjection.inflation_protection_header_7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinflation_protection_header_7Null()
            Me(Me.tableinflationProjection.inflation_protection_header_7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinflation_protection_header_8Null() As Boolean
            Return Me.IsNull(Me.tableinflationProjection.inflation_protection_header_8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinflation_protection_header_8Null()
            Me(Me.tableinflationProjection.inflation_protection_header_8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsyearsNull() As Boolean
            Return Me.IsNull(Me.tableinflationProjection.yearsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetyearsNull()
            Me(Me.tableinflationProjection.yearsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispremium_1Null() As Boolean
            Return Me.IsNull(Me.tableinflationProjection.premium_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpremium_1Null()
            Me(Me.tableinflationProjection.premium_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispremium_2Null() As Boolean
            Return Me.IsNull(Me.tableinflationProjection.premium_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpremium_2Null()
            Me(Me.tableinflationProjection.premium_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispremium_3Null() As Boolean
            Return Me.IsNull(Me.tableinflationProjection.premium_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpremium_3Null()
            Me(Me.tableinflationProjection.premium_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispremium_4Null() As Boolean
            Return Me.IsNull(Me.tableinflationProjection.premium_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpremium_4Null()
            Me(Me.tableinflationProjection.premium_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispremium_5Null() As Boolean
            Return Me.IsNull(Me.tableinflationProjection.premium_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpremium_5Null()
            Me(Me.tableinflationProjection.premium_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispremium_6Null() As Boolean
            Return Me.IsNull(Me.tableinflationProjection.premium_6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpremium_6Null()
            Me(Me.tableinflationProjection.premium_6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispremium_7Null() As Boolean
            Return Me.IsNull(Me.tableinflationProjection.premium_7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpremium_7Null()
            Me(Me.tableinflationProjection.premium_7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispremium_8Null() As Boolean
            Return Me.IsNull(Me.tableinflationProjection.premium_8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpremium_8Null()
            Me(Me.tableinflationProjection.premium_8Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class costOfWaitingRow
        Inherits Global.System.Data.DataRow
        
        Private tablecostOfWaiting As costOfWaitingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecostOfWaiting = CType(Me.Table,costOfWaitingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_designed_for() As String
            Get
                Try 
                    Return CType(Me(Me.tablecostOfWaiting.header_designed_forColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_designed_for' in table 'costOfWaiting' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecostOfWaiting.header_designed_forColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_benefit_multiplier() As String
            Get
                Try 
                    Return CType(Me(Me.tablecostOfWaiting.header_benefit_multiplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_benefit_multiplier' in table 'costOfWaiting' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecostOfWaiting.header_benefit_multiplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_nursing_home_mdb() As String
            Get
                Try 
                    Return CType(Me(Me.tablecostOfWaiting.header_nursing_home_mdbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_nursing_home_mdb' in table 'costOfWaiting' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablecostOfWaiting.header_nursing_home_mdbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_rate_class() As String
            Get
                Try 
                    Return CType(Me(Me.tablecostOfWaiting.header_rate_classColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_rate_class' in table 'costOfWaiting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecostOfWaiting.header_rate_classColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_elimination_period() As String
            Get
                Try 
                    Return CType(Me(Me.tablecostOfWaiting.header_elimination_periodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_elimination_period' in table 'costOfWaiting' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablecostOfWaiting.header_elimination_periodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_inflation_protection() As String
            Get
                Try 
                    Return CType(Me(Me.tablecostOfWaiting.header_inflation_protectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_inflation_protection' in table 'costOfWaiting' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecostOfWaiting.header_inflation_protectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_mode() As String
            Get
                Try 
                    Return CType(Me(Me.tablecostOfWaiting.header_modeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_mode' in table 'costOfWaiting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecostOfWaiting.header_modeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property report_title() As String
            Get
                Try 
                    Return CType(Me(Me.tablecostOfWaiting.report_titleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'report_title' in table 'costOfWaiting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecostOfWaiting.report_titleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property report_description() As String
            Get
                Try 
                    Return CType(Me(Me.tablecostOfWaiting.report_descriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'report_description' in table 'costOfWaiting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecostOfWaiting.report_descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property disclaimer() As String
            Get
                Try 
                    Return CType(Me(Me.tablecostOfWaiting.disclaimerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'disclaimer' in table 'costOfWaiting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecostOfWaiting.disclaimerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rate_class_a_header() As String
            Get
                Try 
                    Return CType(Me(Me.tablecostOfWaiting.rate_class_a_headerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rate_class_a_header' in table 'costOfWaiting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecostOfWaiting.rate_class_a_headerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rate_class_b_header() As String
            Get
                Try 
                    Return CType(Me(Me.tablecostOfWaiting.rate_class_b_headerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rate_class_b_header' in table 'costOfWaiting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecostOfWaiting.rate_class_b_headerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property years_header() As String
            Get
                Try 
                    Return CType(Me(Me.tablecostOfWaiting.years_headerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'years_header' in table 'costOfWaiting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecostOfWaiting.years_headerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property age_header() As String
            Get
                Try 
                    Return CType(Me(Me.tablecostOfWaiting.age_headerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'age_header' in table 'costOfWaiting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecostOfWaiting.age_headerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nursing_home_mdb_header() As String
            Get
                Try 
                    Return CType(Me(Me.tablecostOfWaiting.nursing_home_mdb_headerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nursing_home_mdb_header' in table 'costOfWaiting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecostOfWaiting.nursing_home_mdb_headerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property annual_premium_header() As String
            Get
                Try 
                    Return CType(Me(Me.tablecostOfWaiting.annual_premium_headerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'annual_premium_header' in table 'costOfWaiting' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecostOfWaiting.annual_premium_headerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property total85_premium_header() As String
            Get
                Try 
                    Return CType(Me(Me.tablecostOfWaiting.total85_premium_headerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total85_premium_header' in table 'costOfWaiting' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecostOfWaiting.total85_premium_headerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cost_of_waiting_header() As String
            Get
                Try 
                    Return CType(Me(Me.tablecostOfWaiting.cost_of_waiting_headerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cost_of_waiting_header' in table 'costOfWaiting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecostOfWaiting.cost_of_waiting_headerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property years() As String
            Get
                Try 
                    Return CType(Me(Me.tablecostOfWaiting.yearsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'years' in table 'costOfWaiting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecostOfWaiting.yearsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property age() As String
            Get
                Try 
                    Return CType(Me(Me.tablecostOfWaiting.ageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'age' in table 'costOfWaiting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecostOfWaiting.ageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nursing_home_mdb_value() As String
            Get
                Try 
                    Return CType(Me(Me.tablecostOfWaiting.nursing_home_mdb_valueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nursing_home_mdb_value' in table 'costOfWaiting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecostOfWaiting.nursing_home_mdb_valueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rate_class_a_annual_premium_value() As String
            Get
                Try 
                    Return CType(Me(Me.tablecostOfWaiting.rate_class_a_annual_premium_valueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rate_class_a_annual_premium_value' in table 'costOfWaitin"& _ 
                            "g' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecostOfWaiting.rate_class_a_annual_premium_valueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rate_class_a_total85_premium_value() As String
            Get
                Try 
                    Return CType(Me(Me.tablecostOfWaiting.rate_class_a_total85_premium_valueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rate_class_a_total85_premium_value' in table 'costOfWaitin"& _ 
                            "g' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecostOfWaiting.rate_class_a_total85_premium_valueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rate_class_a_cost_of_waiting_value() As String
            Get
                Try 
                    Return CType(Me(Me.tablecostOfWaiting.rate_class_a_cost_of_waiting_valueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rate_class_a_cost_of_waiting_value' in table 'costOfWaiting"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecostOfWaiting.rate_class_a_cost_of_waiting_valueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rate_class_b_annual_premium_value() As String
            Get
                Try 
                    Return CType(Me(Me.tablecostOfWaiting.rate_class_b_annual_premium_valueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rate_class_b_annual_premium_value' in table 'costOfWaitin"& _ 
                            "g' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecostOfWaiting.rate_class_b_annual_premium_valueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rate_class_b_total85_premium_value() As String
            Get
                Try 
                    Return CType(Me(Me.tablecostOfWaiting.rate_class_b_total85_premium_valueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rate_class_b_total85_premium_value' in table 'costOfWaitin"& _ 
                            "g' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecostOfWaiting.rate_class_b_total85_premium_valueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rate_class_b_cost_of_waiting_value() As String
            Get
                Try 
                    Return CType(Me(Me.tablecostOfWaiting.rate_class_b_cost_of_waiting_valueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rate_class_b_cost_of_waiting_value' in table 'costOfWaiting"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecostOfWaiting.rate_class_b_cost_of_waiting_valueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property disclaimer_1_text() As String
            Get
                Try 
                    Return CType(Me(Me.tablecostOfWaiting.disclaimer_1_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'disclaimer_1_text' in table 'costOfWaiting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecostOfWaiting.disclaimer_1_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property disclaimer_2_text() As String
            Get
                Try 
                    Return CType(Me(Me.tablecostOfWaiting.disclaimer_2_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'disclaimer_2_text' in table 'costOfWaiting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecostOfWaiting.disclaimer_2_textColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
