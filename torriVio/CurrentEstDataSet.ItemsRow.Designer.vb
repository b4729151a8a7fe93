Option Strict Off
Option Explicit On

Partial Public Class CurrentEstDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ItemsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sortby() As String
            Get
                Try 
                    Return CType(Me(Me.tableItems.SortbyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sortby' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.SortbyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemTyp() As Short
            Get
                Try 
                    Return CType(Me(Me.tableItems.ItemTypColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemTyp' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.ItemTypColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CemCoeff() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItems.CemCoeffColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CemCoeff' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.CemCoeffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WCemCoeff() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItems.WCemCoeffColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WCemCoeff' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.WCemCoeffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BitumenCoeff() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItems.BitumenCoeffColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BitumenCoeff' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.BitumenCoeffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EBrfDes() As String
            Get
                Try 
                    Return CType(Me(Me.tableItems.EBrfDesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EBrfDes' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.EBrfDesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefToApproval() As String
            Get
                Try 
                    Return CType(Me(Me.tableItems.RefToApprovalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefToApproval' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.RefToApprovalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Analyse() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableItems.AnalyseColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Analyse' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.AnalyseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AnalysisLev() As Short
            Get
                Try 
                    Return CType(Me(Me.tableItems.AnalysisLevColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnalysisLev' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.AnalysisLevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EstPer() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItems.EstPerColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EstPer' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.EstPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CumEstPer() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItems.CumEstPerColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CumEstPer' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.CumEstPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DeleteLev() As Short
            Get
                Try 
                    Return CType(Me(Me.tableItems.DeleteLevColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeleteLev' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.DeleteLevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CostFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableItems.CostForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostFor' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.CostForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JustRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItems.JustRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JustRate' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.JustRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JustAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItems.JustAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JustAmt' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.JustAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserJustRate() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableItems.UserJustRateColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserJustRate' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.UserJustRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EstAmtForJust() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItems.EstAmtForJustColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EstAmtForJust' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.EstAmtForJustColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L1Rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItems.L1RateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L1Rate' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.L1RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L1Amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItems.L1AmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L1Amt' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.L1AmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L2Rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItems.L2RateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L2Rate' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.L2RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L2Amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItems.L2AmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L2Amt' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.L2AmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L3Rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItems.L3RateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L3Rate' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.L3RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L3Amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItems.L3AmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L3Amt' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.L3AmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HasAnalysis() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableItems.HasAnalysisColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HasAnalysis' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.HasAnalysisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BasicMatLabRow() As BasicMatLabRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("BasicMatLab_Items")),BasicMatLabRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("BasicMatLab_Items"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstItemNumNull() As Boolean
            Return Me.IsNull(Me.tableItems.EstItemNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstItemNumNull()
            Me(Me.tableItems.EstItemNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableItems.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableItems.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitNull() As Boolean
            Return Me.IsNull(Me.tableItems.UnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitNull()
            Me(Me.tableItems.UnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitModNull() As Boolean
            Return Me.IsNull(Me.tableItems.UnitModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitModNull()
            Me(Me.tableItems.UnitModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnDetCostForNull() As Boolean
            Return Me.IsNull(Me.tableItems.nDetCostForColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnDetCostForNull()
            Me(Me.tableItems.nDetCostForColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDetCostForNull() As Boolean
            Return Me.IsNull(Me.tableItems.DetCostForColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDetCostForNull()
            Me(Me.tableItems.DetCostForColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRateNull() As Boolean
            Return Me.IsNull(Me.tableItems.RateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRateNull()
            Me(Me.tableItems.RateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsRateItemNull() As Boolean
            Return Me.IsNull(Me.tableItems.IsRateItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsRateItemNull()
            Me(Me.tableItems.IsRateItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubHeadNoNull() As Boolean
            Return Me.IsNull(Me.tableItems.SubHeadNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubHeadNoNull()
            Me(Me.tableItems.SubHeadNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeleteItemNull() As Boolean
            Return Me.IsNull(Me.tableItems.DeleteItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeleteItemNull()
            Me(Me.tableItems.DeleteItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuantityNull() As Boolean
            Return Me.IsNull(Me.tableItems.QuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuantityNull()
            Me(Me.tableItems.QuantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmountNull() As Boolean
            Return Me.IsNull(Me.tableItems.AmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmountNull()
            Me(Me.tableItems.AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSortbyNull() As Boolean
            Return Me.IsNull(Me.tableItems.SortbyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSortbyNull()
            Me(Me.tableItems.SortbyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemTypNull() As Boolean
            Return Me.IsNull(Me.tableItems.ItemTypColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemTypNull()
            Me(Me.tableItems.ItemTypColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCemCoeffNull() As Boolean
            Return Me.IsNull(Me.tableItems.CemCoeffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCemCoeffNull()
            Me(Me.tableItems.CemCoeffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWCemCoeffNull() As Boolean
            Return Me.IsNull(Me.tableItems.WCemCoeffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWCemCoeffNull()
            Me(Me.tableItems.WCemCoeffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBitumenCoeffNull() As Boolean
            Return Me.IsNull(Me.tableItems.BitumenCoeffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBitumenCoeffNull()
            Me(Me.tableItems.BitumenCoeffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEBrfDesNull() As Boolean
            Return Me.IsNull(Me.tableItems.EBrfDesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEBrfDesNull()
            Me(Me.tableItems.EBrfDesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRefToApprovalNull() As Boolean
            Return Me.IsNull(Me.tableItems.RefToApprovalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRefToApprovalNull()
            Me(Me.tableItems.RefToApprovalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnalyseNull() As Boolean
            Return Me.IsNull(Me.tableItems.AnalyseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnalyseNull()
            Me(Me.tableItems.AnalyseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnalysisLevNull() As Boolean
            Return Me.IsNull(Me.tableItems.AnalysisLevColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnalysisLevNull()
            Me(Me.tableItems.AnalysisLevColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstPerNull() As Boolean
            Return Me.IsNull(Me.tableItems.EstPerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstPerNull()
            Me(Me.tableItems.EstPerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCumEstPerNull() As Boolean
            Return Me.IsNull(Me.tableItems.CumEstPerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCumEstPerNull()
            Me(Me.tableItems.CumEstPerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeleteLevNull() As Boolean
            Return Me.IsNull(Me.tableItems.DeleteLevColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeleteLevNull()
            Me(Me.tableItems.DeleteLevColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCostForNull() As Boolean
            Return Me.IsNull(Me.tableItems.CostForColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCostForNull()
            Me(Me.tableItems.CostForColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJustRateNull() As Boolean
            Return Me.IsNull(Me.tableItems.JustRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJustRateNull()
            Me(Me.tableItems.JustRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJustAmtNull() As Boolean
            Return Me.IsNull(Me.tableItems.JustAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJustAmtNull()
            Me(Me.tableItems.JustAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserJustRateNull() As Boolean
            Return Me.IsNull(Me.tableItems.UserJustRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserJustRateNull()
            Me(Me.tableItems.UserJustRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstAmtForJustNull() As Boolean
            Return Me.IsNull(Me.tableItems.EstAmtForJustColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstAmtForJustNull()
            Me(Me.tableItems.EstAmtForJustColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL1RateNull() As Boolean
            Return Me.IsNull(Me.tableItems.L1RateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL1RateNull()
            Me(Me.tableItems.L1RateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL1AmtNull() As Boolean
            Return Me.IsNull(Me.tableItems.L1AmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL1AmtNull()
            Me(Me.tableItems.L1AmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL2RateNull() As Boolean
            Return Me.IsNull(Me.tableItems.L2RateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL2RateNull()
            Me(Me.tableItems.L2RateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL2AmtNull() As Boolean
            Return Me.IsNull(Me.tableItems.L2AmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL2AmtNull()
            Me(Me.tableItems.L2AmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL3RateNull() As Boolean
            Return Me.IsNull(Me.tableItems.L3RateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL3RateNull()
            Me(Me.tableItems.L3RateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL3AmtNull() As Boolean
            Return Me.IsNull(Me.tableItems.L3AmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL3AmtNull()
            Me(Me.tableItems.L3AmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHasAnalysisNull() As Boolean
            Return Me.IsNull(Me.tableItems.HasAnalysisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHasAnalysisNull()
            Me(Me.tableItems.HasAnalysisColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
