Partial Public Class CurrentEstDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class TenderersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTendererNum As Global.System.Data.DataColumn
        
        Private columnContractorID As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnClass As Global.System.Data.DataColumn
        
        Private columnLimit As Global.System.Data.DataColumn
        
        Private columnRegValidUpto As Global.System.Data.DataColumn
        
        Private columnRegLrNo As Global.System.Data.DataColumn
        
        Private columnRegDate As Global.System.Data.DataColumn
        
        Private columnRebate As Global.System.Data.DataColumn
        
        Private columnAmount As Global.System.Data.DataColumn
        
        Private columnRebateAmount As Global.System.Data.DataColumn
        
        Private columnNetAmount As Global.System.Data.DataColumn
        
        Private columnTenderPosition As Global.System.Data.DataColumn
        
        Private columnTitle As Global.System.Data.DataColumn
        
        Private Shared columnRegValidUpto_defaultValue As Date = Global.System.DateTime.Parse("01/01/2001 00:00:00")
        
        Private Shared columnRegDate_defaultValue As Date = Global.System.DateTime.Parse("01/01/2001 00:00:00")
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Tenderers"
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
        Public ReadOnly Property TendererNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTendererNum
            End Get
        End Property
        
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
        Public ReadOnly Property RebateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRebate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RebateAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRebateAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NetAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNetAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TenderPositionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTenderPosition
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TenderersRow
            Get
                Return CType(Me.Rows(index),TenderersRow)
            End Get
        End Property
        
        Public Event TenderersRowChanging As TenderersRowChangeEventHandler
        
        Public Event TenderersRowChanged As TenderersRowChangeEventHandler
        
        Public Event TenderersRowDeleting As TenderersRowChangeEventHandler
        
        Public Event TenderersRowDeleted As TenderersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTenderersRow(ByVal row As TenderersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTenderersRow( _
                    ByVal TendererNum As Single,  _
                    ByVal ContractorID As String,  _
                    ByVal Name As String,  _
                    ByVal Address As String,  _
                    ByVal _Class As String,  _
                    ByVal Limit As Integer,  _
                    ByVal RegValidUpto As Date,  _
                    ByVal RegLrNo As String,  _
                    ByVal RegDate As Date,  _
                    ByVal Rebate As Double,  _
                    ByVal Amount As Decimal,  _
                    ByVal RebateAmount As Decimal,  _
                    ByVal NetAmount As Decimal,  _
                    ByVal TenderPosition As Short,  _
                    ByVal Title As String) As TenderersRow
            Dim rowTenderersRow As TenderersRow = CType(Me.NewRow,TenderersRow)
            Dim columnValuesArray() As Object = New Object() {TendererNum, ContractorID, Name, Address, _Class, Limit, RegValidUpto, RegLrNo, RegDate, Rebate, Amount, RebateAmount, NetAmount, TenderPosition, Title}
            rowTenderersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTenderersRow)
            Return rowTenderersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByContractorID(ByVal ContractorID As String) As TenderersRow
            Return CType(Me.Rows.Find(New Object() {ContractorID}),TenderersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TenderersDataTable = CType(MyBase.Clone,TenderersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TenderersDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTendererNum = MyBase.Columns("TendererNum")
            Me.columnContractorID = MyBase.Columns("ContractorID")
            Me.columnName = MyBase.Columns("Name")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnClass = MyBase.Columns("Class")
            Me.columnLimit = MyBase.Columns("Limit")
            Me.columnRegValidUpto = MyBase.Columns("RegValidUpto")
            Me.columnRegLrNo = MyBase.Columns("RegLrNo")
            Me.columnRegDate = MyBase.Columns("RegDate")
            Me.columnRebate = MyBase.Columns("Rebate")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnRebateAmount = MyBase.Columns("RebateAmount")
            Me.columnNetAmount = MyBase.Columns("NetAmount")
            Me.columnTenderPosition = MyBase.Columns("TenderPosition")
            Me.columnTitle = MyBase.Columns("Title")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTendererNum = New Global.System.Data.DataColumn("TendererNum", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTendererNum)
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
            Me.columnRebate = New Global.System.Data.DataColumn("Rebate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRebate)
            Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnRebateAmount = New Global.System.Data.DataColumn("RebateAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRebateAmount)
            Me.columnNetAmount = New Global.System.Data.DataColumn("NetAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetAmount)
            Me.columnTenderPosition = New Global.System.Data.DataColumn("TenderPosition", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenderPosition)
            Me.columnTitle = New Global.System.Data.DataColumn("Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnContractorID}, true))
            Me.columnContractorID.AllowDBNull = false
            Me.columnContractorID.Unique = true
            Me.columnContractorID.MaxLength = 50
            Me.columnName.MaxLength = 50
            Me.columnAddress.MaxLength = 250
            Me.columnClass.MaxLength = 50
            Me.columnRegValidUpto.DefaultValue = CType(TenderersDataTable.columnRegValidUpto_defaultValue,Object)
            Me.columnRegLrNo.MaxLength = 250
            Me.columnRegDate.DefaultValue = CType(TenderersDataTable.columnRegDate_defaultValue,Object)
            Me.columnTitle.DefaultValue = CType("Sri",Object)
            Me.columnTitle.MaxLength = 15
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTenderersRow() As TenderersRow
            Return CType(Me.NewRow,TenderersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TenderersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TenderersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TenderersRowChanged(Me, New TenderersRowChangeEvent(CType(e.Row,TenderersRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TenderersRowChanging(Me, New TenderersRowChangeEvent(CType(e.Row,TenderersRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TenderersRowDeleted(Me, New TenderersRowChangeEvent(CType(e.Row,TenderersRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TenderersRowDeleting(Me, New TenderersRowChangeEvent(CType(e.Row,TenderersRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTenderersRow(ByVal row As TenderersRow)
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
            attribute2.FixedValue = "TenderersDataTable"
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
    Partial Public Class NS_RADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnItemID As Global.System.Data.DataColumn
        
        Private columnItemNum As Global.System.Data.DataColumn
        
        Private columnSlNum As Global.System.Data.DataColumn
        
        Private columnCompId As Global.System.Data.DataColumn
        
        Private columncDescription As Global.System.Data.DataColumn
        
        Private columnnUnit As Global.System.Data.DataColumn
        
        Private columnUnitDes As Global.System.Data.DataColumn
        
        Private columncQuantity As Global.System.Data.DataColumn
        
        Private columncRate As Global.System.Data.DataColumn
        
        Private columncAmount As Global.System.Data.DataColumn
        
        Private columnMark As Global.System.Data.DataColumn
        
        Private columncSortBy As Global.System.Data.DataColumn
        
        Private columnSubAnalysisItem As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NS_RA"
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
        Public ReadOnly Property ItemIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ItemNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SlNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSlNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnitDesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitDes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cQuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncQuantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMark
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cSortByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncSortBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubAnalysisItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubAnalysisItem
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As NS_RARow
            Get
                Return CType(Me.Rows(index),NS_RARow)
            End Get
        End Property
        
        Public Event NS_RARowChanging As NS_RARowChangeEventHandler
        
        Public Event NS_RARowChanged As NS_RARowChangeEventHandler
        
        Public Event NS_RARowDeleting As NS_RARowChangeEventHandler
        
        Public Event NS_RARowDeleted As NS_RARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddNS_RARow(ByVal row As NS_RARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddNS_RARow( _
                    ByVal ItemID As String,  _
                    ByVal ItemNum As String,  _
                    ByVal SlNum As Short,  _
                    ByVal CompId As String,  _
                    ByVal cDescription As String,  _
                    ByVal nUnit As Integer,  _
                    ByVal UnitDes As String,  _
                    ByVal cQuantity As Double,  _
                    ByVal cRate As Decimal,  _
                    ByVal cAmount As Decimal,  _
                    ByVal Mark As String,  _
                    ByVal cSortBy As String,  _
                    ByVal SubAnalysisItem As Boolean) As NS_RARow
            Dim rowNS_RARow As NS_RARow = CType(Me.NewRow,NS_RARow)
            Dim columnValuesArray() As Object = New Object() {ItemID, ItemNum, SlNum, CompId, cDescription, nUnit, UnitDes, cQuantity, cRate, cAmount, Mark, cSortBy, SubAnalysisItem}
            rowNS_RARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNS_RARow)
            Return rowNS_RARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByItemID(ByVal ItemID As String) As NS_RARow
            Return CType(Me.Rows.Find(New Object() {ItemID}),NS_RARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NS_RADataTable = CType(MyBase.Clone,NS_RADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NS_RADataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnItemNum = MyBase.Columns("ItemNum")
            Me.columnSlNum = MyBase.Columns("SlNum")
            Me.columnCompId = MyBase.Columns("CompId")
            Me.columncDescription = MyBase.Columns("cDescription")
            Me.columnnUnit = MyBase.Columns("nUnit")
            Me.columnUnitDes = MyBase.Columns("UnitDes")
            Me.columncQuantity = MyBase.Columns("cQuantity")
            Me.columncRate = MyBase.Columns("cRate")
            Me.columncAmount = MyBase.Columns("cAmount")
            Me.columnMark = MyBase.Columns("Mark")
            Me.columncSortBy = MyBase.Columns("cSortBy")
            Me.columnSubAnalysisItem = MyBase.Columns("SubAnalysisItem")
        End Sub
        
    End Class
    
End Class
