Option Strict Off
Option Explicit On

Partial Public Class dsOneQuote
    Inherits Global.System.Data.DataSet
    
    Partial Public Class inflationProjectionDataTable
        Inherits Global.System.Data.DataTable
        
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
            Me.columnnursing_home_header = New Global.System.Data.DataColumn("nursing_home_header", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnursing_home_header)
            Me.columninflation_protection_header_1 = New Global.System.Data.DataColumn("inflation_protection_header_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninflation_protection_header_1)
            Me.columninflation_protection_header_2 = New Global.System.Data.DataColumn("inflation_protection_header_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninflation_protection_header_2)
            Me.columninflation_protection_header_3 = New Global.System.Data.DataColumn("inflation_protection_header_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninflation_protection_header_3)
            Me.columninflation_protection_header_4 = New Global.System.Data.DataColumn("inflation_protection_header_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninflation_protection_header_4)
            Me.columninflation_protection_header_5 = New Global.System.Data.DataColumn("inflation_protection_header_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninflation_protection_header_5)
            Me.columninflation_protection_header_6 = New Global.System.Data.DataColumn("inflation_protection_header_6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninflation_protection_header_6)
            Me.columninflation_protection_header_7 = New Global.System.Data.DataColumn("inflation_protection_header_7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninflation_protection_header_7)
            Me.columninflation_protection_header_8 = New Global.System.Data.DataColumn("inflation_protection_header_8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninflation_protection_header_8)
            Me.columnyears = New Global.System.Data.DataColumn("years", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyears)
            Me.columnpremium_1 = New Global.System.Data.DataColumn("premium_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpremium_1)
            Me.columnpremium_2 = New Global.System.Data.DataColumn("premium_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpremium_2)
            Me.columnpremium_3 = New Global.System.Data.DataColumn("premium_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpremium_3)
            Me.columnpremium_4 = New Global.System.Data.DataColumn("premium_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpremium_4)
            Me.columnpremium_5 = New Global.System.Data.DataColumn("premium_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpremium_5)
            Me.columnpremium_6 = New Global.System.Data.DataColumn("premium_6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpremium_6)
            Me.columnpremium_7 = New Global.System.Data.DataColumn("premium_7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpremium_7)
            Me.columnpremium_8 = New Global.System.Data.DataColumn("premium_8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpremium_8)
            Me.columnsame_as_quote = New Global.System.Data.DataColumn("same_as_quote", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsame_as_quote)
            Me.columnnursinghomeorder = New Global.System.Data.DataColumn("nursinghomeorder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnursinghomeorder)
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
            Me.columnreport_title.DefaultValue = CType("Inflation Protection Comparison", String)
            Me.columnsame_as_quote.AllowDBNull = false
            Me.columnsame_as_quote.DefaultValue = CType(0,Integer)
            Me.columnnursinghomeorder.AllowDBNull = false
            Me.columnnursinghomeorder.DefaultValue = CType(0,Integer)
            Me.columnyearsorder.AllowDBNull = false
            Me.columnyearsorder.DefaultValue = CType(0,Integer)
            Me.columnquoteName.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewinflationProjectionRow() As inflationProjectionRow
            Return CType(Me.NewRow,inflationProjectionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New inflationProjectionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(inflationProjectionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.inflationProjectionRowChangedEvent) Is Nothing) Then
                RaiseEvent inflationProjectionRowChanged(Me, New inflationProjectionRowChangeEvent(CType(e.Row,inflationProjectionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.inflationProjectionRowChangingEvent) Is Nothing) Then
                RaiseEvent inflationProjectionRowChanging(Me, New inflationProjectionRowChangeEvent(CType(e.Row,inflationProjectionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.inflationProjectionRowDeletedEvent) Is Nothing) Then
                RaiseEvent inflationProjectionRowDeleted(Me, New inflationProjectionRowChangeEvent(CType(e.Row,inflationProjectionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.inflationProjectionRowDeletingEvent) Is Nothing) Then
                RaiseEvent inflationProjectionRowDeleting(Me, New inflationProjectionRowChangeEvent(CType(e.Row,inflationProjectionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveinflationProjectionRow(ByVal row As inflationProjectionRow)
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
            attribute2.FixedValue = "inflationProjectionDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class costOfWaitingDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnheader_designed_for As Global.System.Data.DataColumn
        
        Private columnheader_benefit_multiplier As Global.System.Data.DataColumn
        
        Private columnheader_nursing_home_mdb As Global.System.Data.DataColumn
        
        Private columnheader_rate_class As Global.System.Data.DataColumn
        
        Private columnheader_elimination_period As Global.System.Data.DataColumn
        
        Private columnheader_inflation_protection As Global.System.Data.DataColumn
        
        Private columnheader_mode As Global.System.Data.DataColumn
        
        Private columnreport_title As Global.System.Data.DataColumn
        
        Private columnreport_description As Global.System.Data.DataColumn
        
        Private columndisclaimer As Global.System.Data.DataColumn
        
        Private columnrate_class_a_header As Global.System.Data.DataColumn
        
        Private columnrate_class_b_header As Global.System.Data.DataColumn
        
        Private columnyears_header As Global.System.Data.DataColumn
        
        Private columnage_header As Global.System.Data.DataColumn
        
        Private columnnursing_home_mdb_header As Global.System.Data.DataColumn
        
        Private columnannual_premium_header As Global.System.Data.DataColumn
        
        Private columntotal85_premium_header As Global.System.Data.DataColumn
        
        Private columncost_of_waiting_header As Global.System.Data.DataColumn
        
        Private columnyears As Global.System.Data.DataColumn
        
        Private columnage As Global.System.Data.DataColumn
        
        Private columnnursing_home_mdb_value As Global.System.Data.DataColumn
        
        Private columnrate_class_a_annual_premium_value As Global.System.Data.DataColumn
        
        Private columnrate_class_a_total85_premium_value As Global.System.Data.DataColumn
        
        Private columnrate_class_a_cost_of_waiting_value As Global.System.Data.DataColumn
        
        Private columnrate_class_b_annual_premium_value As Global.System.Data.DataColumn
        
        Private columnrate_class_b_total85_premium_value As Global.System.Data.DataColumn
        
        Private columnrate_class_b_cost_of_waiting_value As Global.System.Data.DataColumn
        
        Private columndisclaimer_1_text As Global.System.Data.DataColumn
        
        Private columndisclaimer_2_text As Global.System.Data.DataColumn
        
        Private columndisclaimer_3_text As Global.System.Data.DataColumn
        
        Private columndisclaimer_4_text As Global.System.Data.DataColumn
        
        Private columntheorder As Global.System.Data.DataColumn
        
        Private columnquoteName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "costOfWaiting"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_designed_forColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_designed_for
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_benefit_multiplierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_benefit_multiplier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_nursing_home_mdbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_nursing_home_mdb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_rate_classColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_rate_class
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_elimination_periodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_elimination_period
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_inflation_protectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_inflation_protection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_modeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_mode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property report_titleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreport_title
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property report_descriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreport_description
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property disclaimerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndisclaimer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rate_class_a_headerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrate_class_a_header
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rate_class_b_headerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrate_class_b_header
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property years_headerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnyears_header
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property age_headerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnage_header
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nursing_home_mdb_headerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnursing_home_mdb_header
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property annual_premium_headerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnannual_premium_header
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property total85_premium_headerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal85_premium_header
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cost_of_waiting_headerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncost_of_waiting_header
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property yearsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnyears
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nursing_home_mdb_valueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnursing_home_mdb_value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rate_class_a_annual_premium_valueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrate_class_a_annual_premium_value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rate_class_a_total85_premium_valueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrate_class_a_total85_premium_value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rate_class_a_cost_of_waiting_valueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrate_class_a_cost_of_waiting_value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rate_class_b_annual_premium_valueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrate_class_b_annual_premium_value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rate_class_b_total85_premium_valueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrate_class_b_total85_premium_value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rate_class_b_cost_of_waiting_valueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrate_class_b_cost_of_waiting_value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property disclaimer_1_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndisclaimer_1_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property disclaimer_2_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndisclaimer_2_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property disclaimer_3_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndisclaimer_3_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property disclaimer_4_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndisclaimer_4_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property theorderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntheorder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property quoteNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnquoteName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As costOfWaitingRow
            Get
                Return CType(Me.Rows(index),costOfWaitingRow)
            End Get
        End Property
        
        Public Event costOfWaitingRowChanging As costOfWaitingRowChangeEventHandler
        
        Public Event costOfWaitingRowChanged As costOfWaitingRowChangeEventHandler
        
        Public Event costOfWaitingRowDeleting As costOfWaitingRowChangeEventHandler
        
        Public Event costOfWaitingRowDeleted As costOfWaitingRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddcostOfWaitingRow(ByVal row As costOfWaitingRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddcostOfWaitingRow( _
                    ByVal header_designed_for As String,  _
                    ByVal header_benefit_multiplier As String,  _
                    ByVal header_nursing_home_mdb As String,  _
                    ByVal header_rate_class As String,  _
                    ByVal header_elimination_period As String,  _
                    ByVal header_inflation_protection As String,  _
                    ByVal header_mode As String,  _
                    ByVal report_title As String,  _
                    ByVal report_description As String,  _
                    ByVal disclaimer As String,  _
                    ByVal rate_class_a_header As String,  _
                    ByVal rate_class_b_header As String,  _
                    ByVal years_header As String,  _
                    ByVal age_header As String,  _
                    ByVal nursing_home_mdb_header As String,  _
                    ByVal annual_premium_header As String,  _
                    ByVal total85_premium_header As String,  _
                    ByVal cost_of_waiting_header As String,  _
                    ByVal years As String,  _
                    ByVal age As String,  _
                    ByVal nursing_home_mdb_value As String,  _
                    ByVal rate_class_a_annual_premium_value As String,  _
                    ByVal rate_class_a_total85_premium_value As String,  _
                    ByVal rate_class_a_cost_of_waiting_value As String,  _
                    ByVal rate_class_b_annual_premium_value As String,  _
                    ByVal rate_class_b_total85_premium_value As String,  _
                    ByVal rate_class_b_cost_of_waiting_value As String,  _
                    ByVal disclaimer_1_text As String,  _
                    ByVal disclaimer_2_text As String,  _
                    ByVal disclaimer_3_text As String,  _
                    ByVal disclaimer_4_text As String,  _
                    ByVal theorder As Integer,  _
                    ByVal quoteName As String) As costOfWaitingRow
            Dim rowcostOfWaitingRow As costOfWaitingRow = CType(Me.NewRow,costOfWaitingRow)
            Dim columnValuesArray() As Object = New Object() {header_designed_for, header_benefit_multiplier, header_nursing_home_mdb, header_rate_class, header_elimination_period, header_inflation_protection, header_mode, report_title, report_description, disclaimer, rate_class_a_header, rate_class_b_header, years_header, age_header, nursing_home_mdb_header, annual_premium_header, total85_premium_header, cost_of_waiting_header, years, age, nursing_home_mdb_value, rate_class_a_annual_premium_value, rate_class_a_total85_premium_value, rate_class_a_cost_of_waiting_value, rate_class_b_annual_premium_value, rate_class_b_total85_premium_value, rate_class_b_cost_of_waiting_value, disclaimer_1_text, disclaimer_2_text, disclaimer_3_text, disclaimer_4_text, theorder, quoteName}
            rowcostOfWaitingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcostOfWaitingRow)
            Return rowcostOfWaitingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As costOfWaitingDataTable = CType(MyBase.Clone,costOfWaitingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New costOfWaitingDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnheader_designed_for = MyBase.Columns("header_designed_for")
            Me.columnheader_benefit_multiplier = MyBase.Columns("header_benefit_multiplier")
            Me.columnheader_nursing_home_mdb = MyBase.Columns("header_nursing_home_mdb")
            Me.columnheader_rate_class = MyBase.Columns("header_rate_class")
            Me.columnheader_elimination_period = MyBase.Columns("header_elimination_period")
            Me.columnheader_inflation_protection = MyBase.Columns("header_inflation_protection")
            Me.columnheader_mode = MyBase.Columns("header_mode")
            Me.columnreport_title = MyBase.Columns("report_title")
            Me.columnreport_description = MyBase.Columns("report_description")
            Me.columndisclaimer = MyBase.Columns("disclaimer")
            Me.columnrate_class_a_header = MyBase.Columns("rate_class_a_header")
            Me.columnrate_class_b_header = MyBase.Columns("rate_class_b_header")
            Me.columnyears_header = MyBase.Columns("years_header")
            Me.columnage_header = MyBase.Columns("age_header")
            Me.columnnursing_home_mdb_header = MyBase.Columns("nursing_home_mdb_header")
            Me.columnannual_premium_header = MyBase.Columns("annual_premium_header")
            Me.columntotal85_premium_header = MyBase.Columns("total85_premium_header")
            Me.columncost_of_waiting_header = MyBase.Columns("cost_of_waiting_header")
            Me.columnyears = MyBase.Columns("years")
            Me.columnage = MyBase.Columns("age")
            Me.columnnursing_home_mdb_value = MyBase.Columns("nursing_home_mdb_value")
            Me.columnrate_class_a_annual_premium_value = MyBase.Columns("rate_class_a_annual_premium_value")
            Me.columnrate_class_a_total85_premium_value = MyBase.Columns("rate_class_a_total85_premium_value")
            Me.columnrate_class_a_cost_of_waiting_value = MyBase.Columns("rate_class_a_cost_of_waiting_value")
            Me.columnrate_class_b_annual_premium_value = MyBase.Columns("rate_class_b_annual_premium_value")
            Me.columnrate_class_b_total85_premium_value = MyBase.Columns("rate_class_b_total85_premium_value")
            Me.columnrate_class_b_cost_of_waiting_value = MyBase.Columns("rate_class_b_cost_of_waiting_value")
            Me.columndisclaimer_1_text = MyBase.Columns("disclaimer_1_text")
            Me.columndisclaimer_2_text = MyBase.Columns("disclaimer_2_text")
            Me.columndisclaimer_3_text = MyBase.Columns("disclaimer_3_text")
            Me.columndisclaimer_4_text = MyBase.Columns("disclaimer_4_text")
            Me.columntheorder = MyBase.Columns("theorder")
            Me.columnquoteName = MyBase.Columns("quoteName")
        End Sub
        
    End Class
    
End Class
