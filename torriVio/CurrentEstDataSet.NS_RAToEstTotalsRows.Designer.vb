Option Strict Off
Option Explicit On

Partial Public Class CurrentEstDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NS_RARow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableNS_RA.cDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcDescriptionNull()
            Me(Me.tableNS_RA.cDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnUnitNull() As Boolean
            Return Me.IsNull(Me.tableNS_RA.nUnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnUnitNull()
            Me(Me.tableNS_RA.nUnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitDesNull() As Boolean
            Return Me.IsNull(Me.tableNS_RA.UnitDesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitDesNull()
            Me(Me.tableNS_RA.UnitDesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscQuantityNull() As Boolean
            Return Me.IsNull(Me.tableNS_RA.cQuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcQuantityNull()
            Me(Me.tableNS_RA.cQuantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscRateNull() As Boolean
            Return Me.IsNull(Me.tableNS_RA.cRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcRateNull()
            Me(Me.tableNS_RA.cRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscAmountNull() As Boolean
            Return Me.IsNull(Me.tableNS_RA.cAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcAmountNull()
            Me(Me.tableNS_RA.cAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMarkNull() As Boolean
            Return Me.IsNull(Me.tableNS_RA.MarkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMarkNull()
            Me(Me.tableNS_RA.MarkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscSortByNull() As Boolean
            Return Me.IsNull(Me.tableNS_RA.cSortByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcSortByNull()
            Me(Me.tableNS_RA.cSortByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubAnalysisItemNull() As Boolean
            Return Me.IsNull(Me.tableNS_RA.SubAnalysisItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubAnalysisItemNull()
            Me(Me.tableNS_RA.SubAnalysisItemColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EstDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableEstData As EstDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEstData = CType(Me.Table,EstDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                Return CType(Me(Me.tableEstData.IDColumn),String)
            End Get
            Set
                Me(Me.tableEstData.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NameOfWork() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstData.NameOfWorkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameOfWork' in table 'EstData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstData.NameOfWorkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contingencies() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEstData.ContingenciesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contingencies' in table 'EstData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstData.ContingenciesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CI() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEstData.CIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CI' in table 'EstData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstData.CIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CIStation() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstData.CIStationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CIStation' in table 'EstData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstData.CIStationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CIwefDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEstData.CIwefDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CIwefDate' in table 'EstData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstData.CIwefDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CIbasedon() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstData.CIbasedonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CIbasedon' in table 'EstData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstData.CIbasedonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CIreference() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstData.CIreferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CIreference' in table 'EstData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstData.CIreferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CIapproved() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEstData.CIapprovedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CIapproved' in table 'EstData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstData.CIapprovedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TSno() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstData.TSnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TSno' in table 'EstData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstData.TSnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NITNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstData.NITNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NITNo' in table 'EstData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstData.NITNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AgtNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstData.AgtNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AgtNo' in table 'EstData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstData.AgtNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ApplyCIforTS() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEstData.ApplyCIforTSColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApplyCIforTS' in table 'EstData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstData.ApplyCIforTSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrintTSinDE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEstData.PrintTSinDEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrintTSinDE' in table 'EstData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstData.PrintTSinDEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrintTSinAbract() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEstData.PrintTSinAbractColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrintTSinAbract' in table 'EstData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstData.PrintTSinAbractColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NSitemPlace() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstData.NSitemPlaceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NSitemPlace' in table 'EstData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstData.NSitemPlaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NSitemDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEstData.NSitemDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NSitemDate' in table 'EstData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstData.NSitemDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NSitemPlaceDateId() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstData.NSitemPlaceDateIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NSitemPlaceDateId' in table 'EstData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstData.NSitemPlaceDateIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EstimateLocked() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEstData.EstimateLockedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EstimateLocked' in table 'EstData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstData.EstimateLockedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TendersLocked() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEstData.TendersLockedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TendersLocked' in table 'EstData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstData.TendersLockedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AnalysisLocked() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEstData.AnalysisLockedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnalysisLocked' in table 'EstData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstData.AnalysisLockedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BasicRatesCertificate() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstData.BasicRatesCertificateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BasicRatesCertificate' in table 'EstData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstData.BasicRatesCertificateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameOfWorkNull() As Boolean
            Return Me.IsNull(Me.tableEstData.NameOfWorkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameOfWorkNull()
            Me(Me.tableEstData.NameOfWorkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContingenciesNull() As Boolean
            Return Me.IsNull(Me.tableEstData.ContingenciesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContingenciesNull()
            Me(Me.tableEstData.ContingenciesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCINull() As Boolean
            Return Me.IsNull(Me.tableEstData.CIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCINull()
            Me(Me.tableEstData.CIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCIStationNull() As Boolean
            Return Me.IsNull(Me.tableEstData.CIStationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCIStationNull()
            Me(Me.tableEstData.CIStationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCIwefDateNull() As Boolean
            Return Me.IsNull(Me.tableEstData.CIwefDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCIwefDateNull()
            Me(Me.tableEstData.CIwefDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCIbasedonNull() As Boolean
            Return Me.IsNull(Me.tableEstData.CIbasedonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCIbasedonNull()
            Me(Me.tableEstData.CIbasedonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCIreferenceNull() As Boolean
            Return Me.IsNull(Me.tableEstData.CIreferenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCIreferenceNull()
            Me(Me.tableEstData.CIreferenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCIapprovedNull() As Boolean
            Return Me.IsNull(Me.tableEstData.CIapprovedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCIapprovedNull()
            Me(Me.tableEstData.CIapprovedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTSnoNull() As Boolean
            Return Me.IsNull(Me.tableEstData.TSnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTSnoNull()
            Me(Me.tableEstData.TSnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNITNoNull() As Boolean
            Return Me.IsNull(Me.tableEstData.NITNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNITNoNull()
            Me(Me.tableEstData.NITNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgtNoNull() As Boolean
            Return Me.IsNull(Me.tableEstData.AgtNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgtNoNull()
            Me(Me.tableEstData.AgtNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsApplyCIforTSNull() As Boolean
            Return Me.IsNull(Me.tableEstData.ApplyCIforTSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetApplyCIforTSNull()
            Me(Me.tableEstData.ApplyCIforTSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrintTSinDENull() As Boolean
            Return Me.IsNull(Me.tableEstData.PrintTSinDEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrintTSinDENull()
            Me(Me.tableEstData.PrintTSinDEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrintTSinAbractNull() As Boolean
            Return Me.IsNull(Me.tableEstData.PrintTSinAbractColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrintTSinAbractNull()
            Me(Me.tableEstData.PrintTSinAbractColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNSitemPlaceNull() As Boolean
            Return Me.IsNull(Me.tableEstData.NSitemPlaceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNSitemPlaceNull()
            Me(Me.tableEstData.NSitemPlaceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNSitemDateNull() As Boolean
            Return Me.IsNull(Me.tableEstData.NSitemDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNSitemDateNull()
            Me(Me.tableEstData.NSitemDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNSitemPlaceDateIdNull() As Boolean
            Return Me.IsNull(Me.tableEstData.NSitemPlaceDateIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNSitemPlaceDateIdNull()
            Me(Me.tableEstData.NSitemPlaceDateIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstimateLockedNull() As Boolean
            Return Me.IsNull(Me.tableEstData.EstimateLockedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstimateLockedNull()
            Me(Me.tableEstData.EstimateLockedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTendersLockedNull() As Boolean
            Return Me.IsNull(Me.tableEstData.TendersLockedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTendersLockedNull()
            Me(Me.tableEstData.TendersLockedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnalysisLockedNull() As Boolean
            Return Me.IsNull(Me.tableEstData.AnalysisLockedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnalysisLockedNull()
            Me(Me.tableEstData.AnalysisLockedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBasicRatesCertificateNull() As Boolean
            Return Me.IsNull(Me.tableEstData.BasicRatesCertificateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBasicRatesCertificateNull()
            Me(Me.tableEstData.BasicRatesCertificateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class EstTotalsRow
        Inherits Global.System.Data.DataRow
        
        Private tableEstTotals As EstTotalsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEstTotals = CType(Me.Table,EstTotalsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                Return CType(Me(Me.tableEstTotals.IDColumn),String)
            End Get
            Set
                Me(Me.tableEstTotals.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSRamount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstTotals.DSRamountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSRamount' in table 'EstTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstTotals.DSRamountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NSamount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstTotals.NSamountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NSamount' in table 'EstTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstTotals.NSamountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstTotals.TotalAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalAmount' in table 'EstTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstTotals.TotalAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property jDSRamount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstTotals.jDSRamountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jDSRamount' in table 'EstTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstTotals.jDSRamountColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
