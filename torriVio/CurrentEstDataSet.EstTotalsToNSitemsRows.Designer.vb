Option Strict Off
Option Explicit On

Partial Public Class CurrentEstDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EstTotalsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL2NetAmtNull() As Boolean
            Return Me.IsNull(Me.tableEstTotals.L2NetAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL2NetAmtNull()
            Me(Me.tableEstTotals.L2NetAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL3AmtNull() As Boolean
            Return Me.IsNull(Me.tableEstTotals.L3AmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL3AmtNull()
            Me(Me.tableEstTotals.L3AmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL3RebateNull() As Boolean
            Return Me.IsNull(Me.tableEstTotals.L3RebateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL3RebateNull()
            Me(Me.tableEstTotals.L3RebateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL3RebateAmtNull() As Boolean
            Return Me.IsNull(Me.tableEstTotals.L3RebateAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL3RebateAmtNull()
            Me(Me.tableEstTotals.L3RebateAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL3NetAmtNull() As Boolean
            Return Me.IsNull(Me.tableEstTotals.L3NetAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL3NetAmtNull()
            Me(Me.tableEstTotals.L3NetAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsECPTinWordsNull() As Boolean
            Return Me.IsNull(Me.tableEstTotals.ECPTinWordsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetECPTinWordsNull()
            Me(Me.tableEstTotals.ECPTinWordsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsECwithCIandConinWordsNull() As Boolean
            Return Me.IsNull(Me.tableEstTotals.ECwithCIandConinWordsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetECwithCIandConinWordsNull()
            Me(Me.tableEstTotals.ECwithCIandConinWordsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RepParametersRow
        Inherits Global.System.Data.DataRow
        
        Private tableRepParameters As RepParametersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRepParameters = CType(Me.Table,RepParametersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParamID() As String
            Get
                Return CType(Me(Me.tableRepParameters.ParamIDColumn),String)
            End Get
            Set
                Me(Me.tableRepParameters.ParamIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableRepParameters.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'RepParameters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRepParameters.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableRepParameters.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'RepParameters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRepParameters.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prefix() As String
            Get
                Try 
                    Return CType(Me(Me.tableRepParameters.PrefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prefix' in table 'RepParameters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRepParameters.PrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParamValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableRepParameters.ParamValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParamValue' in table 'RepParameters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRepParameters.ParamValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Suffix() As String
            Get
                Try 
                    Return CType(Me(Me.tableRepParameters.SuffixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Suffix' in table 'RepParameters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRepParameters.SuffixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParamType() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRepParameters.ParamTypeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParamType' in table 'RepParameters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRepParameters.ParamTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SlNum() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRepParameters.SlNumColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SlNum' in table 'RepParameters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRepParameters.SlNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableRepParameters.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableRepParameters.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableRepParameters.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableRepParameters.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrefixNull() As Boolean
            Return Me.IsNull(Me.tableRepParameters.PrefixColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrefixNull()
            Me(Me.tableRepParameters.PrefixColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParamValueNull() As Boolean
            Return Me.IsNull(Me.tableRepParameters.ParamValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParamValueNull()
            Me(Me.tableRepParameters.ParamValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSuffixNull() As Boolean
            Return Me.IsNull(Me.tableRepParameters.SuffixColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSuffixNull()
            Me(Me.tableRepParameters.SuffixColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParamTypeNull() As Boolean
            Return Me.IsNull(Me.tableRepParameters.ParamTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParamTypeNull()
            Me(Me.tableRepParameters.ParamTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSlNumNull() As Boolean
            Return Me.IsNull(Me.tableRepParameters.SlNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSlNumNull()
            Me(Me.tableRepParameters.SlNumColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class NS_BMRow
        Inherits Global.System.Data.DataRow
        
        Private tableNS_BM As NS_BMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNS_BM = CType(Me.Table,NS_BMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompId() As String
            Get
                Return CType(Me(Me.tableNS_BM.CompIdColumn),String)
            End Get
            Set
                Me(Me.tableNS_BM.CompIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableNS_BM.CompDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompDesc' in table 'NS_BM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNS_BM.CompDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nUnit() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNS_BM.nUnitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nUnit' in table 'NS_BM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNS_BM.nUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnitDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableNS_BM.UnitDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitDesc' in table 'NS_BM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNS_BM.UnitDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNS_BM.RateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate' in table 'NS_BM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNS_BM.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NSrate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNS_BM.NSrateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NSrate' in table 'NS_BM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNS_BM.NSrateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Analyse() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableNS_BM.AnalyseColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Analyse' in table 'NS_BM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNS_BM.AnalyseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cSortBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableNS_BM.cSortByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cSortBy' in table 'NS_BM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNS_BM.cSortByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompType() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNS_BM.CompTypeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompType' in table 'NS_BM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNS_BM.CompTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemTyp() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNS_BM.ItemTypColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemTyp' in table 'NS_BM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNS_BM.ItemTypColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompDescNull() As Boolean
            Return Me.IsNull(Me.tableNS_BM.CompDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompDescNull()
            Me(Me.tableNS_BM.CompDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnUnitNull() As Boolean
            Return Me.IsNull(Me.tableNS_BM.nUnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnUnitNull()
            Me(Me.tableNS_BM.nUnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitDescNull() As Boolean
            Return Me.IsNull(Me.tableNS_BM.UnitDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitDescNull()
            Me(Me.tableNS_BM.UnitDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRateNull() As Boolean
            Return Me.IsNull(Me.tableNS_BM.RateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRateNull()
            Me(Me.tableNS_BM.RateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNSrateNull() As Boolean
            Return Me.IsNull(Me.tableNS_BM.NSrateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNSrateNull()
            Me(Me.tableNS_BM.NSrateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnalyseNull() As Boolean
            Return Me.IsNull(Me.tableNS_BM.AnalyseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnalyseNull()
            Me(Me.tableNS_BM.AnalyseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscSortByNull() As Boolean
            Return Me.IsNull(Me.tableNS_BM.cSortByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcSortByNull()
            Me(Me.tableNS_BM.cSortByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompTypeNull() As Boolean
            Return Me.IsNull(Me.tableNS_BM.CompTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompTypeNull()
            Me(Me.tableNS_BM.CompTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemTypNull() As Boolean
            Return Me.IsNull(Me.tableNS_BM.ItemTypColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemTypNull()
            Me(Me.tableNS_BM.ItemTypColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class NSitemsRow
        Inherits Global.System.Data.DataRow
        
        Private tableNSitems As NSitemsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNSitems = CType(Me.Table,NSitemsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EstItemNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableNSitems.EstItemNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EstItemNum' in table 'NSitems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSitems.EstItemNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemNum() As String
            Get
                Return CType(Me(Me.tableNSitems.ItemNumColumn),String)
            End Get
            Set
                Me(Me.tableNSitems.ItemNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableNSitems.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'NSitems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSitems.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit() As String
            Get
                Try 
                    Return CType(Me(Me.tableNSitems.UnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unit' in table 'NSitems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSitems.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnitMod() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNSitems.UnitModColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitMod' in table 'NSitems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSitems.UnitModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nDetCostFor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableNSitems.nDetCostForColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDetCostFor' in table 'NSitems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSitems.nDetCostForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNSitems.RateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate' in table 'NSitems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSitems.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsRateItem() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableNSitems.IsRateItemColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsRateItem' in table 'NSitems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSitems.IsRateItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubHeadNo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNSitems.SubHeadNoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubHeadNo' in table 'NSitems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSitems.SubHeadNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IncludeInEst() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableNSitems.IncludeInEstColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncludeInEst' in table 'NSitems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSitems.IncludeInEstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quantity() As Double
            Get
                Try 
                    Return CType(Me(Me.tableNSitems.QuantityColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'NSitems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSitems.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sortby() As String
            Get
                Try 
                    Return CType(Me(Me.tableNSitems.SortbyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sortby' in table 'NSitems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSitems.SortbyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemTyp() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNSitems.ItemTypColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemTyp' in table 'NSitems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSitems.ItemTypColumn) = value
            End Set
        End Property
    End Class
    
End Class
