Option Strict Off
Option Explicit On

Partial Public Class CurrentEstDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class DSRDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnEstItemNum As Global.System.Data.DataColumn
        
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
        Public ReadOnly Property EstItemNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstItemNum
            End Get
        End Property
        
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
                    ByVal EstItemNum As String,  _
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
                    ByVal NDecimal As Short) As DSRRow
            Dim rowDSRRow As DSRRow = CType(Me.NewRow,DSRRow)
            Dim columnValuesArray() As Object = New Object() {EstItemNum, ItemNum, Description, Unit, UnitMod, nDetCostFor, Rate, IsRateItem, SubHeadNo, IncludeInEst, Quantity, Sortby, ItemTyp, CemCoeff, WCemCoeff, BitumenCoeff, EBrfDes, RefToApproval, Analyse, AnalysisLev, DetCostFor, DeleteItem, DeleteLev, CopyItem, NewItemNum, InEstimate, SubAnalysisItem, CostFor, WCCPOH, UserTotal, NDecimal}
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnEstItemNum = MyBase.Columns("EstItemNum")
            Me.columnItemNum = MyBase.Columns("ItemNum")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnUnit = MyBase.Columns("Unit")
            Me.columnUnitMod = MyBase.Columns("UnitMod")
            Me.columnnDetCostFor = MyBase.Columns("nDetCostFor")
            Me.columnRate = MyBase.Columns("Rate")
            Me.columnIsRateItem = MyBase.Columns("IsRateItem")
            Me.columnSubHeadNo = MyBase.Columns("SubHeadNo")
            Me.columnIncludeInEst = MyBase.Columns("IncludeInEst")
            Me.columnQuantity = MyBase.Columns("Quantity")
            Me.columnSortby = MyBase.Columns("Sortby")
            Me.columnItemTyp = MyBase.Columns("ItemTyp")
            Me.columnCemCoeff = MyBase.Columns("CemCoeff")
            Me.columnWCemCoeff = MyBase.Columns("WCemCoeff")
            Me.columnBitumenCoeff = MyBase.Columns("BitumenCoeff")
            Me.columnEBrfDes = MyBase.Columns("EBrfDes")
            Me.columnRefToApproval = MyBase.Columns("RefToApproval")
            Me.columnAnalyse = MyBase.Columns("Analyse")
            Me.columnAnalysisLev = MyBase.Columns("AnalysisLev")
            Me.columnDetCostFor = MyBase.Columns("DetCostFor")
            Me.columnDeleteItem = MyBase.Columns("DeleteItem")
            Me.columnDeleteLev = MyBase.Columns("DeleteLev")
            Me.columnCopyItem = MyBase.Columns("CopyItem")
            Me.columnNewItemNum = MyBase.Columns("NewItemNum")
            Me.columnInEstimate = MyBase.Columns("InEstimate")
            Me.columnSubAnalysisItem = MyBase.Columns("SubAnalysisItem")
            Me.columnCostFor = MyBase.Columns("CostFor")
            Me.columnWCCPOH = MyBase.Columns("WCCPOH")
            Me.columnUserTotal = MyBase.Columns("UserTotal")
            Me.columnNDecimal = MyBase.Columns("NDecimal")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnEstItemNum = New Global.System.Data.DataColumn("EstItemNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstItemNum)
            Me.columnItemNum = New Global.System.Data.DataColumn("ItemNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNum)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnUnit = New Global.System.Data.DataColumn("Unit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnit)
            Me.columnUnitMod = New Global.System.Data.DataColumn("UnitMod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitMod)
            Me.columnnDetCostFor = New Global.System.Data.DataColumn("nDetCostFor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDetCostFor)
            Me.columnRate = New Global.System.Data.DataColumn("Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate)
            Me.columnIsRateItem = New Global.System.Data.DataColumn("IsRateItem", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsRateItem)
            Me.columnSubHeadNo = New Global.System.Data.DataColumn("SubHeadNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubHeadNo)
            Me.columnIncludeInEst = New Global.System.Data.DataColumn("IncludeInEst", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncludeInEst)
            Me.columnQuantity = New Global.System.Data.DataColumn("Quantity", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity)
            Me.columnSortby = New Global.System.Data.DataColumn("Sortby", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortby)
            Me.columnItemTyp = New Global.System.Data.DataColumn("ItemTyp", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemTyp)
            Me.columnCemCoeff = New Global.System.Data.DataColumn("CemCoeff", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCemCoeff)
            Me.columnWCemCoeff = New Global.System.Data.DataColumn("WCemCoeff", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWCemCoeff)
            Me.columnBitumenCoeff = New Global.System.Data.DataColumn("BitumenCoeff", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBitumenCoeff)
            Me.columnEBrfDes = New Global.System.Data.DataColumn("EBrfDes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEBrfDes)
            Me.columnRefToApproval = New Global.System.Data.DataColumn("RefToApproval", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefToApproval)
            Me.columnAnalyse = New Global.System.Data.DataColumn("Analyse", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalyse)
            Me.columnAnalysisLev = New Global.System.Data.DataColumn("AnalysisLev", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalysisLev)
            Me.columnDetCostFor = New Global.System.Data.DataColumn("DetCostFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetCostFor)
            Me.columnDeleteItem = New Global.System.Data.DataColumn("DeleteItem", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleteItem)
            Me.columnDeleteLev = New Global.System.Data.DataColumn("DeleteLev", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleteLev)
            Me.columnCopyItem = New Global.System.Data.DataColumn("CopyItem", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCopyItem)
            Me.columnNewItemNum = New Global.System.Data.DataColumn("NewItemNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewItemNum)
            Me.columnInEstimate = New Global.System.Data.DataColumn("InEstimate", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInEstimate)
            Me.columnSubAnalysisItem = New Global.System.Data.DataColumn("SubAnalysisItem", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubAnalysisItem)
            Me.columnCostFor = New Global.System.Data.DataColumn("CostFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostFor)
            Me.columnWCCPOH = New Global.System.Data.DataColumn("WCCPOH", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWCCPOH)
            Me.columnUserTotal = New Global.System.Data.DataColumn("UserTotal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserTotal)
            Me.columnNDecimal = New Global.System.Data.DataColumn("NDecimal", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNDecimal)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnItemNum}, true))
            Me.columnEstItemNum.MaxLength = 20
            Me.columnItemNum.AllowDBNull = false
            Me.columnItemNum.Unique = true
            Me.columnItemNum.MaxLength = 20
            Me.columnDescription.MaxLength = 536870910
            Me.columnUnit.MaxLength = 150
            Me.columnSortby.MaxLength = 25
            Me.columnEBrfDes.MaxLength = 250
            Me.columnRefToApproval.MaxLength = 50
            Me.columnDetCostFor.MaxLength = 255
            Me.columnNewItemNum.MaxLength = 20
            Me.columnCostFor.MaxLength = 150
            Me.columnWCCPOH.DefaultValue = CType(1,Short)
            Me.columnUserTotal.DefaultValue = CType(false,Boolean)
            Me.columnNDecimal.DefaultValue = CType(2,Short)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDSRRow() As DSRRow
            Return CType(Me.NewRow,DSRRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DSRRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DSRRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DSRRowChangedEvent) Is Nothing) Then
                RaiseEvent DSRRowChanged(Me, New DSRRowChangeEvent(CType(e.Row,DSRRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DSRRowChangingEvent) Is Nothing) Then
                RaiseEvent DSRRowChanging(Me, New DSRRowChangeEvent(CType(e.Row,DSRRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DSRRowDeletedEvent) Is Nothing) Then
                RaiseEvent DSRRowDeleted(Me, New DSRRowChangeEvent(CType(e.Row,DSRRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DSRRowDeletingEvent) Is Nothing) Then
                RaiseEvent DSRRowDeleting(Me, New DSRRowChangeEvent(CType(e.Row,DSRRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDSRRow(ByVal row As DSRRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As CurrentEstDataSet = New CurrentEstDataSet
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
            attribute2.FixedValue = "DSRDataTable"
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
    Partial Public Class DSR_BMDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCompId As Global.System.Data.DataColumn
        
        Private columnCompDesc As Global.System.Data.DataColumn
        
        Private columnnUnit As Global.System.Data.DataColumn
        
        Private columnUnitDesc As Global.System.Data.DataColumn
        
        Private columnRate As Global.System.Data.DataColumn
        
        Private columnAnalyse As Global.System.Data.DataColumn
        
        Private columncSortBy As Global.System.Data.DataColumn
        
        Private columnCompType As Global.System.Data.DataColumn
        
        Private columnItemTyp As Global.System.Data.DataColumn
        
        Private columnDSRrate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DSR_BM"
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
        
    End Class
    
End Class
