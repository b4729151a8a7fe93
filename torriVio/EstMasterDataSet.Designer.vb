'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("EstMasterDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class EstMasterDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableDSR_BM As DSR_BMDataTable
    
    Private tableLKItemType As LKItemTypeDataTable
    
    Private tableSubHeads As SubHeadsDataTable
    
    Private tableItemFullDesc As ItemFullDescDataTable
    
    Private tableDSR As DSRDataTable
    
    Private tableContractors As ContractorsDataTable
    
    Private tableDSR_RA As DSR_RADataTable
    
    Private tableLKContingencies As LKContingenciesDataTable
    
    Private tableLKCostIndex As LKCostIndexDataTable
    
    Private tableLKunit As LKunitDataTable
    
    Private tableStamps As StampsDataTable
    
    Private relationDSR_BMDSR_RA As Global.System.Data.DataRelation
    
    Private relationDSRDSR_RA As Global.System.Data.DataRelation
    
    Private relationItemFullDescDSR_RA As Global.System.Data.DataRelation
    
    Private relationDSR_ItemFullDesc1 As Global.System.Data.DataRelation
    
    Private relationDSR_ItemFullDesc2 As Global.System.Data.DataRelation
    
    Private relationDSR_ItemFullDesc3 As Global.System.Data.DataRelation
    
    Private relationDSR_ItemFullDesc4 As Global.System.Data.DataRelation
    
    Private relationDSR_ItemFullDesc5 As Global.System.Data.DataRelation
    
    Private relationDSR_ItemFullDesc As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("DSR_BM")) Is Nothing) Then
                MyBase.Tables.Add(New DSR_BMDataTable(ds.Tables("DSR_BM")))
            End If
            If (Not (ds.Tables("LKItemType")) Is Nothing) Then
                MyBase.Tables.Add(New LKItemTypeDataTable(ds.Tables("LKItemType")))
            End If
            If (Not (ds.Tables("SubHeads")) Is Nothing) Then
                MyBase.Tables.Add(New SubHeadsDataTable(ds.Tables("SubHeads")))
            End If
            If (Not (ds.Tables("ItemFullDesc")) Is Nothing) Then
                MyBase.Tables.Add(New ItemFullDescDataTable(ds.Tables("ItemFullDesc")))
            End If
            If (Not (ds.Tables("DSR")) Is Nothing) Then
                MyBase.Tables.Add(New DSRDataTable(ds.Tables("DSR")))
            End If
            If (Not (ds.Tables("Contractors")) Is Nothing) Then
                MyBase.Tables.Add(New ContractorsDataTable(ds.Tables("Contractors")))
            End If
            If (Not (ds.Tables("DSR_RA")) Is Nothing) Then
                MyBase.Tables.Add(New DSR_RADataTable(ds.Tables("DSR_RA")))
            End If
            If (Not (ds.Tables("LKContingencies")) Is Nothing) Then
                MyBase.Tables.Add(New LKContingenciesDataTable(ds.Tables("LKContingencies")))
            End If
            If (Not (ds.Tables("LKCostIndex")) Is Nothing) Then
                MyBase.Tables.Add(New LKCostIndexDataTable(ds.Tables("LKCostIndex")))
            End If
            If (Not (ds.Tables("LKunit")) Is Nothing) Then
                MyBase.Tables.Add(New LKunitDataTable(ds.Tables("LKunit")))
            End If
            If (Not (ds.Tables("Stamps")) Is Nothing) Then
                MyBase.Tables.Add(New StampsDataTable(ds.Tables("Stamps")))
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
    Public ReadOnly Property DSR_BM() As DSR_BMDataTable
        Get
            Return Me.tableDSR_BM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LKItemType() As LKItemTypeDataTable
        Get
            Return Me.tableLKItemType
        End Get
    End Property
    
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
    Public ReadOnly Property ItemFullDesc() As ItemFullDescDataTable
        Get
            Return Me.tableItemFullDesc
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
    Public ReadOnly Property Contractors() As ContractorsDataTable
        Get
            Return Me.tableContractors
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
    Public ReadOnly Property LKContingencies() As LKContingenciesDataTable
        Get
            Return Me.tableLKContingencies
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LKCostIndex() As LKCostIndexDataTable
        Get
            Return Me.tableLKCostIndex
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LKunit() As LKunitDataTable
        Get
            Return Me.tableLKunit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Stamps() As StampsDataTable
        Get
            Return Me.tableStamps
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
        Dim cln As EstMasterDataSet = CType(MyBase.Clone,EstMasterDataSet)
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
            If (Not (ds.Tables("DSR_BM")) Is Nothing) Then
                MyBase.Tables.Add(New DSR_BMDataTable(ds.Tables("DSR_BM")))
            End If
            If (Not (ds.Tables("LKItemType")) Is Nothing) Then
                MyBase.Tables.Add(New LKItemTypeDataTable(ds.Tables("LKItemType")))
            End If
            If (Not (ds.Tables("SubHeads")) Is Nothing) Then
                MyBase.Tables.Add(New SubHeadsDataTable(ds.Tables("SubHeads")))
            End If
            If (Not (ds.Tables("ItemFullDesc")) Is Nothing) Then
                MyBase.Tables.Add(New ItemFullDescDataTable(ds.Tables("ItemFullDesc")))
            End If
            If (Not (ds.Tables("DSR")) Is Nothing) Then
                MyBase.Tables.Add(New DSRDataTable(ds.Tables("DSR")))
            End If
            If (Not (ds.Tables("Contractors")) Is Nothing) Then
                MyBase.Tables.Add(New ContractorsDataTable(ds.Tables("Contractors")))
            End If
            If (Not (ds.Tables("DSR_RA")) Is Nothing) Then
                MyBase.Tables.Add(New DSR_RADataTable(ds.Tables("DSR_RA")))
            End If
            If (Not (ds.Tables("LKContingencies")) Is Nothing) Then
                MyBase.Tables.Add(New LKContingenciesDataTable(ds.Tables("LKContingencies")))
            End If
            If (Not (ds.Tables("LKCostIndex")) Is Nothing) Then
                MyBase.Tables.Add(New LKCostIndexDataTable(ds.Tables("LKCostIndex")))
            End If
            If (Not (ds.Tables("LKunit")) Is Nothing) Then
                MyBase.Tables.Add(New LKunitDataTable(ds.Tables("LKunit")))
            End If
            If (Not (ds.Tables("Stamps")) Is Nothing) Then
                MyBase.Tables.Add(New StampsDataTable(ds.Tables("Stamps")))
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
        Me.tableDSR_BM = CType(MyBase.Tables("DSR_BM"),DSR_BMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDSR_BM) Is Nothing) Then
                Me.tableDSR_BM.InitVars
            End If
        End If
        Me.tableLKItemType = CType(MyBase.Tables("LKItemType"),LKItemTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLKItemType) Is Nothing) Then
                Me.tableLKItemType.InitVars
            End If
        End If
        Me.tableSubHeads = CType(MyBase.Tables("SubHeads"),SubHeadsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSubHeads) Is Nothing) Then
                Me.tableSubHeads.InitVars
            End If
        End If
        Me.tableItemFullDesc = CType(MyBase.Tables("ItemFullDesc"),ItemFullDescDataTable)
        If (initTable = true) Then
            If (Not (Me.tableItemFullDesc) Is Nothing) Then
                Me.tableItemFullDesc.InitVars
            End If
        End If
        Me.tableDSR = CType(MyBase.Tables("DSR"),DSRDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDSR) Is Nothing) Then
                Me.tableDSR.InitVars
            End If
        End If
        Me.tableContractors = CType(MyBase.Tables("Contractors"),ContractorsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContractors) Is Nothing) Then
                Me.tableContractors.InitVars
            End If
        End If
        Me.tableDSR_RA = CType(MyBase.Tables("DSR_RA"),DSR_RADataTable)
        If (initTable = true) Then
            If (Not (Me.tableDSR_RA) Is Nothing) Then
                Me.tableDSR_RA.InitVars
            End If
        End If
        Me.tableLKContingencies = CType(MyBase.Tables("LKContingencies"),LKContingenciesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLKContingencies) Is Nothing) Then
                Me.tableLKContingencies.InitVars
            End If
        End If
        Me.tableLKCostIndex = CType(MyBase.Tables("LKCostIndex"),LKCostIndexDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLKCostIndex) Is Nothing) Then
                Me.tableLKCostIndex.InitVars
            End If
        End If
        Me.tableLKunit = CType(MyBase.Tables("LKunit"),LKunitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLKunit) Is Nothing) Then
                Me.tableLKunit.InitVars
            End If
        End If
        Me.tableStamps = CType(MyBase.Tables("Stamps"),StampsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStamps) Is Nothing) Then
                Me.tableStamps.InitVars
            End If
        End If
        Me.relationDSR_BMDSR_RA = Me.Relations("DSR_BMDSR_RA")
        Me.relationDSRDSR_RA = Me.Relations("DSRDSR_RA")
        Me.relationItemFullDescDSR_RA = Me.Relations("ItemFullDescDSR_RA")
        Me.relationDSR_ItemFullDesc1 = Me.Relations("DSR_ItemFullDesc1")
        Me.relationDSR_ItemFullDesc2 = Me.Relations("DSR_ItemFullDesc2")
        Me.relationDSR_ItemFullDesc3 = Me.Relations("DSR_ItemFullDesc3")
        Me.relationDSR_ItemFullDesc4 = Me.Relations("DSR_ItemFullDesc4")
        Me.relationDSR_ItemFullDesc5 = Me.Relations("DSR_ItemFullDesc5")
        Me.relationDSR_ItemFullDesc = Me.Relations("DSR_ItemFullDesc")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "EstMasterDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/EstMasterDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDSR_BM = New DSR_BMDataTable()
        MyBase.Tables.Add(Me.tableDSR_BM)
        Me.tableLKItemType = New LKItemTypeDataTable()
        MyBase.Tables.Add(Me.tableLKItemType)
        Me.tableSubHeads = New SubHeadsDataTable()
        MyBase.Tables.Add(Me.tableSubHeads)
        Me.tableItemFullDesc = New ItemFullDescDataTable(false)
        MyBase.Tables.Add(Me.tableItemFullDesc)
        Me.tableDSR = New DSRDataTable()
        MyBase.Tables.Add(Me.tableDSR)
        Me.tableContractors = New ContractorsDataTable()
        MyBase.Tables.Add(Me.tableContractors)
        Me.tableDSR_RA = New DSR_RADataTable()
        MyBase.Tables.Add(Me.tableDSR_RA)
        Me.tableLKContingencies = New LKContingenciesDataTable()
        MyBase.Tables.Add(Me.tableLKContingencies)
        Me.tableLKCostIndex = New LKCostIndexDataTable()
        MyBase.Tables.Add(Me.tableLKCostIndex)
        Me.tableLKunit = New LKunitDataTable()
        MyBase.Tables.Add(Me.tableLKunit)
        Me.tableStamps = New StampsDataTable()
        MyBase.Tables.Add(Me.tableStamps)
        Me.relationDSR_BMDSR_RA = New Global.System.Data.DataRelation("DSR_BMDSR_RA", New Global.System.Data.DataColumn() {Me.tableDSR_BM.CompIdColumn}, New Global.System.Data.DataColumn() {Me.tableDSR_RA.CompIdColumn}, false)
        Me.Relations.Add(Me.relationDSR_BMDSR_RA)
        Me.relationDSRDSR_RA = New Global.System.Data.DataRelation("DSRDSR_RA", New Global.System.Data.DataColumn() {Me.tableDSR.ItemNumColumn}, New Global.System.Data.DataColumn() {Me.tableDSR_RA.ItemNumColumn}, false)
        Me.Relations.Add(Me.relationDSRDSR_RA)
        Me.relationItemFullDescDSR_RA = New Global.System.Data.DataRelation("ItemFullDescDSR_RA", New Global.System.Data.DataColumn() {Me.tableItemFullDesc.ItemNumColumn}, New Global.System.Data.DataColumn() {Me.tableDSR_RA.ItemNumColumn}, false)
        Me.Relations.Add(Me.relationItemFullDescDSR_RA)
        Me.relationDSR_ItemFullDesc1 = New Global.System.Data.DataRelation("DSR_ItemFullDesc1", New Global.System.Data.DataColumn() {Me.tableDSR.ItemNumColumn}, New Global.System.Data.DataColumn() {Me.tableItemFullDesc.ItemNum1Column}, false)
        Me.Relations.Add(Me.relationDSR_ItemFullDesc1)
        Me.relationDSR_ItemFullDesc2 = New Global.System.Data.DataRelation("DSR_ItemFullDesc2", New Global.System.Data.DataColumn() {Me.tableDSR.ItemNumColumn}, New Global.System.Data.DataColumn() {Me.tableItemFullDesc.ItemNum2Column}, false)
        Me.Relations.Add(Me.relationDSR_ItemFullDesc2)
        Me.relationDSR_ItemFullDesc3 = New Global.System.Data.DataRelation("DSR_ItemFullDesc3", New Global.System.Data.DataColumn() {Me.tableDSR.ItemNumColumn}, New Global.System.Data.DataColumn() {Me.tableItemFullDesc.ItemNum3Column}, false)
        Me.Relations.Add(Me.relationDSR_ItemFullDesc3)
        Me.relationDSR_ItemFullDesc4 = New Global.System.Data.DataRelation("DSR_ItemFullDesc4", New Global.System.Data.DataColumn() {Me.tableDSR.ItemNumColumn}, New Global.System.Data.DataColumn() {Me.tableItemFullDesc.ItemNum4Column}, false)
        Me.Relations.Add(Me.relationDSR_ItemFullDesc4)
        Me.relationDSR_ItemFullDesc5 = New Global.System.Data.DataRelation("DSR_ItemFullDesc5", New Global.System.Data.DataColumn() {Me.tableDSR.ItemNumColumn}, New Global.System.Data.DataColumn() {Me.tableItemFullDesc.ItemNum5Column}, false)
        Me.Relations.Add(Me.relationDSR_ItemFullDesc5)
        Me.relationDSR_ItemFullDesc = New Global.System.Data.DataRelation("DSR_ItemFullDesc", New Global.System.Data.DataColumn() {Me.tableDSR.ItemNumColumn}, New Global.System.Data.DataColumn() {Me.tableItemFullDesc.ItemNumColumn}, false)
        Me.Relations.Add(Me.relationDSR_ItemFullDesc)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDSR_BM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLKItemType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSubHeads() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeItemFullDesc() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDSR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeContractors() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDSR_RA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLKContingencies() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLKCostIndex() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLKunit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeStamps() As Boolean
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
        Dim ds As EstMasterDataSet = New EstMasterDataSet()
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitExpressions()
        Me.ItemFullDesc.Desc1Column.Expression = "Parent(DSR_ItemFullDesc1).Description"
        Me.ItemFullDesc.Desc2Column.Expression = "Parent(DSR_ItemFullDesc2).Description"
        Me.ItemFullDesc.Desc3Column.Expression = "Parent(DSR_ItemFullDesc3).Description"
        Me.ItemFullDesc.Desc4Column.Expression = "Parent(DSR_ItemFullDesc4).Description"
        Me.ItemFullDesc.Desc5Column.Expression = "Parent(DSR_ItemFullDesc5).Description"
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DSR_BMDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCompId As Global.System.Data.DataColumn
        
        Private columnCompDesc As Global.System.Data.DataColumn
        
        Private columnnUnit As Global.System.Data.DataColumn
        
        Private columnUnitDesc As Global.System.Data.DataColumn
        
        Private columnRate As Global.System.Data.DataColumn
        
        Private columnNSrate As Global.System.Data.DataColumn
        
        Private columnAnalyse As Global.System.Data.DataColumn
        
        Private columncSortBy As Global.System.Data.DataColumn
        
        Private columnCompType As Global.System.Data.DataColumn
        
        Private columnItemTyp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DSR_BM"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Event DSR_BMRowChanging As DSR_BMRowChangeEventHandler
        
        Public Event DSR_BMRowChanged As DSR_BMRowChangeEventHandler
        
        Public Event DSR_BMRowDeleting As DSR_BMRowChangeEventHandler
        
        Public Event DSR_BMRowDeleted As DSR_BMRowChangeEventHandler
        
    End Class
    
End Class
