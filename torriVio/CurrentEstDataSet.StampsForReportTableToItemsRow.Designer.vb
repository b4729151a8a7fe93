Partial Public Class CurrentEstDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class StampsForReportDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event StampsForReportRowChanged As StampsForReportRowChangeEventHandler
        
        Public Event StampsForReportRowDeleting As StampsForReportRowChangeEventHandler
        
        Public Event StampsForReportRowDeleted As StampsForReportRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddStampsForReportRow(ByVal row As StampsForReportRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddStampsForReportRow(ByVal ReportID As String, ByVal ReportName As String, ByVal TL1 As String, ByVal TL2 As String, ByVal TL3 As String, ByVal TR1 As String, ByVal TR2 As String, ByVal TR3 As String, ByVal BL1 As String, ByVal BL2 As String, ByVal BL3 As String, ByVal BR1 As String, ByVal BR2 As String, ByVal BR3 As String) As StampsForReportRow
            Dim rowStampsForReportRow As StampsForReportRow = CType(Me.NewRow,StampsForReportRow)
            Dim columnValuesArray() As Object = New Object() {ReportID, ReportName, TL1, TL2, TL3, TR1, TR2, TR3, BL1, BL2, BL3, BR1, BR2, BR3}
            rowStampsForReportRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowStampsForReportRow)
            Return rowStampsForReportRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByReportID(ByVal ReportID As String) As StampsForReportRow
            Return CType(Me.Rows.Find(New Object() {ReportID}),StampsForReportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As StampsForReportDataTable = CType(MyBase.Clone,StampsForReportDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New StampsForReportDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars
            Me.columnReportID = MyBase.Columns("ReportID")
            Me.columnReportName = MyBase.Columns("ReportName")
            Me.columnTL1 = MyBase.Columns("TL1")
            Me.columnTL2 = MyBase.Columns("TL2")
            Me.columnTL3 = MyBase.Columns("TL3")
            Me.columnTR1 = MyBase.Columns("TR1")
            Me.columnTR2 = MyBase.Columns("TR2")
            Me.columnTR3 = MyBase.Columns("TR3")
            Me.columnBL1 = MyBase.Columns("BL1")
            Me.columnBL2 = MyBase.Columns("BL2")
            Me.columnBL3 = MyBase.Columns("BL3")
            Me.columnBR1 = MyBase.Columns("BR1")
            Me.columnBR2 = MyBase.Columns("BR2")
            Me.columnBR3 = MyBase.Columns("BR3")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnReportID = New Global.System.Data.DataColumn("ReportID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportID)
            Me.columnReportName = New Global.System.Data.DataColumn("ReportName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportName)
            Me.columnTL1 = New Global.System.Data.DataColumn("TL1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTL1)
            Me.columnTL2 = New Global.System.Data.DataColumn("TL2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTL2)
            Me.columnTL3 = New Global.System.Data.DataColumn("TL3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTL3)
            Me.columnTR1 = New Global.System.Data.DataColumn("TR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTR1)
            Me.columnTR2 = New Global.System.Data.DataColumn("TR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTR2)
            Me.columnTR3 = New Global.System.Data.DataColumn("TR3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTR3)
            Me.columnBL1 = New Global.System.Data.DataColumn("BL1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBL1)
            Me.columnBL2 = New Global.System.Data.DataColumn("BL2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBL2)
            Me.columnBL3 = New Global.System.Data.DataColumn("BL3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBL3)
            Me.columnBR1 = New Global.System.Data.DataColumn("BR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBR1)
            Me.columnBR2 = New Global.System.Data.DataColumn("BR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBR2)
            Me.columnBR3 = New Global.System.Data.DataColumn("BR3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBR3)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnReportID}, true))
            Me.columnReportID.AllowDBNull = false
            Me.columnReportID.Unique = true
            Me.columnReportID.MaxLength = 255
            Me.columnReportName.MaxLength = 255
            Me.columnTL1.MaxLength = 255
            Me.columnTL2.MaxLength = 255
            Me.columnTL3.MaxLength = 255
            Me.columnTR1.MaxLength = 255
            Me.columnTR2.MaxLength = 255
            Me.columnTR3.MaxLength = 255
            Me.columnBL1.MaxLength = 255
            Me.columnBL2.MaxLength = 255
            Me.columnBL3.MaxLength = 255
            Me.columnBR1.MaxLength = 255
            Me.columnBR2.MaxLength = 255
            Me.columnBR3.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewStampsForReportRow() As StampsForReportRow
            Return CType(Me.NewRow,StampsForReportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New StampsForReportRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(StampsForReportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.StampsForReportRowChangedEvent) Is Nothing) Then
                RaiseEvent StampsForReportRowChanged(Me, New StampsForReportRowChangeEvent(CType(e.Row,StampsForReportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.StampsForReportRowChangingEvent) Is Nothing) Then
                RaiseEvent StampsForReportRowChanging(Me, New StampsForReportRowChangeEvent(CType(e.Row,StampsForReportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.StampsForReportRowDeletedEvent) Is Nothing) Then
                RaiseEvent StampsForReportRowDeleted(Me, New StampsForReportRowChangeEvent(CType(e.Row,StampsForReportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.StampsForReportRowDeletingEvent) Is Nothing) Then
                RaiseEvent StampsForReportRowDeleting(Me, New StampsForReportRowChangeEvent(CType(e.Row,StampsForReportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveStampsForReportRow(ByVal row As StampsForReportRow)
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
            attribute2.FixedValue = "StampsForReportDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SubHeadsRow
        Inherits Global.System.Data.DataRow
        
        Private tableSubHeads As SubHeadsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSubHeads = CType(Me.Table,SubHeadsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EstSubHeadNo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSubHeads.EstSubHeadNoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EstSubHeadNo' in table 'SubHeads' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubHeads.EstSubHeadNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubHeadNo() As Short
            Get
                Return CType(Me(Me.tableSubHeads.SubHeadNoColumn),Short)
            End Get
            Set
                Me(Me.tableSubHeads.SubHeadNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubHeadName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSubHeads.SubHeadNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubHeadName' in table 'SubHeads' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubHeads.SubHeadNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchItemsAmt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSubHeads.SchItemsAmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchItemsAmt' in table 'SubHeads' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubHeads.SchItemsAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NSItemsAmt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSubHeads.NSItemsAmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NSItemsAmt' in table 'SubHeads' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubHeads.NSItemsAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Amount() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSubHeads.AmountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amount' in table 'SubHeads' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubHeads.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NSItemsPer() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSubHeads.NSItemsPerColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NSItemsPer' in table 'SubHeads' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubHeads.NSItemsPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstSubHeadNoNull() As Boolean
            Return Me.IsNull(Me.tableSubHeads.EstSubHeadNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstSubHeadNoNull()
            Me(Me.tableSubHeads.EstSubHeadNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubHeadNameNull() As Boolean
            Return Me.IsNull(Me.tableSubHeads.SubHeadNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubHeadNameNull()
            Me(Me.tableSubHeads.SubHeadNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchItemsAmtNull() As Boolean
            Return Me.IsNull(Me.tableSubHeads.SchItemsAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchItemsAmtNull()
            Me(Me.tableSubHeads.SchItemsAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNSItemsAmtNull() As Boolean
            Return Me.IsNull(Me.tableSubHeads.NSItemsAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNSItemsAmtNull()
            Me(Me.tableSubHeads.NSItemsAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmountNull() As Boolean
            Return Me.IsNull(Me.tableSubHeads.AmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmountNull()
            Me(Me.tableSubHeads.AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNSItemsPerNull() As Boolean
            Return Me.IsNull(Me.tableSubHeads.NSItemsPerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNSItemsPerNull()
            Me(Me.tableSubHeads.NSItemsPerColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ItemsRow
        Inherits Global.System.Data.DataRow
        
        Private tableItems As ItemsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableItems = CType(Me.Table,ItemsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EstItemNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableItems.EstItemNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EstItemNum' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.EstItemNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemNum() As String
            Get
                Return CType(Me(Me.tableItems.ItemNumColumn),String)
            End Get
            Set
                Me(Me.tableItems.ItemNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableItems.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit() As String
            Get
                Try 
                    Return CType(Me(Me.tableItems.UnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unit' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnitMod() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.UnitModColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitMod' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.UnitModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nDetCostFor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItems.nDetCostForColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDetCostFor' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.nDetCostForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DetCostFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableItems.DetCostForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DetCostFor' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.DetCostForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItems.RateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsRateItem() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableItems.IsRateItemColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsRateItem' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.IsRateItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubHeadNo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableItems.SubHeadNoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubHeadNo' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.SubHeadNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DeleteItem() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableItems.DeleteItemColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeleteItem' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.DeleteItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quantity() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItems.QuantityColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Amount() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItems.AmountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amount' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.AmountColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
