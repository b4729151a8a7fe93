'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("EstimateFileDataDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class EstimateFileDataDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableEstimateFiles As EstimateFilesDataTable

    Private tableEstimateFolders As EstimateFoldersDataTable

    Private tableEstimateTemplateFiles As EstimateTemplateFilesDataTable

    Private tableRecentEstimateFiles As RecentEstimateFilesDataTable

    Private tableMasterSORAOR As MasterSORAORDataTable

    Private tableUsers As UsersDataTable

    Private relationEstimateFoldersEstimateFiles As Global.System.Data.DataRelation

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("EstimateFiles")) Is Nothing) Then
                MyBase.Tables.Add(New EstimateFilesDataTable(ds.Tables("EstimateFiles")))
            End If
            If (Not (ds.Tables("EstimateFolders")) Is Nothing) Then
                MyBase.Tables.Add(New EstimateFoldersDataTable(ds.Tables("EstimateFolders")))
            End If
            If (Not (ds.Tables("EstimateTemplateFiles")) Is Nothing) Then
                MyBase.Tables.Add(New EstimateTemplateFilesDataTable(ds.Tables("EstimateTemplateFiles")))
            End If
            If (Not (ds.Tables("RecentEstimateFiles")) Is Nothing) Then
                MyBase.Tables.Add(New RecentEstimateFilesDataTable(ds.Tables("RecentEstimateFiles")))
            End If
            If (Not (ds.Tables("MasterSORAOR")) Is Nothing) Then
                MyBase.Tables.Add(New MasterSORAORDataTable(ds.Tables("MasterSORAOR")))
            End If
            If (Not (ds.Tables("Users")) Is Nothing) Then
                MyBase.Tables.Add(New UsersDataTable(ds.Tables("Users")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property EstimateFiles() As EstimateFilesDataTable
        Get
            Return Me.tableEstimateFiles
        End Get
    End Property


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property EstimateFolders() As EstimateFoldersDataTable
        Get
            Return Me.tableEstimateFolders
        End Get
    End Property


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property EstimateTemplateFiles() As EstimateTemplateFilesDataTable
        Get
            Return Me.tableEstimateTemplateFiles
        End Get
    End Property


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property RecentEstimateFiles() As RecentEstimateFilesDataTable
        Get
            Return Me.tableRecentEstimateFiles
        End Get
    End Property


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property MasterSORAOR() As MasterSORAORDataTable
        Get
            Return Me.tableMasterSORAOR
        End Get
    End Property


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Users() As UsersDataTable
        Get
            Return Me.tableUsers
        End Get
    End Property


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.BrowsableAttribute(True), Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As EstimateFileDataDataSet = CType(MyBase.Clone, EstimateFileDataDataSet)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("EstimateFiles")) Is Nothing) Then
                MyBase.Tables.Add(New EstimateFilesDataTable(ds.Tables("EstimateFiles")))
            End If
            If (Not (ds.Tables("EstimateFolders")) Is Nothing) Then
                MyBase.Tables.Add(New EstimateFoldersDataTable(ds.Tables("EstimateFolders")))
            End If
            If (Not (ds.Tables("EstimateTemplateFiles")) Is Nothing) Then
                MyBase.Tables.Add(New EstimateTemplateFilesDataTable(ds.Tables("EstimateTemplateFiles")))
            End If
            If (Not (ds.Tables("RecentEstimateFiles")) Is Nothing) Then
                MyBase.Tables.Add(New RecentEstimateFilesDataTable(ds.Tables("RecentEstimateFiles")))
            End If
            If (Not (ds.Tables("MasterSORAOR")) Is Nothing) Then
                MyBase.Tables.Add(New MasterSORAORDataTable(ds.Tables("MasterSORAOR")))
            End If
            If (Not (ds.Tables("Users")) Is Nothing) Then
                MyBase.Tables.Add(New UsersDataTable(ds.Tables("Users")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableEstimateFiles = CType(MyBase.Tables("EstimateFiles"), EstimateFilesDataTable)
        If (initTable = True) Then
            If (Not (Me.tableEstimateFiles) Is Nothing) Then
                Me.tableEstimateFiles.InitVars()
            End If
        End If
        Me.tableEstimateFolders = CType(MyBase.Tables("EstimateFolders"), EstimateFoldersDataTable)
        If (initTable = True) Then
            If (Not (Me.tableEstimateFolders) Is Nothing) Then
                Me.tableEstimateFolders.InitVars()
            End If
        End If
        Me.tableEstimateTemplateFiles = CType(MyBase.Tables("EstimateTemplateFiles"), EstimateTemplateFilesDataTable)
        If (initTable = True) Then
            If (Not (Me.tableEstimateTemplateFiles) Is Nothing) Then
                Me.tableEstimateTemplateFiles.InitVars()
            End If
        End If
        Me.tableRecentEstimateFiles = CType(MyBase.Tables("RecentEstimateFiles"), RecentEstimateFilesDataTable)
        If (initTable = True) Then
            If (Not (Me.tableRecentEstimateFiles) Is Nothing) Then
                Me.tableRecentEstimateFiles.InitVars()
            End If
        End If
        Me.tableMasterSORAOR = CType(MyBase.Tables("MasterSORAOR"), MasterSORAORDataTable)
        If (initTable = True) Then
            If (Not (Me.tableMasterSORAOR) Is Nothing) Then
                Me.tableMasterSORAOR.InitVars()
            End If
        End If
        Me.tableUsers = CType(MyBase.Tables("Users"), UsersDataTable)
        If (initTable = True) Then
            If (Not (Me.tableUsers) Is Nothing) Then
                Me.tableUsers.InitVars()
            End If
        End If
        Me.relationEstimateFoldersEstimateFiles = Me.Relations("EstimateFoldersEstimateFiles")
    End Sub


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "EstimateFileDataDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/EstimateFileDataDataSet.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableEstimateFiles = New EstimateFilesDataTable()
        MyBase.Tables.Add(Me.tableEstimateFiles)
        Me.tableEstimateFolders = New EstimateFoldersDataTable()
        MyBase.Tables.Add(Me.tableEstimateFolders)
        Me.tableEstimateTemplateFiles = New EstimateTemplateFilesDataTable()
        MyBase.Tables.Add(Me.tableEstimateTemplateFiles)
        Me.tableRecentEstimateFiles = New RecentEstimateFilesDataTable()
        MyBase.Tables.Add(Me.tableRecentEstimateFiles)
        Me.tableMasterSORAOR = New MasterSORAORDataTable()
        MyBase.Tables.Add(Me.tableMasterSORAOR)
        Me.tableUsers = New UsersDataTable()
        MyBase.Tables.Add(Me.tableUsers)
        Me.relationEstimateFoldersEstimateFiles = New Global.System.Data.DataRelation("EstimateFoldersEstimateFiles", New Global.System.Data.DataColumn() {Me.tableEstimateFolders.EstFolderIDColumn}, New Global.System.Data.DataColumn() {Me.tableEstimateFiles.EstFolderIDColumn}, False)
        Me.Relations.Add(Me.relationEstimateFoldersEstimateFiles)
    End Sub


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeEstimateFiles() As Boolean
        Return False
    End Function


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeEstimateFolders() As Boolean
        Return False
    End Function


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeEstimateTemplateFiles() As Boolean
        Return False
    End Function


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeRecentEstimateFiles() As Boolean
        Return False
    End Function


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeMasterSORAOR() As Boolean
        Return False
    End Function


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeUsers() As Boolean
        Return False
    End Function


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As EstimateFileDataDataSet = New EstimateFileDataDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function


    Public Delegate Sub EstimateFilesRowChangeEventHandler(ByVal sender As Object, ByVal e As EstimateFilesRowChangeEvent)

    Public Delegate Sub EstimateFoldersRowChangeEventHandler(ByVal sender As Object, ByVal e As EstimateFoldersRowChangeEvent)

    Public Delegate Sub EstimateTemplateFilesRowChangeEventHandler(ByVal sender As Object, ByVal e As EstimateTemplateFilesRowChangeEvent)

    Public Delegate Sub RecentEstimateFilesRowChangeEventHandler(ByVal sender As Object, ByVal e As RecentEstimateFilesRowChangeEvent)

    Public Delegate Sub MasterSORAORRowChangeEventHandler(ByVal sender As Object, ByVal e As MasterSORAORRowChangeEvent)

    Public Delegate Sub UsersRowChangeEventHandler(ByVal sender As Object, ByVal e As UsersRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    <Global.System.Serializable(), Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class EstimateFilesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnID As Global.System.Data.DataColumn

        Private columnEstFolderID As Global.System.Data.DataColumn

        Private columnEstimateID As Global.System.Data.DataColumn

        Private columnNameOfWork As Global.System.Data.DataColumn

        Private columnEstimateCost As Global.System.Data.DataColumn

        Private columnDate As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "EstimateFiles"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive) <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property EstFolderIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstFolderID
            End Get
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property EstimateIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstimateID
            End Get
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NameOfWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameOfWork
            End Get
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property EstimateCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstimateCost
            End Get
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate
            End Get
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As EstimateFilesRow
            Get
                Return CType(Me.Rows(index), EstimateFilesRow)
            End Get
        End Property


        Public Event EstimateFilesRowChanging As EstimateFilesRowChangeEventHandler

        Public Event EstimateFilesRowChanged As EstimateFilesRowChangeEventHandler

        Public Event EstimateFilesRowDeleting As EstimateFilesRowChangeEventHandler

        Public Event EstimateFilesRowDeleted As EstimateFilesRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddEstimateFilesRow(ByVal row As EstimateFilesRow)
            Me.Rows.Add(row)
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddEstimateFilesRow(ByVal ID As String, ByVal parentEstimateFoldersRowByEstimateFoldersEstimateFiles As EstimateFoldersRow, ByVal EstimateID As String, ByVal NameOfWork As String, ByVal EstimateCost As Decimal, ByVal _Date As Date) As EstimateFilesRow
            Dim rowEstimateFilesRow As EstimateFilesRow = CType(Me.NewRow, EstimateFilesRow)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, EstimateID, NameOfWork, EstimateCost, _Date}
            If (Not (parentEstimateFoldersRowByEstimateFoldersEstimateFiles) Is Nothing) Then
                columnValuesArray(1) = parentEstimateFoldersRowByEstimateFoldersEstimateFiles(0)
            End If
            rowEstimateFilesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEstimateFilesRow)
            Return rowEstimateFilesRow
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByID(ByVal ID As String) As EstimateFilesRow
            Return CType(Me.Rows.Find(New Object() {ID}), EstimateFilesRow)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EstimateFilesDataTable = CType(MyBase.Clone, EstimateFilesDataTable)
            cln.InitVars()
            Return cln
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EstimateFilesDataTable()
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnEstFolderID = MyBase.Columns("EstFolderID")
            Me.columnEstimateID = MyBase.Columns("EstimateID")
            Me.columnNameOfWork = MyBase.Columns("NameOfWork")
            Me.columnEstimateCost = MyBase.Columns("EstimateCost")
            Me.columnDate = MyBase.Columns("Date")
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnEstFolderID = New Global.System.Data.DataColumn("EstFolderID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstFolderID)
            Me.columnEstimateID = New Global.System.Data.DataColumn("EstimateID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstimateID)
            Me.columnNameOfWork = New Global.System.Data.DataColumn("NameOfWork", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameOfWork)
            Me.columnEstimateCost = New Global.System.Data.DataColumn("EstimateCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstimateCost)
            Me.columnDate = New Global.System.Data.DataColumn("Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DateColumn")
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDate")
            Me.columnDate.ExtendedProperties.Add("Generator_UserColumnName", "Date")
            MyBase.Columns.Add(Me.columnDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, True))
            Me.columnID.AllowDBNull = False
            Me.columnID.Unique = True
            Me.columnID.MaxLength = 50
            Me.columnEstFolderID.MaxLength = 50
            Me.columnEstimateID.MaxLength = 50
            Me.columnNameOfWork.MaxLength = 536870910
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewEstimateFilesRow() As EstimateFilesRow
            Return CType(Me.NewRow, EstimateFilesRow)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EstimateFilesRow(builder)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EstimateFilesRow)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent EstimateFilesRowChanged(Me, New EstimateFilesRowChangeEvent(CType(e.Row, EstimateFilesRow), e.Action))
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent EstimateFilesRowChanging(Me, New EstimateFilesRowChangeEvent(CType(e.Row, EstimateFilesRow), e.Action))
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent EstimateFilesRowDeleted(Me, New EstimateFilesRowChangeEvent(CType(e.Row, EstimateFilesRow), e.Action))
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent EstimateFilesRowDeleting(Me, New EstimateFilesRowChangeEvent(CType(e.Row, EstimateFilesRow), e.Action))
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveEstimateFilesRow(ByVal row As EstimateFilesRow)
            Me.Rows.Remove(row)
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As EstimateFileDataDataSet = New EstimateFileDataDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "EstimateFilesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    <Global.System.Serializable(), Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class EstimateFoldersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnEstFolderID As Global.System.Data.DataColumn

        Private columnEstimateFolder As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "EstimateFolders"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive) <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property EstFolderIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstFolderID
            End Get
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property EstimateFolderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstimateFolder
            End Get
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As EstimateFoldersRow
            Get
                Return CType(Me.Rows(index), EstimateFoldersRow)
            End Get
        End Property


        Public Event EstimateFoldersRowChanging As EstimateFoldersRowChangeEventHandler

        Public Event EstimateFoldersRowChanged As EstimateFoldersRowChangeEventHandler

        Public Event EstimateFoldersRowDeleting As EstimateFoldersRowChangeEventHandler

        Public Event EstimateFoldersRowDeleted As EstimateFoldersRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddEstimateFoldersRow(ByVal row As EstimateFoldersRow)
            Me.Rows.Add(row)
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddEstimateFoldersRow(ByVal EstFolderID As String, ByVal EstimateFolder As String) As EstimateFoldersRow
            Dim rowEstimateFoldersRow As EstimateFoldersRow = CType(Me.NewRow, EstimateFoldersRow)
            Dim columnValuesArray() As Object = New Object() {EstFolderID, EstimateFolder}
            rowEstimateFoldersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEstimateFoldersRow)
            Return rowEstimateFoldersRow
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByEstFolderID(ByVal EstFolderID As String) As EstimateFoldersRow
            Return CType(Me.Rows.Find(New Object() {EstFolderID}), EstimateFoldersRow)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EstimateFoldersDataTable = CType(MyBase.Clone, EstimateFoldersDataTable)
            cln.InitVars()
            Return cln
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EstimateFoldersDataTable()
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnEstFolderID = MyBase.Columns("EstFolderID")
            Me.columnEstimateFolder = MyBase.Columns("EstimateFolder")
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnEstFolderID = New Global.System.Data.DataColumn("EstFolderID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstFolderID)
            Me.columnEstimateFolder = New Global.System.Data.DataColumn("EstimateFolder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstimateFolder)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEstFolderID}, True))
            Me.columnEstFolderID.AllowDBNull = False
            Me.columnEstFolderID.Unique = True
            Me.columnEstFolderID.MaxLength = 50
            Me.columnEstimateFolder.MaxLength = 536870910
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewEstimateFoldersRow() As EstimateFoldersRow
            Return CType(Me.NewRow, EstimateFoldersRow)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EstimateFoldersRow(builder)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EstimateFoldersRow)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent EstimateFoldersRowChanged(Me, New EstimateFoldersRowChangeEvent(CType(e.Row, EstimateFoldersRow), e.Action))
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent EstimateFoldersRowChanging(Me, New EstimateFoldersRowChangeEvent(CType(e.Row, EstimateFoldersRow), e.Action))
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent EstimateFoldersRowDeleted(Me, New EstimateFoldersRowChangeEvent(CType(e.Row, EstimateFoldersRow), e.Action))
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent EstimateFoldersRowDeleting(Me, New EstimateFoldersRowChangeEvent(CType(e.Row, EstimateFoldersRow), e.Action))
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveEstimateFoldersRow(ByVal row As EstimateFoldersRow)
            Me.Rows.Remove(row)
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As EstimateFileDataDataSet = New EstimateFileDataDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "EstimateFoldersDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    <Global.System.Serializable(), Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class EstimateTemplateFilesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnId As Global.System.Data.DataColumn

        Private columnFileName As Global.System.Data.DataColumn

        Private columnDescription As Global.System.Data.DataColumn

        Private columnDate As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "EstimateTemplateFiles"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive) <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFileName
            End Get
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate
            End Get
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As EstimateTemplateFilesRow
            Get
                Return CType(Me.Rows(index), EstimateTemplateFilesRow)
            End Get
        End Property


        Public Event EstimateTemplateFilesRowChanging As EstimateTemplateFilesRowChangeEventHandler

        Public Event EstimateTemplateFilesRowChanged As EstimateTemplateFilesRowChangeEventHandler

        Public Event EstimateTemplateFilesRowDeleting As EstimateTemplateFilesRowChangeEventHandler

        Public Event EstimateTemplateFilesRowDeleted As EstimateTemplateFilesRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddEstimateTemplateFilesRow(ByVal row As EstimateTemplateFilesRow)
            Me.Rows.Add(row)
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddEstimateTemplateFilesRow(ByVal Id As String, ByVal FileName As String, ByVal Description As String, ByVal _Date As Date) As EstimateTemplateFilesRow
            Dim rowEstimateTemplateFilesRow As EstimateTemplateFilesRow = CType(Me.NewRow, EstimateTemplateFilesRow)
            Dim columnValuesArray() As Object = New Object() {Id, FileName, Description, _Date}
            rowEstimateTemplateFilesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEstimateTemplateFilesRow)
            Return rowEstimateTemplateFilesRow
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindById(ByVal Id As String) As EstimateTemplateFilesRow
            Return CType(Me.Rows.Find(New Object() {Id}), EstimateTemplateFilesRow)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EstimateTemplateFilesDataTable = CType(MyBase.Clone, EstimateTemplateFilesDataTable)
            cln.InitVars()
            Return cln
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EstimateTemplateFilesDataTable()
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnFileName = MyBase.Columns("FileName")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnDate = MyBase.Columns("Date")
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnFileName = New Global.System.Data.DataColumn("FileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileName)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnDate = New Global.System.Data.DataColumn("Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DateColumn")
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDate")
            Me.columnDate.ExtendedProperties.Add("Generator_UserColumnName", "Date")
            MyBase.Columns.Add(Me.columnDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, True))
            Me.columnId.AllowDBNull = False
            Me.columnId.Unique = True
            Me.columnId.MaxLength = 50
            Me.columnFileName.MaxLength = 50
            Me.columnDescription.MaxLength = 536870910
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewEstimateTemplateFilesRow() As EstimateTemplateFilesRow
            Return CType(Me.NewRow, EstimateTemplateFilesRow)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EstimateTemplateFilesRow(builder)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EstimateTemplateFilesRow)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent EstimateTemplateFilesRowChanged(Me, New EstimateTemplateFilesRowChangeEvent(CType(e.Row, EstimateTemplateFilesRow), e.Action))
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent EstimateTemplateFilesRowChanging(Me, New EstimateTemplateFilesRowChangeEvent(CType(e.Row, EstimateTemplateFilesRow), e.Action))
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent EstimateTemplateFilesRowDeleted(Me, New EstimateTemplateFilesRowChangeEvent(CType(e.Row, EstimateTemplateFilesRow), e.Action))
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent EstimateTemplateFilesRowDeleting(Me, New EstimateTemplateFilesRowChangeEvent(CType(e.Row, EstimateTemplateFilesRow), e.Action))
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveEstimateTemplateFilesRow(ByVal row As EstimateTemplateFilesRow)
            Me.Rows.Remove(row)
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As EstimateFileDataDataSet = New EstimateFileDataDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "EstimateTemplateFilesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    <Global.System.Serializable(), Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class RecentEstimateFilesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnID As Global.System.Data.DataColumn

        Private columnEstFolderID As Global.System.Data.DataColumn

        Private columnEstimateID As Global.System.Data.DataColumn

        Private columnNameOfWork As Global.System.Data.DataColumn

        Private columnEstimateCost As Global.System.Data.DataColumn

        Private columnDate As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "RecentEstimateFiles"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive) <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property EstFolderIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstFolderID
            End Get
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property EstimateIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstimateID
            End Get
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NameOfWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameOfWork
            End Get
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property EstimateCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstimateCost
            End Get
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate
            End Get
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RecentEstimateFilesRow
            Get
                Return CType(Me.Rows(index), RecentEstimateFilesRow)
            End Get
        End Property


        Public Event RecentEstimateFilesRowChanging As RecentEstimateFilesRowChangeEventHandler

        Public Event RecentEstimateFilesRowChanged As RecentEstimateFilesRowChangeEventHandler

        Public Event RecentEstimateFilesRowDeleting As RecentEstimateFilesRowChangeEventHandler

        Public Event RecentEstimateFilesRowDeleted As RecentEstimateFilesRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddRecentEstimateFilesRow(ByVal row As RecentEstimateFilesRow)
            Me.Rows.Add(row)
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddRecentEstimateFilesRow(ByVal ID As String, ByVal EstFolderID As String, ByVal EstimateID As String, ByVal NameOfWork As String, ByVal EstimateCost As Decimal, ByVal _Date As Date) As RecentEstimateFilesRow
            Dim rowRecentEstimateFilesRow As RecentEstimateFilesRow = CType(Me.NewRow, RecentEstimateFilesRow)
            Dim columnValuesArray() As Object = New Object() {ID, EstFolderID, EstimateID, NameOfWork, EstimateCost, _Date}
            rowRecentEstimateFilesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRecentEstimateFilesRow)
            Return rowRecentEstimateFilesRow
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByID(ByVal ID As String) As RecentEstimateFilesRow
            Return CType(Me.Rows.Find(New Object() {ID}), RecentEstimateFilesRow)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RecentEstimateFilesDataTable = CType(MyBase.Clone, RecentEstimateFilesDataTable)
            cln.InitVars()
            Return cln
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RecentEstimateFilesDataTable()
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnEstFolderID = MyBase.Columns("EstFolderID")
            Me.columnEstimateID = MyBase.Columns("EstimateID")
            Me.columnNameOfWork = MyBase.Columns("NameOfWork")
            Me.columnEstimateCost = MyBase.Columns("EstimateCost")
            Me.columnDate = MyBase.Columns("Date")
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnEstFolderID = New Global.System.Data.DataColumn("EstFolderID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstFolderID)
            Me.columnEstimateID = New Global.System.Data.DataColumn("EstimateID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstimateID)
            Me.columnNameOfWork = New Global.System.Data.DataColumn("NameOfWork", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameOfWork)
            Me.columnEstimateCost = New Global.System.Data.DataColumn("EstimateCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstimateCost)
            Me.columnDate = New Global.System.Data.DataColumn("Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DateColumn")
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDate")
            Me.columnDate.ExtendedProperties.Add("Generator_UserColumnName", "Date")
            MyBase.Columns.Add(Me.columnDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, True))
            Me.columnID.AllowDBNull = False
            Me.columnID.Unique = True
            Me.columnID.MaxLength = 50
            Me.columnEstFolderID.MaxLength = 50
            Me.columnEstimateID.MaxLength = 50
            Me.columnNameOfWork.MaxLength = 536870910
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewRecentEstimateFilesRow() As RecentEstimateFilesRow
            Return CType(Me.NewRow, RecentEstimateFilesRow)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RecentEstimateFilesRow(builder)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RecentEstimateFilesRow)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RecentEstimateFilesRowChanged(Me, New RecentEstimateFilesRowChangeEvent(CType(e.Row, RecentEstimateFilesRow), e.Action))
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RecentEstimateFilesRowChanging(Me, New RecentEstimateFilesRowChangeEvent(CType(e.Row, RecentEstimateFilesRow), e.Action))
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RecentEstimateFilesRowDeleted(Me, New RecentEstimateFilesRowChangeEvent(CType(e.Row, RecentEstimateFilesRow), e.Action))
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RecentEstimateFilesRowDeleting(Me, New RecentEstimateFilesRowChangeEvent(CType(e.Row, RecentEstimateFilesRow), e.Action))
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveRecentEstimateFilesRow(ByVal row As RecentEstimateFilesRow)
            Me.Rows.Remove(row)
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As EstimateFileDataDataSet = New EstimateFileDataDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "RecentEstimateFilesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    <Global.System.Serializable(), Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class MasterSORAORDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnId As Global.System.Data.DataColumn

        Private columnFileName As Global.System.Data.DataColumn

        Private columnDescription As Global.System.Data.DataColumn

        Private columnDate As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "MasterSORAOR"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive) <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFileName
            End Get
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate
            End Get
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MasterSORAORRow
            Get
                Return CType(Me.Rows(index), MasterSORAORRow)
            End Get
        End Property


        Public Event MasterSORAORRowChanging As MasterSORAORRowChangeEventHandler

        Public Event MasterSORAORRowChanged As MasterSORAORRowChangeEventHandler

        Public Event MasterSORAORRowDeleting As MasterSORAORRowChangeEventHandler

        Public Event MasterSORAORRowDeleted As MasterSORAORRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddMasterSORAORRow(ByVal row As MasterSORAORRow)
            Me.Rows.Add(row)
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddMasterSORAORRow(ByVal Id As String, ByVal FileName As String, ByVal Description As String, ByVal _Date As Date) As MasterSORAORRow
            Dim rowMasterSORAORRow As MasterSORAORRow = CType(Me.NewRow, MasterSORAORRow)
            Dim columnValuesArray() As Object = New Object() {Id, FileName, Description, _Date}
            rowMasterSORAORRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMasterSORAORRow)
            Return rowMasterSORAORRow
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindById(ByVal Id As String) As MasterSORAORRow
            Return CType(Me.Rows.Find(New Object() {Id}), MasterSORAORRow)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MasterSORAORDataTable = CType(MyBase.Clone, MasterSORAORDataTable)
            cln.InitVars()
            Return cln
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MasterSORAORDataTable()
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnFileName = MyBase.Columns("FileName")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnDate = MyBase.Columns("Date")
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnFileName = New Global.System.Data.DataColumn("FileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileName)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnDate = New Global.System.Data.DataColumn("Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DateColumn")
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDate")
            Me.columnDate.ExtendedProperties.Add("Generator_UserColumnName", "Date")
            MyBase.Columns.Add(Me.columnDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, True))
            Me.columnId.AllowDBNull = False
            Me.columnId.Unique = True
            Me.columnId.MaxLength = 50
            Me.columnFileName.MaxLength = 100
            Me.columnDescription.MaxLength = 536870910
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewMasterSORAORRow() As MasterSORAORRow
            Return CType(Me.NewRow, MasterSORAORRow)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MasterSORAORRow(builder)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MasterSORAORRow)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MasterSORAORRowChanged(Me, New MasterSORAORRowChangeEvent(CType(e.Row, MasterSORAORRow), e.Action))
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MasterSORAORRowChanging(Me, New MasterSORAORRowChangeEvent(CType(e.Row, MasterSORAORRow), e.Action))
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MasterSORAORRowDeleted(Me, New MasterSORAORRowChangeEvent(CType(e.Row, MasterSORAORRow), e.Action))
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MasterSORAORRowDeleting(Me, New MasterSORAORRowChangeEvent(CType(e.Row, MasterSORAORRow), e.Action))
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveMasterSORAORRow(ByVal row As MasterSORAORRow)
            Me.Rows.Remove(row)
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As EstimateFileDataDataSet = New EstimateFileDataDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MasterSORAORDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    <Global.System.Serializable(), Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class UsersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnUserName As Global.System.Data.DataColumn

        Private columnPassWord As Global.System.Data.DataColumn

        Private columnType As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Users"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive) <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property UserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserName
            End Get
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PassWordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassWord
            End Get
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As UsersRow
            Get
                Return CType(Me.Rows(index), UsersRow)
            End Get
        End Property


        Public Event UsersRowChanging As UsersRowChangeEventHandler

        Public Event UsersRowChanged As UsersRowChangeEventHandler

        Public Event UsersRowDeleting As UsersRowChangeEventHandler

        Public Event UsersRowDeleted As UsersRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddUsersRow(ByVal row As UsersRow)
            Me.Rows.Add(row)
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddUsersRow(ByVal UserName As String, ByVal PassWord As String, ByVal Type As Short) As UsersRow
            Dim rowUsersRow As UsersRow = CType(Me.NewRow, UsersRow)
            Dim columnValuesArray() As Object = New Object() {UserName, PassWord, Type}
            rowUsersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUsersRow)
            Return rowUsersRow
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByUserName(ByVal UserName As String) As UsersRow
            Return CType(Me.Rows.Find(New Object() {UserName}), UsersRow)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UsersDataTable = CType(MyBase.Clone, UsersDataTable)
            cln.InitVars()
            Return cln
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UsersDataTable()
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnUserName = MyBase.Columns("UserName")
            Me.columnPassWord = MyBase.Columns("PassWord")
            Me.columnType = MyBase.Columns("Type")
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnUserName = New Global.System.Data.DataColumn("UserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserName)
            Me.columnPassWord = New Global.System.Data.DataColumn("PassWord", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassWord)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUserName}, True))
            Me.columnUserName.AllowDBNull = False
            Me.columnUserName.Unique = True
            Me.columnUserName.MaxLength = 50
            Me.columnPassWord.MaxLength = 50
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewUsersRow() As UsersRow
            Return CType(Me.NewRow, UsersRow)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UsersRow(builder)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UsersRow)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent UsersRowChanged(Me, New UsersRowChangeEvent(CType(e.Row, UsersRow), e.Action))
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent UsersRowChanging(Me, New UsersRowChangeEvent(CType(e.Row, UsersRow), e.Action))
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent UsersRowDeleted(Me, New UsersRowChangeEvent(CType(e.Row, UsersRow), e.Action))
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent UsersRowDeleting(Me, New UsersRowChangeEvent(CType(e.Row, UsersRow), e.Action))
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveUsersRow(ByVal row As UsersRow)
            Me.Rows.Remove(row)
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As EstimateFileDataDataSet = New EstimateFileDataDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "UsersDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class EstimateFilesRow
        Inherits Global.System.Data.DataRow

        Private tableEstimateFiles As EstimateFilesDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEstimateFiles = CType(Me.Table, EstimateFilesDataTable)
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ID() As String
            Get
                Return CType(Me(Me.tableEstimateFiles.IDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableEstimateFiles.IDColumn) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EstFolderID() As String
            Get
                Try
                    Return CType(Me(Me.tableEstimateFiles.EstFolderIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EstFolderID' in table 'EstimateFiles' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEstimateFiles.EstFolderIDColumn) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EstimateID() As String
            Get
                Try
                    Return CType(Me(Me.tableEstimateFiles.EstimateIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EstimateID' in table 'EstimateFiles' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEstimateFiles.EstimateIDColumn) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NameOfWork() As String
            Get
                Try
                    Return CType(Me(Me.tableEstimateFiles.NameOfWorkColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameOfWork' in table 'EstimateFiles' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEstimateFiles.NameOfWorkColumn) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EstimateCost() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableEstimateFiles.EstimateCostColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EstimateCost' in table 'EstimateFiles' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableEstimateFiles.EstimateCostColumn) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _Date() As Date
            Get
                Try
                    Return CType(Me(Me.tableEstimateFiles.DateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date' in table 'EstimateFiles' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableEstimateFiles.DateColumn) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EstimateFoldersRow() As EstimateFoldersRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("EstimateFoldersEstimateFiles")), EstimateFoldersRow)
            End Get
            Set(ByVal value As EstimateFoldersRow)
                Me.SetParentRow(value, Me.Table.ParentRelations("EstimateFoldersEstimateFiles"))
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEstFolderIDNull() As Boolean
            Return Me.IsNull(Me.tableEstimateFiles.EstFolderIDColumn)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEstFolderIDNull()
            Me(Me.tableEstimateFiles.EstFolderIDColumn) = Global.System.Convert.DBNull
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEstimateIDNull() As Boolean
            Return Me.IsNull(Me.tableEstimateFiles.EstimateIDColumn)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEstimateIDNull()
            Me(Me.tableEstimateFiles.EstimateIDColumn) = Global.System.Convert.DBNull
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNameOfWorkNull() As Boolean
            Return Me.IsNull(Me.tableEstimateFiles.NameOfWorkColumn)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNameOfWorkNull()
            Me(Me.tableEstimateFiles.NameOfWorkColumn) = Global.System.Convert.DBNull
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEstimateCostNull() As Boolean
            Return Me.IsNull(Me.tableEstimateFiles.EstimateCostColumn)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEstimateCostNull()
            Me(Me.tableEstimateFiles.EstimateCostColumn) = Global.System.Convert.DBNull
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is_DateNull() As Boolean
            Return Me.IsNull(Me.tableEstimateFiles.DateColumn)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set_DateNull()
            Me(Me.tableEstimateFiles.DateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class EstimateFoldersRow
        Inherits Global.System.Data.DataRow

        Private tableEstimateFolders As EstimateFoldersDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEstimateFolders = CType(Me.Table, EstimateFoldersDataTable)
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EstFolderID() As String
            Get
                Return CType(Me(Me.tableEstimateFolders.EstFolderIDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableEstimateFolders.EstFolderIDColumn) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EstimateFolder() As String
            Get
                Try
                    Return CType(Me(Me.tableEstimateFolders.EstimateFolderColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EstimateFolder' in table 'EstimateFolders' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEstimateFolders.EstimateFolderColumn) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEstimateFolderNull() As Boolean
            Return Me.IsNull(Me.tableEstimateFolders.EstimateFolderColumn)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEstimateFolderNull()
            Me(Me.tableEstimateFolders.EstimateFolderColumn) = Global.System.Convert.DBNull
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetEstimateFilesRows() As EstimateFilesRow()
            If (Me.Table.ChildRelations("EstimateFoldersEstimateFiles") Is Nothing) Then
                Return New EstimateFilesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("EstimateFoldersEstimateFiles")), EstimateFilesRow())
            End If
        End Function
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class EstimateTemplateFilesRow
        Inherits Global.System.Data.DataRow

        Private tableEstimateTemplateFiles As EstimateTemplateFilesDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEstimateTemplateFiles = CType(Me.Table, EstimateTemplateFilesDataTable)
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Id() As String
            Get
                Return CType(Me(Me.tableEstimateTemplateFiles.IdColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableEstimateTemplateFiles.IdColumn) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FileName() As String
            Get
                Try
                    Return CType(Me(Me.tableEstimateTemplateFiles.FileNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FileName' in table 'EstimateTemplateFiles' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEstimateTemplateFiles.FileNameColumn) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Description() As String
            Get
                Try
                    Return CType(Me(Me.tableEstimateTemplateFiles.DescriptionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'EstimateTemplateFiles' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEstimateTemplateFiles.DescriptionColumn) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _Date() As Date
            Get
                Try
                    Return CType(Me(Me.tableEstimateTemplateFiles.DateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date' in table 'EstimateTemplateFiles' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableEstimateTemplateFiles.DateColumn) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFileNameNull() As Boolean
            Return Me.IsNull(Me.tableEstimateTemplateFiles.FileNameColumn)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFileNameNull()
            Me(Me.tableEstimateTemplateFiles.FileNameColumn) = Global.System.Convert.DBNull
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableEstimateTemplateFiles.DescriptionColumn)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDescriptionNull()
            Me(Me.tableEstimateTemplateFiles.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is_DateNull() As Boolean
            Return Me.IsNull(Me.tableEstimateTemplateFiles.DateColumn)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set_DateNull()
            Me(Me.tableEstimateTemplateFiles.DateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class RecentEstimateFilesRow
        Inherits Global.System.Data.DataRow

        Private tableRecentEstimateFiles As RecentEstimateFilesDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRecentEstimateFiles = CType(Me.Table, RecentEstimateFilesDataTable)
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ID() As String
            Get
                Return CType(Me(Me.tableRecentEstimateFiles.IDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableRecentEstimateFiles.IDColumn) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EstFolderID() As String
            Get
                Try
                    Return CType(Me(Me.tableRecentEstimateFiles.EstFolderIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EstFolderID' in table 'RecentEstimateFiles' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableRecentEstimateFiles.EstFolderIDColumn) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EstimateID() As String
            Get
                Try
                    Return CType(Me(Me.tableRecentEstimateFiles.EstimateIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EstimateID' in table 'RecentEstimateFiles' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableRecentEstimateFiles.EstimateIDColumn) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NameOfWork() As String
            Get
                Try
                    Return CType(Me(Me.tableRecentEstimateFiles.NameOfWorkColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameOfWork' in table 'RecentEstimateFiles' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableRecentEstimateFiles.NameOfWorkColumn) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EstimateCost() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableRecentEstimateFiles.EstimateCostColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EstimateCost' in table 'RecentEstimateFiles' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableRecentEstimateFiles.EstimateCostColumn) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _Date() As Date
            Get
                Try
                    Return CType(Me(Me.tableRecentEstimateFiles.DateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date' in table 'RecentEstimateFiles' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableRecentEstimateFiles.DateColumn) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEstFolderIDNull() As Boolean
            Return Me.IsNull(Me.tableRecentEstimateFiles.EstFolderIDColumn)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEstFolderIDNull()
            Me(Me.tableRecentEstimateFiles.EstFolderIDColumn) = Global.System.Convert.DBNull
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEstimateIDNull() As Boolean
            Return Me.IsNull(Me.tableRecentEstimateFiles.EstimateIDColumn)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEstimateIDNull()
            Me(Me.tableRecentEstimateFiles.EstimateIDColumn) = Global.System.Convert.DBNull
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNameOfWorkNull() As Boolean
            Return Me.IsNull(Me.tableRecentEstimateFiles.NameOfWorkColumn)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNameOfWorkNull()
            Me(Me.tableRecentEstimateFiles.NameOfWorkColumn) = Global.System.Convert.DBNull
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEstimateCostNull() As Boolean
            Return Me.IsNull(Me.tableRecentEstimateFiles.EstimateCostColumn)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEstimateCostNull()
            Me(Me.tableRecentEstimateFiles.EstimateCostColumn) = Global.System.Convert.DBNull
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is_DateNull() As Boolean
            Return Me.IsNull(Me.tableRecentEstimateFiles.DateColumn)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set_DateNull()
            Me(Me.tableRecentEstimateFiles.DateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class MasterSORAORRow
        Inherits Global.System.Data.DataRow

        Private tableMasterSORAOR As MasterSORAORDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMasterSORAOR = CType(Me.Table, MasterSORAORDataTable)
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Id() As String
            Get
                Return CType(Me(Me.tableMasterSORAOR.IdColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableMasterSORAOR.IdColumn) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FileName() As String
            Get
                Try
                    Return CType(Me(Me.tableMasterSORAOR.FileNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FileName' in table 'MasterSORAOR' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableMasterSORAOR.FileNameColumn) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Description() As String
            Get
                Try
                    Return CType(Me(Me.tableMasterSORAOR.DescriptionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'MasterSORAOR' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableMasterSORAOR.DescriptionColumn) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _Date() As Date
            Get
                Try
                    Return CType(Me(Me.tableMasterSORAOR.DateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date' in table 'MasterSORAOR' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableMasterSORAOR.DateColumn) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFileNameNull() As Boolean
            Return Me.IsNull(Me.tableMasterSORAOR.FileNameColumn)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFileNameNull()
            Me(Me.tableMasterSORAOR.FileNameColumn) = Global.System.Convert.DBNull
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableMasterSORAOR.DescriptionColumn)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDescriptionNull()
            Me(Me.tableMasterSORAOR.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is_DateNull() As Boolean
            Return Me.IsNull(Me.tableMasterSORAOR.DateColumn)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set_DateNull()
            Me(Me.tableMasterSORAOR.DateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class UsersRow
        Inherits Global.System.Data.DataRow

        Private tableUsers As UsersDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUsers = CType(Me.Table, UsersDataTable)
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UserName() As String
            Get
                Return CType(Me(Me.tableUsers.UserNameColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableUsers.UserNameColumn) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PassWord() As String
            Get
                Try
                    Return CType(Me(Me.tableUsers.PassWordColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PassWord' in table 'Users' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableUsers.PassWordColumn) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Type() As Short
            Get
                Try
                    Return CType(Me(Me.tableUsers.TypeColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type' in table 'Users' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableUsers.TypeColumn) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPassWordNull() As Boolean
            Return Me.IsNull(Me.tableUsers.PassWordColumn)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPassWordNull()
            Me(Me.tableUsers.PassWordColumn) = Global.System.Convert.DBNull
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTypeNull() As Boolean
            Return Me.IsNull(Me.tableUsers.TypeColumn)
        End Function


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTypeNull()
            Me(Me.tableUsers.TypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class EstimateFilesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As EstimateFilesRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As EstimateFilesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As EstimateFilesRow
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

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class EstimateFoldersRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As EstimateFoldersRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As EstimateFoldersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As EstimateFoldersRow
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

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class EstimateTemplateFilesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As EstimateTemplateFilesRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As EstimateTemplateFilesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As EstimateTemplateFilesRow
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

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class RecentEstimateFilesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As RecentEstimateFilesRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As RecentEstimateFilesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As RecentEstimateFilesRow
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

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class MasterSORAORRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As MasterSORAORRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As MasterSORAORRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As MasterSORAORRow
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

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class UsersRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As UsersRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As UsersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As UsersRow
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
End Class
