Option Strict Off
Option Explicit On

Partial Public Class dsOneQuote
    Inherits Global.System.Data.DataSet
    
    Partial Public Class mainRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _date() As String
            Get
                Try 
                    Return CType(Me(Me.tablemain._dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date' in table 'main' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemain._dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property quoteName() As String
            Get
                Return CType(Me(Me.tablemain.quoteNameColumn),String)
            End Get
            Set
                Me(Me.tablemain.quoteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property quote_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemain.quote_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'quote_id' in table 'main' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemain.quote_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslogoNull() As Boolean
            Return Me.IsNull(Me.tablemain.logoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlogoNull()
            Me(Me.tablemain.logoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isagent_name_and_numberNull() As Boolean
            Return Me.IsNull(Me.tablemain.agent_name_and_numberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setagent_name_and_numberNull()
            Me(Me.tablemain.agent_name_and_numberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsproductNull() As Boolean
            Return Me.IsNull(Me.tablemain.productColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetproductNull()
            Me(Me.tablemain.productColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescriptionNull() As Boolean
            Return Me.IsNull(Me.tablemain.descriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescriptionNull()
            Me(Me.tablemain.descriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isunderwritten_byNull() As Boolean
            Return Me.IsNull(Me.tablemain.underwritten_byColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setunderwritten_byNull()
            Me(Me.tablemain.underwritten_byColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isuoo_form_numberNull() As Boolean
            Return Me.IsNull(Me.tablemain.drarino_form_numberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setuoo_form_numberNull()
            Me(Me.tablemain.drarino_form_numberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdisclaimer_generalNull() As Boolean
            Return Me.IsNull(Me.tablemain.disclaimer_generalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdisclaimer_generalNull()
            Me(Me.tablemain.disclaimer_generalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issoftware_versionNull() As Boolean
            Return Me.IsNull(Me.tablemain.software_versionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsoftware_versionNull()
            Me(Me.tablemain.software_versionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispolicy_formNull() As Boolean
            Return Me.IsNull(Me.tablemain.policy_formColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpolicy_formNull()
            Me(Me.tablemain.policy_formColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstateNull() As Boolean
            Return Me.IsNull(Me.tablemain.stateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstateNull()
            Me(Me.tablemain.stateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_dateNull() As Boolean
            Return Me.IsNull(Me.tablemain._dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_dateNull()
            Me(Me.tablemain._dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isquote_idNull() As Boolean
            Return Me.IsNull(Me.tablemain.quote_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setquote_idNull()
            Me(Me.tablemain.quote_idColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class alternateInflationRow
        Inherits Global.System.Data.DataRow
        
        Private tablealternateInflation As alternateInflationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablealternateInflation = CType(Me.Table,alternateInflationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_designed_for() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateInflation.header_designed_forColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_designed_for' in table 'alternateInflation' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateInflation.header_designed_forColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_benefit_multiplier() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateInflation.header_benefit_multiplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_benefit_multiplier' in table 'alternateInflation' is" & _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateInflation.header_benefit_multiplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_nursing_home_mdb() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateInflation.header_nursing_home_mdbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_nursing_home_mdb' in table 'alternateInflation' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateInflation.header_nursing_home_mdbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_rate_class() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateInflation.header_rate_classColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_rate_class' in table 'alternateInflation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateInflation.header_rate_classColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_elimination_period() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateInflation.header_elimination_periodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_elimination_period' in table 'alternateInflation' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateInflation.header_elimination_periodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_inflation_protection() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateInflation.header_inflation_protectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_inflation_protection' in table 'alternateInflation' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateInflation.header_inflation_protectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_mode() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateInflation.header_modeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_mode' in table 'alternateInflation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateInflation.header_modeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property report_title() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateInflation.report_titleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'report_title' in table 'alternateInflation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateInflation.report_titleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property disclaimer() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateInflation.disclaimerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'disclaimer' in table 'alternateInflation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateInflation.disclaimerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inflation_protection_theader() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateInflation.inflation_protection_theaderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inflation_protection_theader' in table 'alternateInflation' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateInflation.inflation_protection_theaderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property benefit_multiplier_theader() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateInflation.benefit_multiplier_theaderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'benefit_multiplier_theader' in table 'alternateInflation' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateInflation.benefit_multiplier_theaderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property elimination_period_theader_1() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateInflation.elimination_period_theader_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'elimination_period_theader_1' in table 'alternateInflation' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateInflation.elimination_period_theader_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property elimination_period_theader_2() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateInflation.elimination_period_theader_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'elimination_period_theader_2' in table 'alternateInflation' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateInflation.elimination_period_theader_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property elimination_period_theader_3() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateInflation.elimination_period_theader_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'elimination_period_theader_3' in table 'alternateInflation' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateInflation.elimination_period_theader_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property elimination_period_theader_4() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateInflation.elimination_period_theader_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'elimination_period_theader_4' in table 'alternateInflation' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateInflation.elimination_period_theader_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property elimination_period_theader_5() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateInflation.elimination_period_theader_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'elimination_period_theader_5' in table 'alternateInflation' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateInflation.elimination_period_theader_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property elimination_period_theader_6() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateInflation.elimination_period_theader_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'elimination_period_theader_6' in table 'alternateInflation' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateInflation.elimination_period_theader_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inflation_protection_value() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateInflation.inflation_protection_valueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inflation_protection_value' in table 'alternateInflation' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateInflation.inflation_protection_valueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property benefit_multiplier_value() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateInflation.benefit_multiplier_valueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'benefit_multiplier_value' in table 'alternateInflation' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateInflation.benefit_multiplier_valueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property premium_1() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateInflation.premium_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'premium_1' in table 'alternateInflation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateInflation.premium_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property premium_2() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateInflation.premium_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'premium_2' in table 'alternateInflation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateInflation.premium_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property premium_3() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateInflation.premium_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'premium_3' in table 'alternateInflation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateInflation.premium_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property premium_4() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateInflation.premium_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'premium_4' in table 'alternateInflation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateInflation.premium_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property premium_5() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateInflation.premium_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'premium_5' in table 'alternateInflation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateInflation.premium_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property premium_6() As String
            Get
                Try 
                    Return CType(Me(Me.tablealternateInflation.premium_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'premium_6' in table 'alternateInflation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealternateInflation.premium_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property same_as_quote() As Integer
            Get
                Return CType(Me(Me.tablealternateInflation.same_as_quoteColumn),Integer)
            End Get
            Set
                Me(Me.tablealternateInflation.same_as_quoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inflationorder() As Integer
            Get
                Return CType(Me(Me.tablealternateInflation.inflationorderColumn),Integer)
            End Get
            Set
                Me(Me.tablealternateInflation.inflationorderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property multiplierorder() As Integer
            Get
                Return CType(Me(Me.tablealternateInflation.multiplierorderColumn),Integer)
            End Get
            Set
                Me(Me.tablealternateInflation.multiplierorderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property quoteName() As String
            Get
                Return CType(Me(Me.tablealternateInflation.quoteNameColumn),String)
            End Get
            Set
                Me(Me.tablealternateInflation.quoteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_designed_forNull() As Boolean
            Return Me.IsNull(Me.tablealternateInflation.header_designed_forColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_designed_forNull()
            Me(Me.tablealternateInflation.header_designed_forColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_benefit_multiplierNull() As Boolean
            Return Me.IsNull(Me.tablealternateInflation.header_benefit_multiplierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_benefit_multiplierNull()
            Me(Me.tablealternateInflation.header_benefit_multiplierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_nursing_home_mdbNull() As Boolean
            Return Me.IsNull(Me.tablealternateInflation.header_nursing_home_mdbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_nursing_home_mdbNull()
            Me(Me.tablealternateInflation.header_nursing_home_mdbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_rate_classNull() As Boolean
            Return Me.IsNull(Me.tablealternateInflation.header_rate_classColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_rate_classNull()
            Me(Me.tablealternateInflation.header_rate_classColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_elimination_periodNull() As Boolean
            Return Me.IsNull(Me.tablealternateInflation.header_elimination_periodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_elimination_periodNull()
            Me(Me.tablealternateInflation.header_elimination_periodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_inflation_protectionNull() As Boolean
            Return Me.IsNull(Me.tablealternateInflation.header_inflation_protectionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_inflation_protectionNull()
            Me(Me.tablealternateInflation.header_inflation_protectionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_modeNull() As Boolean
            Return Me.IsNull(Me.tablealternateInflation.header_modeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_modeNull()
            Me(Me.tablealternateInflation.header_modeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isreport_titleNull() As Boolean
            Return Me.IsNull(Me.tablealternateInflation.report_titleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setreport_titleNull()
            Me(Me.tablealternateInflation.report_titleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdisclaimerNull() As Boolean
            Return Me.IsNull(Me.tablealternateInflation.disclaimerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdisclaimerNull()
            Me(Me.tablealternateInflation.disclaimerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinflation_protection_theaderNull() As Boolean
            Return Me.IsNull(Me.tablealternateInflation.inflation_protection_theaderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinflation_protection_theaderNull()
            Me(Me.tablealternateInflation.inflation_protection_theaderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbenefit_multiplier_theaderNull() As Boolean
            Return Me.IsNull(Me.tablealternateInflation.benefit_multiplier_theaderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbenefit_multiplier_theaderNull()
            Me(Me.tablealternateInflation.benefit_multiplier_theaderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iselimination_period_theader_1Null() As Boolean
            Return Me.IsNull(Me.tablealternateInflation.elimination_period_theader_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setelimination_period_theader_1Null()
            Me(Me.tablealternateInflation.elimination_period_theader_1Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
