Option Strict Off
Option Explicit On

Partial Public Class CurrentEstDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TendersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTenderID As Global.System.Data.DataColumn
        
        Private columnContractorID As Global.System.Data.DataColumn
        
        Private columnItemNum As Global.System.Data.DataColumn
        
        Private columnSortBy As Global.System.Data.DataColumn
        
        Private columnRate As Global.System.Data.DataColumn
        
        Private columnAmount As Global.System.Data.DataColumn
        
        Private columnEstItemNum As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnUnitMod As Global.System.Data.DataColumn
        
        Private columnUnit As Global.System.Data.DataColumn
        
        Private columnIsRateItem As Global.System.Data.DataColumn
        
        Private columnItemTyp As Global.System.Data.DataColumn
        
        Private columnSubHeadNo As Global.System.Data.DataColumn
        
        Private columnQuantity As Global.System.Data.DataColumn
        
        Private columnEstRate As Global.System.Data.DataColumn
        
        Private columnEstAmount As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "Tenders"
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
        Public ReadOnly Property TenderIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTenderID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContractorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContractorID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ItemNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SortByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSortBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EstItemNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstItemNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnitModColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitMod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsRateItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsRateItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ItemTypColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemTyp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubHeadNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubHeadNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EstRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EstAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstAmount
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TendersRow
            Get
                Return CType(Me.Rows(index),TendersRow)
            End Get
        End Property
        
        Public Event TendersRowChanging As TendersRowChangeEventHandler
        
        Public Event TendersRowChanged As TendersRowChangeEventHandler
        
        Public Event TendersRowDeleting As TendersRowChangeEventHandler
        
        Public Event TendersRowDeleted As TendersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTendersRow(ByVal row As TendersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTendersRow( _
                    ByVal TenderID As String,  _
                    ByVal parentTenderersRowByTenderersTenders As TenderersRow,  _
                    ByVal parentItemsRowByItemsTenders As ItemsRow,  _
                    ByVal SortBy As String,  _
                    ByVal Rate As Decimal,  _
                    ByVal Amount As Decimal,  _
                    ByVal EstItemNum As String,  _
                    ByVal Description As String,  _
                    ByVal UnitMod As Integer,  _
                    ByVal Unit As String,  _
                    ByVal IsRateItem As Boolean,  _
                    ByVal ItemTyp As Short,  _
                    ByVal SubHeadNo As Short,  _
                    ByVal Quantity As Double,  _
                    ByVal EstRate As Decimal,  _
                    ByVal EstAmount As Decimal) As TendersRow
            Dim rowTendersRow As TendersRow = CType(Me.NewRow,TendersRow)
            Dim columnValuesArray() As Object = New Object() {TenderID, Nothing, Nothing, SortBy, Rate, Amount, EstItemNum, Description, UnitMod, Unit, IsRateItem, ItemTyp, SubHeadNo, Quantity, EstRate, EstAmount}
            If (Not (parentTenderersRowByTenderersTenders) Is Nothing) Then
                columnValuesArray(1) = parentTenderersRowByTenderersTenders(1)
            End If
            If (Not (parentItemsRowByItemsTenders) Is Nothing) Then
                columnValuesArray(2) = parentItemsRowByItemsTenders(1)
            End If
            rowTendersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTendersRow)
            Return rowTendersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTendersRow( _
                    ByVal TenderID As String,  _
                    ByVal parentTenderersRowByTenderersTenders As TenderersRow,  _
                    ByVal parentItemsRowByItemsTenders As ItemsRow,  _
                    ByVal SortBy As String,  _
                    ByVal Rate As Decimal,  _
                    ByVal Amount As Decimal) As TendersRow
            Dim rowTendersRow As TendersRow = CType(Me.NewRow,TendersRow)
            Dim columnValuesArray() As Object = New Object() {TenderID, Nothing, Nothing, SortBy, Rate, Amount, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing}
            If (Not (parentTenderersRowByTenderersTenders) Is Nothing) Then
                columnValuesArray(1) = parentTenderersRowByTenderersTenders(1)
            End If
            If (Not (parentItemsRowByItemsTenders) Is Nothing) Then
                columnValuesArray(2) = parentItemsRowByItemsTenders(1)
            End If
            rowTendersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTendersRow)
            Return rowTendersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByTenderID(ByVal TenderID As String) As TendersRow
            Return CType(Me.Rows.Find(New Object() {TenderID}),TendersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TendersDataTable = CType(MyBase.Clone,TendersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TendersDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTenderID = MyBase.Columns("TenderID")
            Me.columnContractorID = MyBase.Columns("ContractorID")
            Me.columnItemNum = MyBase.Columns("ItemNum")
            Me.columnSortBy = MyBase.Columns("SortBy")
            Me.columnRate = MyBase.Columns("Rate")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnEstItemNum = MyBase.Columns("EstItemNum")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnUnitMod = MyBase.Columns("UnitMod")
            Me.columnUnit = MyBase.Columns("Unit")
            Me.columnIsRateItem = MyBase.Columns("IsRateItem")
            Me.columnItemTyp = MyBase.Columns("ItemTyp")
            Me.columnSubHeadNo = MyBase.Columns("SubHeadNo")
            Me.columnQuantity = MyBase.Columns("Quantity")
            Me.columnEstRate = MyBase.Columns("EstRate")
            Me.columnEstAmount = MyBase.Columns("EstAmount")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTenderID = New Global.System.Data.DataColumn("TenderID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenderID)
            Me.columnContractorID = New Global.System.Data.DataColumn("ContractorID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContractorID)
            Me.columnItemNum = New Global.System.Data.DataColumn("ItemNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNum)
            Me.columnSortBy = New Global.System.Data.DataColumn("SortBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortBy)
            Me.columnRate = New Global.System.Data.DataColumn("Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate)
            Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnEstItemNum = New Global.System.Data.DataColumn("EstItemNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstItemNum)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnUnitMod = New Global.System.Data.DataColumn("UnitMod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitMod)
            Me.columnUnit = New Global.System.Data.DataColumn("Unit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnit)
            Me.columnIsRateItem = New Global.System.Data.DataColumn("IsRateItem", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsRateItem)
            Me.columnItemTyp = New Global.System.Data.DataColumn("ItemTyp", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemTyp)
            Me.columnSubHeadNo = New Global.System.Data.DataColumn("SubHeadNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubHeadNo)
            Me.columnQuantity = New Global.System.Data.DataColumn("Quantity", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity)
            Me.columnEstRate = New Global.System.Data.DataColumn("EstRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstRate)
            Me.columnEstAmount = New Global.System.Data.DataColumn("EstAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstAmount)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTenderID}, true))
            Me.columnTenderID.AllowDBNull = false
            Me.columnTenderID.Unique = true
            Me.columnContractorID.MaxLength = 50
            Me.columnItemNum.MaxLength = 20
            Me.columnSortBy.MaxLength = 25
            Me.columnEstItemNum.ReadOnly = true
            Me.columnEstItemNum.MaxLength = 20
            Me.columnDescription.ReadOnly = true
            Me.columnDescription.MaxLength = 536870910
            Me.columnUnitMod.ReadOnly = true
            Me.columnUnit.ReadOnly = true
            Me.columnUnit.MaxLength = 150
            Me.columnIsRateItem.ReadOnly = true
            Me.columnItemTyp.ReadOnly = true
            Me.columnSubHeadNo.ReadOnly = true
            Me.columnQuantity.ReadOnly = true
            Me.columnEstRate.ReadOnly = true
            Me.columnEstAmount.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTendersRow() As TendersRow
            Return CType(Me.NewRow,TendersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TendersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TendersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.EstItemNumColumn.Expression = "Parent(ItemsTenders).EstItemNum"
            Me.DescriptionColumn.Expression = "Parent(ItemsTenders).Description"
            Me.UnitModColumn.Expression = "Parent(ItemsTenders).UnitMod"
            Me.UnitColumn.Expression = "Parent(ItemsTenders).Unit"
            Me.IsRateItemColumn.Expression = "Parent(ItemsTenders).IsRateItem"
            Me.ItemTypColumn.Expression = "Parent(ItemsTenders).ItemTyp"
            Me.SubHeadNoColumn.Expression = "Parent(ItemsTenders).SubHeadNo"
            Me.QuantityColumn.Expression = "Parent(ItemsTenders).Quantity"
            Me.EstRateColumn.Expression = "Parent(ItemsTenders).Rate"
            Me.EstAmountColumn.Expression = "Parent(ItemsTenders).Amount"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TendersRowChangedEvent) Is Nothing) Then
                RaiseEvent TendersRowChanged(Me, New TendersRowChangeEvent(CType(e.Row,TendersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TendersRowChangingEvent) Is Nothing) Then
                RaiseEvent TendersRowChanging(Me, New TendersRowChangeEvent(CType(e.Row,TendersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TendersRowDeletedEvent) Is Nothing) Then
                RaiseEvent TendersRowDeleted(Me, New TendersRowChangeEvent(CType(e.Row,TendersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TendersRowDeletingEvent) Is Nothing) Then
                RaiseEvent TendersRowDeleting(Me, New TendersRowChangeEvent(CType(e.Row,TendersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTendersRow(ByVal row As TendersRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CurrentEstDataSet = New CurrentEstDataSet()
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
            attribute2.FixedValue = "DSR_RADataTable"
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
    
End Class
