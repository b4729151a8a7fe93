'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class CurrentEstDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ItemFullDescRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemNum1Null()
            Me(Me.tableItemFullDesc.ItemNum1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemNum2Null() As Boolean
            Return Me.IsNull(Me.tableItemFullDesc.ItemNum2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemNum2Null()
            Me(Me.tableItemFullDesc.ItemNum2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemNum3Null() As Boolean
            Return Me.IsNull(Me.tableItemFullDesc.ItemNum3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemNum3Null()
            Me(Me.tableItemFullDesc.ItemNum3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemNum4Null() As Boolean
            Return Me.IsNull(Me.tableItemFullDesc.ItemNum4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemNum4Null()
            Me(Me.tableItemFullDesc.ItemNum4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemNum5Null() As Boolean
            Return Me.IsNull(Me.tableItemFullDesc.ItemNum5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemNum5Null()
            Me(Me.tableItemFullDesc.ItemNum5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSortByNull() As Boolean
            Return Me.IsNull(Me.tableItemFullDesc.SortByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSortByNull()
            Me(Me.tableItemFullDesc.SortByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesc1Null() As Boolean
            Return Me.IsNull(Me.tableItemFullDesc.Desc1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesc1Null()
            Me(Me.tableItemFullDesc.Desc1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesc2Null() As Boolean
            Return Me.IsNull(Me.tableItemFullDesc.Desc2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesc2Null()
            Me(Me.tableItemFullDesc.Desc2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesc3Null() As Boolean
            Return Me.IsNull(Me.tableItemFullDesc.Desc3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesc3Null()
            Me(Me.tableItemFullDesc.Desc3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesc4Null() As Boolean
            Return Me.IsNull(Me.tableItemFullDesc.Desc4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesc4Null()
            Me(Me.tableItemFullDesc.Desc4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesc5Null() As Boolean
            Return Me.IsNull(Me.tableItemFullDesc.Desc5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesc5Null()
            Me(Me.tableItemFullDesc.Desc5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetDSR_RARows() As DSR_RARow()
            If (Me.Table.ChildRelations("ItemFullDescDSR_RA") Is Nothing) Then
                Return New DSR_RARow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ItemFullDescDSR_RA")),DSR_RARow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class TenderersRow
        Inherits Global.System.Data.DataRow
        
        Private tableTenderers As TenderersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTenderers = CType(Me.Table,TenderersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TendererNum() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTenderers.TendererNumColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TendererNum' in table 'Tenderers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenderers.TendererNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ContractorID() As String
            Get
                Return CType(Me(Me.tableTenderers.ContractorIDColumn),String)
            End Get
            Set
                Me(Me.tableTenderers.ContractorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenderers.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'Tenderers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenderers.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenderers.AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address' in table 'Tenderers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenderers.AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _Class() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenderers.ClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Class' in table 'Tenderers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenderers.ClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Limit() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTenderers.LimitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Limit' in table 'Tenderers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenderers.LimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RegValidUpto() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTenderers.RegValidUptoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegValidUpto' in table 'Tenderers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenderers.RegValidUptoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RegLrNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenderers.RegLrNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegLrNo' in table 'Tenderers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenderers.RegLrNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RegDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTenderers.RegDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegDate' in table 'Tenderers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenderers.RegDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Rebate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTenderers.RebateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rebate' in table 'Tenderers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenderers.RebateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTenderers.AmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amount' in table 'Tenderers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenderers.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RebateAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTenderers.RebateAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RebateAmount' in table 'Tenderers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenderers.RebateAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NetAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTenderers.NetAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetAmount' in table 'Tenderers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenderers.NetAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TenderPosition() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTenderers.TenderPositionColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TenderPosition' in table 'Tenderers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenderers.TenderPositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Title() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenderers.TitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Title' in table 'Tenderers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenderers.TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTendererNumNull() As Boolean
            Return Me.IsNull(Me.tableTenderers.TendererNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTendererNumNull()
            Me(Me.tableTenderers.TendererNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableTenderers.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNameNull()
            Me(Me.tableTenderers.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAddressNull() As Boolean
            Return Me.IsNull(Me.tableTenderers.AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAddressNull()
            Me(Me.tableTenderers.AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is_ClassNull() As Boolean
            Return Me.IsNull(Me.tableTenderers.ClassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set_ClassNull()
            Me(Me.tableTenderers.ClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLimitNull() As Boolean
            Return Me.IsNull(Me.tableTenderers.LimitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLimitNull()
            Me(Me.tableTenderers.LimitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRegValidUptoNull() As Boolean
            Return Me.IsNull(Me.tableTenderers.RegValidUptoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRegValidUptoNull()
            Me(Me.tableTenderers.RegValidUptoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRegLrNoNull() As Boolean
            Return Me.IsNull(Me.tableTenderers.RegLrNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRegLrNoNull()
            Me(Me.tableTenderers.RegLrNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRegDateNull() As Boolean
            Return Me.IsNull(Me.tableTenderers.RegDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRegDateNull()
            Me(Me.tableTenderers.RegDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRebateNull() As Boolean
            Return Me.IsNull(Me.tableTenderers.RebateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRebateNull()
            Me(Me.tableTenderers.RebateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAmountNull() As Boolean
            Return Me.IsNull(Me.tableTenderers.AmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAmountNull()
            Me(Me.tableTenderers.AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRebateAmountNull() As Boolean
            Return Me.IsNull(Me.tableTenderers.RebateAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRebateAmountNull()
            Me(Me.tableTenderers.RebateAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNetAmountNull() As Boolean
            Return Me.IsNull(Me.tableTenderers.NetAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNetAmountNull()
            Me(Me.tableTenderers.NetAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTenderPositionNull() As Boolean
            Return Me.IsNull(Me.tableTenderers.TenderPositionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTenderPositionNull()
            Me(Me.tableTenderers.TenderPositionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTitleNull() As Boolean
            Return Me.IsNull(Me.tableTenderers.TitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTitleNull()
            Me(Me.tableTenderers.TitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetTendersRows() As TendersRow()
            If (Me.Table.ChildRelations("TenderersTenders") Is Nothing) Then
                Return New TendersRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("TenderersTenders")),TendersRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class NS_RARow
        Inherits Global.System.Data.DataRow
        
        Private tableNS_RA As NS_RADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNS_RA = CType(Me.Table,NS_RADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ItemID() As String
            Get
                Return CType(Me(Me.tableNS_RA.ItemIDColumn),String)
            End Get
            Set
                Me(Me.tableNS_RA.ItemIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ItemNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableNS_RA.ItemNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemNum' in table 'NS_RA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNS_RA.ItemNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SlNum() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNS_RA.SlNumColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SlNum' in table 'NS_RA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNS_RA.SlNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CompId() As String
            Get
                Try 
                    Return CType(Me(Me.tableNS_RA.CompIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompId' in table 'NS_RA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNS_RA.CompIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableNS_RA.cDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cDescription' in table 'NS_RA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNS_RA.cDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property nUnit() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNS_RA.nUnitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nUnit' in table 'NS_RA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNS_RA.nUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UnitDes() As String
            Get
                Try 
                    Return CType(Me(Me.tableNS_RA.UnitDesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitDes' in table 'NS_RA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNS_RA.UnitDesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cQuantity() As Double
            Get
                Try 
                    Return CType(Me(Me.tableNS_RA.cQuantityColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cQuantity' in table 'NS_RA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNS_RA.cQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNS_RA.cRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cRate' in table 'NS_RA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNS_RA.cRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNS_RA.cAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cAmount' in table 'NS_RA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNS_RA.cAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Mark() As String
            Get
                Try 
                    Return CType(Me(Me.tableNS_RA.MarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mark' in table 'NS_RA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNS_RA.MarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cSortBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableNS_RA.cSortByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cSortBy' in table 'NS_RA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNS_RA.cSortByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SubAnalysisItem() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableNS_RA.SubAnalysisItemColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubAnalysisItem' in table 'NS_RA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNS_RA.SubAnalysisItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsItemNumNull() As Boolean
            Return Me.IsNull(Me.tableNS_RA.ItemNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetItemNumNull()
            Me(Me.tableNS_RA.ItemNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSlNumNull() As Boolean
            Return Me.IsNull(Me.tableNS_RA.SlNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSlNumNull()
            Me(Me.tableNS_RA.SlNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCompIdNull() As Boolean
            Return Me.IsNull(Me.tableNS_RA.CompIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCompIdNull()
            Me(Me.tableNS_RA.CompIdColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
