Option Strict Off
Option Explicit On

Partial Public Class CurrentEstDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NS_BMDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCompId = New Global.System.Data.DataColumn("CompId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompId)
            Me.columnCompDesc = New Global.System.Data.DataColumn("CompDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompDesc)
            Me.columnnUnit = New Global.System.Data.DataColumn("nUnit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnUnit)
            Me.columnUnitDesc = New Global.System.Data.DataColumn("UnitDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitDesc)
            Me.columnRate = New Global.System.Data.DataColumn("Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate)
            Me.columnNSrate = New Global.System.Data.DataColumn("NSrate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNSrate)
            Me.columnAnalyse = New Global.System.Data.DataColumn("Analyse", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalyse)
            Me.columncSortBy = New Global.System.Data.DataColumn("cSortBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncSortBy)
            Me.columnCompType = New Global.System.Data.DataColumn("CompType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompType)
            Me.columnItemTyp = New Global.System.Data.DataColumn("ItemTyp", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemTyp)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCompId}, true))
            Me.columnCompId.AllowDBNull = false
            Me.columnCompId.Unique = true
            Me.columnCompId.MaxLength = 20
            Me.columnCompDesc.MaxLength = 536870910
            Me.columnUnitDesc.MaxLength = 25
            Me.columncSortBy.MaxLength = 25
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewNS_BMRow() As NS_BMRow
            Return CType(Me.NewRow,NS_BMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NS_BMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NS_BMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.NS_BMRowChangedEvent) Is Nothing) Then
                RaiseEvent NS_BMRowChanged(Me, New NS_BMRowChangeEvent(CType(e.Row,NS_BMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.NS_BMRowChangingEvent) Is Nothing) Then
                RaiseEvent NS_BMRowChanging(Me, New NS_BMRowChangeEvent(CType(e.Row,NS_BMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.NS_BMRowDeletedEvent) Is Nothing) Then
                RaiseEvent NS_BMRowDeleted(Me, New NS_BMRowChangeEvent(CType(e.Row,NS_BMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.NS_BMRowDeletingEvent) Is Nothing) Then
                RaiseEvent NS_BMRowDeleting(Me, New NS_BMRowChangeEvent(CType(e.Row,NS_BMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveNS_BMRow(ByVal row As NS_BMRow)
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
            attribute2.FixedValue = "NS_BMDataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class NSitemsDataTable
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
        
        Private columnSubAnalysisItem As Global.System.Data.DataColumn
        
        Private columnInEstimate As Global.System.Data.DataColumn
        
        Private columnCostFor As Global.System.Data.DataColumn
        
        Private columnWCCPOH As Global.System.Data.DataColumn
        
        Private columnUserTotal As Global.System.Data.DataColumn
        
        Private columnNDecimal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NSitems"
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
        Public ReadOnly Property SubAnalysisItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubAnalysisItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InEstimateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInEstimate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As NSitemsRow
            Get
                Return CType(Me.Rows(index),NSitemsRow)
            End Get
        End Property
        
        Public Event NSitemsRowChanging As NSitemsRowChangeEventHandler
        
        Public Event NSitemsRowChanged As NSitemsRowChangeEventHandler
        
        Public Event NSitemsRowDeleting As NSitemsRowChangeEventHandler
        
        Public Event NSitemsRowDeleted As NSitemsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddNSitemsRow(ByVal row As NSitemsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddNSitemsRow( _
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
                    ByVal SubAnalysisItem As Boolean,  _
                    ByVal InEstimate As Boolean,  _
                    ByVal CostFor As String,  _
                    ByVal WCCPOH As Short,  _
                    ByVal UserTotal As Boolean,  _
                    ByVal NDecimal As Short) As NSitemsRow
            Dim rowNSitemsRow As NSitemsRow = CType(Me.NewRow,NSitemsRow)
            Dim columnValuesArray() As Object = New Object() {EstItemNum, ItemNum, Description, Unit, UnitMod, nDetCostFor, Rate, IsRateItem, SubHeadNo, IncludeInEst, Quantity, Sortby, ItemTyp, CemCoeff, WCemCoeff, BitumenCoeff, EBrfDes, RefToApproval, Analyse, AnalysisLev, DetCostFor, DeleteItem, DeleteLev, CopyItem, NewItemNum, SubAnalysisItem, InEstimate, CostFor, WCCPOH, UserTotal, NDecimal}
            rowNSitemsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNSitemsRow)
            Return rowNSitemsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByItemNum(ByVal ItemNum As String) As NSitemsRow
            Return CType(Me.Rows.Find(New Object() {ItemNum}),NSitemsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NSitemsDataTable = CType(MyBase.Clone,NSitemsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NSitemsDataTable()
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
            Me.columnSubAnalysisItem = MyBase.Columns("SubAnalysisItem")
            Me.columnInEstimate = MyBase.Columns("InEstimate")
            Me.columnCostFor = MyBase.Columns("CostFor")
            Me.columnWCCPOH = MyBase.Columns("WCCPOH")
            Me.columnUserTotal = MyBase.Columns("UserTotal")
            Me.columnNDecimal = MyBase.Columns("NDecimal")
        End Sub
        
    End Class
    
End Class
