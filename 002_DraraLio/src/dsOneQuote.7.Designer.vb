Option Strict Off
Option Explicit On

Partial Public Class dsOneQuote
    Inherits Global.System.Data.DataSet
    
    Partial Public Class mainDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnlogo = New Global.System.Data.DataColumn("logo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlogo)
            Me.columnagent_name_and_number = New Global.System.Data.DataColumn("agent_name_and_number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnagent_name_and_number)
            Me.columnproduct = New Global.System.Data.DataColumn("product", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproduct)
            Me.columndescription = New Global.System.Data.DataColumn("description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescription)
            Me.columnunderwritten_by = New Global.System.Data.DataColumn("underwritten_by", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunderwritten_by)
            Me.columnuoo_form_number = New Global.System.Data.DataColumn("drarino_form_number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuoo_form_number)
            Me.columndisclaimer_general = New Global.System.Data.DataColumn("disclaimer_general", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndisclaimer_general)
            Me.columnsoftware_version = New Global.System.Data.DataColumn("software_version", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsoftware_version)
            Me.columnpolicy_form = New Global.System.Data.DataColumn("policy_form", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpolicy_form)
            Me.columnstate = New Global.System.Data.DataColumn("state", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstate)
            Me.column_date = New Global.System.Data.DataColumn("date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_date)
            Me.columnquoteName = New Global.System.Data.DataColumn("quoteName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnquoteName)
            Me.columnquote_id = New Global.System.Data.DataColumn("quote_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnquote_id)
            Me.columnproduct.DefaultValue = CType("Assured Solutions",String)
            Me.columndescription.DefaultValue = CType("Tax Qualified Long-Term Care Insurance",String)
            Me.columnunderwritten_by.DefaultValue = CType("Underwritten by Example Carrier Corp. – 100 Sample Way – "& _ 
                    "Anytown, ST  00000",String)
            Me.columndisclaimer_general.DefaultValue = CType("This is a proposal, not an offer, and is subject to regular underwriting.  This policy"& _ 
                    " may not cover all of the costs associated with long-term care incurred by you d"& _ 
                    "uring the period of coverage.  Please carefully review the accompanying outline "& _ 
                    "of coverage for a full description of policy benefits and policy limitations and"& _ 
                    " exclusions.",String)
            Me.columnquoteName.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewmainRow() As mainRow
            Return CType(Me.NewRow,mainRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New mainRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(mainRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.mainRowChangedEvent) Is Nothing) Then
                RaiseEvent mainRowChanged(Me, New mainRowChangeEvent(CType(e.Row,mainRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.mainRowChangingEvent) Is Nothing) Then
                RaiseEvent mainRowChanging(Me, New mainRowChangeEvent(CType(e.Row,mainRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.mainRowDeletedEvent) Is Nothing) Then
                RaiseEvent mainRowDeleted(Me, New mainRowChangeEvent(CType(e.Row,mainRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.mainRowDeletingEvent) Is Nothing) Then
                RaiseEvent mainRowDeleting(Me, New mainRowChangeEvent(CType(e.Row,mainRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovemainRow(ByVal row As mainRow)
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
            attribute2.FixedValue = "mainDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class alternateInflationDataTable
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
        
        Private columndisclaimer As Global.System.Data.DataColumn
        
        Private columninflation_protection_theader As Global.System.Data.DataColumn
        
        Private columnbenefit_multiplier_theader As Global.System.Data.DataColumn
        
        Private columnelimination_period_theader_1 As Global.System.Data.DataColumn
        
        Private columnelimination_period_theader_2 As Global.System.Data.DataColumn
        
        Private columnelimination_period_theader_3 As Global.System.Data.DataColumn
        
        Private columnelimination_period_theader_4 As Global.System.Data.DataColumn
        
        Private columnelimination_period_theader_5 As Global.System.Data.DataColumn
        
        Private columnelimination_period_theader_6 As Global.System.Data.DataColumn
        
        Private columninflation_protection_value As Global.System.Data.DataColumn
        
        Private columnbenefit_multiplier_value As Global.System.Data.DataColumn
        
        Private columnpremium_1 As Global.System.Data.DataColumn
        
        Private columnpremium_2 As Global.System.Data.DataColumn
        
        Private columnpremium_3 As Global.System.Data.DataColumn
        
        Private columnpremium_4 As Global.System.Data.DataColumn
        
        Private columnpremium_5 As Global.System.Data.DataColumn
        
        Private columnpremium_6 As Global.System.Data.DataColumn
        
        Private columnsame_as_quote As Global.System.Data.DataColumn
        
        Private columninflationorder As Global.System.Data.DataColumn
        
        Private columnmultiplierorder As Global.System.Data.DataColumn
        
        Private columnquoteName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "alternateInflation"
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
        Public ReadOnly Property disclaimerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndisclaimer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property inflation_protection_theaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninflation_protection_theader
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property benefit_multiplier_theaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbenefit_multiplier_theader
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property elimination_period_theader_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnelimination_period_theader_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property elimination_period_theader_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnelimination_period_theader_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property elimination_period_theader_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnelimination_period_theader_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property elimination_period_theader_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnelimination_period_theader_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property elimination_period_theader_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnelimination_period_theader_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property elimination_period_theader_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnelimination_period_theader_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property inflation_protection_valueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninflation_protection_value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property benefit_multiplier_valueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbenefit_multiplier_value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property premium_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpremium_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property premium_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpremium_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property premium_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpremium_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property premium_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpremium_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property premium_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpremium_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property premium_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpremium_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property same_as_quoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsame_as_quote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property inflationorderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninflationorder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property multiplierorderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmultiplierorder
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As alternateInflationRow
            Get
                Return CType(Me.Rows(index),alternateInflationRow)
            End Get
        End Property
        
        Public Event alternateInflationRowChanging As alternateInflationRowChangeEventHandler
        
        Public Event alternateInflationRowChanged As alternateInflationRowChangeEventHandler
        
        Public Event alternateInflationRowDeleting As alternateInflationRowChangeEventHandler
        
        Public Event alternateInflationRowDeleted As alternateInflationRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddalternateInflationRow(ByVal row As alternateInflationRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddalternateInflationRow( _
                    ByVal header_designed_for As String,  _
                    ByVal header_benefit_multiplier As String,  _
                    ByVal header_nursing_home_mdb As String,  _
                    ByVal header_rate_class As String,  _
                    ByVal header_elimination_period As String,  _
                    ByVal header_inflation_protection As String,  _
                    ByVal header_mode As String,  _
                    ByVal report_title As String,  _
                    ByVal disclaimer As String,  _
                    ByVal inflation_protection_theader As String,  _
                    ByVal benefit_multiplier_theader As String,  _
                    ByVal elimination_period_theader_1 As String,  _
                    ByVal elimination_period_theader_2 As String,  _
                    ByVal elimination_period_theader_3 As String,  _
                    ByVal elimination_period_theader_4 As String,  _
                    ByVal elimination_period_theader_5 As String,  _
                    ByVal elimination_period_theader_6 As String,  _
                    ByVal inflation_protection_value As String,  _
                    ByVal benefit_multiplier_value As String,  _
                    ByVal premium_1 As String,  _
                    ByVal premium_2 As String,  _
                    ByVal premium_3 As String,  _
                    ByVal premium_4 As String,  _
                    ByVal premium_5 As String,  _
                    ByVal premium_6 As String,  _
                    ByVal same_as_quote As Integer,  _
                    ByVal inflationorder As Integer,  _
                    ByVal multiplierorder As Integer,  _
                    ByVal quoteName As String) As alternateInflationRow
            Dim rowalternateInflationRow As alternateInflationRow = CType(Me.NewRow,alternateInflationRow)
            Dim columnValuesArray() As Object = New Object() {header_designed_for, header_benefit_multiplier, header_nursing_home_mdb, header_rate_class, header_elimination_period, header_inflation_protection, header_mode, report_title, disclaimer, inflation_protection_theader, benefit_multiplier_theader, elimination_period_theader_1, elimination_period_theader_2, elimination_period_theader_3, elimination_period_theader_4, elimination_period_theader_5, elimination_period_theader_6, inflation_protection_value, benefit_multiplier_value, premium_1, premium_2, premium_3, premium_4, premium_5, premium_6, same_as_quote, inflationorder, multiplierorder, quoteName}
            rowalternateInflationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowalternateInflationRow)
            Return rowalternateInflationRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As alternateInflationDataTable = CType(MyBase.Clone,alternateInflationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New alternateInflationDataTable()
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
            Me.columndisclaimer = MyBase.Columns("disclaimer")
            Me.columninflation_protection_theader = MyBase.Columns("inflation_protection_theader")
            Me.columnbenefit_multiplier_theader = MyBase.Columns("benefit_multiplier_theader")
            Me.columnelimination_period_theader_1 = MyBase.Columns("elimination_period_theader_1")
            Me.columnelimination_period_theader_2 = MyBase.Columns("elimination_period_theader_2")
            Me.columnelimination_period_theader_3 = MyBase.Columns("elimination_period_theader_3")
            Me.columnelimination_period_theader_4 = MyBase.Columns("elimination_period_theader_4")
            Me.columnelimination_period_theader_5 = MyBase.Columns("elimination_period_theader_5")
            Me.columnelimination_period_theader_6 = MyBase.Columns("elimination_period_theader_6")
            Me.columninflation_protection_value = MyBase.Columns("inflation_protection_value")
            Me.columnbenefit_multiplier_value = MyBase.Columns("benefit_multiplier_value")
            Me.columnpremium_1 = MyBase.Columns("premium_1")
            Me.columnpremium_2 = MyBase.Columns("premium_2")
            Me.columnpremium_3 = MyBase.Columns("premium_3")
            Me.columnpremium_4 = MyBase.Columns("premium_4")
            Me.columnpremium_5 = MyBase.Columns("premium_5")
            Me.columnpremium_6 = MyBase.Columns("premium_6")
            Me.columnsame_as_quote = MyBase.Columns("same_as_quote")
            Me.columninflationorder = MyBase.Columns("inflationorder")
            Me.columnmultiplierorder = MyBase.Columns("multiplierorder")
            Me.columnquoteName = MyBase.Columns("quoteName")
        End Sub
        
    End Class
    
End Class
