Option Strict Off
Option Explicit On

Partial Public Class CurrentEstDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SubHeadsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SubHeadsRowChangingEvent) Is Nothing) Then
                RaiseEvent SubHeadsRowChanging(Me, New SubHeadsRowChangeEvent(CType(e.Row,SubHeadsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SubHeadsRowDeletedEvent) Is Nothing) Then
                RaiseEvent SubHeadsRowDeleted(Me, New SubHeadsRowChangeEvent(CType(e.Row,SubHeadsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SubHeadsRowDeletingEvent) Is Nothing) Then
                RaiseEvent SubHeadsRowDeleting(Me, New SubHeadsRowChangeEvent(CType(e.Row,SubHeadsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveSubHeadsRow(ByVal row As SubHeadsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            attribute2.FixedValue = "SubHeadsDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ItemsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnEstItemNum As Global.System.Data.DataColumn
        
        Private columnItemNum As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnUnit As Global.System.Data.DataColumn
        
        Private columnUnitMod As Global.System.Data.DataColumn
        
        Private columnnDetCostFor As Global.System.Data.DataColumn
        
        Private columnDetCostFor As Global.System.Data.DataColumn
        
        Private columnRate As Global.System.Data.DataColumn
        
        Private columnIsRateItem As Global.System.Data.DataColumn
        
        Private columnSubHeadNo As Global.System.Data.DataColumn
        
        Private columnDeleteItem As Global.System.Data.DataColumn
        
        Private columnQuantity As Global.System.Data.DataColumn
        
        Private columnAmount As Global.System.Data.DataColumn
        
        Private columnSortby As Global.System.Data.DataColumn
        
        Private columnItemTyp As Global.System.Data.DataColumn
        
        Private columnCemCoeff As Global.System.Data.DataColumn
        
        Private columnWCemCoeff As Global.System.Data.DataColumn
        
        Private columnBitumenCoeff As Global.System.Data.DataColumn
        
        Private columnEBrfDes As Global.System.Data.DataColumn
        
        Private columnRefToApproval As Global.System.Data.DataColumn
        
        Private columnAnalyse As Global.System.Data.DataColumn
        
        Private columnAnalysisLev As Global.System.Data.DataColumn
        
        Private columnEstPer As Global.System.Data.DataColumn
        
        Private columnCumEstPer As Global.System.Data.DataColumn
        
        Private columnDeleteLev As Global.System.Data.DataColumn
        
        Private columnCostFor As Global.System.Data.DataColumn
        
        Private columnJustRate As Global.System.Data.DataColumn
        
        Private columnJustAmt As Global.System.Data.DataColumn
        
        Private columnUserJustRate As Global.System.Data.DataColumn
        
        Private columnEstAmtForJust As Global.System.Data.DataColumn
        
        Private columnL1Rate As Global.System.Data.DataColumn
        
        Private columnL1Amt As Global.System.Data.DataColumn
        
        Private columnL2Rate As Global.System.Data.DataColumn
        
        Private columnL2Amt As Global.System.Data.DataColumn
        
        Private columnL3Rate As Global.System.Data.DataColumn
        
        Private columnL3Amt As Global.System.Data.DataColumn
        
        Private columnHasAnalysis As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Items"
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
        Public ReadOnly Property DetCostForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetCostFor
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
        Public ReadOnly Property DeleteItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeleteItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount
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
        Public ReadOnly Property EstPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CumEstPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCumEstPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DeleteLevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeleteLev
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CostForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JustRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJustRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JustAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJustAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserJustRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserJustRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EstAmtForJustColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstAmtForJust
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L1RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL1Rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L1AmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL1Amt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L2RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL2Rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L2AmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL2Amt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L3RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL3Rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L3AmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL3Amt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HasAnalysisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasAnalysis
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ItemsRow
            Get
                Return CType(Me.Rows(index),ItemsRow)
            End Get
        End Property
        
        Public Event ItemsRowChanging As ItemsRowChangeEventHandler
        
        Public Event ItemsRowChanged As ItemsRowChangeEventHandler
        
        Public Event ItemsRowDeleting As ItemsRowChangeEventHandler
        
        Public Event ItemsRowDeleted As ItemsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddItemsRow(ByVal row As ItemsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddItemsRow( _
                    ByVal EstItemNum As String,  _
                    ByVal parentBasicMatLabRowByBasicMatLab_Items As BasicMatLabRow,  _
                    ByVal Description As String,  _
                    ByVal Unit As String,  _
                    ByVal UnitMod As Integer,  _
                    ByVal nDetCostFor As Double,  _
                    ByVal DetCostFor As String,  _
                    ByVal Rate As Decimal,  _
                    ByVal IsRateItem As Boolean,  _
                    ByVal SubHeadNo As Short,  _
                    ByVal DeleteItem As Boolean,  _
                    ByVal Quantity As Double,  _
                    ByVal Amount As Double,  _
                    ByVal Sortby As String,  _
                    ByVal ItemTyp As Short,  _
                    ByVal CemCoeff As Double,  _
                    ByVal WCemCoeff As Double,  _
                    ByVal BitumenCoeff As Double,  _
                    ByVal EBrfDes As String,  _
                    ByVal RefToApproval As String,  _
                    ByVal Analyse As Boolean,  _
                    ByVal AnalysisLev As Short,  _
                    ByVal EstPer As Double,  _
                    ByVal CumEstPer As Double,  _
                    ByVal DeleteLev As Short,  _
                    ByVal CostFor As String,  _
                    ByVal JustRate As Decimal,  _
                    ByVal JustAmt As Decimal,  _
                    ByVal UserJustRate As Boolean,  _
                    ByVal EstAmtForJust As Decimal,  _
                    ByVal L1Rate As Decimal,  _
                    ByVal L1Amt As Decimal,  _
                    ByVal L2Rate As Decimal,  _
                    ByVal L2Amt As Decimal,  _
                    ByVal L3Rate As Decimal,  _
                    ByVal L3Amt As Decimal,  _
                    ByVal HasAnalysis As Boolean) As ItemsRow
            Dim rowItemsRow As ItemsRow = CType(Me.NewRow,ItemsRow)
            Dim columnValuesArray() As Object = New Object() {EstItemNum, Nothing, Description, Unit, UnitMod, nDetCostFor, DetCostFor, Rate, IsRateItem, SubHeadNo, DeleteItem, Quantity, Amount, Sortby, ItemTyp, CemCoeff, WCemCoeff, BitumenCoeff, EBrfDes, RefToApproval, Analyse, AnalysisLev, EstPer, CumEstPer, DeleteLev, CostFor, JustRate, JustAmt, UserJustRate, EstAmtForJust, L1Rate, L1Amt, L2Rate, L2Amt, L3Rate, L3Amt, HasAnalysis}
            If (Not (parentBasicMatLabRowByBasicMatLab_Items) Is Nothing) Then
                columnValuesArray(1) = parentBasicMatLabRowByBasicMatLab_Items(2)
            End If
            rowItemsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowItemsRow)
            Return rowItemsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByItemNum(ByVal ItemNum As String) As ItemsRow
            Return CType(Me.Rows.Find(New Object() {ItemNum}),ItemsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ItemsDataTable = CType(MyBase.Clone,ItemsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ItemsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnEstItemNum = MyBase.Columns("EstItemNum")
            Me.columnItemNum = MyBase.Columns("ItemNum")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnUnit = MyBase.Columns("Unit")
            Me.columnUnitMod = MyBase.Columns("UnitMod")
            Me.columnnDetCostFor = MyBase.Columns("nDetCostFor")
            Me.columnDetCostFor = MyBase.Columns("DetCostFor")
            Me.columnRate = MyBase.Columns("Rate")
            Me.columnIsRateItem = MyBase.Columns("IsRateItem")
            Me.columnSubHeadNo = MyBase.Columns("SubHeadNo")
            Me.columnDeleteItem = MyBase.Columns("DeleteItem")
            Me.columnQuantity = MyBase.Columns("Quantity")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnSortby = MyBase.Columns("Sortby")
            Me.columnItemTyp = MyBase.Columns("ItemTyp")
            Me.columnCemCoeff = MyBase.Columns("CemCoeff")
            Me.columnWCemCoeff = MyBase.Columns("WCemCoeff")
            Me.columnBitumenCoeff = MyBase.Columns("BitumenCoeff")
            Me.columnEBrfDes = MyBase.Columns("EBrfDes")
            Me.columnRefToApproval = MyBase.Columns("RefToApproval")
            Me.columnAnalyse = MyBase.Columns("Analyse")
            Me.columnAnalysisLev = MyBase.Columns("AnalysisLev")
            Me.columnEstPer = MyBase.Columns("EstPer")
            Me.columnCumEstPer = MyBase.Columns("CumEstPer")
            Me.columnDeleteLev = MyBase.Columns("DeleteLev")
            Me.columnCostFor = MyBase.Columns("CostFor")
            Me.columnJustRate = MyBase.Columns("JustRate")
            Me.columnJustAmt = MyBase.Columns("JustAmt")
            Me.columnUserJustRate = MyBase.Columns("UserJustRate")
            Me.columnEstAmtForJust = MyBase.Columns("EstAmtForJust")
            Me.columnL1Rate = MyBase.Columns("L1Rate")
            Me.columnL1Amt = MyBase.Columns("L1Amt")
            Me.columnL2Rate = MyBase.Columns("L2Rate")
            Me.columnL2Amt = MyBase.Columns("L2Amt")
            Me.columnL3Rate = MyBase.Columns("L3Rate")
            Me.columnL3Amt = MyBase.Columns("L3Amt")
            Me.columnHasAnalysis = MyBase.Columns("HasAnalysis")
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
            Me.columnDetCostFor = New Global.System.Data.DataColumn("DetCostFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetCostFor)
            Me.columnRate = New Global.System.Data.DataColumn("Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate)
            Me.columnIsRateItem = New Global.System.Data.DataColumn("IsRateItem", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsRateItem)
            Me.columnSubHeadNo = New Global.System.Data.DataColumn("SubHeadNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubHeadNo)
            Me.columnDeleteItem = New Global.System.Data.DataColumn("DeleteItem", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleteItem)
            Me.columnQuantity = New Global.System.Data.DataColumn("Quantity", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity)
            Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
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
            Me.columnEstPer = New Global.System.Data.DataColumn("EstPer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstPer)
            Me.columnCumEstPer = New Global.System.Data.DataColumn("CumEstPer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCumEstPer)
            Me.columnDeleteLev = New Global.System.Data.DataColumn("DeleteLev", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleteLev)
            Me.columnCostFor = New Global.System.Data.DataColumn("CostFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostFor)
            Me.columnJustRate = New Global.System.Data.DataColumn("JustRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJustRate)
            Me.columnJustAmt = New Global.System.Data.DataColumn("JustAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJustAmt)
            Me.columnUserJustRate = New Global.System.Data.DataColumn("UserJustRate", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserJustRate)
            Me.columnEstAmtForJust = New Global.System.Data.DataColumn("EstAmtForJust", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstAmtForJust)
            Me.columnL1Rate = New Global.System.Data.DataColumn("L1Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL1Rate)
            Me.columnL1Amt = New Global.System.Data.DataColumn("L1Amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL1Amt)
            Me.columnL2Rate = New Global.System.Data.DataColumn("L2Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL2Rate)
            Me.columnL2Amt = New Global.System.Data.DataColumn("L2Amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL2Amt)
            Me.columnL3Rate = New Global.System.Data.DataColumn("L3Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL3Rate)
            Me.columnL3Amt = New Global.System.Data.DataColumn("L3Amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL3Amt)
            Me.columnHasAnalysis = New Global.System.Data.DataColumn("HasAnalysis", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasAnalysis)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnItemNum}, true))
            Me.columnEstItemNum.MaxLength = 20
            Me.columnItemNum.AllowDBNull = false
            Me.columnItemNum.Unique = true
            Me.columnItemNum.MaxLength = 20
            Me.columnDescription.MaxLength = 536870910
            Me.columnUnit.MaxLength = 150
            Me.columnDetCostFor.MaxLength = 255
            Me.columnSortby.MaxLength = 25
            Me.columnEBrfDes.MaxLength = 250
            Me.columnRefToApproval.MaxLength = 50
            Me.columnCostFor.MaxLength = 150
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewItemsRow() As ItemsRow
            Return CType(Me.NewRow,ItemsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ItemsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ItemsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ItemsRowChangedEvent) Is Nothing) Then
                RaiseEvent ItemsRowChanged(Me, New ItemsRowChangeEvent(CType(e.Row,ItemsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ItemsRowChangingEvent) Is Nothing) Then
                RaiseEvent ItemsRowChanging(Me, New ItemsRowChangeEvent(CType(e.Row,ItemsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ItemsRowDeletedEvent) Is Nothing) Then
                RaiseEvent ItemsRowDeleted(Me, New ItemsRowChangeEvent(CType(e.Row,ItemsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ItemsRowDeletingEvent) Is Nothing) Then
                RaiseEvent ItemsRowDeleting(Me, New ItemsRowChangeEvent(CType(e.Row,ItemsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveItemsRow(ByVal row As ItemsRow)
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
