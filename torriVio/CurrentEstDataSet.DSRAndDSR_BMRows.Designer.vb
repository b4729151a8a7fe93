Option Strict Off
Option Explicit On

Partial Public Class CurrentEstDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DSRRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AnalysisLev() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDSR.AnalysisLevColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnalysisLev' in table 'DSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR.AnalysisLevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DetCostFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSR.DetCostForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DetCostFor' in table 'DSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR.DetCostForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DeleteItem() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDSR.DeleteItemColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeleteItem' in table 'DSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR.DeleteItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DeleteLev() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDSR.DeleteLevColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeleteLev' in table 'DSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR.DeleteLevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CopyItem() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDSR.CopyItemColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CopyItem' in table 'DSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR.CopyItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NewItemNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSR.NewItemNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NewItemNum' in table 'DSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR.NewItemNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InEstimate() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDSR.InEstimateColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InEstimate' in table 'DSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR.InEstimateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubAnalysisItem() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDSR.SubAnalysisItemColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubAnalysisItem' in table 'DSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR.SubAnalysisItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CostFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSR.CostForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostFor' in table 'DSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR.CostForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WCCPOH() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDSR.WCCPOHColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WCCPOH' in table 'DSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR.WCCPOHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserTotal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDSR.UserTotalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserTotal' in table 'DSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR.UserTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NDecimal() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDSR.NDecimalColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NDecimal' in table 'DSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR.NDecimalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstItemNumNull() As Boolean
            Return Me.IsNull(Me.tableDSR.EstItemNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstItemNumNull()
            Me(Me.tableDSR.EstItemNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableDSR.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableDSR.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitNull() As Boolean
            Return Me.IsNull(Me.tableDSR.UnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitNull()
            Me(Me.tableDSR.UnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitModNull() As Boolean
            Return Me.IsNull(Me.tableDSR.UnitModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitModNull()
            Me(Me.tableDSR.UnitModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnDetCostForNull() As Boolean
            Return Me.IsNull(Me.tableDSR.nDetCostForColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnDetCostForNull()
            Me(Me.tableDSR.nDetCostForColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRateNull() As Boolean
            Return Me.IsNull(Me.tableDSR.RateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRateNull()
            Me(Me.tableDSR.RateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsRateItemNull() As Boolean
            Return Me.IsNull(Me.tableDSR.IsRateItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsRateItemNull()
            Me(Me.tableDSR.IsRateItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubHeadNoNull() As Boolean
            Return Me.IsNull(Me.tableDSR.SubHeadNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubHeadNoNull()
            Me(Me.tableDSR.SubHeadNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIncludeInEstNull() As Boolean
            Return Me.IsNull(Me.tableDSR.IncludeInEstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIncludeInEstNull()
            Me(Me.tableDSR.IncludeInEstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuantityNull() As Boolean
            Return Me.IsNull(Me.tableDSR.QuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuantityNull()
            Me(Me.tableDSR.QuantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSortbyNull() As Boolean
            Return Me.IsNull(Me.tableDSR.SortbyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSortbyNull()
            Me(Me.tableDSR.SortbyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemTypNull() As Boolean
            Return Me.IsNull(Me.tableDSR.ItemTypColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemTypNull()
            Me(Me.tableDSR.ItemTypColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCemCoeffNull() As Boolean
            Return Me.IsNull(Me.tableDSR.CemCoeffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCemCoeffNull()
            Me(Me.tableDSR.CemCoeffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWCemCoeffNull() As Boolean
            Return Me.IsNull(Me.tableDSR.WCemCoeffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWCemCoeffNull()
            Me(Me.tableDSR.WCemCoeffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBitumenCoeffNull() As Boolean
            Return Me.IsNull(Me.tableDSR.BitumenCoeffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBitumenCoeffNull()
            Me(Me.tableDSR.BitumenCoeffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEBrfDesNull() As Boolean
            Return Me.IsNull(Me.tableDSR.EBrfDesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEBrfDesNull()
            Me(Me.tableDSR.EBrfDesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRefToApprovalNull() As Boolean
            Return Me.IsNull(Me.tableDSR.RefToApprovalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRefToApprovalNull()
            Me(Me.tableDSR.RefToApprovalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnalyseNull() As Boolean
            Return Me.IsNull(Me.tableDSR.AnalyseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnalyseNull()
            Me(Me.tableDSR.AnalyseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnalysisLevNull() As Boolean
            Return Me.IsNull(Me.tableDSR.AnalysisLevColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnalysisLevNull()
            Me(Me.tableDSR.AnalysisLevColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDetCostForNull() As Boolean
            Return Me.IsNull(Me.tableDSR.DetCostForColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDetCostForNull()
            Me(Me.tableDSR.DetCostForColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeleteItemNull() As Boolean
            Return Me.IsNull(Me.tableDSR.DeleteItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeleteItemNull()
            Me(Me.tableDSR.DeleteItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeleteLevNull() As Boolean
            Return Me.IsNull(Me.tableDSR.DeleteLevColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeleteLevNull()
            Me(Me.tableDSR.DeleteLevColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCopyItemNull() As Boolean
            Return Me.IsNull(Me.tableDSR.CopyItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCopyItemNull()
            Me(Me.tableDSR.CopyItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNewItemNumNull() As Boolean
            Return Me.IsNull(Me.tableDSR.NewItemNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNewItemNumNull()
            Me(Me.tableDSR.NewItemNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInEstimateNull() As Boolean
            Return Me.IsNull(Me.tableDSR.InEstimateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInEstimateNull()
            Me(Me.tableDSR.InEstimateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubAnalysisItemNull() As Boolean
            Return Me.IsNull(Me.tableDSR.SubAnalysisItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubAnalysisItemNull()
            Me(Me.tableDSR.SubAnalysisItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCostForNull() As Boolean
            Return Me.IsNull(Me.tableDSR.CostForColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCostForNull()
            Me(Me.tableDSR.CostForColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWCCPOHNull() As Boolean
            Return Me.IsNull(Me.tableDSR.WCCPOHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWCCPOHNull()
            Me(Me.tableDSR.WCCPOHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserTotalNull() As Boolean
            Return Me.IsNull(Me.tableDSR.UserTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserTotalNull()
            Me(Me.tableDSR.UserTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNDecimalNull() As Boolean
            Return Me.IsNull(Me.tableDSR.NDecimalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNDecimalNull()
            Me(Me.tableDSR.NDecimalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetDSR_RARows() As DSR_RARow()
            If (Me.Table.ChildRelations("DSRDSR_RA") Is Nothing) Then
                Return New DSR_RARow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DSRDSR_RA")),DSR_RARow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetItemFullDescRows() As ItemFullDescRow()
            If (Me.Table.ChildRelations("DSR_ItemFullDesc1") Is Nothing) Then
                Return New ItemFullDescRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DSR_ItemFullDesc1")),ItemFullDescRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetItemFullDescRowsByDSR_ItemFullDesc5() As ItemFullDescRow()
            If (Me.Table.ChildRelations("DSR_ItemFullDesc5") Is Nothing) Then
                Return New ItemFullDescRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DSR_ItemFullDesc5")),ItemFullDescRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetItemFullDescRowsByDSR_ItemFullDesc4() As ItemFullDescRow()
            If (Me.Table.ChildRelations("DSR_ItemFullDesc4") Is Nothing) Then
                Return New ItemFullDescRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DSR_ItemFullDesc4")),ItemFullDescRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetItemFullDescRowsByDSR_ItemFullDesc2() As ItemFullDescRow()
            If (Me.Table.ChildRelations("DSR_ItemFullDesc2") Is Nothing) Then
                Return New ItemFullDescRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DSR_ItemFullDesc2")),ItemFullDescRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetItemFullDescRowsByDSR_ItemFullDesc3() As ItemFullDescRow()
            If (Me.Table.ChildRelations("DSR_ItemFullDesc3") Is Nothing) Then
                Return New ItemFullDescRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DSR_ItemFullDesc3")),ItemFullDescRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetItemFullDescRowsByDSR_ItemFullDesc() As ItemFullDescRow()
            If (Me.Table.ChildRelations("DSR_ItemFullDesc") Is Nothing) Then
                Return New ItemFullDescRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DSR_ItemFullDesc")),ItemFullDescRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetBasicMatLabRows() As BasicMatLabRow()
            If (Me.Table.ChildRelations("DSR_BasicMatLab") Is Nothing) Then
                Return New BasicMatLabRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DSR_BasicMatLab")),BasicMatLabRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DSR_BMRow
        Inherits Global.System.Data.DataRow
        
        Private tableDSR_BM As DSR_BMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDSR_BM = CType(Me.Table,DSR_BMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompId() As String
            Get
                Return CType(Me(Me.tableDSR_BM.CompIdColumn),String)
            End Get
            Set
                Me(Me.tableDSR_BM.CompIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSR_BM.CompDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompDesc' in table 'DSR_BM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR_BM.CompDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nUnit() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDSR_BM.nUnitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nUnit' in table 'DSR_BM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR_BM.nUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnitDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSR_BM.UnitDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitDesc' in table 'DSR_BM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR_BM.UnitDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDSR_BM.RateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate' in table 'DSR_BM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR_BM.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Analyse() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDSR_BM.AnalyseColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Analyse' in table 'DSR_BM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR_BM.AnalyseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cSortBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSR_BM.cSortByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cSortBy' in table 'DSR_BM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR_BM.cSortByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompType() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDSR_BM.CompTypeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompType' in table 'DSR_BM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR_BM.CompTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemTyp() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDSR_BM.ItemTypColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemTyp' in table 'DSR_BM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR_BM.ItemTypColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSRrate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDSR_BM.DSRrateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSRrate' in table 'DSR_BM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR_BM.DSRrateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
