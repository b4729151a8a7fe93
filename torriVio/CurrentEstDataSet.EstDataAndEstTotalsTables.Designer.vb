Option Strict Off
Option Explicit On

Partial Public Class CurrentEstDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EstDataDataTable
        Inherits Global.System.Data.DataTable
        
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
            attribute2.FixedValue = "EstDataDataTable"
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class EstTotalsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnDSRamount As Global.System.Data.DataColumn
        
        Private columnNSamount As Global.System.Data.DataColumn
        
        Private columnTotalAmount As Global.System.Data.DataColumn
        
        Private columnjDSRamount As Global.System.Data.DataColumn
        
        Private columnjNSamount As Global.System.Data.DataColumn
        
        Private columnjTotalAmount As Global.System.Data.DataColumn
        
        Private columnDSRPer As Global.System.Data.DataColumn
        
        Private columnNSPer As Global.System.Data.DataColumn
        
        Private columnTotalPer As Global.System.Data.DataColumn
        
        Private columnCIamt As Global.System.Data.DataColumn
        
        Private columnECwithCI As Global.System.Data.DataColumn
        
        Private columnConAmt As Global.System.Data.DataColumn
        
        Private columnECwithCIandCon As Global.System.Data.DataColumn
        
        Private columnJustAmt As Global.System.Data.DataColumn
        
        Private columnJustAmtForTotalEC As Global.System.Data.DataColumn
        
        Private columnJustPer As Global.System.Data.DataColumn
        
        Private columnL1TenderPer As Global.System.Data.DataColumn
        
        Private columnL1TenderPeronJper As Global.System.Data.DataColumn
        
        Private columnL1name As Global.System.Data.DataColumn
        
        Private columnL1Amt As Global.System.Data.DataColumn
        
        Private columnL1Rebate As Global.System.Data.DataColumn
        
        Private columnL1RebateAmt As Global.System.Data.DataColumn
        
        Private columnL1NetAmt As Global.System.Data.DataColumn
        
        Private columnL2Amt As Global.System.Data.DataColumn
        
        Private columnL2Rebate As Global.System.Data.DataColumn
        
        Private columnL2RebateAmt As Global.System.Data.DataColumn
        
        Private columnL2NetAmt As Global.System.Data.DataColumn
        
        Private columnL3Amt As Global.System.Data.DataColumn
        
        Private columnL3Rebate As Global.System.Data.DataColumn
        
        Private columnL3RebateAmt As Global.System.Data.DataColumn
        
        Private columnL3NetAmt As Global.System.Data.DataColumn
        
        Private columnECPTinWords As Global.System.Data.DataColumn
        
        Private columnECwithCIandConinWords As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EstTotals"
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
        Public ReadOnly Property DSRamountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSRamount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NSamountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNSamount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property jDSRamountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjDSRamount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property jNSamountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjNSamount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property jTotalAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjTotalAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSRPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSRPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NSPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNSPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CIamtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCIamt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ECwithCIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnECwithCI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ECwithCIandConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnECwithCIandCon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JustAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJustAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JustAmtForTotalECColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJustAmtForTotalEC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JustPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJustPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L1TenderPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL1TenderPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L1TenderPeronJperColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL1TenderPeronJper
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L1nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL1name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L1AmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL1Amt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L1RebateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL1Rebate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L1RebateAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL1RebateAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L1NetAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL1NetAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L2AmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL2Amt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L2RebateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL2Rebate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L2RebateAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL2RebateAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L2NetAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL2NetAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L3AmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL3Amt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L3RebateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL3Rebate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L3RebateAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL3RebateAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L3NetAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL3NetAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ECPTinWordsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnECPTinWords
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ECwithCIandConinWordsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnECwithCIandConinWords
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As EstTotalsRow
            Get
                Return CType(Me.Rows(index),EstTotalsRow)
            End Get
        End Property
        
        Public Event EstTotalsRowChanging As EstTotalsRowChangeEventHandler
        
        Public Event EstTotalsRowChanged As EstTotalsRowChangeEventHandler
        
        Public Event EstTotalsRowDeleting As EstTotalsRowChangeEventHandler
        
        Public Event EstTotalsRowDeleted As EstTotalsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddEstTotalsRow(ByVal row As EstTotalsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddEstTotalsRow( _
                    ByVal ID As String,  _
                    ByVal DSRamount As Decimal,  _
                    ByVal NSamount As Decimal,  _
                    ByVal TotalAmount As Decimal,  _
                    ByVal jDSRamount As Decimal,  _
                    ByVal jNSamount As Decimal,  _
                    ByVal jTotalAmount As Decimal,  _
                    ByVal DSRPer As Double,  _
                    ByVal NSPer As Double,  _
                    ByVal TotalPer As Double,  _
                    ByVal CIamt As Decimal,  _
                    ByVal ECwithCI As Decimal,  _
                    ByVal ConAmt As Decimal,  _
                    ByVal ECwithCIandCon As Decimal,  _
                    ByVal JustAmt As Decimal,  _
                    ByVal JustAmtForTotalEC As Decimal,  _
                    ByVal JustPer As Double,  _
                    ByVal L1TenderPer As Double,  _
                    ByVal L1TenderPeronJper As Double,  _
                    ByVal L1name As String,  _
                    ByVal L1Amt As Decimal,  _
                    ByVal L1Rebate As Double,  _
                    ByVal L1RebateAmt As Decimal,  _
                    ByVal L1NetAmt As Decimal,  _
                    ByVal L2Amt As Decimal,  _
                    ByVal L2Rebate As Double,  _
                    ByVal L2RebateAmt As Decimal,  _
                    ByVal L2NetAmt As Decimal,  _
                    ByVal L3Amt As Decimal,  _
                    ByVal L3Rebate As Double,  _
                    ByVal L3RebateAmt As Decimal,  _
                    ByVal L3NetAmt As Decimal,  _
                    ByVal ECPTinWords As String,  _
                    ByVal ECwithCIandConinWords As String) As EstTotalsRow
            Dim rowEstTotalsRow As EstTotalsRow = CType(Me.NewRow,EstTotalsRow)
            Dim columnValuesArray() As Object = New Object() {ID, DSRamount, NSamount, TotalAmount, jDSRamount, jNSamount, jTotalAmount, DSRPer, NSPer, TotalPer, CIamt, ECwithCI, ConAmt, ECwithCIandCon, JustAmt, JustAmtForTotalEC, JustPer, L1TenderPer, L1TenderPeronJper, L1name, L1Amt, L1Rebate, L1RebateAmt, L1NetAmt, L2Amt, L2Rebate, L2RebateAmt, L2NetAmt, L3Amt, L3Rebate, L3RebateAmt, L3NetAmt, ECPTinWords, ECwithCIandConinWords}
            rowEstTotalsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEstTotalsRow)
            Return rowEstTotalsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As String) As EstTotalsRow
            Return CType(Me.Rows.Find(New Object() {ID}),EstTotalsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EstTotalsDataTable = CType(MyBase.Clone,EstTotalsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EstTotalsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnDSRamount = MyBase.Columns("DSRamount")
            Me.columnNSamount = MyBase.Columns("NSamount")
            Me.columnTotalAmount = MyBase.Columns("TotalAmount")
            Me.columnjDSRamount = MyBase.Columns("jDSRamount")
            Me.columnjNSamount = MyBase.Columns("jNSamount")
            Me.columnjTotalAmount = MyBase.Columns("jTotalAmount")
            Me.columnDSRPer = MyBase.Columns("DSRPer")
            Me.columnNSPer = MyBase.Columns("NSPer")
            Me.columnTotalPer = MyBase.Columns("TotalPer")
            Me.columnCIamt = MyBase.Columns("CIamt")
            Me.columnECwithCI = MyBase.Columns("ECwithCI")
            Me.columnConAmt = MyBase.Columns("ConAmt")
            Me.columnECwithCIandCon = MyBase.Columns("ECwithCIandCon")
            Me.columnJustAmt = MyBase.Columns("JustAmt")
            Me.columnJustAmtForTotalEC = MyBase.Columns("JustAmtForTotalEC")
            Me.columnJustPer = MyBase.Columns("JustPer")
            Me.columnL1TenderPer = MyBase.Columns("L1TenderPer")
            Me.columnL1TenderPeronJper = MyBase.Columns("L1TenderPeronJper")
            Me.columnL1name = MyBase.Columns("L1name")
            Me.columnL1Amt = MyBase.Columns("L1Amt")
            Me.columnL1Rebate = MyBase.Columns("L1Rebate")
            Me.columnL1RebateAmt = MyBase.Columns("L1RebateAmt")
            Me.columnL1NetAmt = MyBase.Columns("L1NetAmt")
            Me.columnL2Amt = MyBase.Columns("L2Amt")
            Me.columnL2Rebate = MyBase.Columns("L2Rebate")
            Me.columnL2RebateAmt = MyBase.Columns("L2RebateAmt")
            Me.columnL2NetAmt = MyBase.Columns("L2NetAmt")
            Me.columnL3Amt = MyBase.Columns("L3Amt")
            Me.columnL3Rebate = MyBase.Columns("L3Rebate")
            Me.columnL3RebateAmt = MyBase.Columns("L3RebateAmt")
            Me.columnL3NetAmt = MyBase.Columns("L3NetAmt")
            Me.columnECPTinWords = MyBase.Columns("ECPTinWords")
            Me.columnECwithCIandConinWords = MyBase.Columns("ECwithCIandConinWords")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnDSRamount = New Global.System.Data.DataColumn("DSRamount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSRamount)
            Me.columnNSamount = New Global.System.Data.DataColumn("NSamount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNSamount)
            Me.columnTotalAmount = New Global.System.Data.DataColumn("TotalAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAmount)
            Me.columnjDSRamount = New Global.System.Data.DataColumn("jDSRamount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjDSRamount)
            Me.columnjNSamount = New Global.System.Data.DataColumn("jNSamount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjNSamount)
            Me.columnjTotalAmount = New Global.System.Data.DataColumn("jTotalAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjTotalAmount)
            Me.columnDSRPer = New Global.System.Data.DataColumn("DSRPer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSRPer)
            Me.columnNSPer = New Global.System.Data.DataColumn("NSPer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNSPer)
            Me.columnTotalPer = New Global.System.Data.DataColumn("TotalPer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalPer)
            Me.columnCIamt = New Global.System.Data.DataColumn("CIamt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIamt)
            Me.columnECwithCI = New Global.System.Data.DataColumn("ECwithCI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnECwithCI)
            Me.columnConAmt = New Global.System.Data.DataColumn("ConAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConAmt)
            Me.columnECwithCIandCon = New Global.System.Data.DataColumn("ECwithCIandCon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnECwithCIandCon)
            Me.columnJustAmt = New Global.System.Data.DataColumn("JustAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJustAmt)
            Me.columnJustAmtForTotalEC = New Global.System.Data.DataColumn("JustAmtForTotalEC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJustAmtForTotalEC)
            Me.columnJustPer = New Global.System.Data.DataColumn("JustPer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJustPer)
            Me.columnL1TenderPer = New Global.System.Data.DataColumn("L1TenderPer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL1TenderPer)
            Me.columnL1TenderPeronJper = New Global.System.Data.DataColumn("L1TenderPeronJper", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL1TenderPeronJper)
            Me.columnL1name = New Global.System.Data.DataColumn("L1name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL1name)
            Me.columnL1Amt = New Global.System.Data.DataColumn("L1Amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL1Amt)
            Me.columnL1Rebate = New Global.System.Data.DataColumn("L1Rebate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL1Rebate)
            Me.columnL1RebateAmt = New Global.System.Data.DataColumn("L1RebateAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL1RebateAmt)
            Me.columnL1NetAmt = New Global.System.Data.DataColumn("L1NetAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL1NetAmt)
            Me.columnL2Amt = New Global.System.Data.DataColumn("L2Amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL2Amt)
            Me.columnL2Rebate = New Global.System.Data.DataColumn("L2Rebate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL2Rebate)
            Me.columnL2RebateAmt = New Global.System.Data.DataColumn("L2RebateAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL2RebateAmt)
            Me.columnL2NetAmt = New Global.System.Data.DataColumn("L2NetAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL2NetAmt)
            Me.columnL3Amt = New Global.System.Data.DataColumn("L3Amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL3Amt)
            Me.columnL3Rebate = New Global.System.Data.DataColumn("L3Rebate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL3Rebate)
            Me.columnL3RebateAmt = New Global.System.Data.DataColumn("L3RebateAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL3RebateAmt)
            Me.columnL3NetAmt = New Global.System.Data.DataColumn("L3NetAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL3NetAmt)
            Me.columnECPTinWords = New Global.System.Data.DataColumn("ECPTinWords", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnECPTinWords)
            Me.columnECwithCIandConinWords = New Global.System.Data.DataColumn("ECwithCIandConinWords", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnECwithCIandConinWords)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnID.MaxLength = 50
            Me.columnL1name.MaxLength = 100
            Me.columnECPTinWords.MaxLength = 255
            Me.columnECwithCIandConinWords.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewEstTotalsRow() As EstTotalsRow
            Return CType(Me.NewRow,EstTotalsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EstTotalsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EstTotalsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EstTotalsRowChangedEvent) Is Nothing) Then
                RaiseEvent EstTotalsRowChanged(Me, New EstTotalsRowChangeEvent(CType(e.Row,EstTotalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EstTotalsRowChangingEvent) Is Nothing) Then
                RaiseEvent EstTotalsRowChanging(Me, New EstTotalsRowChangeEvent(CType(e.Row,EstTotalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EstTotalsRowDeletedEvent) Is Nothing) Then
                RaiseEvent EstTotalsRowDeleted(Me, New EstTotalsRowChangeEvent(CType(e.Row,EstTotalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EstTotalsRowDeletingEvent) Is Nothing) Then
                RaiseEvent EstTotalsRowDeleting(Me, New EstTotalsRowChangeEvent(CType(e.Row,EstTotalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveEstTotalsRow(ByVal row As EstTotalsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
