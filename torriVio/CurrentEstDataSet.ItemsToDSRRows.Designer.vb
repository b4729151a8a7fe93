Partial Public Class CurrentEstDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ItemsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTendersRows() As TendersRow()
            If (Me.Table.ChildRelations("ItemsTenders") Is Nothing) Then
                Return New TendersRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ItemsTenders")),TendersRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetBasicMatLabRows() As BasicMatLabRow()
            If (Me.Table.ChildRelations("Items_BasicMatLab") Is Nothing) Then
                Return New BasicMatLabRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Items_BasicMatLab")),BasicMatLabRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TendersRow
        Inherits Global.System.Data.DataRow
        
        Private tableTenders As TendersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTenders = CType(Me.Table,TendersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TenderID() As String
            Get
                Return CType(Me(Me.tableTenders.TenderIDColumn),String)
            End Get
            Set
                Me(Me.tableTenders.TenderIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContractorID() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenders.ContractorIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContractorID' in table 'Tenders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenders.ContractorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenders.ItemNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemNum' in table 'Tenders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenders.ItemNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SortBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenders.SortByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SortBy' in table 'Tenders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenders.SortByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTenders.RateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate' in table 'Tenders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenders.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTenders.AmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amount' in table 'Tenders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenders.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EstItemNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenders.EstItemNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EstItemNum' in table 'Tenders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenders.EstItemNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenders.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'Tenders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenders.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnitMod() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTenders.UnitModColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitMod' in table 'Tenders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenders.UnitModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenders.UnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unit' in table 'Tenders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenders.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsRateItem() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTenders.IsRateItemColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsRateItem' in table 'Tenders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenders.IsRateItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemTyp() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTenders.ItemTypColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemTyp' in table 'Tenders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenders.ItemTypColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubHeadNo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTenders.SubHeadNoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubHeadNo' in table 'Tenders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenders.SubHeadNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quantity() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTenders.QuantityColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'Tenders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenders.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EstRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTenders.EstRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EstRate' in table 'Tenders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenders.EstRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EstAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTenders.EstAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EstAmount' in table 'Tenders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenders.EstAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemsRow() As ItemsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ItemsTenders")),ItemsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ItemsTenders"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TenderersRow() As TenderersRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("TenderersTenders")),TenderersRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("TenderersTenders"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContractorIDNull() As Boolean
            Return Me.IsNull(Me.tableTenders.ContractorIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContractorIDNull()
            Me(Me.tableTenders.ContractorIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemNumNull() As Boolean
            Return Me.IsNull(Me.tableTenders.ItemNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemNumNull()
            Me(Me.tableTenders.ItemNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSortByNull() As Boolean
            Return Me.IsNull(Me.tableTenders.SortByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSortByNull()
            Me(Me.tableTenders.SortByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRateNull() As Boolean
            Return Me.IsNull(Me.tableTenders.RateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRateNull()
            Me(Me.tableTenders.RateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmountNull() As Boolean
            Return Me.IsNull(Me.tableTenders.AmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmountNull()
            Me(Me.tableTenders.AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstItemNumNull() As Boolean
            Return Me.IsNull(Me.tableTenders.EstItemNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstItemNumNull()
            Me(Me.tableTenders.EstItemNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableTenders.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableTenders.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitModNull() As Boolean
            Return Me.IsNull(Me.tableTenders.UnitModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitModNull()
            Me(Me.tableTenders.UnitModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitNull() As Boolean
            Return Me.IsNull(Me.tableTenders.UnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitNull()
            Me(Me.tableTenders.UnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsRateItemNull() As Boolean
            Return Me.IsNull(Me.tableTenders.IsRateItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsRateItemNull()
            Me(Me.tableTenders.IsRateItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemTypNull() As Boolean
            Return Me.IsNull(Me.tableTenders.ItemTypColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemTypNull()
            Me(Me.tableTenders.ItemTypColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubHeadNoNull() As Boolean
            Return Me.IsNull(Me.tableTenders.SubHeadNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubHeadNoNull()
            Me(Me.tableTenders.SubHeadNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuantityNull() As Boolean
            Return Me.IsNull(Me.tableTenders.QuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuantityNull()
            Me(Me.tableTenders.QuantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstRateNull() As Boolean
            Return Me.IsNull(Me.tableTenders.EstRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstRateNull()
            Me(Me.tableTenders.EstRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstAmountNull() As Boolean
            Return Me.IsNull(Me.tableTenders.EstAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstAmountNull()
            Me(Me.tableTenders.EstAmountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DSRRow
        Inherits Global.System.Data.DataRow
        
        Private tableDSR As DSRDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDSR = CType(Me.Table,DSRDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EstItemNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSR.EstItemNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EstItemNum' in table 'DSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR.EstItemNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemNum() As String
            Get
                Return CType(Me(Me.tableDSR.ItemNumColumn),String)
            End Get
            Set
                Me(Me.tableDSR.ItemNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSR.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'DSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSR.UnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unit' in table 'DSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnitMod() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDSR.UnitModColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitMod' in table 'DSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR.UnitModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nDetCostFor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDSR.nDetCostForColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDetCostFor' in table 'DSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR.nDetCostForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDSR.RateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate' in table 'DSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsRateItem() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDSR.IsRateItemColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsRateItem' in table 'DSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR.IsRateItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubHeadNo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDSR.SubHeadNoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubHeadNo' in table 'DSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR.SubHeadNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IncludeInEst() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDSR.IncludeInEstColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncludeInEst' in table 'DSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR.IncludeInEstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quantity() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDSR.QuantityColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'DSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sortby() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSR.SortbyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sortby' in table 'DSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR.SortbyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemTyp() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDSR.ItemTypColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemTyp' in table 'DSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR.ItemTypColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CemCoeff() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDSR.CemCoeffColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CemCoeff' in table 'DSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR.CemCoeffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WCemCoeff() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDSR.WCemCoeffColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WCemCoeff' in table 'DSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR.WCemCoeffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BitumenCoeff() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDSR.BitumenCoeffColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BitumenCoeff' in table 'DSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR.BitumenCoeffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EBrfDes() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSR.EBrfDesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EBrfDes' in table 'DSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR.EBrfDesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefToApproval() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSR.RefToApprovalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefToApproval' in table 'DSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR.RefToApprovalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Analyse() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDSR.AnalyseColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Analyse' in table 'DSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSR.AnalyseColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
