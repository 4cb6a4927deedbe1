'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsOneQuote"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class dsOneQuote
    Inherits Global.System.Data.DataSet
    
    Private tablequotePage As quotePageDataTable
    
    Private tablecoverPage As coverPageDataTable
    
    Private tablemain As mainDataTable
    
    Private tablealternateInflation As alternateInflationDataTable
    
    Private tablealternateAlf As alternateAlfDataTable
    
    Private tableinflationProjection As inflationProjectionDataTable
    
    Private tablecostOfWaiting As costOfWaitingDataTable
    
    Private tablebreakEven As breakEvenDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("quotePage")) Is Nothing) Then
                MyBase.Tables.Add(New quotePageDataTable(ds.Tables("quotePage")))
            End If
            If (Not (ds.Tables("coverPage")) Is Nothing) Then
                MyBase.Tables.Add(New coverPageDataTable(ds.Tables("coverPage")))
            End If
            If (Not (ds.Tables("main")) Is Nothing) Then
                MyBase.Tables.Add(New mainDataTable(ds.Tables("main")))
            End If
            If (Not (ds.Tables("alternateInflation")) Is Nothing) Then
                MyBase.Tables.Add(New alternateInflationDataTable(ds.Tables("alternateInflation")))
            End If
            If (Not (ds.Tables("alternateAlf")) Is Nothing) Then
                MyBase.Tables.Add(New alternateAlfDataTable(ds.Tables("alternateAlf")))
            End If
            If (Not (ds.Tables("inflationProjection")) Is Nothing) Then
                MyBase.Tables.Add(New inflationProjectionDataTable(ds.Tables("inflationProjection")))
            End If
            If (Not (ds.Tables("costOfWaiting")) Is Nothing) Then
                MyBase.Tables.Add(New costOfWaitingDataTable(ds.Tables("costOfWaiting")))
            End If
            If (Not (ds.Tables("breakEven")) Is Nothing) Then
                MyBase.Tables.Add(New breakEvenDataTable(ds.Tables("breakEven")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property quotePage() As quotePageDataTable
        Get
            Return Me.tablequotePage
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property coverPage() As coverPageDataTable
        Get
            Return Me.tablecoverPage
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property main() As mainDataTable
        Get
            Return Me.tablemain
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property alternateInflation() As alternateInflationDataTable
        Get
            Return Me.tablealternateInflation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property alternateAlf() As alternateAlfDataTable
        Get
            Return Me.tablealternateAlf
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property inflationProjection() As inflationProjectionDataTable
        Get
            Return Me.tableinflationProjection
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property costOfWaiting() As costOfWaitingDataTable
        Get
            Return Me.tablecostOfWaiting
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property breakEven() As breakEvenDataTable
        Get
            Return Me.tablebreakEven
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsOneQuote = CType(MyBase.Clone,dsOneQuote)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("quotePage")) Is Nothing) Then
                MyBase.Tables.Add(New quotePageDataTable(ds.Tables("quotePage")))
            End If
            If (Not (ds.Tables("coverPage")) Is Nothing) Then
                MyBase.Tables.Add(New coverPageDataTable(ds.Tables("coverPage")))
            End If
            If (Not (ds.Tables("main")) Is Nothing) Then
                MyBase.Tables.Add(New mainDataTable(ds.Tables("main")))
            End If
            If (Not (ds.Tables("alternateInflation")) Is Nothing) Then
                MyBase.Tables.Add(New alternateInflationDataTable(ds.Tables("alternateInflation")))
            End If
            If (Not (ds.Tables("alternateAlf")) Is Nothing) Then
                MyBase.Tables.Add(New alternateAlfDataTable(ds.Tables("alternateAlf")))
            End If
            If (Not (ds.Tables("inflationProjection")) Is Nothing) Then
                MyBase.Tables.Add(New inflationProjectionDataTable(ds.Tables("inflationProjection")))
            End If
            If (Not (ds.Tables("costOfWaiting")) Is Nothing) Then
                MyBase.Tables.Add(New costOfWaitingDataTable(ds.Tables("costOfWaiting")))
            End If
            If (Not (ds.Tables("breakEven")) Is Nothing) Then
                MyBase.Tables.Add(New breakEvenDataTable(ds.Tables("breakEven")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablequotePage = CType(MyBase.Tables("quotePage"),quotePageDataTable)
        If (initTable = true) Then
            If (Not (Me.tablequotePage) Is Nothing) Then
                Me.tablequotePage.InitVars
            End If
        End If
        Me.tablecoverPage = CType(MyBase.Tables("coverPage"),coverPageDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecoverPage) Is Nothing) Then
                Me.tablecoverPage.InitVars
            End If
        End If
        Me.tablemain = CType(MyBase.Tables("main"),mainDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemain) Is Nothing) Then
                Me.tablemain.InitVars
            End If
        End If
        Me.tablealternateInflation = CType(MyBase.Tables("alternateInflation"),alternateInflationDataTable)
        If (initTable = true) Then
            If (Not (Me.tablealternateInflation) Is Nothing) Then
                Me.tablealternateInflation.InitVars
            End If
        End If
        Me.tablealternateAlf = CType(MyBase.Tables("alternateAlf"),alternateAlfDataTable)
        If (initTable = true) Then
            If (Not (Me.tablealternateAlf) Is Nothing) Then
                Me.tablealternateAlf.InitVars
            End If
        End If
        Me.tableinflationProjection = CType(MyBase.Tables("inflationProjection"),inflationProjectionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableinflationProjection) Is Nothing) Then
                Me.tableinflationProjection.InitVars
            End If
        End If
        Me.tablecostOfWaiting = CType(MyBase.Tables("costOfWaiting"),costOfWaitingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecostOfWaiting) Is Nothing) Then
                Me.tablecostOfWaiting.InitVars
            End If
        End If
        Me.tablebreakEven = CType(MyBase.Tables("breakEven"),breakEvenDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebreakEven) Is Nothing) Then
                Me.tablebreakEven.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsOneQuote"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsOneQuote.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablequotePage = New quotePageDataTable()
        MyBase.Tables.Add(Me.tablequotePage)
        Me.tablecoverPage = New coverPageDataTable()
        MyBase.Tables.Add(Me.tablecoverPage)
        Me.tablemain = New mainDataTable()
        MyBase.Tables.Add(Me.tablemain)
        Me.tablealternateInflation = New alternateInflationDataTable()
        MyBase.Tables.Add(Me.tablealternateInflation)
        Me.tablealternateAlf = New alternateAlfDataTable()
        MyBase.Tables.Add(Me.tablealternateAlf)
        Me.tableinflationProjection = New inflationProjectionDataTable()
        MyBase.Tables.Add(Me.tableinflationProjection)
        Me.tablecostOfWaiting = New costOfWaitingDataTable()
        MyBase.Tables.Add(Me.tablecostOfWaiting)
        Me.tablebreakEven = New breakEvenDataTable()
        MyBase.Tables.Add(Me.tablebreakEven)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializequotePage() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecoverPage() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializemain() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializealternateInflation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializealternateAlf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeinflationProjection() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecostOfWaiting() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializebreakEven() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsOneQuote = New dsOneQuote()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class quotePageDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnshow_client_2 As Global.System.Data.DataColumn
        
        Private columnshow_all_modes As Global.System.Data.DataColumn
        
        Private columnshow_future_values_client_1 As Global.System.Data.DataColumn
        
        Private columnshow_future_values_client_2 As Global.System.Data.DataColumn
        
        Private columnclient_1_first_name As Global.System.Data.DataColumn
        
        Private columnclient_2_first_name As Global.System.Data.DataColumn
        
        Private columnclient_1_name_and_age As Global.System.Data.DataColumn
        
        Private columnclient_2_name_and_age As Global.System.Data.DataColumn
        
        Private columndesigned_for As Global.System.Data.DataColumn
        
        Private columndisclaimer_footer_1 As Global.System.Data.DataColumn
        
        Private columndisclaimer_footer_2 As Global.System.Data.DataColumn
        
        Private columnunderwritten_by As Global.System.Data.DataColumn
        
        Private columnheader_benefit_multiplier As Global.System.Data.DataColumn
        
        Private columnheader_nursing_home_mdb As Global.System.Data.DataColumn
        
        Private columnheader_rate_class As Global.System.Data.DataColumn
        
        Private columnheader_elimination_period As Global.System.Data.DataColumn
        
        Private columnheader_inflation_protection As Global.System.Data.DataColumn
        
        Private columnheader_maximum_lifetime As Global.System.Data.DataColumn
        
        Private columnheader_assisted_living As Global.System.Data.DataColumn
        
        Private columnheader_professional_services As Global.System.Data.DataColumn
        
        Private columnheader_basic_services As Global.System.Data.DataColumn
        
        Private columnheader_monthly_home_health_care As Global.System.Data.DataColumn
        
        Private columnheader_waiver_of_elimination As Global.System.Data.DataColumn
        
        Private columnheader_spouse_shared As Global.System.Data.DataColumn
        
        Private columnheader_spouse_security As Global.System.Data.DataColumn
        
        Private columnheader_spouse_waiver As Global.System.Data.DataColumn
        
        Private columnheader_rate_guarantee As Global.System.Data.DataColumn
        
        Private columnheader_restoration As Global.System.Data.DataColumn
        
        Private columnheader_return_of_premium As Global.System.Data.DataColumn
        
        Private columnheader_nonforfeiture As Global.System.Data.DataColumn
        
        Private columnheader_cash_benefit As Global.System.Data.DataColumn
        
        Private columnheader_injury_benefit As Global.System.Data.DataColumn
        
        Private columnheader_double_professional As Global.System.Data.DataColumn
        
        Private columnheader_removal_of_war As Global.System.Data.DataColumn
        
        Private columnheader_indemnity As Global.System.Data.DataColumn
        
        Private columnheader_partnership As Global.System.Data.DataColumn
        
        Private columnheader_premium_payment_period As Global.System.Data.DataColumn
        
        Private columnheader_group_discount As Global.System.Data.DataColumn
        
        Private columnheader_marriage_household_discount As Global.System.Data.DataColumn
        
        Private columnheader_marriage_household_value As Global.System.Data.DataColumn
        
        Private columnheader_rate_discount As Global.System.Data.DataColumn
        
        Private columnheader_modal_premium As Global.System.Data.DataColumn
        
        Private columnheader_amount_to_collect As Global.System.Data.DataColumn
        
        Private columnheader_annual_premium As Global.System.Data.DataColumn
        
        Private columnheader_semi_annual_premium As Global.System.Data.DataColumn
        
        Private columnheader_quarterly_premium As Global.System.Data.DataColumn
        
        Private columnheader_monthly_premium As Global.System.Data.DataColumn
        
        Private columnheader_9_payments_premium As Global.System.Data.DataColumn
        
        Private columnheader_10_payments_premium As Global.System.Data.DataColumn
        
        Private columnheader_11_payments_premium As Global.System.Data.DataColumn
        
        Private columnheader_24_payments_premium As Global.System.Data.DataColumn
        
        Private columnheader_26_payments_premium As Global.System.Data.DataColumn
        
        Private columnheader_52_payments_premium As Global.System.Data.DataColumn
        
        Private columnheader_future_value_years_1 As Global.System.Data.DataColumn
        
        Private columnheader_future_value_years_2 As Global.System.Data.DataColumn
        
        Private columnheader_future_value_years_3 As Global.System.Data.DataColumn
        
        Private columnheader_future_value_years_4 As Global.System.Data.DataColumn
        
        Private columnheader_future_value_years_5 As Global.System.Data.DataColumn
        
        Private columnheader_future_value_years_6 As Global.System.Data.DataColumn
        
        Private columnheader_future_value_header As Global.System.Data.DataColumn
        
        Private columnmainheader_future_value_max_benefit As Global.System.Data.DataColumn
        
        Private columnmainheader_future_value_daily_benefit As Global.System.Data.DataColumn
        
        Private columnmainheader_plan_design As Global.System.Data.DataColumn
        
        Private columnmainheader_inflation_protection As Global.System.Data.DataColumn
        
        Private columnmainheader_optional_features As Global.System.Data.DataColumn
        
        Private columnmainheader_total_premium As Global.System.Data.DataColumn
        
        Private columnmainheader_other_modes As Global.System.Data.DataColumn
        
        Private columnclient_1_benefit_multiplier As Global.System.Data.DataColumn
        
        Private columnclient_1_nursing_home_mdb As Global.System.Data.DataColumn
        
        Private columnclient_1_rate_class As Global.System.Data.DataColumn
        
        Private columnclient_1_elimination_period As Global.System.Data.DataColumn
        
        Private columnclient_1_inflation_protection As Global.System.Data.DataColumn
        
        Private columnclient_1_maximum_lifetime As Global.System.Data.DataColumn
        
        Private columnclient_1_assisted_living As Global.System.Data.DataColumn
        
        Private columnclient_1_professional_services As Global.System.Data.DataColumn
        
        Private columnclient_1_basic_services As Global.System.Data.DataColumn
        
        Private columnclient_1_monthly_home_health_care As Global.System.Data.DataColumn
        
        Private columnclient_1_waiver_of_elimination As Global.System.Data.DataColumn
        
        Private columnclient_1_spouse_shared As Global.System.Data.DataColumn
        
        Private columnclient_1_spouse_security As Global.System.Data.DataColumn
        
        Private columnclient_1_spouse_waiver As Global.System.Data.DataColumn
        
        Private columnclient_1_rate_guarantee As Global.System.Data.DataColumn
        
        Private columnclient_1_restoration As Global.System.Data.DataColumn
        
        Private columnclient_1_return_of_premium As Global.System.Data.DataColumn
        
        Private columnclient_1_nonforfeiture As Global.System.Data.DataColumn
        
        Private columnclient_1_cash_benefit As Global.System.Data.DataColumn
        
        Private columnclient_1_injury_benefit As Global.System.Data.DataColumn
        
        Private columnclient_1_double_professional As Global.System.Data.DataColumn
        
        Private columnclient_1_removal_of_war As Global.System.Data.DataColumn
        
        Private columnclient_1_indemnity As Global.System.Data.DataColumn
        
        Private columnclient_1_partnership As Global.System.Data.DataColumn
        
        Private columnclient_1_premium_payment_period As Global.System.Data.DataColumn
        
        Private columnclient_1_group_discount As Global.System.Data.DataColumn
        
        Private columnclient_1_marriage_household_discount As Global.System.Data.DataColumn
        
        Private columnclient_1_marriage_household_value As Global.System.Data.DataColumn
        
        Private columnclient_1_rate_discount As Global.System.Data.DataColumn
        
        Private columnclient_1_modal_premium As Global.System.Data.DataColumn
        
        Private columnclient_1_amount_to_collect As Global.System.Data.DataColumn
        
        Private columnclient_1_annual_premium As Global.System.Data.DataColumn
        
        Private columnclient_1_semi_annual_premium As Global.System.Data.DataColumn
        
        Private columnclient_1_quarterly_premium As Global.System.Data.DataColumn
        
        Private columnclient_1_monthly_premium As Global.System.Data.DataColumn
        
        Private columnclient_1_pay_9_payments_premium As Global.System.Data.DataColumn
        
        Private columnclient_1_pay_10_payments_premium As Global.System.Data.DataColumn
        
        Private columnclient_1_pay_11_payments_premium As Global.System.Data.DataColumn
        
        Private columnclient_1_pay_24_payments_premium As Global.System.Data.DataColumn
        
        Private columnclient_1_pay_26_payments_premium As Global.System.Data.DataColumn
        
        Private columnclient_1_pay_52_payments_premium As Global.System.Data.DataColumn
        
        Private columnclient_1_future_value_daily_years_1 As Global.System.Data.DataColumn
        
        Private columnclient_1_future_value_max_years_1 As Global.System.Data.DataColumn
        
        Private columnclient_1_future_value_daily_years_2 As Global.System.Data.DataColumn
        
        Private columnclient_1_future_value_max_years_2 As Global.System.Data.DataColumn
        
        Private columnclient_1_future_value_daily_years_3 As Global.System.Data.DataColumn
        
        Private columnclient_1_future_value_max_years_3 As Global.System.Data.DataColumn
        
        Private columnclient_1_future_value_daily_years_4 As Global.System.Data.DataColumn
        
        Private columnclient_1_future_value_max_years_4 As Global.System.Data.DataColumn
        
        Private columnclient_1_future_value_daily_years_5 As Global.System.Data.DataColumn
        
        Private columnclient_1_future_value_max_years_5 As Global.System.Data.DataColumn
        
        Private columnclient_1_future_value_daily_years_6 As Global.System.Data.DataColumn
        
        Private columnclient_1_future_value_max_years_6 As Global.System.Data.DataColumn
        
        Private columnclient_2_benefit_multiplier As Global.System.Data.DataColumn
        
        Private columnclient_2_nursing_home_mdb As Global.System.Data.DataColumn
        
        Private columnclient_2_rate_class As Global.System.Data.DataColumn
        
        Private columnclient_2_elimination_period As Global.System.Data.DataColumn
        
        Private columnclient_2_inflation_protection As Global.System.Data.DataColumn
        
        Private columnclient_2_maximum_lifetime As Global.System.Data.DataColumn
        
        Private columnclient_2_assisted_living As Global.System.Data.DataColumn
        
        Private columnclient_2_professional_services As Global.System.Data.DataColumn
        
        Private columnclient_2_basic_services As Global.System.Data.DataColumn
        
        Private columnclient_2_monthly_home_health_care As Global.System.Data.DataColumn
        
        Private columnclient_2_waiver_of_elimination As Global.System.Data.DataColumn
        
        Private columnclient_2_spouse_shared As Global.System.Data.DataColumn
        
        Private columnclient_2_spouse_security As Global.System.Data.DataColumn
        
        Private columnclient_2_spouse_waiver As Global.System.Data.DataColumn
        
        Private columnclient_2_rate_guarantee As Global.System.Data.DataColumn
        
        Private columnclient_2_restoration As Global.System.Data.DataColumn
        
        Private columnclient_2_return_of_premium As Global.System.Data.DataColumn
        
        Private columnclient_2_nonforfeiture As Global.System.Data.DataColumn
        
        Private columnclient_2_cash_benefit As Global.System.Data.DataColumn
        
        Private columnclient_2_injury_benefit As Global.System.Data.DataColumn
        
        Private columnclient_2_double_professional As Global.System.Data.DataColumn
        
        Private columnclient_2_removal_of_war As Global.System.Data.DataColumn
        
        Private columnclient_2_indemnity As Global.System.Data.DataColumn
        
        Private columnclient_2_partnership As Global.System.Data.DataColumn
        
        Private columnclient_2_premium_payment_period As Global.System.Data.DataColumn
        
        Private columnclient_2_group_discount As Global.System.Data.DataColumn
        
        Private columnclient_2_marriage_household_discount As Global.System.Data.DataColumn
        
        Private columnclient_2_marriage_household_value As Global.System.Data.DataColumn
        
        Private columnclient_2_rate_discount As Global.System.Data.DataColumn
        
        Private columnclient_2_modal_premium As Global.System.Data.DataColumn
        
        Private columnclient_2_amount_to_collect As Global.System.Data.DataColumn
        
        Private columnclient_2_annual_premium As Global.System.Data.DataColumn
        
        Private columnclient_2_semi_annual_premium As Global.System.Data.DataColumn
        
        Private columnclient_2_quarterly_premium As Global.System.Data.DataColumn
        
        Private columnclient_2_monthly_premium As Global.System.Data.DataColumn
        
        Private columnclient_2_pay_9_payments_premium As Global.System.Data.DataColumn
        
        Private columnclient_2_pay_10_payments_premium As Global.System.Data.DataColumn
        
        Private columnclient_2_pay_11_payments_premium As Global.System.Data.DataColumn
        
        Private columnclient_2_pay_24_payments_premium As Global.System.Data.DataColumn
        
        Private columnclient_2_pay_26_payments_premium As Global.System.Data.DataColumn
        
        Private columnclient_2_pay_52_payments_premium As Global.System.Data.DataColumn
        
        Private columnclient_2_future_value_daily_years_1 As Global.System.Data.DataColumn
        
        Private columnclient_2_future_value_max_years_1 As Global.System.Data.DataColumn
        
        Private columnclient_2_future_value_daily_years_2 As Global.System.Data.DataColumn
        
        Private columnclient_2_future_value_max_years_2 As Global.System.Data.DataColumn
        
        Private columnclient_2_future_value_daily_years_3 As Global.System.Data.DataColumn
        
        Private columnclient_2_future_value_max_years_3 As Global.System.Data.DataColumn
        
        Private columnclient_2_future_value_daily_years_4 As Global.System.Data.DataColumn
        
        Private columnclient_2_future_value_max_years_4 As Global.System.Data.DataColumn
        
        Private columnclient_2_future_value_daily_years_5 As Global.System.Data.DataColumn
        
        Private columnclient_2_future_value_max_years_5 As Global.System.Data.DataColumn
        
        Private columnclient_2_future_value_daily_years_6 As Global.System.Data.DataColumn
        
        Private columnclient_2_future_value_max_years_6 As Global.System.Data.DataColumn
        
        Private columncombined_group_discount As Global.System.Data.DataColumn
        
        Private columncombined_marriage_household_discount As Global.System.Data.DataColumn
        
        Private columncombined_rate_discount As Global.System.Data.DataColumn
        
        Private columncombined_modal_premium As Global.System.Data.DataColumn
        
        Private columncombined_amount_to_collect As Global.System.Data.DataColumn
        
        Private columncombined_annual_premium As Global.System.Data.DataColumn
        
        Private columncombined_semi_annual_premium As Global.System.Data.DataColumn
        
        Private columncombined_quarterly_premium As Global.System.Data.DataColumn
        
        Private columncombined_monthly_premium As Global.System.Data.DataColumn
        
        Private columncombined_pay_9_payments_premium As Global.System.Data.DataColumn
        
        Private columncombined_pay_10_payments_premium As Global.System.Data.DataColumn
        
        Private columncombined_pay_11_payments_premium As Global.System.Data.DataColumn
        
        Private columncombined_pay_24_payments_premium As Global.System.Data.DataColumn
        
        Private columncombined_pay_26_payments_premium As Global.System.Data.DataColumn
        
        Private columncombined_pay_52_payments_premium As Global.System.Data.DataColumn
        
        Private columnquoteName As Global.System.Data.DataColumn
        
        Public Event quotePageRowChanging As quotePageRowChangeEventHandler
        
        Public Event quotePageRowChanged As quotePageRowChangeEventHandler
        
        Public Event quotePageRowDeleting As quotePageRowChangeEventHandler
        
        Public Event quotePageRowDeleted As quotePageRowChangeEventHandler
        
    End Class
    
End Class
