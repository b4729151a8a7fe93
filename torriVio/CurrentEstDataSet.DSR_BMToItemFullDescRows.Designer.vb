Partial Public Class CurrentEstDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DSR_BMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompDescNull() As Boolean
            Return Me.IsNull(Me.tableDSR_BM.CompDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompDescNull()
            Me(Me.tableDSR_BM.CompDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnUnitNull() As Boolean
            Return Me.IsNull(Me.tableDSR_BM.nUnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnUnitNull()
            Me(Me.tableDSR_BM.nUnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitDescNull() As Boolean
            Return Me.IsNull(Me.tableDSR_BM.UnitDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitDescNull()
            Me(Me.tableDSR_BM.UnitDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRateNull() As Boolean
            Return Me.IsNull(Me.tableDSR_BM.RateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRateNull()
            Me(Me.tableDSR_BM.RateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnalyseNull() As Boolean
            Return Me.IsNull(Me.tableDSR_BM.AnalyseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnalyseNull()
            Me(Me.tableDSR_BM.AnalyseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscSortByNull() As Boolean
            Return Me.IsNull(Me.tableDSR_BM.cSortByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcSortByNull()
            Me(Me.tableDSR_BM.cSortByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompTypeNull() As Boolean
            Return Me.IsNull(Me.tableDSR_BM.CompTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompTypeNull()
            Me(Me.tableDSR_BM.CompTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemTypNull() As Boolean
            Return Me.IsNull(Me.tableDSR_BM.ItemTypColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemTypNull()
            Me(Me.tableDSR_BM.ItemTypColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSRrateNull() As Boolean
            Return Me.IsNull(Me.tableDSR_BM.DSRrateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSRrateNull()
            Me(Me.tableDSR_BM.DSRrateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetDSR_RARows() As DSR_RARow()
            If (Me.Table.ChildRelations("DSR_BMDSR_RA") Is Nothing) Then
                Return New DSR_RARow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DSR_BMDSR_RA")),DSR_RARow())
            End If
        End Function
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
        Public Property DSRRow() As DSRRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DSRDSR_RA")),DSRRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DSRDSR_RA"))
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
    Partial Public Class ItemFullDescRow
        Inherits Global.System.Data.DataRow
        
        Private tableItemFullDesc As ItemFullDescDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableItemFullDesc = CType(Me.Table,ItemFullDescDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemNum() As String
            Get
                Return CType(Me(Me.tableItemFullDesc.ItemNumColumn),String)
            End Get
            Set
                Me(Me.tableItemFullDesc.ItemNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemNum1() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemFullDesc.ItemNum1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemNum1' in table 'ItemFullDesc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemFullDesc.ItemNum1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemNum2() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemFullDesc.ItemNum2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemNum2' in table 'ItemFullDesc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemFullDesc.ItemNum2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemNum3() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemFullDesc.ItemNum3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemNum3' in table 'ItemFullDesc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemFullDesc.ItemNum3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemNum4() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemFullDesc.ItemNum4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemNum4' in table 'ItemFullDesc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemFullDesc.ItemNum4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemNum5() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemFullDesc.ItemNum5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemNum5' in table 'ItemFullDesc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemFullDesc.ItemNum5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SortBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemFullDesc.SortByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SortBy' in table 'ItemFullDesc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemFullDesc.SortByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Desc1() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemFullDesc.Desc1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc1' in table 'ItemFullDesc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemFullDesc.Desc1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Desc2() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemFullDesc.Desc2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc2' in table 'ItemFullDesc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemFullDesc.Desc2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Desc3() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemFullDesc.Desc3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc3' in table 'ItemFullDesc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemFullDesc.Desc3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Desc4() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemFullDesc.Desc4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc4' in table 'ItemFullDesc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemFullDesc.Desc4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Desc5() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemFullDesc.Desc5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc5' in table 'ItemFullDesc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemFullDesc.Desc5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSRRow() As DSRRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DSR_ItemFullDesc1")),DSRRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DSR_ItemFullDesc1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSRRowByDSR_ItemFullDesc5() As DSRRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DSR_ItemFullDesc5")),DSRRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DSR_ItemFullDesc5"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSRRowByDSR_ItemFullDesc4() As DSRRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DSR_ItemFullDesc4")),DSRRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DSR_ItemFullDesc4"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSRRowByDSR_ItemFullDesc2() As DSRRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DSR_ItemFullDesc2")),DSRRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DSR_ItemFullDesc2"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSRRowByDSR_ItemFullDesc3() As DSRRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DSR_ItemFullDesc3")),DSRRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DSR_ItemFullDesc3"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSRRowByDSR_ItemFullDesc() As DSRRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DSR_ItemFullDesc")),DSRRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DSR_ItemFullDesc"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BasicMatLabRow() As BasicMatLabRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("BasicMatLab_ItemFullDesc")),BasicMatLabRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("BasicMatLab_ItemFullDesc"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemNum1Null() As Boolean
            Return Me.IsNull(Me.tableItemFullDesc.ItemNum1Column)
        End Function
        
    End Class
    
End Class
