Option Strict Off
Option Explicit On

Partial Public Class CurrentEstDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NS_RADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnItemID = New Global.System.Data.DataColumn("ItemID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemID)
            Me.columnItemNum = New Global.System.Data.DataColumn("ItemNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNum)
            Me.columnSlNum = New Global.System.Data.DataColumn("SlNum", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSlNum)
            Me.columnCompId = New Global.System.Data.DataColumn("CompId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompId)
            Me.columncDescription = New Global.System.Data.DataColumn("cDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncDescription)
            Me.columnnUnit = New Global.System.Data.DataColumn("nUnit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnUnit)
            Me.columnUnitDes = New Global.System.Data.DataColumn("UnitDes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitDes)
            Me.columncQuantity = New Global.System.Data.DataColumn("cQuantity", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncQuantity)
            Me.columncRate = New Global.System.Data.DataColumn("cRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncRate)
            Me.columncAmount = New Global.System.Data.DataColumn("cAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncAmount)
            Me.columnMark = New Global.System.Data.DataColumn("Mark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMark)
            Me.columncSortBy = New Global.System.Data.DataColumn("cSortBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncSortBy)
            Me.columnSubAnalysisItem = New Global.System.Data.DataColumn("SubAnalysisItem", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubAnalysisItem)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnItemID}, true))
            Me.columnItemID.AllowDBNull = false
            Me.columnItemID.Unique = true
            Me.columnItemID.MaxLength = 50
            Me.columnItemNum.MaxLength = 20
            Me.columnCompId.MaxLength = 20
            Me.columncDescription.MaxLength = 536870910
            Me.columnUnitDes.MaxLength = 25
            Me.columnMark.MaxLength = 25
            Me.columncSortBy.MaxLength = 25
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewNS_RARow() As NS_RARow
            Return CType(Me.NewRow,NS_RARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NS_RARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NS_RARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.NS_RARowChangedEvent) Is Nothing) Then
                RaiseEvent NS_RARowChanged(Me, New NS_RARowChangeEvent(CType(e.Row,NS_RARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.NS_RARowChangingEvent) Is Nothing) Then
                RaiseEvent NS_RARowChanging(Me, New NS_RARowChangeEvent(CType(e.Row,NS_RARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.NS_RARowDeletedEvent) Is Nothing) Then
                RaiseEvent NS_RARowDeleted(Me, New NS_RARowChangeEvent(CType(e.Row,NS_RARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.NS_RARowDeletingEvent) Is Nothing) Then
                RaiseEvent NS_RARowDeleting(Me, New NS_RARowChangeEvent(CType(e.Row,NS_RARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveNS_RARow(ByVal row As NS_RARow)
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
            attribute2.FixedValue = "NS_RADataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class EstDataDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnNameOfWork As Global.System.Data.DataColumn
        
        Private columnContingencies As Global.System.Data.DataColumn
        
        Private columnCI As Global.System.Data.DataColumn
        
        Private columnCIStation As Global.System.Data.DataColumn
        
        Private columnCIwefDate As Global.System.Data.DataColumn
        
        Private columnCIbasedon As Global.System.Data.DataColumn
        
        Private columnCIreference As Global.System.Data.DataColumn
        
        Private columnCIapproved As Global.System.Data.DataColumn
        
        Private columnTSno As Global.System.Data.DataColumn
        
        Private columnNITNo As Global.System.Data.DataColumn
        
        Private columnAgtNo As Global.System.Data.DataColumn
        
        Private columnApplyCIforTS As Global.System.Data.DataColumn
        
        Private columnPrintTSinDE As Global.System.Data.DataColumn
        
        Private columnPrintTSinAbract As Global.System.Data.DataColumn
        
        Private columnNSitemPlace As Global.System.Data.DataColumn
        
        Private columnNSitemDate As Global.System.Data.DataColumn
        
        Private columnNSitemPlaceDateId As Global.System.Data.DataColumn
        
        Private columnEstimateLocked As Global.System.Data.DataColumn
        
        Private columnTendersLocked As Global.System.Data.DataColumn
        
        Private columnAnalysisLocked As Global.System.Data.DataColumn
        
        Private columnBasicRatesCertificate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EstData"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameOfWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameOfWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContingenciesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContingencies
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CIStationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCIStation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CIwefDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCIwefDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CIbasedonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCIbasedon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CIreferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCIreference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CIapprovedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCIapproved
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TSnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NITNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNITNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AgtNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgtNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ApplyCIforTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApplyCIforTS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrintTSinDEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrintTSinDE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrintTSinAbractColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrintTSinAbract
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NSitemPlaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNSitemPlace
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NSitemDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNSitemDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NSitemPlaceDateIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNSitemPlaceDateId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EstimateLockedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstimateLocked
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TendersLockedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTendersLocked
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AnalysisLockedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnalysisLocked
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BasicRatesCertificateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBasicRatesCertificate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As EstDataRow
            Get
                Return CType(Me.Rows(index),EstDataRow)
            End Get
        End Property
        
        Public Event EstDataRowChanging As EstDataRowChangeEventHandler
        
        Public Event EstDataRowChanged As EstDataRowChangeEventHandler
        
        Public Event EstDataRowDeleting As EstDataRowChangeEventHandler
        
        Public Event EstDataRowDeleted As EstDataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddEstDataRow(ByVal row As EstDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddEstDataRow(ByVal ID As String, ByVal NameOfWork As String, ByVal Contingencies As Double, ByVal CI As Double, ByVal CIStation As String, ByVal CIwefDate As Date, ByVal CIbasedon As String, ByVal CIreference As String, ByVal CIapproved As Boolean, ByVal TSno As String, ByVal NITNo As String, ByVal AgtNo As String, ByVal ApplyCIforTS As Boolean, ByVal PrintTSinDE As Boolean, ByVal PrintTSinAbract As Boolean, ByVal NSitemPlace As String, ByVal NSitemDate As Date, ByVal NSitemPlaceDateId As String, ByVal EstimateLocked As Boolean, ByVal TendersLocked As Boolean, ByVal AnalysisLocked As Boolean, ByVal BasicRatesCertificate As String) As EstDataRow
            Dim rowEstDataRow As EstDataRow = CType(Me.NewRow,EstDataRow)
            Dim columnValuesArray() As Object = New Object() {ID, NameOfWork, Contingencies, CI, CIStation, CIwefDate, CIbasedon, CIreference, CIapproved, TSno, NITNo, AgtNo, ApplyCIforTS, PrintTSinDE, PrintTSinAbract, NSitemPlace, NSitemDate, NSitemPlaceDateId, EstimateLocked, TendersLocked, AnalysisLocked, BasicRatesCertificate}
            rowEstDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEstDataRow)
            Return rowEstDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As String) As EstDataRow
            Return CType(Me.Rows.Find(New Object() {ID}),EstDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EstDataDataTable = CType(MyBase.Clone,EstDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EstDataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnNameOfWork = MyBase.Columns("NameOfWork")
            Me.columnContingencies = MyBase.Columns("Contingencies")
            Me.columnCI = MyBase.Columns("CI")
            Me.columnCIStation = MyBase.Columns("CIStation")
            Me.columnCIwefDate = MyBase.Columns("CIwefDate")
            Me.columnCIbasedon = MyBase.Columns("CIbasedon")
            Me.columnCIreference = MyBase.Columns("CIreference")
            Me.columnCIapproved = MyBase.Columns("CIapproved")
            Me.columnTSno = MyBase.Columns("TSno")
            Me.columnNITNo = MyBase.Columns("NITNo")
            Me.columnAgtNo = MyBase.Columns("AgtNo")
            Me.columnApplyCIforTS = MyBase.Columns("ApplyCIforTS")
            Me.columnPrintTSinDE = MyBase.Columns("PrintTSinDE")
            Me.columnPrintTSinAbract = MyBase.Columns("PrintTSinAbract")
            Me.columnNSitemPlace = MyBase.Columns("NSitemPlace")
            Me.columnNSitemDate = MyBase.Columns("NSitemDate")
            Me.columnNSitemPlaceDateId = MyBase.Columns("NSitemPlaceDateId")
            Me.columnEstimateLocked = MyBase.Columns("EstimateLocked")
            Me.columnTendersLocked = MyBase.Columns("TendersLocked")
            Me.columnAnalysisLocked = MyBase.Columns("AnalysisLocked")
            Me.columnBasicRatesCertificate = MyBase.Columns("BasicRatesCertificate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnNameOfWork = New Global.System.Data.DataColumn("NameOfWork", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameOfWork)
            Me.columnContingencies = New Global.System.Data.DataColumn("Contingencies", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContingencies)
            Me.columnCI = New Global.System.Data.DataColumn("CI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCI)
            Me.columnCIStation = New Global.System.Data.DataColumn("CIStation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIStation)
            Me.columnCIwefDate = New Global.System.Data.DataColumn("CIwefDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIwefDate)
            Me.columnCIbasedon = New Global.System.Data.DataColumn("CIbasedon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIbasedon)
            Me.columnCIreference = New Global.System.Data.DataColumn("CIreference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIreference)
            Me.columnCIapproved = New Global.System.Data.DataColumn("CIapproved", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIapproved)
            Me.columnTSno = New Global.System.Data.DataColumn("TSno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSno)
            Me.columnNITNo = New Global.System.Data.DataColumn("NITNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNITNo)
            Me.columnAgtNo = New Global.System.Data.DataColumn("AgtNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgtNo)
            Me.columnApplyCIforTS = New Global.System.Data.DataColumn("ApplyCIforTS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplyCIforTS)
            Me.columnPrintTSinDE = New Global.System.Data.DataColumn("PrintTSinDE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintTSinDE)
            Me.columnPrintTSinAbract = New Global.System.Data.DataColumn("PrintTSinAbract", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintTSinAbract)
            Me.columnNSitemPlace = New Global.System.Data.DataColumn("NSitemPlace", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNSitemPlace)
            Me.columnNSitemDate = New Global.System.Data.DataColumn("NSitemDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNSitemDate)
            Me.columnNSitemPlaceDateId = New Global.System.Data.DataColumn("NSitemPlaceDateId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNSitemPlaceDateId)
            Me.columnEstimateLocked = New Global.System.Data.DataColumn("EstimateLocked", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstimateLocked)
            Me.columnTendersLocked = New Global.System.Data.DataColumn("TendersLocked", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTendersLocked)
            Me.columnAnalysisLocked = New Global.System.Data.DataColumn("AnalysisLocked", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalysisLocked)
            Me.columnBasicRatesCertificate = New Global.System.Data.DataColumn("BasicRatesCertificate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBasicRatesCertificate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnID.MaxLength = 50
            Me.columnNameOfWork.MaxLength = 536870910
            Me.columnCIStation.MaxLength = 100
            Me.columnCIbasedon.MaxLength = 50
            Me.columnCIreference.MaxLength = 255
            Me.columnTSno.MaxLength = 255
            Me.columnNITNo.MaxLength = 255
            Me.columnAgtNo.MaxLength = 255
            Me.columnNSitemPlace.MaxLength = 255
            Me.columnNSitemPlaceDateId.MaxLength = 255
            Me.columnBasicRatesCertificate.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewEstDataRow() As EstDataRow
            Return CType(Me.NewRow,EstDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EstDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EstDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EstDataRowChangedEvent) Is Nothing) Then
                RaiseEvent EstDataRowChanged(Me, New EstDataRowChangeEvent(CType(e.Row,EstDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EstDataRowChangingEvent) Is Nothing) Then
                RaiseEvent EstDataRowChanging(Me, New EstDataRowChangeEvent(CType(e.Row,EstDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EstDataRowDeletedEvent) Is Nothing) Then
                RaiseEvent EstDataRowDeleted(Me, New EstDataRowChangeEvent(CType(e.Row,EstDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EstDataRowDeletingEvent) Is Nothing) Then
                RaiseEvent EstDataRowDeleting(Me, New EstDataRowChangeEvent(CType(e.Row,EstDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveEstDataRow(ByVal row As EstDataRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
