Partial Public Class EstMasterDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ContractorsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Class() As String
            Get
                Try 
                    Return CType(Me(Me.tableContractors.ClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Class' in table 'Contractors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContractors.ClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Limit() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableContractors.LimitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Limit' in table 'Contractors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContractors.LimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegValidUpto() As Date
            Get
                Try 
                    Return CType(Me(Me.tableContractors.RegValidUptoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegValidUpto' in table 'Contractors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContractors.RegValidUptoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegLrNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableContractors.RegLrNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegLrNo' in table 'Contractors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContractors.RegLrNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableContractors.RegDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegDate' in table 'Contractors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContractors.RegDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title() As String
            Get
                Try 
                    Return CType(Me(Me.tableContractors.TitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Title' in table 'Contractors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContractors.TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableContractors.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableContractors.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddressNull() As Boolean
            Return Me.IsNull(Me.tableContractors.AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddressNull()
            Me(Me.tableContractors.AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_ClassNull() As Boolean
            Return Me.IsNull(Me.tableContractors.ClassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_ClassNull()
            Me(Me.tableContractors.ClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLimitNull() As Boolean
            Return Me.IsNull(Me.tableContractors.LimitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLimitNull()
            Me(Me.tableContractors.LimitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegValidUptoNull() As Boolean
            Return Me.IsNull(Me.tableContractors.RegValidUptoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegValidUptoNull()
            Me(Me.tableContractors.RegValidUptoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegLrNoNull() As Boolean
            Return Me.IsNull(Me.tableContractors.RegLrNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegLrNoNull()
            Me(Me.tableContractors.RegLrNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegDateNull() As Boolean
            Return Me.IsNull(Me.tableContractors.RegDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegDateNull()
            Me(Me.tableContractors.RegDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitleNull() As Boolean
            Return Me.IsNull(Me.tableContractors.TitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitleNull()
            Me(Me.tableContractors.TitleColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DSR_RARow
        Inherits Global.System.Data.DataRow
        
        Private tableDSR_RA As DSR_RADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDSR_RA = CType(Me.Table,DSR_RADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemID() As String
            Get
                Return CType(Me(Me.tableDSR_RA.ItemIDColumn),String)
            End Get
            Set
                Me(Me.tableDSR_RA.ItemIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSR_RA.ItemNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemNum' in table 'DSR_RA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR_RA.ItemNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SlNum() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDSR_RA.SlNumColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SlNum' in table 'DSR_RA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR_RA.SlNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompId() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSR_RA.CompIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompId' in table 'DSR_RA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR_RA.CompIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSR_RA.cDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cDescription' in table 'DSR_RA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR_RA.cDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nUnit() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDSR_RA.nUnitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nUnit' in table 'DSR_RA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR_RA.nUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnitDes() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSR_RA.UnitDesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitDes' in table 'DSR_RA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR_RA.UnitDesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cQuantity() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDSR_RA.cQuantityColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cQuantity' in table 'DSR_RA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR_RA.cQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDSR_RA.cRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cRate' in table 'DSR_RA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR_RA.cRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDSR_RA.cAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cAmount' in table 'DSR_RA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR_RA.cAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mark() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSR_RA.MarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mark' in table 'DSR_RA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR_RA.MarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cSortBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSR_RA.cSortByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cSortBy' in table 'DSR_RA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR_RA.cSortByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubAnalysisItem() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDSR_RA.SubAnalysisItemColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubAnalysisItem' in table 'DSR_RA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR_RA.SubAnalysisItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSR_BMRow() As DSR_BMRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DSR_BMDSR_RA")),DSR_BMRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DSR_BMDSR_RA"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSRRow() As DSRRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DSRDSR_RA")),DSRRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DSRDSR_RA"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemFullDescRow() As ItemFullDescRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ItemFullDescDSR_RA")),ItemFullDescRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ItemFullDescDSR_RA"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemNumNull() As Boolean
            Return Me.IsNull(Me.tableDSR_RA.ItemNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemNumNull()
            Me(Me.tableDSR_RA.ItemNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSlNumNull() As Boolean
            Return Me.IsNull(Me.tableDSR_RA.SlNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSlNumNull()
            Me(Me.tableDSR_RA.SlNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompIdNull() As Boolean
            Return Me.IsNull(Me.tableDSR_RA.CompIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompIdNull()
            Me(Me.tableDSR_RA.CompIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableDSR_RA.cDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcDescriptionNull()
            Me(Me.tableDSR_RA.cDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnUnitNull() As Boolean
            Return Me.IsNull(Me.tableDSR_RA.nUnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnUnitNull()
            Me(Me.tableDSR_RA.nUnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitDesNull() As Boolean
            Return Me.IsNull(Me.tableDSR_RA.UnitDesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitDesNull()
            Me(Me.tableDSR_RA.UnitDesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscQuantityNull() As Boolean
            Return Me.IsNull(Me.tableDSR_RA.cQuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcQuantityNull()
            Me(Me.tableDSR_RA.cQuantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscRateNull() As Boolean
            Return Me.IsNull(Me.tableDSR_RA.cRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcRateNull()
            Me(Me.tableDSR_RA.cRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscAmountNull() As Boolean
            Return Me.IsNull(Me.tableDSR_RA.cAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcAmountNull()
            Me(Me.tableDSR_RA.cAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMarkNull() As Boolean
            Return Me.IsNull(Me.tableDSR_RA.MarkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMarkNull()
            Me(Me.tableDSR_RA.MarkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscSortByNull() As Boolean
            Return Me.IsNull(Me.tableDSR_RA.cSortByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcSortByNull()
            Me(Me.tableDSR_RA.cSortByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubAnalysisItemNull() As Boolean
            Return Me.IsNull(Me.tableDSR_RA.SubAnalysisItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubAnalysisItemNull()
            Me(Me.tableDSR_RA.SubAnalysisItemColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LKContingenciesRow
        Inherits Global.System.Data.DataRow
        
        Private tableLKContingencies As LKContingenciesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLKContingencies = CType(Me.Table,LKContingenciesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContingenciesID() As String
            Get
                Return CType(Me(Me.tableLKContingencies.ContingenciesIDColumn),String)
            End Get
            Set
                Me(Me.tableLKContingencies.ContingenciesIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contingencies() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLKContingencies.ContingenciesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contingencies' in table 'LKContingencies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLKContingencies.ContingenciesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reference() As String
            Get
                Try 
                    Return CType(Me(Me.tableLKContingencies.ReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reference' in table 'LKContingencies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLKContingencies.ReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContingenciesNull() As Boolean
            Return Me.IsNull(Me.tableLKContingencies.ContingenciesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContingenciesNull()
            Me(Me.tableLKContingencies.ContingenciesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReferenceNull() As Boolean
            Return Me.IsNull(Me.tableLKContingencies.ReferenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReferenceNull()
            Me(Me.tableLKContingencies.ReferenceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class LKCostIndexRow
        Inherits Global.System.Data.DataRow
        
        Private tableLKCostIndex As LKCostIndexDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLKCostIndex = CType(Me.Table,LKCostIndexDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CIid() As String
            Get
                Return CType(Me(Me.tableLKCostIndex.CIidColumn),String)
            End Get
            Set
                Me(Me.tableLKCostIndex.CIidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Station() As String
            Get
                Try 
                    Return CType(Me(Me.tableLKCostIndex.StationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Station' in table 'LKCostIndex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLKCostIndex.StationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CostIndex() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLKCostIndex.CostIndexColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostIndex' in table 'LKCostIndex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLKCostIndex.CostIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property wefDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLKCostIndex.wefDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wefDate' in table 'LKCostIndex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLKCostIndex.wefDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BasedOn() As String
            Get
                Try 
                    Return CType(Me(Me.tableLKCostIndex.BasedOnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BasedOn' in table 'LKCostIndex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLKCostIndex.BasedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reference() As String
            Get
                Try 
                    Return CType(Me(Me.tableLKCostIndex.ReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reference' in table 'LKCostIndex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLKCostIndex.ReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Approved() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLKCostIndex.ApprovedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Approved' in table 'LKCostIndex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLKCostIndex.ApprovedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStationNull() As Boolean
            Return Me.IsNull(Me.tableLKCostIndex.StationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStationNull()
            Me(Me.tableLKCostIndex.StationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCostIndexNull() As Boolean
            Return Me.IsNull(Me.tableLKCostIndex.CostIndexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCostIndexNull()
            Me(Me.tableLKCostIndex.CostIndexColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
