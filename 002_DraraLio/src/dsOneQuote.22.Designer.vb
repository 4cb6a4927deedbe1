Partial Public Class dsOneQuote
    Inherits Global.System.Data.DataSet
    
    Partial Public Class alternateAlfRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdisclaimerNull()
            Me(Me.tablealternateAlf.disclaimerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ishhc_theaderNull() As Boolean
            Return Me.IsNull(Me.tablealternateAlf.hhc_theaderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Sethhc_theaderNull()
            Me(Me.tablealternateAlf.hhc_theaderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isalf_theaderNull() As Boolean
            Return Me.IsNull(Me.tablealternateAlf.alf_theaderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setalf_theaderNull()
            Me(Me.tablealternateAlf.alf_theaderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbenefit_multiplier_theaderNull() As Boolean
            Return Me.IsNull(Me.tablealternateAlf.benefit_multiplier_theaderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbenefit_multiplier_theaderNull()
            Me(Me.tablealternateAlf.benefit_multiplier_theaderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbenefit_multiplier_theader_1Null() As Boolean
            Return Me.IsNull(Me.tablealternateAlf.benefit_multiplier_theader_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbenefit_multiplier_theader_1Null()
            Me(Me.tablealternateAlf.benefit_multiplier_theader_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbenefit_multiplier_theader_2Null() As Boolean
            Return Me.IsNull(Me.tablealternateAlf.benefit_multiplier_theader_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbenefit_multiplier_theader_2Null()
            Me(Me.tablealternateAlf.benefit_multiplier_theader_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbenefit_multiplier_theader_3Null() As Boolean
            Return Me.IsNull(Me.tablealternateAlf.benefit_multiplier_theader_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbenefit_multiplier_theader_3Null()
            Me(Me.tablealternateAlf.benefit_multiplier_theader_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbenefit_multiplier_theader_4Null() As Boolean
            Return Me.IsNull(Me.tablealternateAlf.benefit_multiplier_theader_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbenefit_multiplier_theader_4Null()
            Me(Me.tablealternateAlf.benefit_multiplier_theader_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbenefit_multiplier_theader_5Null() As Boolean
            Return Me.IsNull(Me.tablealternateAlf.benefit_multiplier_theader_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbenefit_multiplier_theader_5Null()
            Me(Me.tablealternateAlf.benefit_multiplier_theader_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbenefit_multiplier_theader_6Null() As Boolean
            Return Me.IsNull(Me.tablealternateAlf.benefit_multiplier_theader_6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbenefit_multiplier_theader_6Null()
            Me(Me.tablealternateAlf.benefit_multiplier_theader_6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbenefit_multiplier_theader_7Null() As Boolean
            Return Me.IsNull(Me.tablealternateAlf.benefit_multiplier_theader_7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbenefit_multiplier_theader_7Null()
            Me(Me.tablealternateAlf.benefit_multiplier_theader_7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ishhc_valueNull() As Boolean
            Return Me.IsNull(Me.tablealternateAlf.hhc_valueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Sethhc_valueNull()
            Me(Me.tablealternateAlf.hhc_valueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isalf_valueNull() As Boolean
            Return Me.IsNull(Me.tablealternateAlf.alf_valueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setalf_valueNull()
            Me(Me.tablealternateAlf.alf_valueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ispremium_1Null() As Boolean
            Return Me.IsNull(Me.tablealternateAlf.premium_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setpremium_1Null()
            Me(Me.tablealternateAlf.premium_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ispremium_2Null() As Boolean
            Return Me.IsNull(Me.tablealternateAlf.premium_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setpremium_2Null()
            Me(Me.tablealternateAlf.premium_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ispremium_3Null() As Boolean
            Return Me.IsNull(Me.tablealternateAlf.premium_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setpremium_3Null()
            Me(Me.tablealternateAlf.premium_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ispremium_4Null() As Boolean
            Return Me.IsNull(Me.tablealternateAlf.premium_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setpremium_4Null()
            Me(Me.tablealternateAlf.premium_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ispremium_5Null() As Boolean
            Return Me.IsNull(Me.tablealternateAlf.premium_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setpremium_5Null()
            Me(Me.tablealternateAlf.premium_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ispremium_6Null() As Boolean
            Return Me.IsNull(Me.tablealternateAlf.premium_6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setpremium_6Null()
            Me(Me.tablealternateAlf.premium_6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ispremium_7Null() As Boolean
            Return Me.IsNull(Me.tablealternateAlf.premium_7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setpremium_7Null()
            Me(Me.tablealternateAlf.premium_7Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class inflationProjectionRow
        Inherits Global.System.Data.DataRow
        
        Private tableinflationProjection As inflationProjectionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableinflationProjection = CType(Me.Table,inflationProjectionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property header_designed_for() As String
            Get
                Try 
                    Return CType(Me(Me.tableinflationProjection.header_designed_forColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_designed_for' in table 'inflationProjection' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableinflationProjection.header_designed_forColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property header_benefit_multiplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableinflationProjection.header_benefit_multiplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_benefit_multiplier' in table 'inflationProjection' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinflationProjection.header_benefit_multiplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property header_nursing_home_mdb() As String
            Get
                Try 
                    Return CType(Me(Me.tableinflationProjection.header_nursing_home_mdbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_nursing_home_mdb' in table 'inflationProjection' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinflationProjection.header_nursing_home_mdbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property header_rate_class() As String
            Get
                Try 
                    Return CType(Me(Me.tableinflationProjection.header_rate_classColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_rate_class' in table 'inflationProjection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinflationProjection.header_rate_classColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property header_elimination_period() As String
            Get
                Try 
                    Return CType(Me(Me.tableinflationProjection.header_elimination_periodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_elimination_period' in table 'inflationProjection' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinflationProjection.header_elimination_periodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property header_inflation_protection() As String
            Get
                Try 
                    Return CType(Me(Me.tableinflationProjection.header_inflation_protectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_inflation_protection' in table 'inflationProjection' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinflationProjection.header_inflation_protectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property header_mode() As String
            Get
                Try 
                    Return CType(Me(Me.tableinflationProjection.header_modeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_mode' in table 'inflationProjection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinflationProjection.header_modeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property report_title() As String
            Get
                Try 
                    Return CType(Me(Me.tableinflationProjection.report_titleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'report_title' in table 'inflationProjection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinflationProjection.report_titleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property nursing_home_header() As String
            Get
                Try 
                    Return CType(Me(Me.tableinflationProjection.nursing_home_headerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nursing_home_header' in table 'inflationProjection' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableinflationProjection.nursing_home_headerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property inflation_protection_header_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableinflationProjection.inflation_protection_header_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inflation_protection_header_1' in table 'inflationProjection' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinflationProjection.inflation_protection_header_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property inflation_protection_header_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableinflationProjection.inflation_protection_header_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inflation_protection_header_2' in table 'inflationProjection' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinflationProjection.inflation_protection_header_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property inflation_protection_header_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableinflationProjection.inflation_protection_header_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inflation_protection_header_3' in table 'inflationProjection' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinflationProjection.inflation_protection_header_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property inflation_protection_header_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableinflationProjection.inflation_protection_header_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inflation_protection_header_4' in table 'inflationProjection' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinflationProjection.inflation_protection_header_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property inflation_protection_header_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableinflationProjection.inflation_protection_header_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inflation_protection_header_5' in table 'inflationProjection' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinflationProjection.inflation_protection_header_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property inflation_protection_header_6() As String
            Get
                Try 
                    Return CType(Me(Me.tableinflationProjection.inflation_protection_header_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inflation_protection_header_6' in table 'inflationProjection' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinflationProjection.inflation_protection_header_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property inflation_protection_header_7() As String
            Get
                Try 
                    Return CType(Me(Me.tableinflationProjection.inflation_protection_header_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inflation_protection_header_7' in table 'inflationProjection' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinflationProjection.inflation_protection_header_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property inflation_protection_header_8() As String
            Get
                Try 
                    Return CType(Me(Me.tableinflationProjection.inflation_protection_header_8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inflation_protection_header_8' in table 'inflationProjection' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinflationProjection.inflation_protection_header_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property years() As String
            Get
                Try 
                    Return CType(Me(Me.tableinflationProjection.yearsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'years' in table 'inflationProjection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinflationProjection.yearsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property premium_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableinflationProjection.premium_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'premium_1' in table 'inflationProjection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinflationProjection.premium_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property premium_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableinflationProjection.premium_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'premium_2' in table 'inflationProjection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinflationProjection.premium_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property premium_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableinflationProjection.premium_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'premium_3' in table 'inflationProjection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinflationProjection.premium_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property premium_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableinflationProjection.premium_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'premium_4' in table 'inflationProjection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinflationProjection.premium_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property premium_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableinflationProjection.premium_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'premium_5' in table 'inflationProjection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinflationProjection.premium_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property premium_6() As String
            Get
                Try 
                    Return CType(Me(Me.tableinflationProjection.premium_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'premium_6' in table 'inflationProjection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinflationProjection.premium_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property premium_7() As String
            Get
                Try 
                    Return CType(Me(Me.tableinflationProjection.premium_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'premium_7' in table 'inflationProjection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinflationProjection.premium_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property premium_8() As String
            Get
                Try 
                    Return CType(Me(Me.tableinflationProjection.premium_8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'premium_8' in table 'inflationProjection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinflationProjection.premium_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property same_as_quote() As Integer
            Get
                Return CType(Me(Me.tableinflationProjection.same_as_quoteColumn),Integer)
            End Get
            Set
                Me(Me.tableinflationProjection.same_as_quoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property nursinghomeorder() As Integer
            Get
                Return CType(Me(Me.tableinflationProjection.nursinghomeorderColumn),Integer)
            End Get
            Set
                Me(Me.tableinflationProjection.nursinghomeorderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property yearsorder() As Integer
            Get
                Return CType(Me(Me.tableinflationProjection.yearsorderColumn),Integer)
            End Get
            Set
                Me(Me.tableinflationProjection.yearsorderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property quoteName() As String
            Get
                Return CType(Me(Me.tableinflationProjection.quoteNameColumn),String)
            End Get
            Set
                Me(Me.tableinflationProjection.quoteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isheader_designed_forNull() As Boolean
            Return Me.IsNull(Me.tableinflationProjection.header_designed_forColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setheader_designed_forNull()
            Me(Me.tableinflationProjection.header_designed_forColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isheader_benefit_multiplierNull() As Boolean
            Return Me.IsNull(Me.tableinflationProjection.header_benefit_multiplierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setheader_benefit_multiplierNull()
            Me(Me.tableinflationProjection.header_benefit_multiplierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isheader_nursing_home_mdbNull() As Boolean
            Return Me.IsNull(Me.tableinflationProjection.header_nursing_home_mdbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setheader_nursing_home_mdbNull()
            Me(Me.tableinflationProjection.header_nursing_home_mdbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isheader_rate_classNull() As Boolean
            Return Me.IsNull(Me.tableinflationProjection.header_rate_classColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setheader_rate_classNull()
            Me(Me.tableinflationProjection.header_rate_classColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isheader_elimination_periodNull() As Boolean
            Return Me.IsNull(Me.tableinflationProjection.header_elimination_periodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setheader_elimination_periodNull()
            Me(Me.tableinflationProjection.header_elimination_periodColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
