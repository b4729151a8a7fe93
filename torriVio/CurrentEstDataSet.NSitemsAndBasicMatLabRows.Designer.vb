Option Strict Off
Option Explicit On

Partial Public Class CurrentEstDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NSitemsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CemCoeff() As Double
            Get
                Try 
                    Return CType(Me(Me.tableNSitems.CemCoeffColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CemCoeff' in table 'NSitems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSitems.CemCoeffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WCemCoeff() As Double
            Get
                Try 
                    Return CType(Me(Me.tableNSitems.WCemCoeffColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WCemCoeff' in table 'NSitems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSitems.WCemCoeffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BitumenCoeff() As Double
            Get
                Try 
                    Return CType(Me(Me.tableNSitems.BitumenCoeffColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BitumenCoeff' in table 'NSitems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSitems.BitumenCoeffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EBrfDes() As String
            Get
                Try 
                    Return CType(Me(Me.tableNSitems.EBrfDesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EBrfDes' in table 'NSitems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSitems.EBrfDesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefToApproval() As String
            Get
                Try 
                    Return CType(Me(Me.tableNSitems.RefToApprovalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefToApproval' in table 'NSitems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSitems.RefToApprovalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Analyse() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableNSitems.AnalyseColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Analyse' in table 'NSitems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSitems.AnalyseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AnalysisLev() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNSitems.AnalysisLevColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnalysisLev' in table 'NSitems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSitems.AnalysisLevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DetCostFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableNSitems.DetCostForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DetCostFor' in table 'NSitems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSitems.DetCostForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DeleteItem() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableNSitems.DeleteItemColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeleteItem' in table 'NSitems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSitems.DeleteItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DeleteLev() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNSitems.DeleteLevColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeleteLev' in table 'NSitems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSitems.DeleteLevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CopyItem() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableNSitems.CopyItemColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CopyItem' in table 'NSitems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSitems.CopyItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NewItemNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableNSitems.NewItemNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NewItemNum' in table 'NSitems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSitems.NewItemNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubAnalysisItem() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableNSitems.SubAnalysisItemColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubAnalysisItem' in table 'NSitems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSitems.SubAnalysisItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InEstimate() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableNSitems.InEstimateColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InEstimate' in table 'NSitems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSitems.InEstimateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CostFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableNSitems.CostForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostFor' in table 'NSitems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSitems.CostForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WCCPOH() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNSitems.WCCPOHColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WCCPOH' in table 'NSitems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSitems.WCCPOHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserTotal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableNSitems.UserTotalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserTotal' in table 'NSitems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSitems.UserTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NDecimal() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNSitems.NDecimalColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NDecimal' in table 'NSitems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSitems.NDecimalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstItemNumNull() As Boolean
            Return Me.IsNull(Me.tableNSitems.EstItemNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstItemNumNull()
            Me(Me.tableNSitems.EstItemNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableNSitems.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableNSitems.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitNull() As Boolean
            Return Me.IsNull(Me.tableNSitems.UnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitNull()
            Me(Me.tableNSitems.UnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitModNull() As Boolean
            Return Me.IsNull(Me.tableNSitems.UnitModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitModNull()
            Me(Me.tableNSitems.UnitModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnDetCostForNull() As Boolean
            Return Me.IsNull(Me.tableNSitems.nDetCostForColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnDetCostForNull()
            Me(Me.tableNSitems.nDetCostForColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRateNull() As Boolean
            Return Me.IsNull(Me.tableNSitems.RateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRateNull()
            Me(Me.tableNSitems.RateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsRateItemNull() As Boolean
            Return Me.IsNull(Me.tableNSitems.IsRateItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsRateItemNull()
            Me(Me.tableNSitems.IsRateItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubHeadNoNull() As Boolean
            Return Me.IsNull(Me.tableNSitems.SubHeadNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubHeadNoNull()
            Me(Me.tableNSitems.SubHeadNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIncludeInEstNull() As Boolean
            Return Me.IsNull(Me.tableNSitems.IncludeInEstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIncludeInEstNull()
            Me(Me.tableNSitems.IncludeInEstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuantityNull() As Boolean
            Return Me.IsNull(Me.tableNSitems.QuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuantityNull()
            Me(Me.tableNSitems.QuantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSortbyNull() As Boolean
            Return Me.IsNull(Me.tableNSitems.SortbyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSortbyNull()
            Me(Me.tableNSitems.SortbyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemTypNull() As Boolean
            Return Me.IsNull(Me.tableNSitems.ItemTypColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemTypNull()
            Me(Me.tableNSitems.ItemTypColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCemCoeffNull() As Boolean
            Return Me.IsNull(Me.tableNSitems.CemCoeffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCemCoeffNull()
            Me(Me.tableNSitems.CemCoeffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWCemCoeffNull() As Boolean
            Return Me.IsNull(Me.tableNSitems.WCemCoeffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWCemCoeffNull()
            Me(Me.tableNSitems.WCemCoeffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBitumenCoeffNull() As Boolean
            Return Me.IsNull(Me.tableNSitems.BitumenCoeffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBitumenCoeffNull()
            Me(Me.tableNSitems.BitumenCoeffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEBrfDesNull() As Boolean
            Return Me.IsNull(Me.tableNSitems.EBrfDesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEBrfDesNull()
            Me(Me.tableNSitems.EBrfDesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRefToApprovalNull() As Boolean
            Return Me.IsNull(Me.tableNSitems.RefToApprovalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRefToApprovalNull()
            Me(Me.tableNSitems.RefToApprovalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnalyseNull() As Boolean
            Return Me.IsNull(Me.tableNSitems.AnalyseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnalyseNull()
            Me(Me.tableNSitems.AnalyseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnalysisLevNull() As Boolean
            Return Me.IsNull(Me.tableNSitems.AnalysisLevColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnalysisLevNull()
            Me(Me.tableNSitems.AnalysisLevColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDetCostForNull() As Boolean
            Return Me.IsNull(Me.tableNSitems.DetCostForColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDetCostForNull()
            Me(Me.tableNSitems.DetCostForColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeleteItemNull() As Boolean
            Return Me.IsNull(Me.tableNSitems.DeleteItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeleteItemNull()
            Me(Me.tableNSitems.DeleteItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeleteLevNull() As Boolean
            Return Me.IsNull(Me.tableNSitems.DeleteLevColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeleteLevNull()
            Me(Me.tableNSitems.DeleteLevColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCopyItemNull() As Boolean
            Return Me.IsNull(Me.tableNSitems.CopyItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCopyItemNull()
            Me(Me.tableNSitems.CopyItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNewItemNumNull() As Boolean
            Return Me.IsNull(Me.tableNSitems.NewItemNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNewItemNumNull()
            Me(Me.tableNSitems.NewItemNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubAnalysisItemNull() As Boolean
            Return Me.IsNull(Me.tableNSitems.SubAnalysisItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubAnalysisItemNull()
            Me(Me.tableNSitems.SubAnalysisItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInEstimateNull() As Boolean
            Return Me.IsNull(Me.tableNSitems.InEstimateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInEstimateNull()
            Me(Me.tableNSitems.InEstimateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCostForNull() As Boolean
            Return Me.IsNull(Me.tableNSitems.CostForColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCostForNull()
            Me(Me.tableNSitems.CostForColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWCCPOHNull() As Boolean
            Return Me.IsNull(Me.tableNSitems.WCCPOHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWCCPOHNull()
            Me(Me.tableNSitems.WCCPOHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserTotalNull() As Boolean
            Return Me.IsNull(Me.tableNSitems.UserTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserTotalNull()
            Me(Me.tableNSitems.UserTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNDecimalNull() As Boolean
            Return Me.IsNull(Me.tableNSitems.NDecimalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNDecimalNull()
            Me(Me.tableNSitems.NDecimalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class BasicMatLabRow
        Inherits Global.System.Data.DataRow
        
        Private tableBasicMatLab As BasicMatLabDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBasicMatLab = CType(Me.Table,BasicMatLabDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MatLabId() As String
            Get
                Return CType(Me(Me.tableBasicMatLab.MatLabIdColumn),String)
            End Get
            Set
                Me(Me.tableBasicMatLab.MatLabIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompId() As String
            Get
                Try 
                    Return CType(Me(Me.tableBasicMatLab.CompIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompId' in table 'BasicMatLab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBasicMatLab.CompIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableBasicMatLab.ItemNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemNum' in table 'BasicMatLab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBasicMatLab.ItemNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quantity() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBasicMatLab.QuantityColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'BasicMatLab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBasicMatLab.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cSortBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableBasicMatLab.cSortByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cSortBy' in table 'BasicMatLab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBasicMatLab.cSortByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SortBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableBasicMatLab.SortByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SortBy' in table 'BasicMatLab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBasicMatLab.SortByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBasicMatLab.AmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amount' in table 'BasicMatLab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBasicMatLab.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemTyp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBasicMatLab.ItemTypColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemTyp' in table 'BasicMatLab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBasicMatLab.ItemTypColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EstItemNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableBasicMatLab.EstItemNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EstItemNum' in table 'BasicMatLab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBasicMatLab.EstItemNumColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
