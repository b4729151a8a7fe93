' Typed row accessors and row-change event types for the estimating dataset. Each row class wraps
' a DataRow and reads or writes its columns through column objects held by its own typed table. It
' caches that table once in its constructor, and every property and null helper goes through that
' cached reference. Nullable columns come with a pair of helpers: one tests for DBNull and one
' stores it. The getters for those columns turn a DBNull into a StrongTypingException, so callers
' check the Is...Null helper before reading. The event argument classes pair a typed row with the
' DataRowAction that happened to it, and the delegates give the matching handler signatures, so
' listeners receive the typed row rather than a plain DataRow.
Option Strict Off
Option Explicit On

Partial Public Class EstMasterDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class LKCostIndexRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' IsNull tests only for DBNull, so an empty string, a zero or a default date stored in
        ''' wefDate counts as a present value and returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IswefDateNull() As Boolean
            Return Me.IsNull(Me.tableLKCostIndex.wefDateColumn)
        End Function

        ''' <summary>
        ''' Storing DBNull goes through the ordinary DataRow indexer. It therefore raises the same
        ''' column and row change notifications as any other assignment, and a column that does not
        ''' allow nulls rejects it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetwefDateNull()
            Me(Me.tableLKCostIndex.wefDateColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checks the current version of the row; on a row that has been deleted, reading the
        ''' current value is not allowed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBasedOnNull() As Boolean
            Return Me.IsNull(Me.tableLKCostIndex.BasedOnColumn)
        End Function

        ''' <summary>
        ''' After this call IsBasedOnNull returns True until a non-null value is assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBasedOnNull()
            Me(Me.tableLKCostIndex.BasedOnColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reference is checked the same way as the other columns: by its column object, not by
        ''' name, so renaming the column in the table does not break this lookup.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsReferenceNull() As Boolean
            Return Me.IsNull(Me.tableLKCostIndex.ReferenceColumn)
        End Function

        ''' <summary>
        ''' Clearing Reference changes the row's RowState to Modified if it was Unchanged. A later
        ''' AcceptChanges or data adapter update treats the null as a real edit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetReferenceNull()
            Me(Me.tableLKCostIndex.ReferenceColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Approved is tested the same way as the other columns; a stored False or zero is not
        ''' null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsApprovedNull() As Boolean
            Return Me.IsNull(Me.tableLKCostIndex.ApprovedColumn)
        End Function

        ''' <summary>
        ''' Marks Approved as unknown rather than setting it to any particular value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetApprovedNull()
            Me(Me.tableLKCostIndex.ApprovedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Typed view of one LKunit row. Unit is read with no null guard, while CostOfPrefix may hold
    ''' DBNull and has its own check and clear helpers.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class LKunitRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table already cast to its typed form, so each accessor reaches column objects
        ''' such as UnitColumn without re-casting Me.Table.
        ''' </summary>
        Private tableLKunit As LKunitDataTable

        ''' <summary>
        ''' DataRowBuilder instances are produced only by the DataTable machinery. Rows of this type
        ''' are therefore created by their table, for example through NewRow, and the constructor is
        ''' Friend so outside code cannot call it directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' If the row's table is not an LKunitDataTable, this cast throws InvalidCastException.
            ' No row can exist with a mismatched cached table.
            Me.tableLKunit = CType(Me.Table, LKunitDataTable)
        End Sub

        ''' <summary>
        ''' Unit has no Try/Catch. If the column holds DBNull, the read fails with a plain
        ''' InvalidCastException from CType rather than a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Unit() As String
            Get
                Return CType(Me(Me.tableLKunit.UnitColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableLKunit.UnitColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reading runs CType on the stored object. A DBNull cannot become a String, so the
        ''' InvalidCastException is caught and rethrown as StrongTypingException, with the original
        ''' as its inner exception. Example: after SetCostOfPrefixNull, IsCostOfPrefixNull returns
        ''' True and reading CostOfPrefix throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CostOfPrefix() As String
            Get
                Try
                    Return CType(Me(Me.tableLKunit.CostOfPrefixColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' The message names DBNull, but any InvalidCastException raised by the
                    ' conversion is reported through this same message.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostOfPrefix' in table 'LKunit' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableLKunit.CostOfPrefixColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The safe way to find out whether CostOfPrefix can be read without an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCostOfPrefixNull() As Boolean
            Return Me.IsNull(Me.tableLKunit.CostOfPrefixColumn)
        End Function

        ''' <summary>
        ''' Assigning DBNull is the only way to clear this column through the typed row; the typed
        ''' setter takes a String value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCostOfPrefixNull()
            Me(Me.tableLKunit.CostOfPrefixColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Typed view of one Stamps row. StampID is read with no null guard, while SlNum, SL1, SL2 and
    ''' SL3 may each be DBNull and each has a paired Is...Null and Set...Null helper.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class StampsRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Cached typed owner, set once by the constructor and used by every accessor below.
        ''' </summary>
        Private tableStamps As StampsDataTable

        ''' <summary>
        ''' Built only by the table's row factory through DataRowBuilder, like LKunitRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' A table that is not a StampsDataTable makes this cast throw, so the cached reference
            ' always matches the row's table.
            Me.tableStamps = CType(Me.Table, StampsDataTable)
        End Sub

        ''' <summary>
        ''' StampID has no null guard, so a DBNull here surfaces as an unwrapped
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property StampID() As String
            Get
                Return CType(Me(Me.tableStamps.StampIDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableStamps.StampIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Short has no null value, so a missing SlNum can only be reported by throwing; callers
        ''' test IsSlNumNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SlNum() As Short
            Get
                Try
                    ' With Option Strict Off, CType uses the Visual Basic runtime conversion,
                    ' which rejects DBNull with InvalidCastException. That is the case the Catch
                    ' relies on.
                    Return CType(Me(Me.tableStamps.SlNumColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SlNum' in table 'Stamps' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableStamps.SlNumColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' SL1 follows the same read rule as CostOfPrefix: DBNull becomes a StrongTypingException
        ''' that names the column and table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SL1() As String
            Get
                Try
                    Return CType(Me(Me.tableStamps.SL1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SL1' in table 'Stamps' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableStamps.SL1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' SL2 behaves like SL1: a stored string is returned as is, and DBNull throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SL2() As String
            Get
                Try
                    Return CType(Me(Me.tableStamps.SL2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SL2' in table 'Stamps' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableStamps.SL2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' SL3 is read and written the same way as SL1 and SL2; each of the three has its own null
        ''' helpers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SL3() As String
            Get
                Try
                    Return CType(Me(Me.tableStamps.SL3Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SL3' in table 'Stamps' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableStamps.SL3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Check this before reading SlNum, because the getter cannot represent a missing number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSlNumNull() As Boolean
            Return Me.IsNull(Me.tableStamps.SlNumColumn)
        End Function

        ''' <summary>
        ''' Clearing SlNum is the only way to return it to the unknown state, since the typed setter
        ''' accepts only a Short.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSlNumNull()
            Me(Me.tableStamps.SlNumColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True only when SL1 holds DBNull; an empty string is not null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSL1Null() As Boolean
            Return Me.IsNull(Me.tableStamps.SL1Column)
        End Function

        ''' <summary>
        ''' Stores DBNull in SL1, after which the SL1 getter throws until a new string is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSL1Null()
            Me(Me.tableStamps.SL1Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same DBNull test as IsSL1Null, applied to SL2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSL2Null() As Boolean
            Return Me.IsNull(Me.tableStamps.SL2Column)
        End Function

        ''' <summary>
        ''' Clears SL2 and leaves the row Modified if it was Unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSL2Null()
            Me(Me.tableStamps.SL2Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for the SL3 getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSL3Null() As Boolean
            Return Me.IsNull(Me.tableStamps.SL3Column)
        End Function

        ''' <summary>
        ''' Clears SL3 through the indexer, so the usual change notifications fire.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSL3Null()
            Me(Me.tableStamps.SL3Column) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event data for a change to a DSR_BMRow. It is a read-only pair of the affected row and the
    ''' DataRowAction, such as Add, Change, Delete or Commit, that handlers are told about.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class DSR_BMRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DSR_BMRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores both arguments as given, with no validation, so a Nothing row reaches handlers
        ''' unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As DSR_BMRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' The same row object the caller passed in, typed so handlers need no cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As DSR_BMRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Tells handlers what happened to the row; there is no setter, so the value fixed at
        ''' construction cannot change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Same row-and-action pair as DSR_BMRowChangeEvent, typed for LKItemTypeRow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class LKItemTypeRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As LKItemTypeRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Captures the row and action once; the class exposes them only through read-only
        ''' properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As LKItemTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As LKItemTypeRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Row-and-action event data typed for SubHeadsRow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class SubHeadsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As SubHeadsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As SubHeadsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As SubHeadsRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Row-and-action event data typed for ItemFullDescRow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class ItemFullDescRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ItemFullDescRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As ItemFullDescRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As ItemFullDescRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Row-and-action event data typed for DSRRow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class DSRRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DSRRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As DSRRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As DSRRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Row-and-action event data typed for ContractorsRow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class ContractorsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ContractorsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As ContractorsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As ContractorsRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Row-and-action event data typed for DSR_RARow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class DSR_RARowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DSR_RARow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As DSR_RARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As DSR_RARow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Row-and-action event data typed for LKContingenciesRow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class LKContingenciesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As LKContingenciesRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As LKContingenciesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As LKContingenciesRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Row-and-action event data typed for LKCostIndexRow, whose null helpers appear at the top of
    ''' this code.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class LKCostIndexRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As LKCostIndexRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As LKCostIndexRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As LKCostIndexRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Row-and-action event data typed for LKunitRow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class LKunitRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As LKunitRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As LKunitRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As LKunitRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Row-and-action event data typed for StampsRow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class StampsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As StampsRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' As with the other event classes, the row and action passed here are returned unchanged
        ''' by Row and Action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As StampsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As StampsRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handler signature for Contractors row events. The sender is typed Object, so a handler that
    ''' needs it must cast it, while the row itself arrives typed through e.Row.
    ''' </summary>
    Public Delegate Sub ContractorsRowChangeEventHandler(ByVal sender As Object, ByVal e As ContractorsRowChangeEvent)

    ''' <summary>
    ''' Handler signature for DSR row events, paired with DSRRowChangeEvent.
    ''' </summary>
    Public Delegate Sub DSRRowChangeEventHandler(ByVal sender As Object, ByVal e As DSRRowChangeEvent)

    ''' <summary>
    ''' Handler signature for DSR_BM row events.
    ''' </summary>
    Public Delegate Sub DSR_BMRowChangeEventHandler(ByVal sender As Object, ByVal e As DSR_BMRowChangeEvent)

    ''' <summary>
    ''' Handler signature for DSR_RA row events.
    ''' </summary>
    Public Delegate Sub DSR_RARowChangeEventHandler(ByVal sender As Object, ByVal e As DSR_RARowChangeEvent)

    ''' <summary>
    ''' Handler signature for ItemFullDesc row events.
    ''' </summary>
    Public Delegate Sub ItemFullDescRowChangeEventHandler(ByVal sender As Object, ByVal e As ItemFullDescRowChangeEvent)

    ''' <summary>
    ''' Handler signature for LKContingencies row events.
    ''' </summary>
    Public Delegate Sub LKContingenciesRowChangeEventHandler(ByVal sender As Object, ByVal e As LKContingenciesRowChangeEvent)

    ''' <summary>
    ''' Handler signature for LKCostIndex row events.
    ''' </summary>
    Public Delegate Sub LKCostIndexRowChangeEventHandler(ByVal sender As Object, ByVal e As LKCostIndexRowChangeEvent)

    ''' <summary>
    ''' Handler signature for LKItemType row events.
    ''' </summary>
    Public Delegate Sub LKItemTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As LKItemTypeRowChangeEvent)

    ''' <summary>
    ''' Handler signature for LKunit row events.
    ''' </summary>
    Public Delegate Sub LKunitRowChangeEventHandler(ByVal sender As Object, ByVal e As LKunitRowChangeEvent)

    ''' <summary>
    ''' Handler signature for Stamps row events; e.Action tells the handler which change occurred.
    ''' </summary>
    Public Delegate Sub StampsRowChangeEventHandler(ByVal sender As Object, ByVal e As StampsRowChangeEvent)

    ''' <summary>
    ''' Handler signature for SubHeads row events, the last of the delegate and event-class pairs.
    ''' </summary>
    Public Delegate Sub SubHeadsRowChangeEventHandler(ByVal sender As Object, ByVal e As SubHeadsRowChangeEvent)

End Class
