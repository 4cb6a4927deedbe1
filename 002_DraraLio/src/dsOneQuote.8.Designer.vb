Option Strict Off
Option Explicit On

Partial Public Class dsOneQuote
    Inherits Global.System.Data.DataSet
    
    Partial Public Class alternateInflationDataTable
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
            Me.columndisclaimer = New Global.System.Data.DataColumn("disclaimer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndisclaimer)
            Me.columninflation_protection_theader = New Global.System.Data.DataColumn("inflation_protection_theader", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninflation_protection_theader)
            Me.columnbenefit_multiplier_theader = New Global.System.Data.DataColumn("benefit_multiplier_theader", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbenefit_multiplier_theader)
            Me.columnelimination_period_theader_1 = New Global.System.Data.DataColumn("elimination_period_theader_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnelimination_period_theader_1)
            Me.columnelimination_period_theader_2 = New Global.System.Data.DataColumn("elimination_period_theader_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnelimination_period_theader_2)
            Me.columnelimination_period_theader_3 = New Global.System.Data.DataColumn("elimination_period_theader_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnelimination_period_theader_3)
            Me.columnelimination_period_theader_4 = New Global.System.Data.DataColumn("elimination_period_theader_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnelimination_period_theader_4)
            Me.columnelimination_period_theader_5 = New Global.System.Data.DataColumn("elimination_period_theader_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnelimination_period_theader_5)
            Me.columnelimination_period_theader_6 = New Global.System.Data.DataColumn("elimination_period_theader_6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnelimination_period_theader_6)
            Me.columninflation_protection_value = New Global.System.Data.DataColumn("inflation_protection_value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninflation_protection_value)
            Me.columnbenefit_multiplier_value = New Global.System.Data.DataColumn("benefit_multiplier_value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbenefit_multiplier_value)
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
            Me.columnsame_as_quote = New Global.System.Data.DataColumn("same_as_quote", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsame_as_quote)
            Me.columninflationorder = New Global.System.Data.DataColumn("inflationorder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninflationorder)
            Me.columnmultiplierorder = New Global.System.Data.DataColumn("multiplierorder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmultiplierorder)
            Me.columnquoteName = New Global.System.Data.DataColumn("quoteName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnquoteName)
            Me.columnheader_designed_for.DefaultValue = CType("Designed for:",String)
            Me.columnheader_benefit_multiplier.DefaultValue = CType("Benefit Multiplier:",String)
            Me.columnheader_nursing_home_mdb.DefaultValue = CType("Nursing Home Daily Benefit:",String)
            Me.columnheader_rate_class.DefaultValue = CType("Rate Classification:",String)
            Me.columnheader_elimination_period.DefaultValue = CType("Elimination Period:",String)
            Me.columnheader_inflation_protection.DefaultValue = CType("Inflation Protection:",String)
            Me.columnheader_mode.DefaultValue = CType("Mode:",String)
            Me.columnreport_title.DefaultValue = CType("Alternate Inflation Protection Options",String)
            Me.columndisclaimer.DefaultValue = CType("The premiums above are based on the coverage illustrated on the first page of this quote"& _ 
                    ".",String)
            Me.columninflation_protection_theader.DefaultValue = CType("Inflation Protection",String)
            Me.columnsame_as_quote.AllowDBNull = false
            Me.columnsame_as_quote.DefaultValue = CType(0,Integer)
            Me.columninflationorder.AllowDBNull = false
            Me.columninflationorder.DefaultValue = CType(0,Integer)
            Me.columnmultiplierorder.AllowDBNull = false
            Me.columnmultiplierorder.DefaultValue = CType(0,Integer)
            Me.columnquoteName.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewalternateInflationRow() As alternateInflationRow
            Return CType(Me.NewRow,alternateInflationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New alternateInflationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(alternateInflationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.alternateInflationRowChangedEvent) Is Nothing) Then
                RaiseEvent alternateInflationRowChanged(Me, New alternateInflationRowChangeEvent(CType(e.Row,alternateInflationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.alternateInflationRowChangingEvent) Is Nothing) Then
                RaiseEvent alternateInflationRowChanging(Me, New alternateInflationRowChangeEvent(CType(e.Row,alternateInflationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.alternateInflationRowDeletedEvent) Is Nothing) Then
                RaiseEvent alternateInflationRowDeleted(Me, New alternateInflationRowChangeEvent(CType(e.Row,alternateInflationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.alternateInflationRowDeletingEvent) Is Nothing) Then
                RaiseEvent alternateInflationRowDeleting(Me, New alternateInflationRowChangeEvent(CType(e.Row,alternateInflationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovealternateInflationRow(ByVal row As alternateInflationRow)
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
            attribute2.FixedValue = "alternateInflationDataTable"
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
    Partial Public Class alternateAlfDataTable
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
        
        Private columnhhc_theader As Global.System.Data.DataColumn
        
        Private columnalf_theader As Global.System.Data.DataColumn
        
        Private columnbenefit_multiplier_theader As Global.System.Data.DataColumn
        
        Private columnbenefit_multiplier_theader_1 As Global.System.Data.DataColumn
        
        Private columnbenefit_multiplier_theader_2 As Global.System.Data.DataColumn
        
        Private columnbenefit_multiplier_theader_3 As Global.System.Data.DataColumn
        
        Private columnbenefit_multiplier_theader_4 As Global.System.Data.DataColumn
        
        Private columnbenefit_multiplier_theader_5 As Global.System.Data.DataColumn
        
        Private columnbenefit_multiplier_theader_6 As Global.System.Data.DataColumn
        
        Private columnbenefit_multiplier_theader_7 As Global.System.Data.DataColumn
        
        Private columnhhc_value As Global.System.Data.DataColumn
        
        Private columnalf_value As Global.System.Data.DataColumn
        
        Private columnpremium_1 As Global.System.Data.DataColumn
        
        Private columnpremium_2 As Global.System.Data.DataColumn
        
        Private columnpremium_3 As Global.System.Data.DataColumn
        
        Private columnpremium_4 As Global.System.Data.DataColumn
        
        Private columnpremium_5 As Global.System.Data.DataColumn
        
        Private columnpremium_6 As Global.System.Data.DataColumn
        
        Private columnpremium_7 As Global.System.Data.DataColumn
        
        Private columnsame_as_quote As Global.System.Data.DataColumn
        
        Private columnhhcorder As Global.System.Data.DataColumn
        
        Private columnalforder As Global.System.Data.DataColumn
        
        Private columnquoteName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "alternateAlf"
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
        Public ReadOnly Property hhc_theaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhhc_theader
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property alf_theaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalf_theader
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property benefit_multiplier_theaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbenefit_multiplier_theader
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property benefit_multiplier_theader_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbenefit_multiplier_theader_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property benefit_multiplier_theader_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbenefit_multiplier_theader_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property benefit_multiplier_theader_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbenefit_multiplier_theader_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property benefit_multiplier_theader_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbenefit_multiplier_theader_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property benefit_multiplier_theader_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbenefit_multiplier_theader_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property benefit_multiplier_theader_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbenefit_multiplier_theader_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property benefit_multiplier_theader_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbenefit_multiplier_theader_7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hhc_valueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhhc_value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property alf_valueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalf_value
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
        Public ReadOnly Property premium_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpremium_7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property same_as_quoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsame_as_quote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hhcorderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhhcorder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property alforderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalforder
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As alternateAlfRow
            Get
                Return CType(Me.Rows(index),alternateAlfRow)
            End Get
        End Property
        
        Public Event alternateAlfRowChanging As alternateAlfRowChangeEventHandler
        
        Public Event alternateAlfRowChanged As alternateAlfRowChangeEventHandler
        
        Public Event alternateAlfRowDeleting As alternateAlfRowChangeEventHandler
        
        Public Event alternateAlfRowDeleted As alternateAlfRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddalternateAlfRow(ByVal row As alternateAlfRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddalternateAlfRow( _
                    ByVal header_designed_for As String,  _
                    ByVal header_benefit_multiplier As String,  _
                    ByVal header_nursing_home_mdb As String,  _
                    ByVal header_rate_class As String,  _
                    ByVal header_elimination_period As String,  _
                    ByVal header_inflation_protection As String,  _
                    ByVal header_mode As String,  _
                    ByVal report_title As String,  _
                    ByVal disclaimer As String,  _
                    ByVal hhc_theader As String,  _
                    ByVal alf_theader As String,  _
                    ByVal benefit_multiplier_theader As String,  _
                    ByVal benefit_multiplier_theader_1 As String,  _
                    ByVal benefit_multiplier_theader_2 As String,  _
                    ByVal benefit_multiplier_theader_3 As String,  _
                    ByVal benefit_multiplier_theader_4 As String,  _
                    ByVal benefit_multiplier_theader_5 As String,  _
                    ByVal benefit_multiplier_theader_6 As String,  _
                    ByVal benefit_multiplier_theader_7 As String,  _
                    ByVal hhc_value As String,  _
                    ByVal alf_value As String,  _
                    ByVal premium_1 As String,  _
                    ByVal premium_2 As String,  _
                    ByVal premium_3 As String,  _
                    ByVal premium_4 As String,  _
                    ByVal premium_5 As String,  _
                    ByVal premium_6 As String,  _
                    ByVal premium_7 As String,  _
                    ByVal same_as_quote As Integer,  _
                    ByVal hhcorder As Integer,  _
                    ByVal alforder As Integer,  _
                    ByVal quoteName As String) As alternateAlfRow
            Dim rowalternateAlfRow As alternateAlfRow = CType(Me.NewRow,alternateAlfRow)
            Dim columnValuesArray() As Object = New Object() {header_designed_for, header_benefit_multiplier, header_nursing_home_mdb, header_rate_class, header_elimination_period, header_inflation_protection, header_mode, report_title, disclaimer, hhc_theader, alf_theader, benefit_multiplier_theader, benefit_multiplier_theader_1, benefit_multiplier_theader_2, benefit_multiplier_theader_3, benefit_multiplier_theader_4, benefit_multiplier_theader_5, benefit_multiplier_theader_6, benefit_multiplier_theader_7, hhc_value, alf_value, premium_1, premium_2, premium_3, premium_4, premium_5, premium_6, premium_7, same_as_quote, hhcorder, alforder, quoteName}
            rowalternateAlfRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowalternateAlfRow)
            Return rowalternateAlfRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As alternateAlfDataTable = CType(MyBase.Clone,alternateAlfDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New alternateAlfDataTable()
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
            Me.columnhhc_theader = MyBase.Columns("hhc_theader")
            Me.columnalf_theader = MyBase.Columns("alf_theader")
            Me.columnbenefit_multiplier_theader = MyBase.Columns("benefit_multiplier_theader")
            Me.columnbenefit_multiplier_theader_1 = MyBase.Columns("benefit_multiplier_theader_1")
            Me.columnbenefit_multiplier_theader_2 = MyBase.Columns("benefit_multiplier_theader_2")
            Me.columnbenefit_multiplier_theader_3 = MyBase.Columns("benefit_multiplier_theader_3")
            Me.columnbenefit_multiplier_theader_4 = MyBase.Columns("benefit_multiplier_theader_4")
            Me.columnbenefit_multiplier_theader_5 = MyBase.Columns("benefit_multiplier_theader_5")
            Me.columnbenefit_multiplier_theader_6 = MyBase.Columns("benefit_multiplier_theader_6")
            Me.columnbenefit_multiplier_theader_7 = MyBase.Columns("benefit_multiplier_theader_7")
            Me.columnhhc_value = MyBase.Columns("hhc_value")
            Me.columnalf_value = MyBase.Columns("alf_value")
            Me.columnpremium_1 = MyBase.Columns("premium_1")
            Me.columnpremium_2 = MyBase.Columns("premium_2")
            Me.columnpremium_3 = MyBase.Columns("premium_3")
            Me.columnpremium_4 = MyBase.Columns("premium_4")
            Me.columnpremium_5 = MyBase.Columns("premium_5")
            Me.columnpremium_6 = MyBase.Columns("premium_6")
            Me.columnpremium_7 = MyBase.Columns("premium_7")
            Me.columnsame_as_quote = MyBase.Columns("same_as_quote")
            Me.columnhhcorder = MyBase.Columns("hhcorder")
            Me.columnalforder = MyBase.Columns("alforder")
            Me.columnquoteName = MyBase.Columns("quoteName")
        End Sub
        
    End Class
    
End Class
