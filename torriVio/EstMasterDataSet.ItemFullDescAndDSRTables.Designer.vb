Partial Public Class EstMasterDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ItemFullDescDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddItemFullDescRow(ByVal parentDSRRowByDSR_ItemFullDesc As DSRRow, ByVal parentDSRRowByDSR_ItemFullDesc1 As DSRRow, ByVal parentDSRRowByDSR_ItemFullDesc2 As DSRRow, ByVal parentDSRRowByDSR_ItemFullDesc3 As DSRRow, ByVal parentDSRRowByDSR_ItemFullDesc4 As DSRRow, ByVal parentDSRRowByDSR_ItemFullDesc5 As DSRRow, ByVal SortBy As String) As ItemFullDescRow
            Dim rowItemFullDescRow As ItemFullDescRow = CType(Me.NewRow,ItemFullDescRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, SortBy, Nothing, Nothing, Nothing, Nothing, Nothing}
            If (Not (parentDSRRowByDSR_ItemFullDesc) Is Nothing) Then
                columnValuesArray(0) = parentDSRRowByDSR_ItemFullDesc(0)
            End If
            If (Not (parentDSRRowByDSR_ItemFullDesc1) Is Nothing) Then
                columnValuesArray(1) = parentDSRRowByDSR_ItemFullDesc1(0)
            End If
            If (Not (parentDSRRowByDSR_ItemFullDesc2) Is Nothing) Then
                columnValuesArray(2) = parentDSRRowByDSR_ItemFullDesc2(0)
            End If
            If (Not (parentDSRRowByDSR_ItemFullDesc3) Is Nothing) Then
                columnValuesArray(3) = parentDSRRowByDSR_ItemFullDesc3(0)
            End If
            If (Not (parentDSRRowByDSR_ItemFullDesc4) Is Nothing) Then
                columnValuesArray(4) = parentDSRRowByDSR_ItemFullDesc4(0)
            End If
            If (Not (parentDSRRowByDSR_ItemFullDesc5) Is Nothing) Then
                columnValuesArray(5) = parentDSRRowByDSR_ItemFullDesc5(0)
            End If
            rowItemFullDescRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowItemFullDescRow)
            Return rowItemFullDescRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByItemNum(ByVal ItemNum As String) As ItemFullDescRow
            Return CType(Me.Rows.Find(New Object() {ItemNum}),ItemFullDescRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ItemFullDescDataTable = CType(MyBase.Clone,ItemFullDescDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ItemFullDescDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnItemNum = MyBase.Columns("ItemNum")
            Me.columnItemNum1 = MyBase.Columns("ItemNum1")
            Me.columnItemNum2 = MyBase.Columns("ItemNum2")
            Me.columnItemNum3 = MyBase.Columns("ItemNum3")
            Me.columnItemNum4 = MyBase.Columns("ItemNum4")
            Me.columnItemNum5 = MyBase.Columns("ItemNum5")
            Me.columnSortBy = MyBase.Columns("SortBy")
            Me.columnDesc1 = MyBase.Columns("Desc1")
            Me.columnDesc2 = MyBase.Columns("Desc2")
            Me.columnDesc3 = MyBase.Columns("Desc3")
            Me.columnDesc4 = MyBase.Columns("Desc4")
            Me.columnDesc5 = MyBase.Columns("Desc5")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnItemNum = New Global.System.Data.DataColumn("ItemNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNum)
            Me.columnItemNum1 = New Global.System.Data.DataColumn("ItemNum1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNum1)
            Me.columnItemNum2 = New Global.System.Data.DataColumn("ItemNum2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNum2)
            Me.columnItemNum3 = New Global.System.Data.DataColumn("ItemNum3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNum3)
            Me.columnItemNum4 = New Global.System.Data.DataColumn("ItemNum4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNum4)
            Me.columnItemNum5 = New Global.System.Data.DataColumn("ItemNum5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNum5)
            Me.columnSortBy = New Global.System.Data.DataColumn("SortBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortBy)
            Me.columnDesc1 = New Global.System.Data.DataColumn("Desc1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc1)
            Me.columnDesc2 = New Global.System.Data.DataColumn("Desc2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc2)
            Me.columnDesc3 = New Global.System.Data.DataColumn("Desc3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc3)
            Me.columnDesc4 = New Global.System.Data.DataColumn("Desc4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc4)
            Me.columnDesc5 = New Global.System.Data.DataColumn("Desc5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc5)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnItemNum}, true))
            Me.columnItemNum.AllowDBNull = false
            Me.columnItemNum.Unique = true
            Me.columnItemNum.MaxLength = 20
            Me.columnItemNum1.MaxLength = 20
            Me.columnItemNum2.MaxLength = 20
            Me.columnItemNum3.MaxLength = 20
            Me.columnItemNum4.MaxLength = 20
            Me.columnItemNum5.MaxLength = 20
            Me.columnSortBy.MaxLength = 25
            Me.columnDesc1.ReadOnly = true
            Me.columnDesc1.MaxLength = 536870910
            Me.columnDesc2.ReadOnly = true
            Me.columnDesc2.MaxLength = 536870910
            Me.columnDesc3.ReadOnly = true
            Me.columnDesc3.MaxLength = 536870910
            Me.columnDesc4.ReadOnly = true
            Me.columnDesc4.MaxLength = 536870910
            Me.columnDesc5.ReadOnly = true
            Me.columnDesc5.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewItemFullDescRow() As ItemFullDescRow
            Return CType(Me.NewRow,ItemFullDescRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ItemFullDescRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ItemFullDescRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.Desc1Column.Expression = "Parent(DSR_ItemFullDesc1).Description"
            Me.Desc2Column.Expression = "Parent(DSR_ItemFullDesc2).Description"
            Me.Desc3Column.Expression = "Parent(DSR_ItemFullDesc3).Description"
            Me.Desc4Column.Expression = "Parent(DSR_ItemFullDesc4).Description"
            Me.Desc5Column.Expression = "Parent(DSR_ItemFullDesc5).Description"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ItemFullDescRowChangedEvent) Is Nothing) Then
                RaiseEvent ItemFullDescRowChanged(Me, New ItemFullDescRowChangeEvent(CType(e.Row,ItemFullDescRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ItemFullDescRowChangingEvent) Is Nothing) Then
                RaiseEvent ItemFullDescRowChanging(Me, New ItemFullDescRowChangeEvent(CType(e.Row,ItemFullDescRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ItemFullDescRowDeletedEvent) Is Nothing) Then
                RaiseEvent ItemFullDescRowDeleted(Me, New ItemFullDescRowChangeEvent(CType(e.Row,ItemFullDescRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ItemFullDescRowDeletingEvent) Is Nothing) Then
                RaiseEvent ItemFullDescRowDeleting(Me, New ItemFullDescRowChangeEvent(CType(e.Row,ItemFullDescRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveItemFullDescRow(ByVal row As ItemFullDescRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As EstMasterDataSet = New EstMasterDataSet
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
            attribute2.FixedValue = "ItemFullDescDataTable"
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

        Private Sub ItemFullDescDataTable_ColumnChanging(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging

            If (e.Column.ColumnName = Me.ItemNum1Column.ColumnName) Then
            End If

        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DSRDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnItemNum As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnUnit As Global.System.Data.DataColumn
        
        Private columnUnitMod As Global.System.Data.DataColumn
        
        Private columnnDetCostFor As Global.System.Data.DataColumn
        
        Private columnRate As Global.System.Data.DataColumn
        
        Private columnIsRateItem As Global.System.Data.DataColumn
        
        Private columnSubHeadNo As Global.System.Data.DataColumn
        
        Private columnIncludeInEst As Global.System.Data.DataColumn
        
        Private columnQuantity As Global.System.Data.DataColumn
        
        Private columnSortby As Global.System.Data.DataColumn
        
        Private columnItemTyp As Global.System.Data.DataColumn
        
        Private columnCemCoeff As Global.System.Data.DataColumn
        
        Private columnWCemCoeff As Global.System.Data.DataColumn
        
        Private columnBitumenCoeff As Global.System.Data.DataColumn
        
        Private columnEBrfDes As Global.System.Data.DataColumn
        
        Private columnRefToApproval As Global.System.Data.DataColumn
        
        Private columnAnalyse As Global.System.Data.DataColumn
        
        Private columnAnalysisLev As Global.System.Data.DataColumn
        
        Private columnDetCostFor As Global.System.Data.DataColumn
        
        Private columnDeleteItem As Global.System.Data.DataColumn
        
        Private columnDeleteLev As Global.System.Data.DataColumn
        
        Private columnCopyItem As Global.System.Data.DataColumn
        
        Private columnNewItemNum As Global.System.Data.DataColumn
        
        Private columnInEstimate As Global.System.Data.DataColumn
        
        Private columnSubAnalysisItem As Global.System.Data.DataColumn
        
        Private columnCostFor As Global.System.Data.DataColumn
        
        Private columnWCCPOH As Global.System.Data.DataColumn
        
        Private columnUserTotal As Global.System.Data.DataColumn
        
        Private columnNDecimal As Global.System.Data.DataColumn
        
        Private columnPrintedDSRrate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DSR"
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
        Public ReadOnly Property ItemNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnitModColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitMod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nDetCostForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnDetCostFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsRateItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsRateItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubHeadNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubHeadNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IncludeInEstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncludeInEst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SortbyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSortby
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ItemTypColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemTyp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CemCoeffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCemCoeff
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WCemCoeffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWCemCoeff
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BitumenCoeffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBitumenCoeff
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EBrfDesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEBrfDes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RefToApprovalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefToApproval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AnalyseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnalyse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AnalysisLevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnalysisLev
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DetCostForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetCostFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DeleteItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeleteItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DeleteLevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeleteLev
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CopyItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCopyItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NewItemNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNewItemNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InEstimateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInEstimate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubAnalysisItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubAnalysisItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CostForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WCCPOHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWCCPOH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NDecimalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNDecimal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrintedDSRrateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrintedDSRrate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DSRRow
            Get
                Return CType(Me.Rows(index),DSRRow)
            End Get
        End Property
        
        Public Event DSRRowChanging As DSRRowChangeEventHandler
        
        Public Event DSRRowChanged As DSRRowChangeEventHandler
        
        Public Event DSRRowDeleting As DSRRowChangeEventHandler
        
        Public Event DSRRowDeleted As DSRRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDSRRow(ByVal row As DSRRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDSRRow( _
                    ByVal ItemNum As String,  _
                    ByVal Description As String,  _
                    ByVal Unit As String,  _
                    ByVal UnitMod As Integer,  _
                    ByVal nDetCostFor As Double,  _
                    ByVal Rate As Decimal,  _
                    ByVal IsRateItem As Boolean,  _
                    ByVal SubHeadNo As Short,  _
                    ByVal IncludeInEst As Boolean,  _
                    ByVal Quantity As Double,  _
                    ByVal Sortby As String,  _
                    ByVal ItemTyp As Short,  _
                    ByVal CemCoeff As Double,  _
                    ByVal WCemCoeff As Double,  _
                    ByVal BitumenCoeff As Double,  _
                    ByVal EBrfDes As String,  _
                    ByVal RefToApproval As String,  _
                    ByVal Analyse As Boolean,  _
                    ByVal AnalysisLev As Short,  _
                    ByVal DetCostFor As String,  _
                    ByVal DeleteItem As Boolean,  _
                    ByVal DeleteLev As Short,  _
                    ByVal CopyItem As Boolean,  _
                    ByVal NewItemNum As String,  _
                    ByVal InEstimate As Boolean,  _
                    ByVal SubAnalysisItem As Boolean,  _
                    ByVal CostFor As String,  _
                    ByVal WCCPOH As Short,  _
                    ByVal UserTotal As Boolean,  _
                    ByVal NDecimal As Short,  _
                    ByVal PrintedDSRrate As Decimal) As DSRRow
            Dim rowDSRRow As DSRRow = CType(Me.NewRow,DSRRow)
            Dim columnValuesArray() As Object = New Object() {ItemNum, Description, Unit, UnitMod, nDetCostFor, Rate, IsRateItem, SubHeadNo, IncludeInEst, Quantity, Sortby, ItemTyp, CemCoeff, WCemCoeff, BitumenCoeff, EBrfDes, RefToApproval, Analyse, AnalysisLev, DetCostFor, DeleteItem, DeleteLev, CopyItem, NewItemNum, InEstimate, SubAnalysisItem, CostFor, WCCPOH, UserTotal, NDecimal, PrintedDSRrate}
            rowDSRRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDSRRow)
            Return rowDSRRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByItemNum(ByVal ItemNum As String) As DSRRow
            Return CType(Me.Rows.Find(New Object() {ItemNum}),DSRRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DSRDataTable = CType(MyBase.Clone,DSRDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DSRDataTable
        End Function
        
    End Class
    
End Class
