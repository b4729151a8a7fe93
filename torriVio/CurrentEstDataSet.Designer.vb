'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CurrentEstDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CurrentEstDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableSubHeads As SubHeadsDataTable
    
    Private tableItems As ItemsDataTable
    
    Private tableTenders As TendersDataTable
    
    Private tableDSR As DSRDataTable
    
    Private tableDSR_BM As DSR_BMDataTable
    
    Private tableDSR_RA As DSR_RADataTable
    
    Private tableItemFullDesc As ItemFullDescDataTable
    
    Private tableTenderers As TenderersDataTable
    
    Private tableNS_RA As NS_RADataTable
    
    Private tableEstData As EstDataDataTable
    
    Private tableEstTotals As EstTotalsDataTable
    
    Private tableRepParameters As RepParametersDataTable
    
    Private tableNS_BM As NS_BMDataTable
    
    Private tableNSitems As NSitemsDataTable
    
    Private tableBasicMatLab As BasicMatLabDataTable
    
    Private tableBML_BM As BML_BMDataTable
    
    Private tableStampsForReport As StampsForReportDataTable
    
    Private relationItemsTenders As Global.System.Data.DataRelation
    
    Private relationDSRDSR_RA As Global.System.Data.DataRelation
    
    Private relationDSR_BMDSR_RA As Global.System.Data.DataRelation
    
    Private relationItemFullDescDSR_RA As Global.System.Data.DataRelation
    
    Private relationDSR_ItemFullDesc1 As Global.System.Data.DataRelation
    
    Private relationDSR_ItemFullDesc5 As Global.System.Data.DataRelation
    
    Private relationDSR_ItemFullDesc4 As Global.System.Data.DataRelation
    
    Private relationDSR_ItemFullDesc2 As Global.System.Data.DataRelation
    
    Private relationDSR_ItemFullDesc3 As Global.System.Data.DataRelation
    
    Private relationTenderersTenders As Global.System.Data.DataRelation
    
    Private relationItems_BasicMatLab As Global.System.Data.DataRelation
    
    Private relationBML_BM_BasicMatLab As Global.System.Data.DataRelation
    
    Private relationDSR_ItemFullDesc As Global.System.Data.DataRelation
    
    Private relationBasicMatLab_ItemFullDesc As Global.System.Data.DataRelation
    
    Private relationBasicMatLab_BML_BM As Global.System.Data.DataRelation
    
    Private relationBasicMatLab_Items As Global.System.Data.DataRelation
    
    Private relationDSR_BasicMatLab As Global.System.Data.DataRelation
    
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
        Me.InitExpressions
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.ExcludeSchema) Then
                Me.InitExpressions
            End If
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("SubHeads")) Is Nothing) Then
                MyBase.Tables.Add(New SubHeadsDataTable(ds.Tables("SubHeads")))
            End If
            If (Not (ds.Tables("Items")) Is Nothing) Then
                MyBase.Tables.Add(New ItemsDataTable(ds.Tables("Items")))
            End If
            If (Not (ds.Tables("Tenders")) Is Nothing) Then
                MyBase.Tables.Add(New TendersDataTable(ds.Tables("Tenders")))
            End If
            If (Not (ds.Tables("DSR")) Is Nothing) Then
                MyBase.Tables.Add(New DSRDataTable(ds.Tables("DSR")))
            End If
            If (Not (ds.Tables("DSR_BM")) Is Nothing) Then
                MyBase.Tables.Add(New DSR_BMDataTable(ds.Tables("DSR_BM")))
            End If
            If (Not (ds.Tables("DSR_RA")) Is Nothing) Then
                MyBase.Tables.Add(New DSR_RADataTable(ds.Tables("DSR_RA")))
            End If
            If (Not (ds.Tables("ItemFullDesc")) Is Nothing) Then
                MyBase.Tables.Add(New ItemFullDescDataTable(ds.Tables("ItemFullDesc")))
            End If
            If (Not (ds.Tables("Tenderers")) Is Nothing) Then
                MyBase.Tables.Add(New TenderersDataTable(ds.Tables("Tenderers")))
            End If
            If (Not (ds.Tables("NS_RA")) Is Nothing) Then
                MyBase.Tables.Add(New NS_RADataTable(ds.Tables("NS_RA")))
            End If
            If (Not (ds.Tables("EstData")) Is Nothing) Then
                MyBase.Tables.Add(New EstDataDataTable(ds.Tables("EstData")))
            End If
            If (Not (ds.Tables("EstTotals")) Is Nothing) Then
                MyBase.Tables.Add(New EstTotalsDataTable(ds.Tables("EstTotals")))
            End If
            If (Not (ds.Tables("RepParameters")) Is Nothing) Then
                MyBase.Tables.Add(New RepParametersDataTable(ds.Tables("RepParameters")))
            End If
            If (Not (ds.Tables("NS_BM")) Is Nothing) Then
                MyBase.Tables.Add(New NS_BMDataTable(ds.Tables("NS_BM")))
            End If
            If (Not (ds.Tables("NSitems")) Is Nothing) Then
                MyBase.Tables.Add(New NSitemsDataTable(ds.Tables("NSitems")))
            End If
            If (Not (ds.Tables("BasicMatLab")) Is Nothing) Then
                MyBase.Tables.Add(New BasicMatLabDataTable(ds.Tables("BasicMatLab")))
            End If
            If (Not (ds.Tables("BML_BM")) Is Nothing) Then
                MyBase.Tables.Add(New BML_BMDataTable(ds.Tables("BML_BM")))
            End If
            If (Not (ds.Tables("StampsForReport")) Is Nothing) Then
                MyBase.Tables.Add(New StampsForReportDataTable(ds.Tables("StampsForReport")))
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
            Me.InitExpressions
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SubHeads() As SubHeadsDataTable
        Get
            Return Me.tableSubHeads
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Items() As ItemsDataTable
        Get
            Return Me.tableItems
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tenders() As TendersDataTable
        Get
            Return Me.tableTenders
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DSR() As DSRDataTable
        Get
            Return Me.tableDSR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DSR_BM() As DSR_BMDataTable
        Get
            Return Me.tableDSR_BM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DSR_RA() As DSR_RADataTable
        Get
            Return Me.tableDSR_RA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ItemFullDesc() As ItemFullDescDataTable
        Get
            Return Me.tableItemFullDesc
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tenderers() As TenderersDataTable
        Get
            Return Me.tableTenderers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NS_RA() As NS_RADataTable
        Get
            Return Me.tableNS_RA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EstData() As EstDataDataTable
        Get
            Return Me.tableEstData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EstTotals() As EstTotalsDataTable
        Get
            Return Me.tableEstTotals
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RepParameters() As RepParametersDataTable
        Get
            Return Me.tableRepParameters
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NS_BM() As NS_BMDataTable
        Get
            Return Me.tableNS_BM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NSitems() As NSitemsDataTable
        Get
            Return Me.tableNSitems
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BasicMatLab() As BasicMatLabDataTable
        Get
            Return Me.tableBasicMatLab
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BML_BM() As BML_BMDataTable
        Get
            Return Me.tableBML_BM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StampsForReport() As StampsForReportDataTable
        Get
            Return Me.tableStampsForReport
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
        Dim cln As CurrentEstDataSet = CType(MyBase.Clone,CurrentEstDataSet)
        cln.InitVars
        cln.InitExpressions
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
            If (Not (ds.Tables("SubHeads")) Is Nothing) Then
                MyBase.Tables.Add(New SubHeadsDataTable(ds.Tables("SubHeads")))
            End If
            If (Not (ds.Tables("Items")) Is Nothing) Then
                MyBase.Tables.Add(New ItemsDataTable(ds.Tables("Items")))
            End If
            If (Not (ds.Tables("Tenders")) Is Nothing) Then
                MyBase.Tables.Add(New TendersDataTable(ds.Tables("Tenders")))
            End If
            If (Not (ds.Tables("DSR")) Is Nothing) Then
                MyBase.Tables.Add(New DSRDataTable(ds.Tables("DSR")))
            End If
            If (Not (ds.Tables("DSR_BM")) Is Nothing) Then
                MyBase.Tables.Add(New DSR_BMDataTable(ds.Tables("DSR_BM")))
            End If
            If (Not (ds.Tables("DSR_RA")) Is Nothing) Then
                MyBase.Tables.Add(New DSR_RADataTable(ds.Tables("DSR_RA")))
            End If
            If (Not (ds.Tables("ItemFullDesc")) Is Nothing) Then
                MyBase.Tables.Add(New ItemFullDescDataTable(ds.Tables("ItemFullDesc")))
            End If
            If (Not (ds.Tables("Tenderers")) Is Nothing) Then
                MyBase.Tables.Add(New TenderersDataTable(ds.Tables("Tenderers")))
            End If
            If (Not (ds.Tables("NS_RA")) Is Nothing) Then
                MyBase.Tables.Add(New NS_RADataTable(ds.Tables("NS_RA")))
            End If
            If (Not (ds.Tables("EstData")) Is Nothing) Then
                MyBase.Tables.Add(New EstDataDataTable(ds.Tables("EstData")))
            End If
            If (Not (ds.Tables("EstTotals")) Is Nothing) Then
                MyBase.Tables.Add(New EstTotalsDataTable(ds.Tables("EstTotals")))
            End If
            If (Not (ds.Tables("RepParameters")) Is Nothing) Then
                MyBase.Tables.Add(New RepParametersDataTable(ds.Tables("RepParameters")))
            End If
            If (Not (ds.Tables("NS_BM")) Is Nothing) Then
                MyBase.Tables.Add(New NS_BMDataTable(ds.Tables("NS_BM")))
            End If
            If (Not (ds.Tables("NSitems")) Is Nothing) Then
                MyBase.Tables.Add(New NSitemsDataTable(ds.Tables("NSitems")))
            End If
            If (Not (ds.Tables("BasicMatLab")) Is Nothing) Then
                MyBase.Tables.Add(New BasicMatLabDataTable(ds.Tables("BasicMatLab")))
            End If
            If (Not (ds.Tables("BML_BM")) Is Nothing) Then
                MyBase.Tables.Add(New BML_BMDataTable(ds.Tables("BML_BM")))
            End If
            If (Not (ds.Tables("StampsForReport")) Is Nothing) Then
                MyBase.Tables.Add(New StampsForReportDataTable(ds.Tables("StampsForReport")))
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
        Me.tableSubHeads = CType(MyBase.Tables("SubHeads"),SubHeadsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSubHeads) Is Nothing) Then
                Me.tableSubHeads.InitVars
            End If
        End If
        Me.tableItems = CType(MyBase.Tables("Items"),ItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableItems) Is Nothing) Then
                Me.tableItems.InitVars
            End If
        End If
        Me.tableTenders = CType(MyBase.Tables("Tenders"),TendersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTenders) Is Nothing) Then
                Me.tableTenders.InitVars
            End If
        End If
        Me.tableDSR = CType(MyBase.Tables("DSR"),DSRDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDSR) Is Nothing) Then
                Me.tableDSR.InitVars
            End If
        End If
        Me.tableDSR_BM = CType(MyBase.Tables("DSR_BM"),DSR_BMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDSR_BM) Is Nothing) Then
                Me.tableDSR_BM.InitVars
            End If
        End If
        Me.tableDSR_RA = CType(MyBase.Tables("DSR_RA"),DSR_RADataTable)
        If (initTable = true) Then
            If (Not (Me.tableDSR_RA) Is Nothing) Then
                Me.tableDSR_RA.InitVars
            End If
        End If
        Me.tableItemFullDesc = CType(MyBase.Tables("ItemFullDesc"),ItemFullDescDataTable)
        If (initTable = true) Then
            If (Not (Me.tableItemFullDesc) Is Nothing) Then
                Me.tableItemFullDesc.InitVars
            End If
        End If
        Me.tableTenderers = CType(MyBase.Tables("Tenderers"),TenderersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTenderers) Is Nothing) Then
                Me.tableTenderers.InitVars
            End If
        End If
        Me.tableNS_RA = CType(MyBase.Tables("NS_RA"),NS_RADataTable)
        If (initTable = true) Then
            If (Not (Me.tableNS_RA) Is Nothing) Then
                Me.tableNS_RA.InitVars
            End If
        End If
        Me.tableEstData = CType(MyBase.Tables("EstData"),EstDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEstData) Is Nothing) Then
                Me.tableEstData.InitVars
            End If
        End If
        Me.tableEstTotals = CType(MyBase.Tables("EstTotals"),EstTotalsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEstTotals) Is Nothing) Then
                Me.tableEstTotals.InitVars
            End If
        End If
        Me.tableRepParameters = CType(MyBase.Tables("RepParameters"),RepParametersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRepParameters) Is Nothing) Then
                Me.tableRepParameters.InitVars
            End If
        End If
        Me.tableNS_BM = CType(MyBase.Tables("NS_BM"),NS_BMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNS_BM) Is Nothing) Then
                Me.tableNS_BM.InitVars
            End If
        End If
        Me.tableNSitems = CType(MyBase.Tables("NSitems"),NSitemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNSitems) Is Nothing) Then
                Me.tableNSitems.InitVars
            End If
        End If
        Me.tableBasicMatLab = CType(MyBase.Tables("BasicMatLab"),BasicMatLabDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBasicMatLab) Is Nothing) Then
                Me.tableBasicMatLab.InitVars
            End If
        End If
        Me.tableBML_BM = CType(MyBase.Tables("BML_BM"),BML_BMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBML_BM) Is Nothing) Then
                Me.tableBML_BM.InitVars
            End If
        End If
        Me.tableStampsForReport = CType(MyBase.Tables("StampsForReport"),StampsForReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStampsForReport) Is Nothing) Then
                Me.tableStampsForReport.InitVars
            End If
        End If
        Me.relationItemsTenders = Me.Relations("ItemsTenders")
        Me.relationDSRDSR_RA = Me.Relations("DSRDSR_RA")
        Me.relationDSR_BMDSR_RA = Me.Relations("DSR_BMDSR_RA")
        Me.relationItemFullDescDSR_RA = Me.Relations("ItemFullDescDSR_RA")
        Me.relationDSR_ItemFullDesc1 = Me.Relations("DSR_ItemFullDesc1")
        Me.relationDSR_ItemFullDesc5 = Me.Relations("DSR_ItemFullDesc5")
        Me.relationDSR_ItemFullDesc4 = Me.Relations("DSR_ItemFullDesc4")
        Me.relationDSR_ItemFullDesc2 = Me.Relations("DSR_ItemFullDesc2")
        Me.relationDSR_ItemFullDesc3 = Me.Relations("DSR_ItemFullDesc3")
        Me.relationTenderersTenders = Me.Relations("TenderersTenders")
        Me.relationItems_BasicMatLab = Me.Relations("Items_BasicMatLab")
        Me.relationBML_BM_BasicMatLab = Me.Relations("BML_BM_BasicMatLab")
        Me.relationDSR_ItemFullDesc = Me.Relations("DSR_ItemFullDesc")
        Me.relationBasicMatLab_ItemFullDesc = Me.Relations("BasicMatLab_ItemFullDesc")
        Me.relationBasicMatLab_BML_BM = Me.Relations("BasicMatLab_BML_BM")
        Me.relationBasicMatLab_Items = Me.Relations("BasicMatLab_Items")
        Me.relationDSR_BasicMatLab = Me.Relations("DSR_BasicMatLab")
    End Sub
    
End Class
