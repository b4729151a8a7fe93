Partial Public Class EstMasterDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DSRDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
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
            Me.columnPrintedDSRrate = MyBase.Columns("PrintedDSRrate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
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
            Me.columnPrintedDSRrate = New Global.System.Data.DataColumn("PrintedDSRrate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintedDSRrate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnItemNum}, true))
            Me.columnItemNum.AllowDBNull = false
            Me.columnItemNum.Unique = true
            Me.columnItemNum.MaxLength = 20
            Me.columnDescription.MaxLength = 536870910
            Me.columnUnit.MaxLength = 150
            Me.columnUnitMod.DefaultValue = CType(1,Integer)
            Me.columnnDetCostFor.DefaultValue = CType(1,Double)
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
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ContractorsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnContractorID As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnClass As Global.System.Data.DataColumn
        
        Private columnLimit As Global.System.Data.DataColumn
        
        Private columnRegValidUpto As Global.System.Data.DataColumn
        
        Private columnRegLrNo As Global.System.Data.DataColumn
        
        Private columnRegDate As Global.System.Data.DataColumn
        
        Private columnTitle As Global.System.Data.DataColumn
        
        Private Shared columnRegValidUpto_defaultValue As Date = Global.System.DateTime.Parse("01/01/2001 00:00:00")
        
        Private Shared columnRegDate_defaultValue As Date = Global.System.DateTime.Parse("01/01/2001 00:00:00")
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Contractors"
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
        Public ReadOnly Property ContractorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContractorID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegValidUptoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegValidUpto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegLrNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegLrNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ContractorsRow
            Get
                Return CType(Me.Rows(index),ContractorsRow)
            End Get
        End Property
        
        Public Event ContractorsRowChanging As ContractorsRowChangeEventHandler
        
        Public Event ContractorsRowChanged As ContractorsRowChangeEventHandler
        
        Public Event ContractorsRowDeleting As ContractorsRowChangeEventHandler
        
        Public Event ContractorsRowDeleted As ContractorsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddContractorsRow(ByVal row As ContractorsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddContractorsRow(ByVal ContractorID As String, ByVal Name As String, ByVal Address As String, ByVal _Class As String, ByVal Limit As Integer, ByVal RegValidUpto As Date, ByVal RegLrNo As String, ByVal RegDate As Date, ByVal Title As String) As ContractorsRow
            Dim rowContractorsRow As ContractorsRow = CType(Me.NewRow,ContractorsRow)
            Dim columnValuesArray() As Object = New Object() {ContractorID, Name, Address, _Class, Limit, RegValidUpto, RegLrNo, RegDate, Title}
            rowContractorsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowContractorsRow)
            Return rowContractorsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByContractorID(ByVal ContractorID As String) As ContractorsRow
            Return CType(Me.Rows.Find(New Object() {ContractorID}),ContractorsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ContractorsDataTable = CType(MyBase.Clone,ContractorsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ContractorsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnContractorID = MyBase.Columns("ContractorID")
            Me.columnName = MyBase.Columns("Name")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnClass = MyBase.Columns("Class")
            Me.columnLimit = MyBase.Columns("Limit")
            Me.columnRegValidUpto = MyBase.Columns("RegValidUpto")
            Me.columnRegLrNo = MyBase.Columns("RegLrNo")
            Me.columnRegDate = MyBase.Columns("RegDate")
            Me.columnTitle = MyBase.Columns("Title")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnContractorID = New Global.System.Data.DataColumn("ContractorID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContractorID)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnClass = New Global.System.Data.DataColumn("Class", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnClass.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "ClassColumn")
            Me.columnClass.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnClass")
            Me.columnClass.ExtendedProperties.Add("Generator_UserColumnName", "Class")
            MyBase.Columns.Add(Me.columnClass)
            Me.columnLimit = New Global.System.Data.DataColumn("Limit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimit)
            Me.columnRegValidUpto = New Global.System.Data.DataColumn("RegValidUpto", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegValidUpto)
            Me.columnRegLrNo = New Global.System.Data.DataColumn("RegLrNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegLrNo)
            Me.columnRegDate = New Global.System.Data.DataColumn("RegDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegDate)
            Me.columnTitle = New Global.System.Data.DataColumn("Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnContractorID}, true))
            Me.columnContractorID.AllowDBNull = false
            Me.columnContractorID.Unique = true
            Me.columnContractorID.MaxLength = 50
            Me.columnName.MaxLength = 50
            Me.columnAddress.MaxLength = 250
            Me.columnClass.MaxLength = 50
            Me.columnRegValidUpto.DefaultValue = CType(columnRegValidUpto_defaultValue,Date)
            Me.columnRegLrNo.MaxLength = 250
            Me.columnRegDate.DefaultValue = CType(columnRegDate_defaultValue,Date)
            Me.columnTitle.DefaultValue = CType("Sri",String)
            Me.columnTitle.MaxLength = 15
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewContractorsRow() As ContractorsRow
            Return CType(Me.NewRow,ContractorsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ContractorsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ContractorsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ContractorsRowChangedEvent) Is Nothing) Then
                RaiseEvent ContractorsRowChanged(Me, New ContractorsRowChangeEvent(CType(e.Row,ContractorsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ContractorsRowChangingEvent) Is Nothing) Then
                RaiseEvent ContractorsRowChanging(Me, New ContractorsRowChangeEvent(CType(e.Row,ContractorsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ContractorsRowDeletedEvent) Is Nothing) Then
                RaiseEvent ContractorsRowDeleted(Me, New ContractorsRowChangeEvent(CType(e.Row,ContractorsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ContractorsRowDeletingEvent) Is Nothing) Then
                RaiseEvent ContractorsRowDeleting(Me, New ContractorsRowChangeEvent(CType(e.Row,ContractorsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveContractorsRow(ByVal row As ContractorsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
