Option Strict Off
Option Explicit On

Partial Public Class CurrentEstDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CurrentEstDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CurrentEstDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSubHeads = New SubHeadsDataTable(false)
        MyBase.Tables.Add(Me.tableSubHeads)
        Me.tableItems = New ItemsDataTable()
        MyBase.Tables.Add(Me.tableItems)
        Me.tableTenders = New TendersDataTable(false)
        MyBase.Tables.Add(Me.tableTenders)
        Me.tableDSR = New DSRDataTable()
        MyBase.Tables.Add(Me.tableDSR)
        Me.tableDSR_BM = New DSR_BMDataTable()
        MyBase.Tables.Add(Me.tableDSR_BM)
        Me.tableDSR_RA = New DSR_RADataTable()
        MyBase.Tables.Add(Me.tableDSR_RA)
        Me.tableItemFullDesc = New ItemFullDescDataTable(false)
        MyBase.Tables.Add(Me.tableItemFullDesc)
        Me.tableTenderers = New TenderersDataTable()
        MyBase.Tables.Add(Me.tableTenderers)
        Me.tableNS_RA = New NS_RADataTable()
        MyBase.Tables.Add(Me.tableNS_RA)
        Me.tableEstData = New EstDataDataTable()
        MyBase.Tables.Add(Me.tableEstData)
        Me.tableEstTotals = New EstTotalsDataTable()
        MyBase.Tables.Add(Me.tableEstTotals)
        Me.tableRepParameters = New RepParametersDataTable()
        MyBase.Tables.Add(Me.tableRepParameters)
        Me.tableNS_BM = New NS_BMDataTable()
        MyBase.Tables.Add(Me.tableNS_BM)
        Me.tableNSitems = New NSitemsDataTable()
        MyBase.Tables.Add(Me.tableNSitems)
        Me.tableBasicMatLab = New BasicMatLabDataTable(false)
        MyBase.Tables.Add(Me.tableBasicMatLab)
        Me.tableBML_BM = New BML_BMDataTable()
        MyBase.Tables.Add(Me.tableBML_BM)
        Me.tableStampsForReport = New StampsForReportDataTable()
        MyBase.Tables.Add(Me.tableStampsForReport)
        Me.relationItemsTenders = New Global.System.Data.DataRelation("ItemsTenders", New Global.System.Data.DataColumn() {Me.tableItems.ItemNumColumn}, New Global.System.Data.DataColumn() {Me.tableTenders.ItemNumColumn}, false)
        Me.Relations.Add(Me.relationItemsTenders)
        Me.relationDSRDSR_RA = New Global.System.Data.DataRelation("DSRDSR_RA", New Global.System.Data.DataColumn() {Me.tableDSR.ItemNumColumn}, New Global.System.Data.DataColumn() {Me.tableDSR_RA.ItemNumColumn}, false)
        Me.Relations.Add(Me.relationDSRDSR_RA)
        Me.relationDSR_BMDSR_RA = New Global.System.Data.DataRelation("DSR_BMDSR_RA", New Global.System.Data.DataColumn() {Me.tableDSR_BM.CompIdColumn}, New Global.System.Data.DataColumn() {Me.tableDSR_RA.CompIdColumn}, false)
        Me.Relations.Add(Me.relationDSR_BMDSR_RA)
        Me.relationItemFullDescDSR_RA = New Global.System.Data.DataRelation("ItemFullDescDSR_RA", New Global.System.Data.DataColumn() {Me.tableItemFullDesc.ItemNumColumn}, New Global.System.Data.DataColumn() {Me.tableDSR_RA.ItemNumColumn}, false)
        Me.Relations.Add(Me.relationItemFullDescDSR_RA)
        Me.relationDSR_ItemFullDesc1 = New Global.System.Data.DataRelation("DSR_ItemFullDesc1", New Global.System.Data.DataColumn() {Me.tableDSR.ItemNumColumn}, New Global.System.Data.DataColumn() {Me.tableItemFullDesc.ItemNum1Column}, false)
        Me.Relations.Add(Me.relationDSR_ItemFullDesc1)
        Me.relationDSR_ItemFullDesc5 = New Global.System.Data.DataRelation("DSR_ItemFullDesc5", New Global.System.Data.DataColumn() {Me.tableDSR.ItemNumColumn}, New Global.System.Data.DataColumn() {Me.tableItemFullDesc.ItemNum5Column}, false)
        Me.Relations.Add(Me.relationDSR_ItemFullDesc5)
        Me.relationDSR_ItemFullDesc4 = New Global.System.Data.DataRelation("DSR_ItemFullDesc4", New Global.System.Data.DataColumn() {Me.tableDSR.ItemNumColumn}, New Global.System.Data.DataColumn() {Me.tableItemFullDesc.ItemNum4Column}, false)
        Me.Relations.Add(Me.relationDSR_ItemFullDesc4)
        Me.relationDSR_ItemFullDesc2 = New Global.System.Data.DataRelation("DSR_ItemFullDesc2", New Global.System.Data.DataColumn() {Me.tableDSR.ItemNumColumn}, New Global.System.Data.DataColumn() {Me.tableItemFullDesc.ItemNum2Column}, false)
        Me.Relations.Add(Me.relationDSR_ItemFullDesc2)
        Me.relationDSR_ItemFullDesc3 = New Global.System.Data.DataRelation("DSR_ItemFullDesc3", New Global.System.Data.DataColumn() {Me.tableDSR.ItemNumColumn}, New Global.System.Data.DataColumn() {Me.tableItemFullDesc.ItemNum3Column}, false)
        Me.Relations.Add(Me.relationDSR_ItemFullDesc3)
        Me.relationTenderersTenders = New Global.System.Data.DataRelation("TenderersTenders", New Global.System.Data.DataColumn() {Me.tableTenderers.ContractorIDColumn}, New Global.System.Data.DataColumn() {Me.tableTenders.ContractorIDColumn}, false)
        Me.Relations.Add(Me.relationTenderersTenders)
        Me.relationItems_BasicMatLab = New Global.System.Data.DataRelation("Items_BasicMatLab", New Global.System.Data.DataColumn() {Me.tableItems.ItemNumColumn}, New Global.System.Data.DataColumn() {Me.tableBasicMatLab.ItemNumColumn}, false)
        Me.Relations.Add(Me.relationItems_BasicMatLab)
        Me.relationBML_BM_BasicMatLab = New Global.System.Data.DataRelation("BML_BM_BasicMatLab", New Global.System.Data.DataColumn() {Me.tableBML_BM.CompIdColumn}, New Global.System.Data.DataColumn() {Me.tableBasicMatLab.CompIdColumn}, false)
        Me.Relations.Add(Me.relationBML_BM_BasicMatLab)
        Me.relationDSR_ItemFullDesc = New Global.System.Data.DataRelation("DSR_ItemFullDesc", New Global.System.Data.DataColumn() {Me.tableDSR.ItemNumColumn}, New Global.System.Data.DataColumn() {Me.tableItemFullDesc.ItemNumColumn}, false)
        Me.Relations.Add(Me.relationDSR_ItemFullDesc)
        Me.relationBasicMatLab_ItemFullDesc = New Global.System.Data.DataRelation("BasicMatLab_ItemFullDesc", New Global.System.Data.DataColumn() {Me.tableBasicMatLab.ItemNumColumn}, New Global.System.Data.DataColumn() {Me.tableItemFullDesc.ItemNumColumn}, false)
        Me.Relations.Add(Me.relationBasicMatLab_ItemFullDesc)
        Me.relationBasicMatLab_BML_BM = New Global.System.Data.DataRelation("BasicMatLab_BML_BM", New Global.System.Data.DataColumn() {Me.tableBasicMatLab.CompIdColumn}, New Global.System.Data.DataColumn() {Me.tableBML_BM.CompIdColumn}, false)
        Me.Relations.Add(Me.relationBasicMatLab_BML_BM)
        Me.relationBasicMatLab_Items = New Global.System.Data.DataRelation("BasicMatLab_Items", New Global.System.Data.DataColumn() {Me.tableBasicMatLab.ItemNumColumn}, New Global.System.Data.DataColumn() {Me.tableItems.ItemNumColumn}, false)
        Me.Relations.Add(Me.relationBasicMatLab_Items)
        Me.relationDSR_BasicMatLab = New Global.System.Data.DataRelation("DSR_BasicMatLab", New Global.System.Data.DataColumn() {Me.tableDSR.ItemNumColumn}, New Global.System.Data.DataColumn() {Me.tableBasicMatLab.ItemNumColumn}, false)
        Me.Relations.Add(Me.relationDSR_BasicMatLab)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSubHeads() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeItems() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTenders() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDSR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDSR_BM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDSR_RA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeItemFullDesc() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTenderers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeNS_RA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEstData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEstTotals() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRepParameters() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeNS_BM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeNSitems() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBasicMatLab() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBML_BM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeStampsForReport() As Boolean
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
        Dim ds As CurrentEstDataSet = New CurrentEstDataSet()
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
        Me.SubHeads.NSItemsPerColumn.Expression = "NSItemsAmt / Amount * 100.0"
        Me.Tenders.EstItemNumColumn.Expression = "Parent(ItemsTenders).EstItemNum"
        Me.Tenders.DescriptionColumn.Expression = "Parent(ItemsTenders).Description"
        Me.Tenders.UnitModColumn.Expression = "Parent(ItemsTenders).UnitMod"
        Me.Tenders.UnitColumn.Expression = "Parent(ItemsTenders).Unit"
        Me.Tenders.IsRateItemColumn.Expression = "Parent(ItemsTenders).IsRateItem"
        Me.Tenders.ItemTypColumn.Expression = "Parent(ItemsTenders).ItemTyp"
        Me.Tenders.SubHeadNoColumn.Expression = "Parent(ItemsTenders).SubHeadNo"
        Me.Tenders.QuantityColumn.Expression = "Parent(ItemsTenders).Quantity"
        Me.Tenders.EstRateColumn.Expression = "Parent(ItemsTenders).Rate"
        Me.Tenders.EstAmountColumn.Expression = "Parent(ItemsTenders).Amount"
        Me.ItemFullDesc.Desc1Column.Expression = "Parent(DSR_ItemFullDesc1).Description"
        Me.ItemFullDesc.Desc2Column.Expression = "Parent(DSR_ItemFullDesc2).Description"
        Me.ItemFullDesc.Desc3Column.Expression = "Parent(DSR_ItemFullDesc3).Description"
        Me.ItemFullDesc.Desc4Column.Expression = "Parent(DSR_ItemFullDesc4).Description"
        Me.ItemFullDesc.Desc5Column.Expression = "Parent(DSR_ItemFullDesc5).Description"
        Me.BasicMatLab.ItemTypColumn.Expression = "Parent(Items_BasicMatLab).ItemTyp"
        Me.BasicMatLab.EstItemNumColumn.Expression = "Parent(Items_BasicMatLab).EstItemNum"
        Me.BasicMatLab.DescriptionColumn.Expression = "Parent(Items_BasicMatLab).Description"
        Me.BasicMatLab.nUnitColumn.Expression = "Parent(BML_BM_BasicMatLab).nUnit"
        Me.BasicMatLab.UnitDescColumn.Expression = "Parent(BML_BM_BasicMatLab).UnitDesc"
        Me.BasicMatLab.RateColumn.Expression = "Parent(BML_BM_BasicMatLab).Rate"
        Me.BasicMatLab.CompDescColumn.Expression = "Parent(BML_BM_BasicMatLab).CompDesc"
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SubHeadsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnEstSubHeadNo As Global.System.Data.DataColumn
        
        Private columnSubHeadNo As Global.System.Data.DataColumn
        
        Private columnSubHeadName As Global.System.Data.DataColumn
        
        Private columnSchItemsAmt As Global.System.Data.DataColumn
        
        Private columnNSItemsAmt As Global.System.Data.DataColumn
        
        Private columnAmount As Global.System.Data.DataColumn
        
        Private columnNSItemsPer As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "SubHeads"
            Me.BeginInit
            Me.InitClass
            If (initExpressions = true) Then
                Me.InitExpressions
            End If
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
        Public ReadOnly Property EstSubHeadNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstSubHeadNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubHeadNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubHeadNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubHeadNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubHeadName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchItemsAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchItemsAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NSItemsAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNSItemsAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NSItemsPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNSItemsPer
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SubHeadsRow
            Get
                Return CType(Me.Rows(index),SubHeadsRow)
            End Get
        End Property
        
        Public Event SubHeadsRowChanging As SubHeadsRowChangeEventHandler
        
        Public Event SubHeadsRowChanged As SubHeadsRowChangeEventHandler
        
        Public Event SubHeadsRowDeleting As SubHeadsRowChangeEventHandler
        
        Public Event SubHeadsRowDeleted As SubHeadsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSubHeadsRow(ByVal row As SubHeadsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSubHeadsRow(ByVal EstSubHeadNo As Short, ByVal SubHeadNo As Short, ByVal SubHeadName As String, ByVal SchItemsAmt As Double, ByVal NSItemsAmt As Double, ByVal Amount As Double, ByVal NSItemsPer As Double) As SubHeadsRow
            Dim rowSubHeadsRow As SubHeadsRow = CType(Me.NewRow,SubHeadsRow)
            Dim columnValuesArray() As Object = New Object() {EstSubHeadNo, SubHeadNo, SubHeadName, SchItemsAmt, NSItemsAmt, Amount, NSItemsPer}
            rowSubHeadsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSubHeadsRow)
            Return rowSubHeadsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSubHeadsRow(ByVal EstSubHeadNo As Short, ByVal SubHeadNo As Short, ByVal SubHeadName As String, ByVal SchItemsAmt As Double, ByVal NSItemsAmt As Double, ByVal Amount As Double) As SubHeadsRow
            Dim rowSubHeadsRow As SubHeadsRow = CType(Me.NewRow,SubHeadsRow)
            Dim columnValuesArray() As Object = New Object() {EstSubHeadNo, SubHeadNo, SubHeadName, SchItemsAmt, NSItemsAmt, Amount, Nothing}
            rowSubHeadsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSubHeadsRow)
            Return rowSubHeadsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySubHeadNo(ByVal SubHeadNo As Short) As SubHeadsRow
            Return CType(Me.Rows.Find(New Object() {SubHeadNo}),SubHeadsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SubHeadsDataTable = CType(MyBase.Clone,SubHeadsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SubHeadsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnEstSubHeadNo = MyBase.Columns("EstSubHeadNo")
            Me.columnSubHeadNo = MyBase.Columns("SubHeadNo")
            Me.columnSubHeadName = MyBase.Columns("SubHeadName")
            Me.columnSchItemsAmt = MyBase.Columns("SchItemsAmt")
            Me.columnNSItemsAmt = MyBase.Columns("NSItemsAmt")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnNSItemsPer = MyBase.Columns("NSItemsPer")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnEstSubHeadNo = New Global.System.Data.DataColumn("EstSubHeadNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstSubHeadNo)
            Me.columnSubHeadNo = New Global.System.Data.DataColumn("SubHeadNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubHeadNo)
            Me.columnSubHeadName = New Global.System.Data.DataColumn("SubHeadName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubHeadName)
            Me.columnSchItemsAmt = New Global.System.Data.DataColumn("SchItemsAmt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchItemsAmt)
            Me.columnNSItemsAmt = New Global.System.Data.DataColumn("NSItemsAmt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNSItemsAmt)
            Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnNSItemsPer = New Global.System.Data.DataColumn("NSItemsPer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNSItemsPer)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSubHeadNo}, true))
            Me.columnSubHeadNo.AllowDBNull = false
            Me.columnSubHeadNo.Unique = true
            Me.columnSubHeadName.MaxLength = 255
            Me.columnNSItemsPer.ReadOnly = true
            Me.columnNSItemsPer.DefaultValue = CType(0,Double)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSubHeadsRow() As SubHeadsRow
            Return CType(Me.NewRow,SubHeadsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SubHeadsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SubHeadsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.NSItemsPerColumn.Expression = "NSItemsAmt / Amount * 100.0"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SubHeadsRowChangedEvent) Is Nothing) Then
                RaiseEvent SubHeadsRowChanged(Me, New SubHeadsRowChangeEvent(CType(e.Row,SubHeadsRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
