Option Strict Off
Option Explicit On

Partial Public Class dsOneQuote
    Inherits Global.System.Data.DataSet
    
    Partial Public Class breakEvenDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnheader_designed_for = New Global.System.Data.DataColumn("header_designed_for", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnheader_designed_for)
            Me.columnheader_benefit_multiplier = New Global.System.Data.DataColumn("header_benefit_multiplier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnheader_benefit_multiplier)
            Me.columnheader_nursing_home_mdb = New Global.System.Data.DataColumn("header_nursing_home_mdb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnheader_nursing_home_mdb)
            Me.columnheader_rate_class = New Global.System.Data.DataColumn("header_rate_class", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnheader_rate_class)
            Me.columnheader_elimination_period = New Global.System.Data.DataColumn("header_elimination_period", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnheader_elimination_period)
            Me.columnheader_inflation_protection = New Global.System.Data.DataColumn("header_inflation_protection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnheader_inflation_protection)
            Me.columnheader_mode = New Global.System.Data.DataColumn("header_mode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnheader_mode)
            Me.columnreport_title = New Global.System.Data.DataColumn("report_title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreport_title)
            Me.columnyears_paid_header = New Global.System.Data.DataColumn("years_paid_header", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyears_paid_header)
            Me.columnannualized_premium_header = New Global.System.Data.DataColumn("annualized_premium_header", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnannualized_premium_header)
            Me.columnfuture_daily_benefit_header = New Global.System.Data.DataColumn("future_daily_benefit_header", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfuture_daily_benefit_header)
            Me.columndays_to_recover_header = New Global.System.Data.DataColumn("days_to_recover_header", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndays_to_recover_header)
            Me.columnyears = New Global.System.Data.DataColumn("years", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyears)
            Me.columnannualized_premium = New Global.System.Data.DataColumn("annualized_premium", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnannualized_premium)
            Me.columnfuture_daily_benefit = New Global.System.Data.DataColumn("future_daily_benefit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfuture_daily_benefit)
            Me.columndays_to_recover = New Global.System.Data.DataColumn("days_to_recover", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndays_to_recover)
            Me.columnreport_description = New Global.System.Data.DataColumn("report_description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreport_description)
            Me.columnyearsorder = New Global.System.Data.DataColumn("yearsorder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyearsorder)
            Me.columnquoteName = New Global.System.Data.DataColumn("quoteName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnquoteName)
            Me.columnheader_designed_for.DefaultValue = CType("Designed for:", String)
            Me.columnheader_benefit_multiplier.DefaultValue = CType("Benefit Multiplier:", String)
            Me.columnheader_nursing_home_mdb.DefaultValue = CType("Nursing Home Daily Benefit:", String)
            Me.columnheader_rate_class.DefaultValue = CType("Rate Classification:", String)
            Me.columnheader_elimination_period.DefaultValue = CType("Elimination Period:", String)
            Me.columnheader_inflation_protection.DefaultValue = CType("Inflation Protection:", String)
            Me.columnheader_mode.DefaultValue = CType("Mode:", String)
            Me.columnreport_title.DefaultValue = CType("Break Even Analysis", String)
            Me.columnyears_paid_header.DefaultValue = CType("Years Premium Paid", String)
            Me.columnannualized_premium_header.DefaultValue = CType("Annualized Premium", String)
            Me.columnfuture_daily_benefit_header.DefaultValue = CType("Future Daily Benefit / Cost of Care", String)
            Me.columndays_to_recover_header.DefaultValue = CType("Days on Claim to Recover Premiums Paid", String)
            Me.columnreport_description.AllowDBNull = false
            Me.columnyearsorder.AllowDBNull = false
            Me.columnyearsorder.DefaultValue = CType(0,Integer)
            Me.columnquoteName.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewbreakEvenRow() As breakEvenRow
            Return CType(Me.NewRow,breakEvenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New breakEvenRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(breakEvenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.breakEvenRowChangedEvent) Is Nothing) Then
                RaiseEvent breakEvenRowChanged(Me, New breakEvenRowChangeEvent(CType(e.Row,breakEvenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.breakEvenRowChangingEvent) Is Nothing) Then
                RaiseEvent breakEvenRowChanging(Me, New breakEvenRowChangeEvent(CType(e.Row,breakEvenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.breakEvenRowDeletedEvent) Is Nothing) Then
                RaiseEvent breakEvenRowDeleted(Me, New breakEvenRowChangeEvent(CType(e.Row,breakEvenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.breakEvenRowDeletingEvent) Is Nothing) Then
                RaiseEvent breakEvenRowDeleting(Me, New breakEvenRowChangeEvent(CType(e.Row,breakEvenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovebreakEvenRow(ByVal row As breakEvenRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsOneQuote = New dsOneQuote()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "breakEvenDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class quotePageRow
        Inherits Global.System.Data.DataRow
        
        Private tablequotePage As quotePageDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablequotePage = CType(Me.Table,quotePageDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property show_client_2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.show_client_2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'show_client_2' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.show_client_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property show_all_modes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.show_all_modesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'show_all_modes' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.show_all_modesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property show_future_values_client_1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.show_future_values_client_1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'show_future_values_client_1' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.show_future_values_client_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property show_future_values_client_2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.show_future_values_client_2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'show_future_values_client_2' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.show_future_values_client_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_first_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_first_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_first_name' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_first_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_2_first_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_2_first_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_first_name' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_first_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_1_name_and_age() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_1_name_and_ageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_name_and_age' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_name_and_ageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_2_name_and_age() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.client_2_name_and_ageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_name_and_age' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_name_and_ageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property designed_for() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.designed_forColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'designed_for' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.designed_forColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property disclaimer_footer_1() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.disclaimer_footer_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'disclaimer_footer_1' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.disclaimer_footer_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property disclaimer_footer_2() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.disclaimer_footer_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'disclaimer_footer_2' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.disclaimer_footer_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property underwritten_by() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.underwritten_byColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'underwritten_by' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.underwritten_byColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_benefit_multiplier() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_benefit_multiplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_benefit_multiplier' in table 'quotePage' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_benefit_multiplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_nursing_home_mdb() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_nursing_home_mdbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_nursing_home_mdb' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_nursing_home_mdbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_rate_class() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_rate_classColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_rate_class' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_rate_classColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_elimination_period() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_elimination_periodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_elimination_period' in table 'quotePage' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_elimination_periodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_inflation_protection() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_inflation_protectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_inflation_protection' in table 'quotePage' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_inflation_protectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_maximum_lifetime() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_maximum_lifetimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_maximum_lifetime' in table 'quotePage' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_maximum_lifetimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_assisted_living() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_assisted_livingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_assisted_living' in table 'quotePage' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_assisted_livingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_professional_services() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_professional_servicesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_professional_services' in table 'quotePage' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_professional_servicesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_basic_services() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_basic_servicesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_basic_services' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_basic_servicesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_monthly_home_health_care() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_monthly_home_health_careColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_monthly_home_health_care' in table 'quotePage' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_monthly_home_health_careColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_waiver_of_elimination() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_waiver_of_eliminationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_waiver_of_elimination' in table 'quotePage' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_waiver_of_eliminationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_spouse_shared() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_spouse_sharedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_spouse_shared' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_spouse_sharedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_spouse_security() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_spouse_securityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_spouse_security' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_spouse_securityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_spouse_waiver() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_spouse_waiverColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_spouse_waiver' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_spouse_waiverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_rate_guarantee() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_rate_guaranteeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_rate_guarantee' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_rate_guaranteeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_restoration() As String
            Get
                Try 
                    Return CType(Me(Me.tablequotePage.header_restorationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_restoration' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.header_restorationColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
