Option Strict Off
Option Explicit On

Partial Public Class CurrentEstDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EstTotalsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property jNSamount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstTotals.jNSamountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jNSamount' in table 'EstTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstTotals.jNSamountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property jTotalAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstTotals.jTotalAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jTotalAmount' in table 'EstTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstTotals.jTotalAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSRPer() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEstTotals.DSRPerColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSRPer' in table 'EstTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstTotals.DSRPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NSPer() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEstTotals.NSPerColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NSPer' in table 'EstTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstTotals.NSPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalPer() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEstTotals.TotalPerColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalPer' in table 'EstTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstTotals.TotalPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CIamt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstTotals.CIamtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CIamt' in table 'EstTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstTotals.CIamtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ECwithCI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstTotals.ECwithCIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ECwithCI' in table 'EstTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstTotals.ECwithCIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstTotals.ConAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConAmt' in table 'EstTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstTotals.ConAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ECwithCIandCon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstTotals.ECwithCIandConColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ECwithCIandCon' in table 'EstTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstTotals.ECwithCIandConColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JustAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstTotals.JustAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JustAmt' in table 'EstTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstTotals.JustAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JustAmtForTotalEC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstTotals.JustAmtForTotalECColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JustAmtForTotalEC' in table 'EstTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstTotals.JustAmtForTotalECColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JustPer() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEstTotals.JustPerColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JustPer' in table 'EstTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstTotals.JustPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L1TenderPer() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEstTotals.L1TenderPerColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L1TenderPer' in table 'EstTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstTotals.L1TenderPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L1TenderPeronJper() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEstTotals.L1TenderPeronJperColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L1TenderPeronJper' in table 'EstTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstTotals.L1TenderPeronJperColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L1name() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstTotals.L1nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L1name' in table 'EstTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstTotals.L1nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L1Amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstTotals.L1AmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L1Amt' in table 'EstTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstTotals.L1AmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L1Rebate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEstTotals.L1RebateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L1Rebate' in table 'EstTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstTotals.L1RebateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L1RebateAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstTotals.L1RebateAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L1RebateAmt' in table 'EstTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstTotals.L1RebateAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L1NetAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstTotals.L1NetAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L1NetAmt' in table 'EstTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstTotals.L1NetAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L2Amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstTotals.L2AmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L2Amt' in table 'EstTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstTotals.L2AmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L2Rebate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEstTotals.L2RebateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L2Rebate' in table 'EstTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstTotals.L2RebateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L2RebateAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstTotals.L2RebateAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L2RebateAmt' in table 'EstTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstTotals.L2RebateAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L2NetAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstTotals.L2NetAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L2NetAmt' in table 'EstTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstTotals.L2NetAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L3Amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstTotals.L3AmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L3Amt' in table 'EstTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstTotals.L3AmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L3Rebate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEstTotals.L3RebateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L3Rebate' in table 'EstTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstTotals.L3RebateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L3RebateAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstTotals.L3RebateAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L3RebateAmt' in table 'EstTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstTotals.L3RebateAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L3NetAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstTotals.L3NetAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L3NetAmt' in table 'EstTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstTotals.L3NetAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ECPTinWords() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstTotals.ECPTinWordsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ECPTinWords' in table 'EstTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstTotals.ECPTinWordsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ECwithCIandConinWords() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstTotals.ECwithCIandConinWordsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ECwithCIandConinWords' in table 'EstTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstTotals.ECwithCIandConinWordsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSRamountNull() As Boolean
            Return Me.IsNull(Me.tableEstTotals.DSRamountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSRamountNull()
            Me(Me.tableEstTotals.DSRamountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNSamountNull() As Boolean
            Return Me.IsNull(Me.tableEstTotals.NSamountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNSamountNull()
            Me(Me.tableEstTotals.NSamountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalAmountNull() As Boolean
            Return Me.IsNull(Me.tableEstTotals.TotalAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalAmountNull()
            Me(Me.tableEstTotals.TotalAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsjDSRamountNull() As Boolean
            Return Me.IsNull(Me.tableEstTotals.jDSRamountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetjDSRamountNull()
            Me(Me.tableEstTotals.jDSRamountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsjNSamountNull() As Boolean
            Return Me.IsNull(Me.tableEstTotals.jNSamountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetjNSamountNull()
            Me(Me.tableEstTotals.jNSamountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsjTotalAmountNull() As Boolean
            Return Me.IsNull(Me.tableEstTotals.jTotalAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetjTotalAmountNull()
            Me(Me.tableEstTotals.jTotalAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSRPerNull() As Boolean
            Return Me.IsNull(Me.tableEstTotals.DSRPerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSRPerNull()
            Me(Me.tableEstTotals.DSRPerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNSPerNull() As Boolean
            Return Me.IsNull(Me.tableEstTotals.NSPerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNSPerNull()
            Me(Me.tableEstTotals.NSPerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalPerNull() As Boolean
            Return Me.IsNull(Me.tableEstTotals.TotalPerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalPerNull()
            Me(Me.tableEstTotals.TotalPerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCIamtNull() As Boolean
            Return Me.IsNull(Me.tableEstTotals.CIamtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCIamtNull()
            Me(Me.tableEstTotals.CIamtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsECwithCINull() As Boolean
            Return Me.IsNull(Me.tableEstTotals.ECwithCIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetECwithCINull()
            Me(Me.tableEstTotals.ECwithCIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConAmtNull() As Boolean
            Return Me.IsNull(Me.tableEstTotals.ConAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConAmtNull()
            Me(Me.tableEstTotals.ConAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsECwithCIandConNull() As Boolean
            Return Me.IsNull(Me.tableEstTotals.ECwithCIandConColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetECwithCIandConNull()
            Me(Me.tableEstTotals.ECwithCIandConColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJustAmtNull() As Boolean
            Return Me.IsNull(Me.tableEstTotals.JustAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJustAmtNull()
            Me(Me.tableEstTotals.JustAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJustAmtForTotalECNull() As Boolean
            Return Me.IsNull(Me.tableEstTotals.JustAmtForTotalECColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJustAmtForTotalECNull()
            Me(Me.tableEstTotals.JustAmtForTotalECColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJustPerNull() As Boolean
            Return Me.IsNull(Me.tableEstTotals.JustPerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJustPerNull()
            Me(Me.tableEstTotals.JustPerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL1TenderPerNull() As Boolean
            Return Me.IsNull(Me.tableEstTotals.L1TenderPerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL1TenderPerNull()
            Me(Me.tableEstTotals.L1TenderPerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL1TenderPeronJperNull() As Boolean
            Return Me.IsNull(Me.tableEstTotals.L1TenderPeronJperColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL1TenderPeronJperNull()
            Me(Me.tableEstTotals.L1TenderPeronJperColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL1nameNull() As Boolean
            Return Me.IsNull(Me.tableEstTotals.L1nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL1nameNull()
            Me(Me.tableEstTotals.L1nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL1AmtNull() As Boolean
            Return Me.IsNull(Me.tableEstTotals.L1AmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL1AmtNull()
            Me(Me.tableEstTotals.L1AmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL1RebateNull() As Boolean
            Return Me.IsNull(Me.tableEstTotals.L1RebateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL1RebateNull()
            Me(Me.tableEstTotals.L1RebateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL1RebateAmtNull() As Boolean
            Return Me.IsNull(Me.tableEstTotals.L1RebateAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL1RebateAmtNull()
            Me(Me.tableEstTotals.L1RebateAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL1NetAmtNull() As Boolean
            Return Me.IsNull(Me.tableEstTotals.L1NetAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL1NetAmtNull()
            Me(Me.tableEstTotals.L1NetAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL2AmtNull() As Boolean
            Return Me.IsNull(Me.tableEstTotals.L2AmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL2AmtNull()
            Me(Me.tableEstTotals.L2AmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL2RebateNull() As Boolean
            Return Me.IsNull(Me.tableEstTotals.L2RebateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL2RebateNull()
            Me(Me.tableEstTotals.L2RebateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL2RebateAmtNull() As Boolean
            Return Me.IsNull(Me.tableEstTotals.L2RebateAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL2RebateAmtNull()
            Me(Me.tableEstTotals.L2RebateAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
