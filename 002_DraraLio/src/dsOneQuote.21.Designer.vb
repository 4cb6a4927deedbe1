Partial Public Class dsOneQuote
    Inherits Global.System.Data.DataSet
    
    Partial Public Class alternateInflationRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iselimination_period_theader_2Null() As Boolean
            Return Me.IsNull(Me.tablealternateInflation.elimination_period_theader_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setelimination_period_theader_2Null()
            Me(Me.tablealternateInflation.elimination_period_theader_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iselimination_period_theader_3Null() As Boolean
            Return Me.IsNull(Me.tablealternateInflation.elimination_period_theader_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setelimination_period_theader_3Null()
            Me(Me.tablealternateInflation.elimination_period_theader_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iselimination_period_theader_4Null() As Boolean
            Return Me.IsNull(Me.tablealternateInflation.elimination_period_theader_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setelimination_period_theader_4Null()
            Me(Me.tablealternateInflation.elimination_period_theader_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iselimination_period_theader_5Null() As Boolean
            Return Me.IsNull(Me.tablealternateInflation.elimination_period_theader_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setelimination_period_theader_5Null()
            Me(Me.tablealternateInflation.elimination_period_theader_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iselimination_period_theader_6Null() As Boolean
            Return Me.IsNull(Me.tablealternateInflation.elimination_period_theader_6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setelimination_period_theader_6Null()
            Me(Me.tablealternateInflation.elimination_period_theader_6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinflation_protection_valueNull() As Boolean
            Return Me.IsNull(Me.tablealternateInflation.inflation_protection_valueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinflation_protection_valueNull()
            Me(Me.tablealternateInflation.inflation_protection_valueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbenefit_multiplier_valueNull() As Boolean
            Return Me.IsNull(Me.tablealternateInflation.benefit_multiplier_valueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbenefit_multiplier_valueNull()
            Me(Me.tablealternateInflation.benefit_multiplier_valueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispremium_1Null() As Boolean
            Return Me.IsNull(Me.tablealternateInflation.premium_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpremium_1Null()
            Me(Me.tablealternateInflation.premium_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispremium_2Null() As Boolean
            Return Me.IsNull(Me.tablealternateInflation.premium_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpremium_2Null()
            Me(Me.tablealternateInflation.premium_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispremium_3Null() As Boolean
            Return Me.IsNull(Me.tablealternateInflation.premium_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpremium_3Null()
            Me(Me.tablealternateInflation.premium_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispremium_4Null() As Boolean
            Return Me.IsNull(Me.tablealternateInflation.premium_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpremium_4Null()
            Me(Me.tablealternateInflation.premium_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispremium_5Null() As Boolean
            Return Me.IsNull(Me.tablealternateInflation.premium_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpremium_5Null()
            Me(Me.tablealternateInflation.premium_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispremium_6Null() As Boolean
            Return Me.IsNull(Me.tablealternateInflation.premium_6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpremium_6Null()
            Me(Me.tablealternateInflation.premium_6Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class alternateAlfRow
        Inherits Global.System.Data.DataRow
        
        Private tablealternateAlf As alternateAlfDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablealternateAlf = CType(Me.Table,alternateAlfDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_designed_for() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateAlf.header_designed_forColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_designed_for' in table 'alternateAlf' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateAlf.header_designed_forColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_benefit_multiplier() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateAlf.header_benefit_multiplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_benefit_multiplier' in table 'alternateAlf' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateAlf.header_benefit_multiplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_nursing_home_mdb() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateAlf.header_nursing_home_mdbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_nursing_home_mdb' in table 'alternateAlf' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateAlf.header_nursing_home_mdbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_rate_class() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateAlf.header_rate_classColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_rate_class' in table 'alternateAlf' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateAlf.header_rate_classColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_elimination_period() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateAlf.header_elimination_periodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_elimination_period' in table 'alternateAlf' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateAlf.header_elimination_periodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_inflation_protection() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateAlf.header_inflation_protectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_inflation_protection' in table 'alternateAlf' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateAlf.header_inflation_protectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_mode() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateAlf.header_modeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_mode' in table 'alternateAlf' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateAlf.header_modeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property report_title() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateAlf.report_titleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'report_title' in table 'alternateAlf' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateAlf.report_titleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property disclaimer() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateAlf.disclaimerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'disclaimer' in table 'alternateAlf' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateAlf.disclaimerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hhc_theader() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateAlf.hhc_theaderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hhc_theader' in table 'alternateAlf' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateAlf.hhc_theaderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property alf_theader() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateAlf.alf_theaderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'alf_theader' in table 'alternateAlf' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateAlf.alf_theaderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property benefit_multiplier_theader() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateAlf.benefit_multiplier_theaderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'benefit_multiplier_theader' in table 'alternateAlf' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateAlf.benefit_multiplier_theaderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property benefit_multiplier_theader_1() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateAlf.benefit_multiplier_theader_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'benefit_multiplier_theader_1' in table 'alternateAlf' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateAlf.benefit_multiplier_theader_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property benefit_multiplier_theader_2() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateAlf.benefit_multiplier_theader_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'benefit_multiplier_theader_2' in table 'alternateAlf' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateAlf.benefit_multiplier_theader_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property benefit_multiplier_theader_3() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateAlf.benefit_multiplier_theader_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'benefit_multiplier_theader_3' in table 'alternateAlf' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateAlf.benefit_multiplier_theader_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property benefit_multiplier_theader_4() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateAlf.benefit_multiplier_theader_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'benefit_multiplier_theader_4' in table 'alternateAlf' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateAlf.benefit_multiplier_theader_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property benefit_multiplier_theader_5() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateAlf.benefit_multiplier_theader_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'benefit_multiplier_theader_5' in table 'alternateAlf' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateAlf.benefit_multiplier_theader_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property benefit_multiplier_theader_6() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateAlf.benefit_multiplier_theader_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'benefit_multiplier_theader_6' in table 'alternateAlf' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateAlf.benefit_multiplier_theader_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property benefit_multiplier_theader_7() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateAlf.benefit_multiplier_theader_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'benefit_multiplier_theader_7' in table 'alternateAlf' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateAlf.benefit_multiplier_theader_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hhc_value() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateAlf.hhc_valueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hhc_value' in table 'alternateAlf' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateAlf.hhc_valueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property alf_value() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateAlf.alf_valueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'alf_value' in table 'alternateAlf' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateAlf.alf_valueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property premium_1() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateAlf.premium_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'premium_1' in table 'alternateAlf' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateAlf.premium_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property premium_2() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateAlf.premium_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'premium_2' in table 'alternateAlf' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateAlf.premium_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property premium_3() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateAlf.premium_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'premium_3' in table 'alternateAlf' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateAlf.premium_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property premium_4() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateAlf.premium_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'premium_4' in table 'alternateAlf' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateAlf.premium_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property premium_5() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateAlf.premium_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'premium_5' in table 'alternateAlf' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateAlf.premium_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property premium_6() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateAlf.premium_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'premium_6' in table 'alternateAlf' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateAlf.premium_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property premium_7() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateAlf.premium_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'premium_7' in table 'alternateAlf' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateAlf.premium_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property same_as_quote() As Integer
            Get
                Return CType(Me(Me.tablealternateAlf.same_as_quoteColumn),Integer)
            End Get
            Set
                Me(Me.tablealternateAlf.same_as_quoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hhcorder() As Integer
            Get
                Return CType(Me(Me.tablealternateAlf.hhcorderColumn),Integer)
            End Get
            Set
                Me(Me.tablealternateAlf.hhcorderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property alforder() As Integer
            Get
                Return CType(Me(Me.tablealternateAlf.alforderColumn),Integer)
            End Get
            Set
                Me(Me.tablealternateAlf.alforderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property quoteName() As String
            Get
                Return CType(Me(Me.tablealternateAlf.quoteNameColumn),String)
            End Get
            Set
                Me(Me.tablealternateAlf.quoteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_designed_forNull() As Boolean
            Return Me.IsNull(Me.tablealternateAlf.header_designed_forColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_designed_forNull()
            Me(Me.tablealternateAlf.header_designed_forColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_benefit_multiplierNull() As Boolean
            Return Me.IsNull(Me.tablealternateAlf.header_benefit_multiplierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_benefit_multiplierNull()
            Me(Me.tablealternateAlf.header_benefit_multiplierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_nursing_home_mdbNull() As Boolean
            Return Me.IsNull(Me.tablealternateAlf.header_nursing_home_mdbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_nursing_home_mdbNull()
            Me(Me.tablealternateAlf.header_nursing_home_mdbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_rate_classNull() As Boolean
            Return Me.IsNull(Me.tablealternateAlf.header_rate_classColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_rate_classNull()
            Me(Me.tablealternateAlf.header_rate_classColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_elimination_periodNull() As Boolean
            Return Me.IsNull(Me.tablealternateAlf.header_elimination_periodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_elimination_periodNull()
            Me(Me.tablealternateAlf.header_elimination_periodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_inflation_protectionNull() As Boolean
            Return Me.IsNull(Me.tablealternateAlf.header_inflation_protectionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_inflation_protectionNull()
            Me(Me.tablealternateAlf.header_inflation_protectionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_modeNull() As Boolean
            Return Me.IsNull(Me.tablealternateAlf.header_modeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_modeNull()
            Me(Me.tablealternateAlf.header_modeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isreport_titleNull() As Boolean
            Return Me.IsNull(Me.tablealternateAlf.report_titleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setreport_titleNull()
            Me(Me.tablealternateAlf.report_titleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdisclaimerNull() As Boolean
            Return Me.IsNull(Me.tablealternateAlf.disclaimerColumn)
        End Function
        
    End Class
    
End Class
