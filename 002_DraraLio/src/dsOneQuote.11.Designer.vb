Option Strict Off
Option Explicit On

Partial Public Class dsOneQuote
    Inherits Global.System.Data.DataSet
    
    Partial Public Class costOfWaitingDataTable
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
            Me.columnreport_description = New Global.System.Data.DataColumn("report_description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreport_description)
            Me.columndisclaimer = New Global.System.Data.DataColumn("disclaimer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndisclaimer)
            Me.columnrate_class_a_header = New Global.System.Data.DataColumn("rate_class_a_header", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrate_class_a_header)
            Me.columnrate_class_b_header = New Global.System.Data.DataColumn("rate_class_b_header", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrate_class_b_header)
            Me.columnyears_header = New Global.System.Data.DataColumn("years_header", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyears_header)
            Me.columnage_header = New Global.System.Data.DataColumn("age_header", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnage_header)
            Me.columnnursing_home_mdb_header = New Global.System.Data.DataColumn("nursing_home_mdb_header", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnursing_home_mdb_header)
            Me.columnannual_premium_header = New Global.System.Data.DataColumn("annual_premium_header", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnannual_premium_header)
            Me.columntotal85_premium_header = New Global.System.Data.DataColumn("total85_premium_header", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal85_premium_header)
            Me.columncost_of_waiting_header = New Global.System.Data.DataColumn("cost_of_waiting_header", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncost_of_waiting_header)
            Me.columnyears = New Global.System.Data.DataColumn("years", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyears)
            Me.columnage = New Global.System.Data.DataColumn("age", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnage)
            Me.columnnursing_home_mdb_value = New Global.System.Data.DataColumn("nursing_home_mdb_value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnursing_home_mdb_value)
            Me.columnrate_class_a_annual_premium_value = New Global.System.Data.DataColumn("rate_class_a_annual_premium_value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrate_class_a_annual_premium_value)
            Me.columnrate_class_a_total85_premium_value = New Global.System.Data.DataColumn("rate_class_a_total85_premium_value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrate_class_a_total85_premium_value)
            Me.columnrate_class_a_cost_of_waiting_value = New Global.System.Data.DataColumn("rate_class_a_cost_of_waiting_value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrate_class_a_cost_of_waiting_value)
            Me.columnrate_class_b_annual_premium_value = New Global.System.Data.DataColumn("rate_class_b_annual_premium_value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrate_class_b_annual_premium_value)
            Me.columnrate_class_b_total85_premium_value = New Global.System.Data.DataColumn("rate_class_b_total85_premium_value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrate_class_b_total85_premium_value)
            Me.columnrate_class_b_cost_of_waiting_value = New Global.System.Data.DataColumn("rate_class_b_cost_of_waiting_value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrate_class_b_cost_of_waiting_value)
            Me.columndisclaimer_1_text = New Global.System.Data.DataColumn("disclaimer_1_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndisclaimer_1_text)
            Me.columndisclaimer_2_text = New Global.System.Data.DataColumn("disclaimer_2_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndisclaimer_2_text)
            Me.columndisclaimer_3_text = New Global.System.Data.DataColumn("disclaimer_3_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndisclaimer_3_text)
            Me.columndisclaimer_4_text = New Global.System.Data.DataColumn("disclaimer_4_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndisclaimer_4_text)
            Me.columntheorder = New Global.System.Data.DataColumn("theorder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntheorder)
            Me.columnquoteName = New Global.System.Data.DataColumn("quoteName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnquoteName)
            Me.columnheader_designed_for.DefaultValue = CType("Designed for:",String)
            Me.columnheader_benefit_multiplier.DefaultValue = CType("Benefit Multiplier:",String)
            Me.columnheader_nursing_home_mdb.DefaultValue = CType("Nursing Home Daily Benefit:",String)
            Me.columnheader_rate_class.DefaultValue = CType("Rate Classification:",String)
            Me.columnheader_elimination_period.DefaultValue = CType("Elimination Period:",String)
            Me.columnheader_inflation_protection.DefaultValue = CType("Inflation Protection:",String)
            Me.columnheader_mode.DefaultValue = CType("Mode:",String)
            Me.columnreport_title.DefaultValue = CType("Cost of Waiting",String)
            Me.columnreport_description.DefaultValue = CType("What is the dollar cost of waiting? The chart below shows the increase in premium amo"& _ 
                    "unts if you delay purchasing coverage. These calculations assume that you would "& _ 
                    "be insurable, the premiums have not changed, and you purchase the coverage amoun"& _ 
                    "ts illustrated on page 1. These factors can change, which could alter any of th"& _ 
                    "e results.",String)
            Me.columndisclaimer.DefaultValue = CType("The premiums above are based on the coverage illustrated on the first page of this q"& _ 
                    "uote.",String)
            Me.columnyears_header.DefaultValue = CType("Purchased",String)
            Me.columnage_header.DefaultValue = CType("Age",String)
            Me.columnnursing_home_mdb_header.DefaultValue = CType("Daily NH Benefit",String)
            Me.columnannual_premium_header.DefaultValue = CType("Annualized Premium",String)
            Me.columntotal85_premium_header.DefaultValue = CType("Total Premium Paid to Age 85",String)
            Me.columncost_of_waiting_header.DefaultValue = CType("Cost of Waiting",String)
            Me.columndisclaimer_1_text.DefaultValue = CType("Return of Premium at Death - new business rates do not extend beyond the maximum iss"& _ 
                    "ue age of 65.",String)
            Me.columndisclaimer_2_text.DefaultValue = CType("Spouse Benefit option - new business rates do not extend beyond the maximum issue ag"& _ 
                    "e of 69.",String)
            Me.columndisclaimer_3_text.DefaultValue = CType("10 year, 20 year and To age 65 limited pay options show total premium paid for paymen"& _ 
                    "t period, NOT to age 85 as indicated in the column heading.",String)
            Me.columndisclaimer_4_text.DefaultValue = CType("Injury Benefit - new business rates do not extend beyond the maximum issue age of 64.",String)
            Me.columntheorder.AllowDBNull = false
            Me.columntheorder.DefaultValue = CType(0,Integer)
            Me.columnquoteName.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewcostOfWaitingRow() As costOfWaitingRow
            Return CType(Me.NewRow,costOfWaitingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New costOfWaitingRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(costOfWaitingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.costOfWaitingRowChangedEvent) Is Nothing) Then
                RaiseEvent costOfWaitingRowChanged(Me, New costOfWaitingRowChangeEvent(CType(e.Row,costOfWaitingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.costOfWaitingRowChangingEvent) Is Nothing) Then
                RaiseEvent costOfWaitingRowChanging(Me, New costOfWaitingRowChangeEvent(CType(e.Row,costOfWaitingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.costOfWaitingRowDeletedEvent) Is Nothing) Then
                RaiseEvent costOfWaitingRowDeleted(Me, New costOfWaitingRowChangeEvent(CType(e.Row,costOfWaitingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.costOfWaitingRowDeletingEvent) Is Nothing) Then
                RaiseEvent costOfWaitingRowDeleting(Me, New costOfWaitingRowChangeEvent(CType(e.Row,costOfWaitingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovecostOfWaitingRow(ByVal row As costOfWaitingRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsOneQuote = New dsOneQuote
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "costOfWaitingDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class breakEvenDataTable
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
        
        Private columnyears_paid_header As Global.System.Data.DataColumn
        
        Private columnannualized_premium_header As Global.System.Data.DataColumn
        
        Private columnfuture_daily_benefit_header As Global.System.Data.DataColumn
        
        Private columndays_to_recover_header As Global.System.Data.DataColumn
        
        Private columnyears As Global.System.Data.DataColumn
        
        Private columnannualized_premium As Global.System.Data.DataColumn
        
        Private columnfuture_daily_benefit As Global.System.Data.DataColumn
        
        Private columndays_to_recover As Global.System.Data.DataColumn
        
        Private columnreport_description As Global.System.Data.DataColumn
        
        Private columnyearsorder As Global.System.Data.DataColumn
        
        Private columnquoteName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "breakEven"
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
        Public ReadOnly Property years_paid_headerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnyears_paid_header
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property annualized_premium_headerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnannualized_premium_header
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property future_daily_benefit_headerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfuture_daily_benefit_header
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property days_to_recover_headerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndays_to_recover_header
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property yearsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnyears
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property annualized_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnannualized_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property future_daily_benefitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfuture_daily_benefit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property days_to_recoverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndays_to_recover
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property report_descriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreport_description
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property yearsorderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnyearsorder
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As breakEvenRow
            Get
                Return CType(Me.Rows(index),breakEvenRow)
            End Get
        End Property
        
        Public Event breakEvenRowChanging As breakEvenRowChangeEventHandler
        
        Public Event breakEvenRowChanged As breakEvenRowChangeEventHandler
        
        Public Event breakEvenRowDeleting As breakEvenRowChangeEventHandler
        
        Public Event breakEvenRowDeleted As breakEvenRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddbreakEvenRow(ByVal row As breakEvenRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddbreakEvenRow( _
                    ByVal header_designed_for As String,  _
                    ByVal header_benefit_multiplier As String,  _
                    ByVal header_nursing_home_mdb As String,  _
                    ByVal header_rate_class As String,  _
                    ByVal header_elimination_period As String,  _
                    ByVal header_inflation_protection As String,  _
                    ByVal header_mode As String,  _
                    ByVal report_title As String,  _
                    ByVal years_paid_header As String,  _
                    ByVal annualized_premium_header As String,  _
                    ByVal future_daily_benefit_header As String,  _
                    ByVal days_to_recover_header As String,  _
                    ByVal years As String,  _
                    ByVal annualized_premium As String,  _
                    ByVal future_daily_benefit As String,  _
                    ByVal days_to_recover As String,  _
                    ByVal report_description As String,  _
                    ByVal yearsorder As Integer,  _
                    ByVal quoteName As String) As breakEvenRow
            Dim rowbreakEvenRow As breakEvenRow = CType(Me.NewRow,breakEvenRow)
            Dim columnValuesArray() As Object = New Object() {header_designed_for, header_benefit_multiplier, header_nursing_home_mdb, header_rate_class, header_elimination_period, header_inflation_protection, header_mode, report_title, years_paid_header, annualized_premium_header, future_daily_benefit_header, days_to_recover_header, years, annualized_premium, future_daily_benefit, days_to_recover, report_description, yearsorder, quoteName}
            rowbreakEvenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowbreakEvenRow)
            Return rowbreakEvenRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As breakEvenDataTable = CType(MyBase.Clone,breakEvenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New breakEvenDataTable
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
            Me.columnyears_paid_header = MyBase.Columns("years_paid_header")
            Me.columnannualized_premium_header = MyBase.Columns("annualized_premium_header")
            Me.columnfuture_daily_benefit_header = MyBase.Columns("future_daily_benefit_header")
            Me.columndays_to_recover_header = MyBase.Columns("days_to_recover_header")
            Me.columnyears = MyBase.Columns("years")
            Me.columnannualized_premium = MyBase.Columns("annualized_premium")
            Me.columnfuture_daily_benefit = MyBase.Columns("future_daily_benefit")
            Me.columndays_to_recover = MyBase.Columns("days_to_recover")
            Me.columnreport_description = MyBase.Columns("report_description")
            Me.columnyearsorder = MyBase.Columns("yearsorder")
            Me.columnquoteName = MyBase.Columns("quoteName")
        End Sub
        
    End Class
    
End Class
