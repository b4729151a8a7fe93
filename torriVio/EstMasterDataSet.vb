' Typed row classes for EstMasterDataSet expose the DSR_BM, LKItemType, SubHeads, ItemFullDesc and
' DSR tables as strongly typed properties over the DataRow indexer. LKItemTypeRow, SubHeadsRow,
' ItemFullDescRow and DSRRow each cast their owning typed table in the constructor and keep it, so
' every read and write goes through that table's column objects rather than column names. Nullable
' columns come in threes: a guarded getter, an IsXNull test and a SetXNull writer, and callers are
' expected to test before reading. Relation accessors work by DataRelation name. ItemFullDescRow
' climbs to parent DSRRow records through six relations. DSR_BMRow and ItemFullDescRow fetch
' DSR_RA child rows.
Imports System.ComponentModel

Partial Public Class EstMasterDataSet
    Inherits System.Data.DataSet
    
    Partial Public Class DSR_BMRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode on this and the members below makes the debugger treat them as
        ''' non-user code under Just My Code, so stepping passes over these one-line accessors.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitDescNull()
            ' Storing Convert.DBNull through the indexer is how a cell is emptied; it goes through
            ' the normal DataRow write path, so the row state and column-change events behave as
            ' for any other assignment.
            Me(Me.tableDSR_BM.UnitDescColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRateNull() As Boolean
            ' IsNull checks the stored cell against DBNull, giving callers a way to branch before
            ' any typed read of Rate that would fail on an empty cell.
            Return Me.IsNull(Me.tableDSR_BM.RateColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRateNull()
            ' After this call, IsRateNull on the same row returns True until a real value is
            ' written back.
            Me(Me.tableDSR_BM.RateColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNSrateNull() As Boolean
            ' Same DBNull test for NSrate; the result reflects the current version of the row, so
            ' an uncommitted edit already counts.
            Return Me.IsNull(Me.tableDSR_BM.NSrateColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNSrateNull()
            Me(Me.tableDSR_BM.NSrateColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnalyseNull() As Boolean
            ' Returns True when Analyse holds DBNull.
            Return Me.IsNull(Me.tableDSR_BM.AnalyseColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnalyseNull()
            Me(Me.tableDSR_BM.AnalyseColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscSortByNull() As Boolean
            ' Tests the cSortBy cell for DBNull. Rows with no sort key can be picked out this way
            ' before any ordering is applied.
            Return Me.IsNull(Me.tableDSR_BM.cSortByColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcSortByNull()
            Me(Me.tableDSR_BM.cSortByColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompTypeNull() As Boolean
            ' Returns True when CompType holds DBNull.
            Return Me.IsNull(Me.tableDSR_BM.CompTypeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompTypeNull()
            Me(Me.tableDSR_BM.CompTypeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemTypNull() As Boolean
            ' Returns True when ItemTyp holds DBNull.
            Return Me.IsNull(Me.tableDSR_BM.ItemTypColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemTypNull()
            Me(Me.tableDSR_BM.ItemTypColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetDSR_RARows() As DSR_RARow()
            ' ChildRelations returns Nothing for a name it does not hold, so a set without the
            ' DSR_BMDSR_RA relation reaches the empty-array branch instead of passing Nothing to
            ' GetChildRows.
            If (Me.Table.ChildRelations("DSR_BMDSR_RA") Is Nothing) Then
                ' The upper bound of -1 makes a zero-length array, so callers can loop over the
                ' result with no Nothing check; a row without children and a set without the
                ' relation look the same to them.
                Return New DSR_RARow(-1) {}
            Else
                ' GetChildRows follows the relation from this row's key to the matching DSR_RA
                ' rows. The CType is an array reference conversion: it does not convert element by
                ' element and succeeds only when the array returned is itself typed DSR_RARow().
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DSR_BMDSR_RA")),DSR_RARow())
            End If
        End Function
    End Class
    
    ''' <summary>
    ''' Row of LKItemType pairing a Short ItemTypeId with an optional ItemType text; only ItemType
    ''' has null helpers and a guarded getter.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LKItemTypeRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Owning table, cached once in the constructor so each property reaches its column object
        ''' without recasting Me.Table.
        ''' </summary>
        Private tableLKItemType As LKItemTypeDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            ' The base constructor runs first because it binds the row to its table; only after
            ' that can Me.Table be read and cast. The cast throws InvalidCastException if the
            ' builder belongs to a table of another type.
            MyBase.New(rb)
            Me.tableLKItemType = CType(Me.Table,LKItemTypeDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemTypeId() As Short
            Get
                ' No Try here. If the cell holds DBNull, the Short conversion surfaces to the
                ' caller as a plain InvalidCastException, not the StrongTypingException that the
                ' guarded columns raise.
                Return CType(Me(Me.tableLKItemType.ItemTypeIdColumn),Short)
            End Get
            Set
                Me(Me.tableLKItemType.ItemTypeIdColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemType() As String
            Get
                Try 
                    ' Converting DBNull to String throws InvalidCastException. The Catch rewraps
                    ' it as StrongTypingException, with the original exception as the inner one,
                    ' so the message names the column and table; IsItemTypeNull avoids the
                    ' exception altogether.
                    Return CType(Me(Me.tableLKItemType.ItemTypeColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'ItemType' in table 'LKItemType' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing here stores Nothing through the indexer rather than
                ' Convert.DBNull; SetItemTypeNull is the explicit way to empty the cell.
                Me(Me.tableLKItemType.ItemTypeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemTypeNull() As Boolean
            ' Test this before reading ItemType on rows that may have been loaded without a value.
            Return Me.IsNull(Me.tableLKItemType.ItemTypeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemTypeNull()
            Me(Me.tableLKItemType.ItemTypeColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SubHeadsRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Owning SubHeadsDataTable, set once in the constructor below and used by every accessor
        ''' of this row.
        ''' </summary>
        Private tableSubHeads As SubHeadsDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Same bind-then-cast order as in LKItemTypeRow: Me.Table is only valid once
            ' MyBase.New has run.
            Me.tableSubHeads = CType(Me.Table,SubHeadsDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubHeadNo() As Short
            Get
                ' Unguarded Short read: a DBNull cell raises InvalidCastException directly. A
                ' stored 3, for example, unboxes and returns 3.
                Return CType(Me(Me.tableSubHeads.SubHeadNoColumn),Short)
            End Get
            Set
                Me(Me.tableSubHeads.SubHeadNoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubHeadName() As String
            Get
                Try 
                    ' A DBNull name becomes StrongTypingException; callers that tolerate missing
                    ' names should check IsSubHeadNameNull first.
                    Return CType(Me(Me.tableSubHeads.SubHeadNameColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'SubHeadName' in table 'SubHeads' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubHeads.SubHeadNameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubHeadNameNull() As Boolean
            Return Me.IsNull(Me.tableSubHeads.SubHeadNameColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubHeadNameNull()
            ' Empties SubHeadName by writing DBNull; SubHeadNo stays as it is.
            Me(Me.tableSubHeads.SubHeadNameColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' Row of ItemFullDesc holding a required ItemNum, five optional ItemNum1 to ItemNum5 codes, a
    ''' SortBy key and five optional Desc texts, and linked upward to DSR rows through six named
    ''' relations.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ItemFullDescRow
        Inherits System.Data.DataRow
        
        Private tableItemFullDesc As ItemFullDescDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning ItemFullDescDataTable after the base constructor has bound the
            ' row.
            Me.tableItemFullDesc = CType(Me.Table,ItemFullDescDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemNum() As String
            Get
                ' ItemNum has no guard and no null helpers, so a DBNull cell surfaces as a raw
                ' InvalidCastException.
                Return CType(Me(Me.tableItemFullDesc.ItemNumColumn),String)
            End Get
            Set
                Me(Me.tableItemFullDesc.ItemNumColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemNum1() As String
            Get
                Try 
                    ' ItemNum1 through ItemNum5 each follow the guarded pattern: a DBNull cell
                    ' turns into StrongTypingException, so pair each read with its own
                    ' IsItemNumNNull check.
                    Return CType(Me(Me.tableItemFullDesc.ItemNum1Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'ItemNum1' in table 'ItemFullDesc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemFullDesc.ItemNum1Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemNum2() As String
            Get
                Try 
                    ' Guarded read of ItemNum2, same handling as ItemNum1.
                    Return CType(Me(Me.tableItemFullDesc.ItemNum2Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'ItemNum2' in table 'ItemFullDesc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemFullDesc.ItemNum2Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemNum3() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemFullDesc.ItemNum3Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'ItemNum3' in table 'ItemFullDesc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemFullDesc.ItemNum3Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemNum4() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemFullDesc.ItemNum4Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'ItemNum4' in table 'ItemFullDesc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemFullDesc.ItemNum4Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemNum5() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemFullDesc.ItemNum5Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'ItemNum5' in table 'ItemFullDesc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemFullDesc.ItemNum5Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SortBy() As String
            Get
                Try 
                    ' Guarded read of SortBy. This property is spelled SortBy, while the DSR
                    ' table's column is spelled Sortby.
                    Return CType(Me(Me.tableItemFullDesc.SortByColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'SortBy' in table 'ItemFullDesc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemFullDesc.SortByColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Desc1() As String
            Get
                Try 
                    ' Desc1 to Desc5 are five independent optional texts. Emptying one with its
                    ' SetDescNNull leaves the others untouched.
                    Return CType(Me(Me.tableItemFullDesc.Desc1Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Desc1' in table 'ItemFullDesc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemFullDesc.Desc1Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Desc2() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemFullDesc.Desc2Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Desc2' in table 'ItemFullDesc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemFullDesc.Desc2Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Desc3() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemFullDesc.Desc3Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Desc3' in table 'ItemFullDesc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemFullDesc.Desc3Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Desc4() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemFullDesc.Desc4Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Desc4' in table 'ItemFullDesc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemFullDesc.Desc4Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Desc5() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemFullDesc.Desc5Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Desc5' in table 'ItemFullDesc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemFullDesc.Desc5Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSRRowByDSR_ItemFullDesc1() As DSRRow
            Get
                ' GetParentRow finds the DSR row whose key matches this row's child columns under
                ' relation DSR_ItemFullDesc1. It returns Nothing when no DSR row matches, and the
                ' CType passes Nothing through, so check the result before using it.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DSR_ItemFullDesc1")),DSRRow)
            End Get
            Set
                ' SetParentRow copies the given DSR row's key values into this row's child columns
                ' of the relation, so the link is stored as column values, not as an object
                ' reference. Passing Nothing sets those child columns to DBNull.
                Me.SetParentRow(value, Me.Table.ParentRelations("DSR_ItemFullDesc1"))
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSRRowByDSR_ItemFullDesc2() As DSRRow
            Get
                ' Same lookup through DSR_ItemFullDesc2. Each relation is found by name on every
                ' call, so two of these properties can return different DSR rows for the same
                ' ItemFullDesc row.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DSR_ItemFullDesc2")),DSRRow)
            End Get
            Set
                ' Reassigning through DSR_ItemFullDesc2 rewrites only that relation's child
                ' columns; the other five links keep their values.
                Me.SetParentRow(value, Me.Table.ParentRelations("DSR_ItemFullDesc2"))
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSRRowByDSR_ItemFullDesc3() As DSRRow
            Get
                ' Parent lookup through DSR_ItemFullDesc3; Nothing when no DSR key matches.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DSR_ItemFullDesc3")),DSRRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DSR_ItemFullDesc3"))
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSRRowByDSR_ItemFullDesc4() As DSRRow
            Get
                ' Parent lookup through DSR_ItemFullDesc4; Nothing when no DSR key matches.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DSR_ItemFullDesc4")),DSRRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DSR_ItemFullDesc4"))
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSRRowByDSR_ItemFullDesc5() As DSRRow
            Get
                ' Parent lookup through DSR_ItemFullDesc5; Nothing when no DSR key matches.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DSR_ItemFullDesc5")),DSRRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DSR_ItemFullDesc5"))
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSRRowByDSR_ItemFullDesc() As DSRRow
            Get
                ' The unnumbered DSR_ItemFullDesc relation is a separate sixth link, resolved by
                ' its own name in the same way as the numbered ones.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DSR_ItemFullDesc")),DSRRow)
            End Get
            Set
                ' Changes only the columns bound by DSR_ItemFullDesc.
                Me.SetParentRow(value, Me.Table.ParentRelations("DSR_ItemFullDesc"))
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemNum1Null() As Boolean
            ' The IsXNull/SetXNull pairs that follow mirror the guarded properties one for one,
            ' letting callers test or clear a single column without touching its typed getter.
            Return Me.IsNull(Me.tableItemFullDesc.ItemNum1Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemNum1Null()
            ' Clearing ItemNum1 writes DBNull to that column only. The values written here are
            ' what the parent lookups compare against the DSR key, so emptying one can leave the
            ' matching relation accessor with no parent.
            Me(Me.tableItemFullDesc.ItemNum1Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemNum2Null() As Boolean
            Return Me.IsNull(Me.tableItemFullDesc.ItemNum2Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemNum2Null()
            Me(Me.tableItemFullDesc.ItemNum2Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemNum3Null() As Boolean
            Return Me.IsNull(Me.tableItemFullDesc.ItemNum3Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemNum3Null()
            Me(Me.tableItemFullDesc.ItemNum3Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemNum4Null() As Boolean
            Return Me.IsNull(Me.tableItemFullDesc.ItemNum4Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemNum4Null()
            Me(Me.tableItemFullDesc.ItemNum4Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemNum5Null() As Boolean
            Return Me.IsNull(Me.tableItemFullDesc.ItemNum5Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemNum5Null()
            Me(Me.tableItemFullDesc.ItemNum5Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSortByNull() As Boolean
            ' True when SortBy is DBNull, which a caller can use to skip rows before sorting on
            ' this column.
            Return Me.IsNull(Me.tableItemFullDesc.SortByColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSortByNull()
            Me(Me.tableItemFullDesc.SortByColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesc1Null() As Boolean
            Return Me.IsNull(Me.tableItemFullDesc.Desc1Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesc1Null()
            ' Empties Desc1; the Desc1 getter then throws StrongTypingException until a value is
            ' stored again.
            Me(Me.tableItemFullDesc.Desc1Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesc2Null() As Boolean
            Return Me.IsNull(Me.tableItemFullDesc.Desc2Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesc2Null()
            Me(Me.tableItemFullDesc.Desc2Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesc3Null() As Boolean
            Return Me.IsNull(Me.tableItemFullDesc.Desc3Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesc3Null()
            Me(Me.tableItemFullDesc.Desc3Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesc4Null() As Boolean
            Return Me.IsNull(Me.tableItemFullDesc.Desc4Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesc4Null()
            Me(Me.tableItemFullDesc.Desc4Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesc5Null() As Boolean
            Return Me.IsNull(Me.tableItemFullDesc.Desc5Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesc5Null()
            Me(Me.tableItemFullDesc.Desc5Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetDSR_RARows() As DSR_RARow()
            ' Same Nothing guard as in DSR_BMRow, here for relation ItemFullDescDSR_RA. DSR_RA
            ' rows are therefore reachable from both DSR_BMRow and ItemFullDescRow, each by its
            ' own relation.
            If (Me.Table.ChildRelations("ItemFullDescDSR_RA") Is Nothing) Then
                ' Zero-length result keeps the return value non-Nothing when the relation is
                ' absent.
                Return New DSR_RARow(-1) {}
            Else
                ' Returns the DSR_RA rows keyed to this ItemFullDesc row; an empty array when none
                ' match.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ItemFullDescDSR_RA")),DSR_RARow())
            End If
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DSRRow
        Inherits System.Data.DataRow
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Stores the owning DSRDataTable in tableDSR, which every DSRRow accessor below reads
            ' its column objects from; it must be set before any property is used.
            Me.tableDSR = CType(Me.Table,DSRDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemNum() As String
            Get
                ' ItemNum is read without a guard, so a DBNull cell raises InvalidCastException
                ' directly rather than StrongTypingException.
                Return CType(Me(Me.tableDSR.ItemNumColumn),String)
            End Get
            Set
                Me(Me.tableDSR.ItemNumColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    ' Guarded Description read: DBNull becomes StrongTypingException naming column
                    ' Description of table DSR.
                    Return CType(Me(Me.tableDSR.DescriptionColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Description' in table 'DSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR.DescriptionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit() As String
            Get
                Try 
                    ' Guarded read of Unit text.
                    Return CType(Me(Me.tableDSR.UnitColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Unit' in table 'DSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR.UnitColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnitMod() As Integer
            Get
                Try 
                    ' The guard matters for value types too: converting DBNull to Integer also
                    ' throws InvalidCastException, which becomes StrongTypingException. A stored
                    ' 5, for example, unboxes to 5.
                    Return CType(Me(Me.tableDSR.UnitModColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'UnitMod' in table 'DSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR.UnitModColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nDetCostFor() As Double
            Get
                Try 
                    ' nDetCostFor is Double, so a DBNull cell is reported through the same
                    ' StrongTypingException path as the string columns.
                    Return CType(Me(Me.tableDSR.nDetCostForColumn),Double)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'nDetCostFor' in table 'DSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR.nDetCostForColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Try 
                    ' Rate here is Decimal, while nDetCostFor and Quantity are Double. In VB, a
                    ' product such as Rate 12.5 times Quantity 4.0 widens the Decimal and yields
                    ' the Double 50.
                    Return CType(Me(Me.tableDSR.RateColumn),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Rate' in table 'DSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR.RateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsRateItem() As Boolean
            Get
                Try 
                    ' IsRateItem is Boolean but nullable: an empty cell throws rather than reading
                    ' as False, so False and DBNull must be told apart with a null check.
                    Return CType(Me(Me.tableDSR.IsRateItemColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'IsRateItem' in table 'DSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR.IsRateItemColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubHeadNo() As Short
            Get
                Try 
                    ' SubHeadNo is Short here, as in SubHeadsRow, but unlike there this getter is
                    ' guarded against DBNull.
                    Return CType(Me(Me.tableDSR.SubHeadNoColumn),Short)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'SubHeadNo' in table 'DSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR.SubHeadNoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IncludeInEst() As Boolean
            Get
                Try 
                    ' IncludeInEst is a nullable Boolean flag; an empty cell throws
                    ' StrongTypingException instead of defaulting to False or True.
                    Return CType(Me(Me.tableDSR.IncludeInEstColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'IncludeInEst' in table 'DSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR.IncludeInEstColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quantity() As Double
            Get
                Try 
                    ' Quantity is Double; a DBNull cell throws StrongTypingException rather than
                    ' returning 0.
                    Return CType(Me(Me.tableDSR.QuantityColumn),Double)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Quantity' in table 'DSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR.QuantityColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sortby() As String
            Get
                Try 
                    ' Sortby is spelled with a lowercase b in this table. The guarded read throws
                    ' StrongTypingException for an empty cell.
                    Return CType(Me(Me.tableDSR.SortbyColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Sortby' in table 'DSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR.SortbyColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemTyp() As Short
            Get
                Try 
                    ' ItemTyp is Short, the same type as LKItemTypeRow.ItemTypeId, so the two can
                    ' be compared without conversion; DBNull raises StrongTypingException.
                    Return CType(Me(Me.tableDSR.ItemTypColumn),Short)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'ItemTyp' in table 'DSR' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Short value is boxed and stored through the indexer like the other setters.
                Me(Me.tableDSR.ItemTypColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
