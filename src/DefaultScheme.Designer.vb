'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DefaultScheme
    Inherits System.Data.DataSet
    
    Private tableVisualBasic As VisualBasicDataTable
    
    Private tableBuild As BuildDataTable
    
    Private tableSettings As SettingsDataTable
    
    Private tableConfig As ConfigDataTable
    
    Private tableReferences As ReferencesDataTable
    
    Private tableReference As ReferenceDataTable
    
    Private table_Imports As _ImportsDataTable
    
    Private tableImport As ImportDataTable
    
    Private tableFiles As FilesDataTable
    
    Private tableInclude As IncludeDataTable
    
    Private tableFile As FileDataTable
    
    Private relationSettings_Config As System.Data.DataRelation
    
    Private relationReferences_Reference As System.Data.DataRelation
    
    Private relationImports_Import As System.Data.DataRelation
    
    Private relationBuild_Settings As System.Data.DataRelation
    
    Private relationBuild_References As System.Data.DataRelation
    
    Private relationBuild_Imports As System.Data.DataRelation
    
    Private relationInclude_File As System.Data.DataRelation
    
    Private relationFiles_Include As System.Data.DataRelation
    
    Private relationVisualBasic_Build As System.Data.DataRelation
    
    Private relationVisualBasic_Files As System.Data.DataRelation
    
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    Private Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New
        Me.InitClass
        Me.GetSerializationData(info, context)
    End Sub
    
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VisualBasic() As VisualBasicDataTable
        Get
            Return Me.tableVisualBasic
        End Get
    End Property
    
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Build() As BuildDataTable
        Get
            Return Me.tableBuild
        End Get
    End Property
    
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Settings() As SettingsDataTable
        Get
            Return Me.tableSettings
        End Get
    End Property
    
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config() As ConfigDataTable
        Get
            Return Me.tableConfig
        End Get
    End Property
    
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property References() As ReferencesDataTable
        Get
            Return Me.tableReferences
        End Get
    End Property
    
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Reference() As ReferenceDataTable
        Get
            Return Me.tableReference
        End Get
    End Property
    
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Imports() As _ImportsDataTable
        Get
            Return Me.table_Imports
        End Get
    End Property
    
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Import() As ImportDataTable
        Get
            Return Me.tableImport
        End Get
    End Property
    
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Files() As FilesDataTable
        Get
            Return Me.tableFiles
        End Get
    End Property
    
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Include() As IncludeDataTable
        Get
            Return Me.tableInclude
        End Get
    End Property
    
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property File() As FileDataTable
        Get
            Return Me.tableFile
        End Get
    End Property
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        Me.ReadXml(reader, System.Data.XmlReadMode.IgnoreSchema)
    End Sub
    
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    Private Sub InitClass()
        Me.DataSetName = "VisualStudioProject"
        Me.Namespace = "http://tempuri.org/vbproj.xsd"
        Me.tableVisualBasic = New VisualBasicDataTable
        Me.Tables.Add(Me.tableVisualBasic)
        Me.tableBuild = New BuildDataTable
        Me.Tables.Add(Me.tableBuild)
        Me.tableSettings = New SettingsDataTable
        Me.Tables.Add(Me.tableSettings)
        Me.tableConfig = New ConfigDataTable
        Me.Tables.Add(Me.tableConfig)
        Me.tableReferences = New ReferencesDataTable
        Me.Tables.Add(Me.tableReferences)
        Me.tableReference = New ReferenceDataTable
        Me.Tables.Add(Me.tableReference)
        Me.table_Imports = New _ImportsDataTable
        Me.Tables.Add(Me.table_Imports)
        Me.tableImport = New ImportDataTable
        Me.Tables.Add(Me.tableImport)
        Me.tableFiles = New FilesDataTable
        Me.Tables.Add(Me.tableFiles)
        Me.tableInclude = New IncludeDataTable
        Me.Tables.Add(Me.tableInclude)
        Me.tableFile = New FileDataTable
        Me.Tables.Add(Me.tableFile)
        Me.tableBuild.Constraints.Add(New System.Data.ForeignKeyConstraint("VisualBasic_Build", New System.Data.DataColumn() {Me.tableVisualBasic.VisualBasic_IdColumn}, New System.Data.DataColumn() {Me.tableBuild.VisualBasic_IdColumn}))
        Me.tableSettings.Constraints.Add(New System.Data.ForeignKeyConstraint("Build_Settings", New System.Data.DataColumn() {Me.tableBuild.Build_IdColumn}, New System.Data.DataColumn() {Me.tableSettings.Build_IdColumn}))
        Me.tableConfig.Constraints.Add(New System.Data.ForeignKeyConstraint("Settings_Config", New System.Data.DataColumn() {Me.tableSettings.Settings_IdColumn}, New System.Data.DataColumn() {Me.tableConfig.Settings_IdColumn}))
        Me.tableReferences.Constraints.Add(New System.Data.ForeignKeyConstraint("Build_References", New System.Data.DataColumn() {Me.tableBuild.Build_IdColumn}, New System.Data.DataColumn() {Me.tableReferences.Build_IdColumn}))
        Me.tableReference.Constraints.Add(New System.Data.ForeignKeyConstraint("References_Reference", New System.Data.DataColumn() {Me.tableReferences.References_IdColumn}, New System.Data.DataColumn() {Me.tableReference.References_IdColumn}))
        Me.table_Imports.Constraints.Add(New System.Data.ForeignKeyConstraint("Build_Imports", New System.Data.DataColumn() {Me.tableBuild.Build_IdColumn}, New System.Data.DataColumn() {Me.table_Imports.Build_IdColumn}))
        Me.tableImport.Constraints.Add(New System.Data.ForeignKeyConstraint("Imports_Import", New System.Data.DataColumn() {Me.table_Imports.Imports_IdColumn}, New System.Data.DataColumn() {Me.tableImport.Imports_IdColumn}))
        Me.tableFiles.Constraints.Add(New System.Data.ForeignKeyConstraint("VisualBasic_Files", New System.Data.DataColumn() {Me.tableVisualBasic.VisualBasic_IdColumn}, New System.Data.DataColumn() {Me.tableFiles.VisualBasic_IdColumn}))
        Me.tableInclude.Constraints.Add(New System.Data.ForeignKeyConstraint("Files_Include", New System.Data.DataColumn() {Me.tableFiles.Files_IdColumn}, New System.Data.DataColumn() {Me.tableInclude.Files_IdColumn}))
        Me.tableFile.Constraints.Add(New System.Data.ForeignKeyConstraint("Include_File", New System.Data.DataColumn() {Me.tableInclude.Include_IdColumn}, New System.Data.DataColumn() {Me.tableFile.Include_IdColumn}))
        Me.relationSettings_Config = New System.Data.DataRelation("Settings_Config", New System.Data.DataColumn() {Me.tableSettings.Settings_IdColumn}, New System.Data.DataColumn() {Me.tableConfig.Settings_IdColumn}, false)
        Me.relationSettings_Config.Nested = true
        Me.Relations.Add(Me.relationSettings_Config)
        Me.relationReferences_Reference = New System.Data.DataRelation("References_Reference", New System.Data.DataColumn() {Me.tableReferences.References_IdColumn}, New System.Data.DataColumn() {Me.tableReference.References_IdColumn}, false)
        Me.relationReferences_Reference.Nested = true
        Me.Relations.Add(Me.relationReferences_Reference)
        Me.relationImports_Import = New System.Data.DataRelation("Imports_Import", New System.Data.DataColumn() {Me.table_Imports.Imports_IdColumn}, New System.Data.DataColumn() {Me.tableImport.Imports_IdColumn}, false)
        Me.relationImports_Import.Nested = true
        Me.Relations.Add(Me.relationImports_Import)
        Me.relationBuild_Settings = New System.Data.DataRelation("Build_Settings", New System.Data.DataColumn() {Me.tableBuild.Build_IdColumn}, New System.Data.DataColumn() {Me.tableSettings.Build_IdColumn}, false)
        Me.relationBuild_Settings.Nested = true
        Me.Relations.Add(Me.relationBuild_Settings)
        Me.relationBuild_References = New System.Data.DataRelation("Build_References", New System.Data.DataColumn() {Me.tableBuild.Build_IdColumn}, New System.Data.DataColumn() {Me.tableReferences.Build_IdColumn}, false)
        Me.relationBuild_References.Nested = true
        Me.Relations.Add(Me.relationBuild_References)
        Me.relationBuild_Imports = New System.Data.DataRelation("Build_Imports", New System.Data.DataColumn() {Me.tableBuild.Build_IdColumn}, New System.Data.DataColumn() {Me.table_Imports.Build_IdColumn}, false)
        Me.relationBuild_Imports.Nested = true
        Me.Relations.Add(Me.relationBuild_Imports)
        Me.relationInclude_File = New System.Data.DataRelation("Include_File", New System.Data.DataColumn() {Me.tableInclude.Include_IdColumn}, New System.Data.DataColumn() {Me.tableFile.Include_IdColumn}, false)
        Me.relationInclude_File.Nested = true
        Me.Relations.Add(Me.relationInclude_File)
        Me.relationFiles_Include = New System.Data.DataRelation("Files_Include", New System.Data.DataColumn() {Me.tableFiles.Files_IdColumn}, New System.Data.DataColumn() {Me.tableInclude.Files_IdColumn}, false)
        Me.relationFiles_Include.Nested = true
        Me.Relations.Add(Me.relationFiles_Include)
        Me.relationVisualBasic_Build = New System.Data.DataRelation("VisualBasic_Build", New System.Data.DataColumn() {Me.tableVisualBasic.VisualBasic_IdColumn}, New System.Data.DataColumn() {Me.tableBuild.VisualBasic_IdColumn}, false)
        Me.relationVisualBasic_Build.Nested = true
        Me.Relations.Add(Me.relationVisualBasic_Build)
        Me.relationVisualBasic_Files = New System.Data.DataRelation("VisualBasic_Files", New System.Data.DataColumn() {Me.tableVisualBasic.VisualBasic_IdColumn}, New System.Data.DataColumn() {Me.tableFiles.VisualBasic_IdColumn}, false)
        Me.relationVisualBasic_Files.Nested = true
        Me.Relations.Add(Me.relationVisualBasic_Files)
    End Sub
    
    Private Function ShouldSerializeVisualBasic() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeBuild() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeSettings() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeConfig() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeReferences() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeReference() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerialize_Imports() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeImport() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeFiles() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeInclude() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeFile() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class VisualBasicDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        Public Event VisualBasicRowChanged As VisualBasicRowChangeEventHandler
        
        Public Event VisualBasicRowChanging As VisualBasicRowChangeEventHandler
        
        Public Event VisualBasicRowDeleted As VisualBasicRowChangeEventHandler
        
        Public Event VisualBasicRowDeleting As VisualBasicRowChangeEventHandler
        
        Private columnVisualBasic_Id As System.Data.DataColumn
        
        Private columnProjectType As System.Data.DataColumn
        
        Private columnProductVersion As System.Data.DataColumn
        
        Private columnSchemaVersion As System.Data.DataColumn
        
        Private columnProjectGuid As System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("VisualBasic")
            Me.InitClass
        End Sub
        
        <System.ComponentModel.BrowsableAttribute(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property VisualBasic_IdColumn() As System.Data.DataColumn
            Get
                Return Me.columnVisualBasic_Id
            End Get
        End Property
        
        Friend ReadOnly Property ProjectTypeColumn() As System.Data.DataColumn
            Get
                Return Me.columnProjectType
            End Get
        End Property
        
        Friend ReadOnly Property ProductVersionColumn() As System.Data.DataColumn
            Get
                Return Me.columnProductVersion
            End Get
        End Property
        
        Friend ReadOnly Property SchemaVersionColumn() As System.Data.DataColumn
            Get
                Return Me.columnSchemaVersion
            End Get
        End Property
        
        Friend ReadOnly Property ProjectGuidColumn() As System.Data.DataColumn
            Get
                Return Me.columnProjectGuid
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As VisualBasicRow
            Get
                Return CType(Me.Rows(index),VisualBasicRow)
            End Get
        End Property
        
        Public Overloads Sub AddVisualBasicRow(ByVal row As VisualBasicRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddVisualBasicRow(ByVal ProjectType As String, ByVal ProductVersion As String, ByVal SchemaVersion As String, ByVal ProjectGuid As String) As VisualBasicRow
            Dim rowVisualBasicRow As VisualBasicRow = CType(Me.NewRow,VisualBasicRow)
            rowVisualBasicRow.ItemArray = New Object() {Nothing, ProjectType, ProductVersion, SchemaVersion, ProjectGuid}
            Me.Rows.Add(rowVisualBasicRow)
            Return rowVisualBasicRow
        End Function
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Private Sub InitClass()
            Me.columnVisualBasic_Id = New System.Data.DataColumn("VisualBasic_Id", GetType(Integer), "", System.Data.MappingType.Hidden)
            Me.columnVisualBasic_Id.AutoIncrement = true
            Me.columnVisualBasic_Id.AllowDBNull = false
            Me.columnVisualBasic_Id.Unique = true
            Me.Columns.Add(Me.columnVisualBasic_Id)
            Me.columnProjectType = New System.Data.DataColumn("ProjectType", GetType(String), "", System.Data.MappingType.Attribute)
            Me.Columns.Add(Me.columnProjectType)
            Me.columnProductVersion = New System.Data.DataColumn("ProductVersion", GetType(String), "", System.Data.MappingType.Attribute)
            Me.Columns.Add(Me.columnProductVersion)
            Me.columnSchemaVersion = New System.Data.DataColumn("SchemaVersion", GetType(String), "", System.Data.MappingType.Attribute)
            Me.Columns.Add(Me.columnSchemaVersion)
            Me.columnProjectGuid = New System.Data.DataColumn("ProjectGuid", GetType(String), "", System.Data.MappingType.Attribute)
            Me.Columns.Add(Me.columnProjectGuid)
            Me.PrimaryKey = New System.Data.DataColumn() {Me.columnVisualBasic_Id}
        End Sub
        
        Public Function NewVisualBasicRow() As VisualBasicRow
            Return CType(Me.NewRow,VisualBasicRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New VisualBasicRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(VisualBasicRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VisualBasicRowChanged(Me, New VisualBasicRowChangeEvent(CType(e.Row,VisualBasicRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VisualBasicRowChanging(Me, New VisualBasicRowChangeEvent(CType(e.Row,VisualBasicRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VisualBasicRowDeleted(Me, New VisualBasicRowChangeEvent(CType(e.Row,VisualBasicRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VisualBasicRowDeleting(Me, New VisualBasicRowChangeEvent(CType(e.Row,VisualBasicRow), e.Action))
        End Sub
        
        Public Sub RemoveVisualBasicRow(ByVal row As VisualBasicRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class VisualBasicRow
        Inherits System.Data.DataRow
        
        Private tableVisualBasic As VisualBasicDataTable
        
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVisualBasic = CType(Me.Table,VisualBasicDataTable)
        End Sub
        
        Public Property ProjectType() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisualBasic.ProjectTypeColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisualBasic.ProjectTypeColumn) = value
            End Set
        End Property
        
        Public Property ProductVersion() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisualBasic.ProductVersionColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisualBasic.ProductVersionColumn) = value
            End Set
        End Property
        
        Public Property SchemaVersion() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisualBasic.SchemaVersionColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisualBasic.SchemaVersionColumn) = value
            End Set
        End Property
        
        Public Property ProjectGuid() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisualBasic.ProjectGuidColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisualBasic.ProjectGuidColumn) = value
            End Set
        End Property
        
        Public Function IsProjectTypeNull() As Boolean
            Return Me.IsNull(Me.tableVisualBasic.ProjectTypeColumn)
        End Function
        
        Public Sub SetProjectTypeNull()
            Me(Me.tableVisualBasic.ProjectTypeColumn) = System.Convert.DBNull
        End Sub
        
        Public Function IsProductVersionNull() As Boolean
            Return Me.IsNull(Me.tableVisualBasic.ProductVersionColumn)
        End Function
        
        Public Sub SetProductVersionNull()
            Me(Me.tableVisualBasic.ProductVersionColumn) = System.Convert.DBNull
        End Sub
        
        Public Function IsSchemaVersionNull() As Boolean
            Return Me.IsNull(Me.tableVisualBasic.SchemaVersionColumn)
        End Function
        
        Public Sub SetSchemaVersionNull()
            Me(Me.tableVisualBasic.SchemaVersionColumn) = System.Convert.DBNull
        End Sub
        
        Public Function IsProjectGuidNull() As Boolean
            Return Me.IsNull(Me.tableVisualBasic.ProjectGuidColumn)
        End Function
        
        Public Sub SetProjectGuidNull()
            Me(Me.tableVisualBasic.ProjectGuidColumn) = System.Convert.DBNull
        End Sub
        
        Public Function GetBuildRows() As BuildRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("VisualBasic_Build")),BuildRow())
        End Function
        
        Public Function GetFilesRows() As FilesRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("VisualBasic_Files")),FilesRow())
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class VisualBasicRowChangeEvent
        Inherits System.EventArgs
        
        Private eventRow As VisualBasicRow
        
        Private eventAction As System.Data.DataRowAction
        
        Public Sub New(ByVal row As VisualBasicRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As VisualBasicRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class BuildDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        Public Event BuildRowChanging As BuildRowChangeEventHandler
        
        Public Event BuildRowDeleted As BuildRowChangeEventHandler
        
        Public Event BuildRowChanged As BuildRowChangeEventHandler
        
        Public Event BuildRowDeleting As BuildRowChangeEventHandler
        
        Private columnBuild_Id As System.Data.DataColumn
        
        Private columnVisualBasic_Id As System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Build")
            Me.InitClass
        End Sub
        
        <System.ComponentModel.BrowsableAttribute(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property Build_IdColumn() As System.Data.DataColumn
            Get
                Return Me.columnBuild_Id
            End Get
        End Property
        
        Friend ReadOnly Property VisualBasic_IdColumn() As System.Data.DataColumn
            Get
                Return Me.columnVisualBasic_Id
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As BuildRow
            Get
                Return CType(Me.Rows(index),BuildRow)
            End Get
        End Property
        
        Public Overloads Sub AddBuildRow(ByVal row As BuildRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddBuildRow(ByVal parentVisualBasicRowByVisualBasic_Build As VisualBasicRow) As BuildRow
            Dim rowBuildRow As BuildRow = CType(Me.NewRow,BuildRow)
            rowBuildRow.ItemArray = New Object() {Nothing, parentVisualBasicRowByVisualBasic_Build(0)}
            Me.Rows.Add(rowBuildRow)
            Return rowBuildRow
        End Function
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Private Sub InitClass()
            Me.columnBuild_Id = New System.Data.DataColumn("Build_Id", GetType(Integer), "", System.Data.MappingType.Hidden)
            Me.columnBuild_Id.AutoIncrement = true
            Me.columnBuild_Id.AllowDBNull = false
            Me.columnBuild_Id.Unique = true
            Me.Columns.Add(Me.columnBuild_Id)
            Me.columnVisualBasic_Id = New System.Data.DataColumn("VisualBasic_Id", GetType(Integer), "", System.Data.MappingType.Hidden)
            Me.Columns.Add(Me.columnVisualBasic_Id)
            Me.PrimaryKey = New System.Data.DataColumn() {Me.columnBuild_Id}
        End Sub
        
        Public Function NewBuildRow() As BuildRow
            Return CType(Me.NewRow,BuildRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New BuildRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(BuildRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BuildRowChanged(Me, New BuildRowChangeEvent(CType(e.Row,BuildRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BuildRowChanging(Me, New BuildRowChangeEvent(CType(e.Row,BuildRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BuildRowDeleted(Me, New BuildRowChangeEvent(CType(e.Row,BuildRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BuildRowDeleting(Me, New BuildRowChangeEvent(CType(e.Row,BuildRow), e.Action))
        End Sub
        
        Public Sub RemoveBuildRow(ByVal row As BuildRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BuildRow
        Inherits System.Data.DataRow
        
        Private tableBuild As BuildDataTable
        
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBuild = CType(Me.Table,BuildDataTable)
        End Sub
        
        Public Property VisualBasicRow() As VisualBasicRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("VisualBasic_Build")),VisualBasicRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("VisualBasic_Build"))
            End Set
        End Property
        
        Public Function GetSettingsRows() As SettingsRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Build_Settings")),SettingsRow())
        End Function
        
        Public Function GetReferencesRows() As ReferencesRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Build_References")),ReferencesRow())
        End Function
        
        Public Function GetImportsRows() As _ImportsRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Build_Imports")),_ImportsRow())
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class BuildRowChangeEvent
        Inherits System.EventArgs
        
        Private eventRow As BuildRow
        
        Private eventAction As System.Data.DataRowAction
        
        Public Sub New(ByVal row As BuildRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As BuildRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class SettingsDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        Public Event SettingsRowDeleting As SettingsRowChangeEventHandler
        
        Public Event SettingsRowDeleted As SettingsRowChangeEventHandler
        
        Public Event SettingsRowChanging As SettingsRowChangeEventHandler
        
        Public Event SettingsRowChanged As SettingsRowChangeEventHandler
        
        Private columnSettings_Id As System.Data.DataColumn
        
        Private columnApplicationIcon As System.Data.DataColumn
        
        Private columnAssemblyKeyContainerName As System.Data.DataColumn
        
        Private columnAssemblyName As System.Data.DataColumn
        
        Private columnAssemblyOriginatorKeyFile As System.Data.DataColumn
        
        Private columnAssemblyOriginatorKeyMode As System.Data.DataColumn
        
        Private columnDefaultClientScript As System.Data.DataColumn
        
        Private columnDefaultHTMLPageLayout As System.Data.DataColumn
        
        Private columnDefaultTargetSchema As System.Data.DataColumn
        
        Private columnDelaySign As System.Data.DataColumn
        
        Private columnOutputType As System.Data.DataColumn
        
        Private columnOptionCompare As System.Data.DataColumn
        
        Private columnOptionExplicit As System.Data.DataColumn
        
        Private columnOptionStrict As System.Data.DataColumn
        
        Private columnRootNamespace As System.Data.DataColumn
        
        Private columnStartupObject As System.Data.DataColumn
        
        Private columnBuild_Id As System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Settings")
            Me.InitClass
        End Sub
        
        <System.ComponentModel.BrowsableAttribute(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property Settings_IdColumn() As System.Data.DataColumn
            Get
                Return Me.columnSettings_Id
            End Get
        End Property
        
        Friend ReadOnly Property ApplicationIconColumn() As System.Data.DataColumn
            Get
                Return Me.columnApplicationIcon
            End Get
        End Property
        
        Friend ReadOnly Property AssemblyKeyContainerNameColumn() As System.Data.DataColumn
            Get
                Return Me.columnAssemblyKeyContainerName
            End Get
        End Property
        
        Friend ReadOnly Property AssemblyNameColumn() As System.Data.DataColumn
            Get
                Return Me.columnAssemblyName
            End Get
        End Property
        
        Friend ReadOnly Property AssemblyOriginatorKeyFileColumn() As System.Data.DataColumn
            Get
                Return Me.columnAssemblyOriginatorKeyFile
            End Get
        End Property
        
        Friend ReadOnly Property AssemblyOriginatorKeyModeColumn() As System.Data.DataColumn
            Get
                Return Me.columnAssemblyOriginatorKeyMode
            End Get
        End Property
        
        Friend ReadOnly Property DefaultClientScriptColumn() As System.Data.DataColumn
            Get
                Return Me.columnDefaultClientScript
            End Get
        End Property
        
        Friend ReadOnly Property DefaultHTMLPageLayoutColumn() As System.Data.DataColumn
            Get
                Return Me.columnDefaultHTMLPageLayout
            End Get
        End Property
        
        Friend ReadOnly Property DefaultTargetSchemaColumn() As System.Data.DataColumn
            Get
                Return Me.columnDefaultTargetSchema
            End Get
        End Property
        
        Friend ReadOnly Property DelaySignColumn() As System.Data.DataColumn
            Get
                Return Me.columnDelaySign
            End Get
        End Property
        
        Friend ReadOnly Property OutputTypeColumn() As System.Data.DataColumn
            Get
                Return Me.columnOutputType
            End Get
        End Property
        
        Friend ReadOnly Property OptionCompareColumn() As System.Data.DataColumn
            Get
                Return Me.columnOptionCompare
            End Get
        End Property
        
        Friend ReadOnly Property OptionExplicitColumn() As System.Data.DataColumn
            Get
                Return Me.columnOptionExplicit
            End Get
        End Property
        
        Friend ReadOnly Property OptionStrictColumn() As System.Data.DataColumn
            Get
                Return Me.columnOptionStrict
            End Get
        End Property
        
        Friend ReadOnly Property RootNamespaceColumn() As System.Data.DataColumn
            Get
                Return Me.columnRootNamespace
            End Get
        End Property
        
        Friend ReadOnly Property StartupObjectColumn() As System.Data.DataColumn
            Get
                Return Me.columnStartupObject
            End Get
        End Property
        
        Friend ReadOnly Property Build_IdColumn() As System.Data.DataColumn
            Get
                Return Me.columnBuild_Id
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As SettingsRow
            Get
                Return CType(Me.Rows(index),SettingsRow)
            End Get
        End Property
        
        Public Overloads Sub AddSettingsRow(ByVal row As SettingsRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddSettingsRow(ByVal ApplicationIcon As String, ByVal AssemblyKeyContainerName As String, ByVal AssemblyName As String, ByVal AssemblyOriginatorKeyFile As String, ByVal AssemblyOriginatorKeyMode As String, ByVal DefaultClientScript As String, ByVal DefaultHTMLPageLayout As String, ByVal DefaultTargetSchema As String, ByVal DelaySign As String, ByVal OutputType As String, ByVal OptionCompare As String, ByVal OptionExplicit As String, ByVal OptionStrict As String, ByVal RootNamespace As String, ByVal StartupObject As String, ByVal parentBuildRowByBuild_Settings As BuildRow) As SettingsRow
            Dim rowSettingsRow As SettingsRow = CType(Me.NewRow,SettingsRow)
            rowSettingsRow.ItemArray = New Object() {Nothing, ApplicationIcon, AssemblyKeyContainerName, AssemblyName, AssemblyOriginatorKeyFile, AssemblyOriginatorKeyMode, DefaultClientScript, DefaultHTMLPageLayout, DefaultTargetSchema, DelaySign, OutputType, OptionCompare, OptionExplicit, OptionStrict, RootNamespace, StartupObject, parentBuildRowByBuild_Settings(0)}
            Me.Rows.Add(rowSettingsRow)
            Return rowSettingsRow
        End Function
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Private Sub InitClass()
            Me.columnSettings_Id = New System.Data.DataColumn("Settings_Id", GetType(Integer), "", System.Data.MappingType.Hidden)
            Me.columnSettings_Id.AutoIncrement = true
            Me.columnSettings_Id.AllowDBNull = false
            Me.columnSettings_Id.Unique = true
            Me.Columns.Add(Me.columnSettings_Id)
            Me.columnApplicationIcon = New System.Data.DataColumn("ApplicationIcon", GetType(String), "", System.Data.MappingType.Attribute)
            Me.Columns.Add(Me.columnApplicationIcon)
            Me.columnAssemblyKeyContainerName = New System.Data.DataColumn("AssemblyKeyContainerName", GetType(String), "", System.Data.MappingType.Attribute)
            Me.Columns.Add(Me.columnAssemblyKeyContainerName)
            Me.columnAssemblyName = New System.Data.DataColumn("AssemblyName", GetType(String), "", System.Data.MappingType.Attribute)
            Me.Columns.Add(Me.columnAssemblyName)
            Me.columnAssemblyOriginatorKeyFile = New System.Data.DataColumn("AssemblyOriginatorKeyFile", GetType(String), "", System.Data.MappingType.Attribute)
            Me.Columns.Add(Me.columnAssemblyOriginatorKeyFile)
            Me.columnAssemblyOriginatorKeyMode = New System.Data.DataColumn("AssemblyOriginatorKeyMode", GetType(String), "", System.Data.MappingType.Attribute)
            Me.Columns.Add(Me.columnAssemblyOriginatorKeyMode)
            Me.columnDefaultClientScript = New System.Data.DataColumn("DefaultClientScript", GetType(String), "", System.Data.MappingType.Attribute)
            Me.Columns.Add(Me.columnDefaultClientScript)
            Me.columnDefaultHTMLPageLayout = New System.Data.DataColumn("DefaultHTMLPageLayout", GetType(String), "", System.Data.MappingType.Attribute)
            Me.Columns.Add(Me.columnDefaultHTMLPageLayout)
            Me.columnDefaultTargetSchema = New System.Data.DataColumn("DefaultTargetSchema", GetType(String), "", System.Data.MappingType.Attribute)
            Me.Columns.Add(Me.columnDefaultTargetSchema)
            Me.columnDelaySign = New System.Data.DataColumn("DelaySign", GetType(String), "", System.Data.MappingType.Attribute)
            Me.Columns.Add(Me.columnDelaySign)
            Me.columnOutputType = New System.Data.DataColumn("OutputType", GetType(String), "", System.Data.MappingType.Attribute)
            Me.Columns.Add(Me.columnOutputType)
            Me.columnOptionCompare = New System.Data.DataColumn("OptionCompare", GetType(String), "", System.Data.MappingType.Attribute)
            Me.Columns.Add(Me.columnOptionCompare)
            Me.columnOptionExplicit = New System.Data.DataColumn("OptionExplicit", GetType(String), "", System.Data.MappingType.Attribute)
            Me.Columns.Add(Me.columnOptionExplicit)
            Me.columnOptionStrict = New System.Data.DataColumn("OptionStrict", GetType(String), "", System.Data.MappingType.Attribute)
            Me.Columns.Add(Me.columnOptionStrict)
            Me.columnRootNamespace = New System.Data.DataColumn("RootNamespace", GetType(String), "", System.Data.MappingType.Attribute)
            Me.Columns.Add(Me.columnRootNamespace)
            Me.columnStartupObject = New System.Data.DataColumn("StartupObject", GetType(String), "", System.Data.MappingType.Attribute)
            Me.Columns.Add(Me.columnStartupObject)
            Me.columnBuild_Id = New System.Data.DataColumn("Build_Id", GetType(Integer), "", System.Data.MappingType.Hidden)
            Me.Columns.Add(Me.columnBuild_Id)
            Me.PrimaryKey = New System.Data.DataColumn() {Me.columnSettings_Id}
        End Sub
        
        Public Function NewSettingsRow() As SettingsRow
            Return CType(Me.NewRow,SettingsRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New SettingsRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(SettingsRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SettingsRowChanged(Me, New SettingsRowChangeEvent(CType(e.Row,SettingsRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SettingsRowChanging(Me, New SettingsRowChangeEvent(CType(e.Row,SettingsRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SettingsRowDeleted(Me, New SettingsRowChangeEvent(CType(e.Row,SettingsRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SettingsRowDeleting(Me, New SettingsRowChangeEvent(CType(e.Row,SettingsRow), e.Action))
        End Sub
        
        Public Sub RemoveSettingsRow(ByVal row As SettingsRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class SettingsRow
        Inherits System.Data.DataRow
        
        Private tableSettings As SettingsDataTable
        
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSettings = CType(Me.Table,SettingsDataTable)
        End Sub
        
        Public Property ApplicationIcon() As String
            Get
                Try 
                    Return CType(Me(Me.tableSettings.ApplicationIconColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.ApplicationIconColumn) = value
            End Set
        End Property
        
        Public Property AssemblyKeyContainerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSettings.AssemblyKeyContainerNameColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.AssemblyKeyContainerNameColumn) = value
            End Set
        End Property
        
        Public Property AssemblyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSettings.AssemblyNameColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.AssemblyNameColumn) = value
            End Set
        End Property
        
        Public Property AssemblyOriginatorKeyFile() As String
            Get
                Try 
                    Return CType(Me(Me.tableSettings.AssemblyOriginatorKeyFileColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.AssemblyOriginatorKeyFileColumn) = value
            End Set
        End Property
        
        Public Property AssemblyOriginatorKeyMode() As String
            Get
                Try 
                    Return CType(Me(Me.tableSettings.AssemblyOriginatorKeyModeColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.AssemblyOriginatorKeyModeColumn) = value
            End Set
        End Property
        
        Public Property DefaultClientScript() As String
            Get
                Try 
                    Return CType(Me(Me.tableSettings.DefaultClientScriptColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.DefaultClientScriptColumn) = value
            End Set
        End Property
        
        Public Property DefaultHTMLPageLayout() As String
            Get
                Try 
                    Return CType(Me(Me.tableSettings.DefaultHTMLPageLayoutColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.DefaultHTMLPageLayoutColumn) = value
            End Set
        End Property
        
        Public Property DefaultTargetSchema() As String
            Get
                Try 
                    Return CType(Me(Me.tableSettings.DefaultTargetSchemaColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.DefaultTargetSchemaColumn) = value
            End Set
        End Property
        
        Public Property DelaySign() As String
            Get
                Try 
                    Return CType(Me(Me.tableSettings.DelaySignColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.DelaySignColumn) = value
            End Set
        End Property
        
        Public Property OutputType() As String
            Get
                Try 
                    Return CType(Me(Me.tableSettings.OutputTypeColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.OutputTypeColumn) = value
            End Set
        End Property
        
        Public Property OptionCompare() As String
            Get
                Try 
                    Return CType(Me(Me.tableSettings.OptionCompareColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.OptionCompareColumn) = value
            End Set
        End Property
        
        Public Property OptionExplicit() As String
            Get
                Try 
                    Return CType(Me(Me.tableSettings.OptionExplicitColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.OptionExplicitColumn) = value
            End Set
        End Property
        
        Public Property OptionStrict() As String
            Get
                Try 
                    Return CType(Me(Me.tableSettings.OptionStrictColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.OptionStrictColumn) = value
            End Set
        End Property
        
        Public Property RootNamespace() As String
            Get
                Try 
                    Return CType(Me(Me.tableSettings.RootNamespaceColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.RootNamespaceColumn) = value
            End Set
        End Property
        
        Public Property StartupObject() As String
            Get
                Try 
                    Return CType(Me(Me.tableSettings.StartupObjectColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.StartupObjectColumn) = value
            End Set
        End Property
        
        Public Property BuildRow() As BuildRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Build_Settings")),BuildRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Build_Settings"))
            End Set
        End Property
        
        Public Function IsApplicationIconNull() As Boolean
            Return Me.IsNull(Me.tableSettings.ApplicationIconColumn)
        End Function
        
        Public Sub SetApplicationIconNull()
            Me(Me.tableSettings.ApplicationIconColumn) = System.Convert.DBNull
        End Sub
        
        Public Function IsAssemblyKeyContainerNameNull() As Boolean
            Return Me.IsNull(Me.tableSettings.AssemblyKeyContainerNameColumn)
        End Function
        
        Public Sub SetAssemblyKeyContainerNameNull()
            Me(Me.tableSettings.AssemblyKeyContainerNameColumn) = System.Convert.DBNull
        End Sub
        
        Public Function IsAssemblyNameNull() As Boolean
            Return Me.IsNull(Me.tableSettings.AssemblyNameColumn)
        End Function
        
        Public Sub SetAssemblyNameNull()
            Me(Me.tableSettings.AssemblyNameColumn) = System.Convert.DBNull
        End Sub
        
        Public Function IsAssemblyOriginatorKeyFileNull() As Boolean
            Return Me.IsNull(Me.tableSettings.AssemblyOriginatorKeyFileColumn)
        End Function
        
        Public Sub SetAssemblyOriginatorKeyFileNull()
            Me(Me.tableSettings.AssemblyOriginatorKeyFileColumn) = System.Convert.DBNull
        End Sub
        
        Public Function IsAssemblyOriginatorKeyModeNull() As Boolean
            Return Me.IsNull(Me.tableSettings.AssemblyOriginatorKeyModeColumn)
        End Function
        
        Public Sub SetAssemblyOriginatorKeyModeNull()
            Me(Me.tableSettings.AssemblyOriginatorKeyModeColumn) = System.Convert.DBNull
        End Sub
        
        Public Function IsDefaultClientScriptNull() As Boolean
            Return Me.IsNull(Me.tableSettings.DefaultClientScriptColumn)
        End Function
        
        Public Sub SetDefaultClientScriptNull()
            Me(Me.tableSettings.DefaultClientScriptColumn) = System.Convert.DBNull
        End Sub
        
        Public Function IsDefaultHTMLPageLayoutNull() As Boolean
            Return Me.IsNull(Me.tableSettings.DefaultHTMLPageLayoutColumn)
        End Function
        
        Public Sub SetDefaultHTMLPageLayoutNull()
            Me(Me.tableSettings.DefaultHTMLPageLayoutColumn) = System.Convert.DBNull
        End Sub
        
        Public Function IsDefaultTargetSchemaNull() As Boolean
            Return Me.IsNull(Me.tableSettings.DefaultTargetSchemaColumn)
        End Function
        
        Public Sub SetDefaultTargetSchemaNull()
            Me(Me.tableSettings.DefaultTargetSchemaColumn) = System.Convert.DBNull
        End Sub
        
        Public Function IsDelaySignNull() As Boolean
            Return Me.IsNull(Me.tableSettings.DelaySignColumn)
        End Function
        
        Public Sub SetDelaySignNull()
            Me(Me.tableSettings.DelaySignColumn) = System.Convert.DBNull
        End Sub
        
        Public Function IsOutputTypeNull() As Boolean
            Return Me.IsNull(Me.tableSettings.OutputTypeColumn)
        End Function
        
        Public Sub SetOutputTypeNull()
            Me(Me.tableSettings.OutputTypeColumn) = System.Convert.DBNull
        End Sub
        
        Public Function IsOptionCompareNull() As Boolean
            Return Me.IsNull(Me.tableSettings.OptionCompareColumn)
        End Function
        
        Public Sub SetOptionCompareNull()
            Me(Me.tableSettings.OptionCompareColumn) = System.Convert.DBNull
        End Sub
        
        Public Function IsOptionExplicitNull() As Boolean
            Return Me.IsNull(Me.tableSettings.OptionExplicitColumn)
        End Function
        
        Public Sub SetOptionExplicitNull()
            Me(Me.tableSettings.OptionExplicitColumn) = System.Convert.DBNull
        End Sub
        
        Public Function IsOptionStrictNull() As Boolean
            Return Me.IsNull(Me.tableSettings.OptionStrictColumn)
        End Function
        
        Public Sub SetOptionStrictNull()
            Me(Me.tableSettings.OptionStrictColumn) = System.Convert.DBNull
        End Sub
        
        Public Function IsRootNamespaceNull() As Boolean
            Return Me.IsNull(Me.tableSettings.RootNamespaceColumn)
        End Function
        
        Public Sub SetRootNamespaceNull()
            Me(Me.tableSettings.RootNamespaceColumn) = System.Convert.DBNull
        End Sub
        
        Public Function IsStartupObjectNull() As Boolean
            Return Me.IsNull(Me.tableSettings.StartupObjectColumn)
        End Function
        
        Public Sub SetStartupObjectNull()
            Me(Me.tableSettings.StartupObjectColumn) = System.Convert.DBNull
        End Sub
        
        Public Function GetConfigRows() As ConfigRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Settings_Config")),ConfigRow())
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class SettingsRowChangeEvent
        Inherits System.EventArgs
        
        Private eventRow As SettingsRow
        
        Private eventAction As System.Data.DataRowAction
        
        Public Sub New(ByVal row As SettingsRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As SettingsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class ConfigDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        Public Event ConfigRowChanging As ConfigRowChangeEventHandler
        
        Public Event ConfigRowDeleted As ConfigRowChangeEventHandler
        
        Public Event ConfigRowDeleting As ConfigRowChangeEventHandler
        
        Public Event ConfigRowChanged As ConfigRowChangeEventHandler
        
        Private columnName As System.Data.DataColumn
        
        Private columnBaseAddress As System.Data.DataColumn
        
        Private columnConfigurationOverrideFile As System.Data.DataColumn
        
        Private columnDefineConstants As System.Data.DataColumn
        
        Private columnDefineDebug As System.Data.DataColumn
        
        Private columnDefineTrace As System.Data.DataColumn
        
        Private columnDebugSymbols As System.Data.DataColumn
        
        Private columnIncrementalBuild As System.Data.DataColumn
        
        Private columnOptimize As System.Data.DataColumn
        
        Private columnOutputPath As System.Data.DataColumn
        
        Private columnRegisterForComInterop As System.Data.DataColumn
        
        Private columnRemoveIntegerChecks As System.Data.DataColumn
        
        Private columnTreatWarningsAsErrors As System.Data.DataColumn
        
        Private columnWarningLevel As System.Data.DataColumn
        
        Private columnSettings_Id As System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Config")
            Me.InitClass
        End Sub
        
        <System.ComponentModel.BrowsableAttribute(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property NameColumn() As System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        Friend ReadOnly Property BaseAddressColumn() As System.Data.DataColumn
            Get
                Return Me.columnBaseAddress
            End Get
        End Property
        
        Friend ReadOnly Property ConfigurationOverrideFileColumn() As System.Data.DataColumn
            Get
                Return Me.columnConfigurationOverrideFile
            End Get
        End Property
        
        Friend ReadOnly Property DefineConstantsColumn() As System.Data.DataColumn
            Get
                Return Me.columnDefineConstants
            End Get
        End Property
        
        Friend ReadOnly Property DefineDebugColumn() As System.Data.DataColumn
            Get
                Return Me.columnDefineDebug
            End Get
        End Property
        
        Friend ReadOnly Property DefineTraceColumn() As System.Data.DataColumn
            Get
                Return Me.columnDefineTrace
            End Get
        End Property
        
        Friend ReadOnly Property DebugSymbolsColumn() As System.Data.DataColumn
            Get
                Return Me.columnDebugSymbols
            End Get
        End Property
        
        Friend ReadOnly Property IncrementalBuildColumn() As System.Data.DataColumn
            Get
                Return Me.columnIncrementalBuild
            End Get
        End Property
        
        Friend ReadOnly Property OptimizeColumn() As System.Data.DataColumn
            Get
                Return Me.columnOptimize
            End Get
        End Property
        
        Friend ReadOnly Property OutputPathColumn() As System.Data.DataColumn
            Get
                Return Me.columnOutputPath
            End Get
        End Property
        
        Friend ReadOnly Property RegisterForComInteropColumn() As System.Data.DataColumn
            Get
                Return Me.columnRegisterForComInterop
            End Get
        End Property
        
        Friend ReadOnly Property RemoveIntegerChecksColumn() As System.Data.DataColumn
            Get
                Return Me.columnRemoveIntegerChecks
            End Get
        End Property
        
        Friend ReadOnly Property TreatWarningsAsErrorsColumn() As System.Data.DataColumn
            Get
                Return Me.columnTreatWarningsAsErrors
            End Get
        End Property
        
        Friend ReadOnly Property WarningLevelColumn() As System.Data.DataColumn
            Get
                Return Me.columnWarningLevel
            End Get
        End Property
        
        Friend ReadOnly Property Settings_IdColumn() As System.Data.DataColumn
            Get
                Return Me.columnSettings_Id
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As ConfigRow
            Get
                Return CType(Me.Rows(index),ConfigRow)
            End Get
        End Property
        
        Public Overloads Sub AddConfigRow(ByVal row As ConfigRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddConfigRow(ByVal Name As String, ByVal BaseAddress As String, ByVal ConfigurationOverrideFile As String, ByVal DefineConstants As String, ByVal DefineDebug As String, ByVal DefineTrace As String, ByVal DebugSymbols As String, ByVal IncrementalBuild As String, ByVal Optimize As String, ByVal OutputPath As String, ByVal RegisterForComInterop As String, ByVal RemoveIntegerChecks As String, ByVal TreatWarningsAsErrors As String, ByVal WarningLevel As String, ByVal parentSettingsRowBySettings_Config As SettingsRow) As ConfigRow
            Dim rowConfigRow As ConfigRow = CType(Me.NewRow,ConfigRow)
            rowConfigRow.ItemArray = New Object() {Name, BaseAddress, ConfigurationOverrideFile, DefineConstants, DefineDebug, DefineTrace, DebugSymbols, IncrementalBuild, Optimize, OutputPath, RegisterForComInterop, RemoveIntegerChecks, TreatWarningsAsErrors, WarningLevel, parentSettingsRowBySettings_Config(0)}
            Me.Rows.Add(rowConfigRow)
            Return rowConfigRow
        End Function
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Private Sub InitClass()
            Me.columnName = New System.Data.DataColumn("Name", GetType(String), "", System.Data.MappingType.Attribute)
            Me.Columns.Add(Me.columnName)
            Me.columnBaseAddress = New System.Data.DataColumn("BaseAddress", GetType(String), "", System.Data.MappingType.Attribute)
            Me.Columns.Add(Me.columnBaseAddress)
            Me.columnConfigurationOverrideFile = New System.Data.DataColumn("ConfigurationOverrideFile", GetType(String), "", System.Data.MappingType.Attribute)
            Me.Columns.Add(Me.columnConfigurationOverrideFile)
            Me.columnDefineConstants = New System.Data.DataColumn("DefineConstants", GetType(String), "", System.Data.MappingType.Attribute)
            Me.Columns.Add(Me.columnDefineConstants)
            Me.columnDefineDebug = New System.Data.DataColumn("DefineDebug", GetType(String), "", System.Data.MappingType.Attribute)
            Me.Columns.Add(Me.columnDefineDebug)
            Me.columnDefineTrace = New System.Data.DataColumn("DefineTrace", GetType(String), "", System.Data.MappingType.Attribute)
            Me.Columns.Add(Me.columnDefineTrace)
            Me.columnDebugSymbols = New System.Data.DataColumn("DebugSymbols", GetType(String), "", System.Data.MappingType.Attribute)
            Me.Columns.Add(Me.columnDebugSymbols)
            Me.columnIncrementalBuild = New System.Data.DataColumn("IncrementalBuild", GetType(String), "", System.Data.MappingType.Attribute)
            Me.Columns.Add(Me.columnIncrementalBuild)
            Me.columnOptimize = New System.Data.DataColumn("Optimize", GetType(String), "", System.Data.MappingType.Attribute)
            Me.Columns.Add(Me.columnOptimize)
            Me.columnOutputPath = New System.Data.DataColumn("OutputPath", GetType(String), "", System.Data.MappingType.Attribute)
            Me.Columns.Add(Me.columnOutputPath)
            Me.columnRegisterForComInterop = New System.Data.DataColumn("RegisterForComInterop", GetType(String), "", System.Data.MappingType.Attribute)
            Me.Columns.Add(Me.columnRegisterForComInterop)
            Me.columnRemoveIntegerChecks = New System.Data.DataColumn("RemoveIntegerChecks", GetType(String), "", System.Data.MappingType.Attribute)
            Me.Columns.Add(Me.columnRemoveIntegerChecks)
            Me.columnTreatWarningsAsErrors = New System.Data.DataColumn("TreatWarningsAsErrors", GetType(String), "", System.Data.MappingType.Attribute)
            Me.Columns.Add(Me.columnTreatWarningsAsErrors)
            Me.columnWarningLevel = New System.Data.DataColumn("WarningLevel", GetType(String), "", System.Data.MappingType.Attribute)
            Me.Columns.Add(Me.columnWarningLevel)
            Me.columnSettings_Id = New System.Data.DataColumn("Settings_Id", GetType(Integer), "", System.Data.MappingType.Hidden)
            Me.Columns.Add(Me.columnSettings_Id)
        End Sub
        
        Public Function NewConfigRow() As ConfigRow
            Return CType(Me.NewRow,ConfigRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New ConfigRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(ConfigRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ConfigRowChanged(Me, New ConfigRowChangeEvent(CType(e.Row,ConfigRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ConfigRowChanging(Me, New ConfigRowChangeEvent(CType(e.Row,ConfigRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ConfigRowDeleted(Me, New ConfigRowChangeEvent(CType(e.Row,ConfigRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ConfigRowDeleting(Me, New ConfigRowChangeEvent(CType(e.Row,ConfigRow), e.Action))
        End Sub
        
        Public Sub RemoveConfigRow(ByVal row As ConfigRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ConfigRow
        Inherits System.Data.DataRow
        
        Private tableConfig As ConfigDataTable
        
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig = CType(Me.Table,ConfigDataTable)
        End Sub
        
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig.NameColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.NameColumn) = value
            End Set
        End Property
        
        Public Property BaseAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig.BaseAddressColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.BaseAddressColumn) = value
            End Set
        End Property
        
        Public Property ConfigurationOverrideFile() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig.ConfigurationOverrideFileColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.ConfigurationOverrideFileColumn) = value
            End Set
        End Property
        
        Public Property DefineConstants() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig.DefineConstantsColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.DefineConstantsColumn) = value
            End Set
        End Property
        
        Public Property DefineDebug() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig.DefineDebugColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.DefineDebugColumn) = value
            End Set
        End Property
        
        Public Property DefineTrace() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig.DefineTraceColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.DefineTraceColumn) = value
            End Set
        End Property
        
        Public Property DebugSymbols() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig.DebugSymbolsColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.DebugSymbolsColumn) = value
            End Set
        End Property
        
        Public Property IncrementalBuild() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig.IncrementalBuildColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.IncrementalBuildColumn) = value
            End Set
        End Property
        
        Public Property Optimize() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig.OptimizeColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.OptimizeColumn) = value
            End Set
        End Property
        
        Public Property OutputPath() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig.OutputPathColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.OutputPathColumn) = value
            End Set
        End Property
        
        Public Property RegisterForComInterop() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig.RegisterForComInteropColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.RegisterForComInteropColumn) = value
            End Set
        End Property
        
        Public Property RemoveIntegerChecks() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig.RemoveIntegerChecksColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.RemoveIntegerChecksColumn) = value
            End Set
        End Property
        
        Public Property TreatWarningsAsErrors() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig.TreatWarningsAsErrorsColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.TreatWarningsAsErrorsColumn) = value
            End Set
        End Property
        
        Public Property WarningLevel() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig.WarningLevelColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.WarningLevelColumn) = value
            End Set
        End Property
        
        Public Property SettingsRow() As SettingsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Settings_Config")),SettingsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Settings_Config"))
            End Set
        End Property
        
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableConfig.NameColumn)
        End Function
        
        Public Sub SetNameNull()
            Me(Me.tableConfig.NameColumn) = System.Convert.DBNull
        End Sub
        
        Public Function IsBaseAddressNull() As Boolean
            Return Me.IsNull(Me.tableConfig.BaseAddressColumn)
        End Function
        
        Public Sub SetBaseAddressNull()
            Me(Me.tableConfig.BaseAddressColumn) = System.Convert.DBNull
        End Sub
        
        Public Function IsConfigurationOverrideFileNull() As Boolean
            Return Me.IsNull(Me.tableConfig.ConfigurationOverrideFileColumn)
        End Function
        
        Public Sub SetConfigurationOverrideFileNull()
            Me(Me.tableConfig.ConfigurationOverrideFileColumn) = System.Convert.DBNull
        End Sub
        
        Public Function IsDefineConstantsNull() As Boolean
            Return Me.IsNull(Me.tableConfig.DefineConstantsColumn)
        End Function
        
        Public Sub SetDefineConstantsNull()
            Me(Me.tableConfig.DefineConstantsColumn) = System.Convert.DBNull
        End Sub
        
        Public Function IsDefineDebugNull() As Boolean
            Return Me.IsNull(Me.tableConfig.DefineDebugColumn)
        End Function
        
        Public Sub SetDefineDebugNull()
            Me(Me.tableConfig.DefineDebugColumn) = System.Convert.DBNull
        End Sub
        
        Public Function IsDefineTraceNull() As Boolean
            Return Me.IsNull(Me.tableConfig.DefineTraceColumn)
        End Function
        
        Public Sub SetDefineTraceNull()
            Me(Me.tableConfig.DefineTraceColumn) = System.Convert.DBNull
        End Sub
        
        Public Function IsDebugSymbolsNull() As Boolean
            Return Me.IsNull(Me.tableConfig.DebugSymbolsColumn)
        End Function
        
        Public Sub SetDebugSymbolsNull()
            Me(Me.tableConfig.DebugSymbolsColumn) = System.Convert.DBNull
        End Sub
        
        Public Function IsIncrementalBuildNull() As Boolean
            Return Me.IsNull(Me.tableConfig.IncrementalBuildColumn)
        End Function
        
        Public Sub SetIncrementalBuildNull()
            Me(Me.tableConfig.IncrementalBuildColumn) = System.Convert.DBNull
        End Sub
        
        Public Function IsOptimizeNull() As Boolean
            Return Me.IsNull(Me.tableConfig.OptimizeColumn)
        End Function
        
        Public Sub SetOptimizeNull()
            Me(Me.tableConfig.OptimizeColumn) = System.Convert.DBNull
        End Sub
        
        Public Function IsOutputPathNull() As Boolean
            Return Me.IsNull(Me.tableConfig.OutputPathColumn)
        End Function
        
        Public Sub SetOutputPathNull()
            Me(Me.tableConfig.OutputPathColumn) = System.Convert.DBNull
        End Sub
        
        Public Function IsRegisterForComInteropNull() As Boolean
            Return Me.IsNull(Me.tableConfig.RegisterForComInteropColumn)
        End Function
        
        Public Sub SetRegisterForComInteropNull()
            Me(Me.tableConfig.RegisterForComInteropColumn) = System.Convert.DBNull
        End Sub
        
        Public Function IsRemoveIntegerChecksNull() As Boolean
            Return Me.IsNull(Me.tableConfig.RemoveIntegerChecksColumn)
        End Function
        
        Public Sub SetRemoveIntegerChecksNull()
            Me(Me.tableConfig.RemoveIntegerChecksColumn) = System.Convert.DBNull
        End Sub
        
        Public Function IsTreatWarningsAsErrorsNull() As Boolean
            Return Me.IsNull(Me.tableConfig.TreatWarningsAsErrorsColumn)
        End Function
        
        Public Sub SetTreatWarningsAsErrorsNull()
            Me(Me.tableConfig.TreatWarningsAsErrorsColumn) = System.Convert.DBNull
        End Sub
        
        Public Function IsWarningLevelNull() As Boolean
            Return Me.IsNull(Me.tableConfig.WarningLevelColumn)
        End Function
        
        Public Sub SetWarningLevelNull()
            Me(Me.tableConfig.WarningLevelColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class ConfigRowChangeEvent
        Inherits System.EventArgs
        
        Private eventRow As ConfigRow
        
        Private eventAction As System.Data.DataRowAction
        
        Public Sub New(ByVal row As ConfigRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As ConfigRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class ReferencesDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        Public Event ReferencesRowChanged As ReferencesRowChangeEventHandler
        
        Public Event ReferencesRowDeleting As ReferencesRowChangeEventHandler
        
        Public Event ReferencesRowChanging As ReferencesRowChangeEventHandler
        
        Public Event ReferencesRowDeleted As ReferencesRowChangeEventHandler
        
        Private columnReferences_Id As System.Data.DataColumn
        
        Private columnBuild_Id As System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("References")
            Me.InitClass
        End Sub
        
        <System.ComponentModel.BrowsableAttribute(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property References_IdColumn() As System.Data.DataColumn
            Get
                Return Me.columnReferences_Id
            End Get
        End Property
        
        Friend ReadOnly Property Build_IdColumn() As System.Data.DataColumn
            Get
                Return Me.columnBuild_Id
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As ReferencesRow
            Get
                Return CType(Me.Rows(index),ReferencesRow)
            End Get
        End Property
        
        Public Overloads Sub AddReferencesRow(ByVal row As ReferencesRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddReferencesRow(ByVal parentBuildRowByBuild_References As BuildRow) As ReferencesRow
            Dim rowReferencesRow As ReferencesRow = CType(Me.NewRow,ReferencesRow)
            rowReferencesRow.ItemArray = New Object() {Nothing, parentBuildRowByBuild_References(0)}
            Me.Rows.Add(rowReferencesRow)
            Return rowReferencesRow
        End Function
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Private Sub InitClass()
            Me.columnReferences_Id = New System.Data.DataColumn("References_Id", GetType(Integer), "", System.Data.MappingType.Hidden)
            Me.columnReferences_Id.AutoIncrement = true
            Me.columnReferences_Id.AllowDBNull = false
            Me.columnReferences_Id.Unique = true
            Me.Columns.Add(Me.columnReferences_Id)
            Me.columnBuild_Id = New System.Data.DataColumn("Build_Id", GetType(Integer), "", System.Data.MappingType.Hidden)
            Me.Columns.Add(Me.columnBuild_Id)
            Me.PrimaryKey = New System.Data.DataColumn() {Me.columnReferences_Id}
        End Sub
        
        Public Function NewReferencesRow() As ReferencesRow
            Return CType(Me.NewRow,ReferencesRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New ReferencesRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(ReferencesRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ReferencesRowChanged(Me, New ReferencesRowChangeEvent(CType(e.Row,ReferencesRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ReferencesRowChanging(Me, New ReferencesRowChangeEvent(CType(e.Row,ReferencesRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ReferencesRowDeleted(Me, New ReferencesRowChangeEvent(CType(e.Row,ReferencesRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ReferencesRowDeleting(Me, New ReferencesRowChangeEvent(CType(e.Row,ReferencesRow), e.Action))
        End Sub
        
        Public Sub RemoveReferencesRow(ByVal row As ReferencesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ReferencesRow
        Inherits System.Data.DataRow
        
        Private tableReferences As ReferencesDataTable
        
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReferences = CType(Me.Table,ReferencesDataTable)
        End Sub
        
        Public Property BuildRow() As BuildRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Build_References")),BuildRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Build_References"))
            End Set
        End Property
        
        Public Function GetReferenceRows() As ReferenceRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("References_Reference")),ReferenceRow())
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class ReferencesRowChangeEvent
        Inherits System.EventArgs
        
        Private eventRow As ReferencesRow
        
        Private eventAction As System.Data.DataRowAction
        
        Public Sub New(ByVal row As ReferencesRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As ReferencesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class ReferenceDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        Public Event ReferenceRowDeleted As ReferenceRowChangeEventHandler
        
        Public Event ReferenceRowChanging As ReferenceRowChangeEventHandler
        
        Public Event ReferenceRowChanged As ReferenceRowChangeEventHandler
        
        Public Event ReferenceRowDeleting As ReferenceRowChangeEventHandler
        
        Private columnName As System.Data.DataColumn
        
        Private columnAssemblyName As System.Data.DataColumn
        
        Private columnReferences_Id As System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Reference")
            Me.InitClass
        End Sub
        
        <System.ComponentModel.BrowsableAttribute(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property NameColumn() As System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        Friend ReadOnly Property AssemblyNameColumn() As System.Data.DataColumn
            Get
                Return Me.columnAssemblyName
            End Get
        End Property
        
        Friend ReadOnly Property References_IdColumn() As System.Data.DataColumn
            Get
                Return Me.columnReferences_Id
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As ReferenceRow
            Get
                Return CType(Me.Rows(index),ReferenceRow)
            End Get
        End Property
        
        Public Overloads Sub AddReferenceRow(ByVal row As ReferenceRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddReferenceRow(ByVal Name As String, ByVal AssemblyName As String, ByVal parentReferencesRowByReferences_Reference As ReferencesRow) As ReferenceRow
            Dim rowReferenceRow As ReferenceRow = CType(Me.NewRow,ReferenceRow)
            rowReferenceRow.ItemArray = New Object() {Name, AssemblyName, parentReferencesRowByReferences_Reference(0)}
            Me.Rows.Add(rowReferenceRow)
            Return rowReferenceRow
        End Function
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Private Sub InitClass()
            Me.columnName = New System.Data.DataColumn("Name", GetType(String), "", System.Data.MappingType.Attribute)
            Me.Columns.Add(Me.columnName)
            Me.columnAssemblyName = New System.Data.DataColumn("AssemblyName", GetType(String), "", System.Data.MappingType.Attribute)
            Me.Columns.Add(Me.columnAssemblyName)
            Me.columnReferences_Id = New System.Data.DataColumn("References_Id", GetType(Integer), "", System.Data.MappingType.Hidden)
            Me.Columns.Add(Me.columnReferences_Id)
        End Sub
        
        Public Function NewReferenceRow() As ReferenceRow
            Return CType(Me.NewRow,ReferenceRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New ReferenceRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(ReferenceRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ReferenceRowChanged(Me, New ReferenceRowChangeEvent(CType(e.Row,ReferenceRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ReferenceRowChanging(Me, New ReferenceRowChangeEvent(CType(e.Row,ReferenceRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ReferenceRowDeleted(Me, New ReferenceRowChangeEvent(CType(e.Row,ReferenceRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ReferenceRowDeleting(Me, New ReferenceRowChangeEvent(CType(e.Row,ReferenceRow), e.Action))
        End Sub
        
        Public Sub RemoveReferenceRow(ByVal row As ReferenceRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ReferenceRow
        Inherits System.Data.DataRow
        
        Private tableReference As ReferenceDataTable
        
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReference = CType(Me.Table,ReferenceDataTable)
        End Sub
        
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableReference.NameColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReference.NameColumn) = value
            End Set
        End Property
        
        Public Property AssemblyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableReference.AssemblyNameColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReference.AssemblyNameColumn) = value
            End Set
        End Property
        
        Public Property ReferencesRow() As ReferencesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("References_Reference")),ReferencesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("References_Reference"))
            End Set
        End Property
        
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableReference.NameColumn)
        End Function
        
        Public Sub SetNameNull()
            Me(Me.tableReference.NameColumn) = System.Convert.DBNull
        End Sub
        
        Public Function IsAssemblyNameNull() As Boolean
            Return Me.IsNull(Me.tableReference.AssemblyNameColumn)
        End Function
        
        Public Sub SetAssemblyNameNull()
            Me(Me.tableReference.AssemblyNameColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class ReferenceRowChangeEvent
        Inherits System.EventArgs
        
        Private eventRow As ReferenceRow
        
        Private eventAction As System.Data.DataRowAction
        
        Public Sub New(ByVal row As ReferenceRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As ReferenceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class _ImportsDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        Public Event _ImportsRowChanged As _ImportsRowChangeEventHandler
        
        Public Event _ImportsRowChanging As _ImportsRowChangeEventHandler
        
        Public Event _ImportsRowDeleted As _ImportsRowChangeEventHandler
        
        Public Event _ImportsRowDeleting As _ImportsRowChangeEventHandler
        
        Private columnImports_Id As System.Data.DataColumn
        
        Private columnBuild_Id As System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Imports")
            Me.InitClass
        End Sub
        
        <System.ComponentModel.BrowsableAttribute(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property Imports_IdColumn() As System.Data.DataColumn
            Get
                Return Me.columnImports_Id
            End Get
        End Property
        
        Friend ReadOnly Property Build_IdColumn() As System.Data.DataColumn
            Get
                Return Me.columnBuild_Id
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As _ImportsRow
            Get
                Return CType(Me.Rows(index),_ImportsRow)
            End Get
        End Property
        
        Public Overloads Sub Add_ImportsRow(ByVal row As _ImportsRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function Add_ImportsRow(ByVal parentBuildRowByBuild_Imports As BuildRow) As _ImportsRow
            Dim row_ImportsRow As _ImportsRow = CType(Me.NewRow,_ImportsRow)
            row_ImportsRow.ItemArray = New Object() {Nothing, parentBuildRowByBuild_Imports(0)}
            Me.Rows.Add(row_ImportsRow)
            Return row_ImportsRow
        End Function
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Private Sub InitClass()
            Me.columnImports_Id = New System.Data.DataColumn("Imports_Id", GetType(Integer), "", System.Data.MappingType.Hidden)
            Me.columnImports_Id.AutoIncrement = true
            Me.columnImports_Id.AllowDBNull = false
            Me.columnImports_Id.Unique = true
            Me.Columns.Add(Me.columnImports_Id)
            Me.columnBuild_Id = New System.Data.DataColumn("Build_Id", GetType(Integer), "", System.Data.MappingType.Hidden)
            Me.Columns.Add(Me.columnBuild_Id)
            Me.PrimaryKey = New System.Data.DataColumn() {Me.columnImports_Id}
        End Sub
        
        Public Function New_ImportsRow() As _ImportsRow
            Return CType(Me.NewRow,_ImportsRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _ImportsRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_ImportsRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent _ImportsRowChanged(Me, New _ImportsRowChangeEvent(CType(e.Row,_ImportsRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent _ImportsRowChanging(Me, New _ImportsRowChangeEvent(CType(e.Row,_ImportsRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent _ImportsRowDeleted(Me, New _ImportsRowChangeEvent(CType(e.Row,_ImportsRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent _ImportsRowDeleting(Me, New _ImportsRowChangeEvent(CType(e.Row,_ImportsRow), e.Action))
        End Sub
        
        Public Sub Remove_ImportsRow(ByVal row As _ImportsRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _ImportsRow
        Inherits System.Data.DataRow
        
        Private table_Imports As _ImportsDataTable
        
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_Imports = CType(Me.Table,_ImportsDataTable)
        End Sub
        
        Public Property BuildRow() As BuildRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Build_Imports")),BuildRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Build_Imports"))
            End Set
        End Property
        
        Public Function GetImportRows() As ImportRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Imports_Import")),ImportRow())
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class _ImportsRowChangeEvent
        Inherits System.EventArgs
        
        Private eventRow As _ImportsRow
        
        Private eventAction As System.Data.DataRowAction
        
        Public Sub New(ByVal row As _ImportsRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As _ImportsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class ImportDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        Public Event ImportRowDeleting As ImportRowChangeEventHandler
        
        Public Event ImportRowChanging As ImportRowChangeEventHandler
        
        Public Event ImportRowChanged As ImportRowChangeEventHandler
        
        Public Event ImportRowDeleted As ImportRowChangeEventHandler
        
        Private column_Namespace As System.Data.DataColumn
        
        Private columnImports_Id As System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Import")
            Me.InitClass
        End Sub
        
        <System.ComponentModel.BrowsableAttribute(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property _NamespaceColumn() As System.Data.DataColumn
            Get
                Return Me.column_Namespace
            End Get
        End Property
        
        Friend ReadOnly Property Imports_IdColumn() As System.Data.DataColumn
            Get
                Return Me.columnImports_Id
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As ImportRow
            Get
                Return CType(Me.Rows(index),ImportRow)
            End Get
        End Property
        
        Public Overloads Sub AddImportRow(ByVal row As ImportRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddImportRow(ByVal _Namespace As String, ByVal parent_ImportsRowByImports_Import As _ImportsRow) As ImportRow
            Dim rowImportRow As ImportRow = CType(Me.NewRow,ImportRow)
            rowImportRow.ItemArray = New Object() {_Namespace, parent_ImportsRowByImports_Import(0)}
            Me.Rows.Add(rowImportRow)
            Return rowImportRow
        End Function
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Private Sub InitClass()
            Me.column_Namespace = New System.Data.DataColumn("Namespace", GetType(String), "", System.Data.MappingType.Attribute)
            Me.Columns.Add(Me.column_Namespace)
            Me.columnImports_Id = New System.Data.DataColumn("Imports_Id", GetType(Integer), "", System.Data.MappingType.Hidden)
            Me.Columns.Add(Me.columnImports_Id)
        End Sub
        
        Public Function NewImportRow() As ImportRow
            Return CType(Me.NewRow,ImportRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New ImportRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(ImportRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ImportRowChanged(Me, New ImportRowChangeEvent(CType(e.Row,ImportRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ImportRowChanging(Me, New ImportRowChangeEvent(CType(e.Row,ImportRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ImportRowDeleted(Me, New ImportRowChangeEvent(CType(e.Row,ImportRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ImportRowDeleting(Me, New ImportRowChangeEvent(CType(e.Row,ImportRow), e.Action))
        End Sub
        
        Public Sub RemoveImportRow(ByVal row As ImportRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ImportRow
        Inherits System.Data.DataRow
        
        Private tableImport As ImportDataTable
        
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableImport = CType(Me.Table,ImportDataTable)
        End Sub
        
        Public Property _Namespace() As String
            Get
                Try 
                    Return CType(Me(Me.tableImport._NamespaceColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImport._NamespaceColumn) = value
            End Set
        End Property
        
        Public Property _ImportsRow() As _ImportsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Imports_Import")),_ImportsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Imports_Import"))
            End Set
        End Property
        
        Public Function Is_NamespaceNull() As Boolean
            Return Me.IsNull(Me.tableImport._NamespaceColumn)
        End Function
        
        Public Sub Set_NamespaceNull()
            Me(Me.tableImport._NamespaceColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class ImportRowChangeEvent
        Inherits System.EventArgs
        
        Private eventRow As ImportRow
        
        Private eventAction As System.Data.DataRowAction
        
        Public Sub New(ByVal row As ImportRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As ImportRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class FilesDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        Public Event FilesRowDeleting As FilesRowChangeEventHandler
        
        Public Event FilesRowDeleted As FilesRowChangeEventHandler
        
        Public Event FilesRowChanging As FilesRowChangeEventHandler
        
        Public Event FilesRowChanged As FilesRowChangeEventHandler
        
        Private columnFiles_Id As System.Data.DataColumn
        
        Private columnVisualBasic_Id As System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Files")
            Me.InitClass
        End Sub
        
        <System.ComponentModel.BrowsableAttribute(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property Files_IdColumn() As System.Data.DataColumn
            Get
                Return Me.columnFiles_Id
            End Get
        End Property
        
        Friend ReadOnly Property VisualBasic_IdColumn() As System.Data.DataColumn
            Get
                Return Me.columnVisualBasic_Id
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As FilesRow
            Get
                Return CType(Me.Rows(index),FilesRow)
            End Get
        End Property
        
        Public Overloads Sub AddFilesRow(ByVal row As FilesRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddFilesRow(ByVal parentVisualBasicRowByVisualBasic_Files As VisualBasicRow) As FilesRow
            Dim rowFilesRow As FilesRow = CType(Me.NewRow,FilesRow)
            rowFilesRow.ItemArray = New Object() {Nothing, parentVisualBasicRowByVisualBasic_Files(0)}
            Me.Rows.Add(rowFilesRow)
            Return rowFilesRow
        End Function
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Private Sub InitClass()
            Me.columnFiles_Id = New System.Data.DataColumn("Files_Id", GetType(Integer), "", System.Data.MappingType.Hidden)
            Me.columnFiles_Id.AutoIncrement = true
            Me.columnFiles_Id.AllowDBNull = false
            Me.columnFiles_Id.Unique = true
            Me.Columns.Add(Me.columnFiles_Id)
            Me.columnVisualBasic_Id = New System.Data.DataColumn("VisualBasic_Id", GetType(Integer), "", System.Data.MappingType.Hidden)
            Me.Columns.Add(Me.columnVisualBasic_Id)
            Me.PrimaryKey = New System.Data.DataColumn() {Me.columnFiles_Id}
        End Sub
        
        Public Function NewFilesRow() As FilesRow
            Return CType(Me.NewRow,FilesRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New FilesRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(FilesRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FilesRowChanged(Me, New FilesRowChangeEvent(CType(e.Row,FilesRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FilesRowChanging(Me, New FilesRowChangeEvent(CType(e.Row,FilesRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FilesRowDeleted(Me, New FilesRowChangeEvent(CType(e.Row,FilesRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FilesRowDeleting(Me, New FilesRowChangeEvent(CType(e.Row,FilesRow), e.Action))
        End Sub
        
        Public Sub RemoveFilesRow(ByVal row As FilesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class FilesRow
        Inherits System.Data.DataRow
        
        Private tableFiles As FilesDataTable
        
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFiles = CType(Me.Table,FilesDataTable)
        End Sub
        
        Public Property VisualBasicRow() As VisualBasicRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("VisualBasic_Files")),VisualBasicRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("VisualBasic_Files"))
            End Set
        End Property
        
        Public Function GetIncludeRows() As IncludeRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Files_Include")),IncludeRow())
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class FilesRowChangeEvent
        Inherits System.EventArgs
        
        Private eventRow As FilesRow
        
        Private eventAction As System.Data.DataRowAction
        
        Public Sub New(ByVal row As FilesRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As FilesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class IncludeDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        Public Event IncludeRowDeleting As IncludeRowChangeEventHandler
        
        Public Event IncludeRowDeleted As IncludeRowChangeEventHandler
        
        Public Event IncludeRowChanged As IncludeRowChangeEventHandler
        
        Public Event IncludeRowChanging As IncludeRowChangeEventHandler
        
        Private columnInclude_Id As System.Data.DataColumn
        
        Private columnFiles_Id As System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Include")
            Me.InitClass
        End Sub
        
        <System.ComponentModel.BrowsableAttribute(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property Include_IdColumn() As System.Data.DataColumn
            Get
                Return Me.columnInclude_Id
            End Get
        End Property
        
        Friend ReadOnly Property Files_IdColumn() As System.Data.DataColumn
            Get
                Return Me.columnFiles_Id
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As IncludeRow
            Get
                Return CType(Me.Rows(index),IncludeRow)
            End Get
        End Property
        
        Public Overloads Sub AddIncludeRow(ByVal row As IncludeRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddIncludeRow(ByVal parentFilesRowByFiles_Include As FilesRow) As IncludeRow
            Dim rowIncludeRow As IncludeRow = CType(Me.NewRow,IncludeRow)
            rowIncludeRow.ItemArray = New Object() {Nothing, parentFilesRowByFiles_Include(0)}
            Me.Rows.Add(rowIncludeRow)
            Return rowIncludeRow
        End Function
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Private Sub InitClass()
            Me.columnInclude_Id = New System.Data.DataColumn("Include_Id", GetType(Integer), "", System.Data.MappingType.Hidden)
            Me.columnInclude_Id.AutoIncrement = true
            Me.columnInclude_Id.AllowDBNull = false
            Me.columnInclude_Id.Unique = true
            Me.Columns.Add(Me.columnInclude_Id)
            Me.columnFiles_Id = New System.Data.DataColumn("Files_Id", GetType(Integer), "", System.Data.MappingType.Hidden)
            Me.Columns.Add(Me.columnFiles_Id)
            Me.PrimaryKey = New System.Data.DataColumn() {Me.columnInclude_Id}
        End Sub
        
        Public Function NewIncludeRow() As IncludeRow
            Return CType(Me.NewRow,IncludeRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New IncludeRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(IncludeRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent IncludeRowChanged(Me, New IncludeRowChangeEvent(CType(e.Row,IncludeRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent IncludeRowChanging(Me, New IncludeRowChangeEvent(CType(e.Row,IncludeRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent IncludeRowDeleted(Me, New IncludeRowChangeEvent(CType(e.Row,IncludeRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent IncludeRowDeleting(Me, New IncludeRowChangeEvent(CType(e.Row,IncludeRow), e.Action))
        End Sub
        
        Public Sub RemoveIncludeRow(ByVal row As IncludeRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class IncludeRow
        Inherits System.Data.DataRow
        
        Private tableInclude As IncludeDataTable
        
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInclude = CType(Me.Table,IncludeDataTable)
        End Sub
        
        Public Property FilesRow() As FilesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Files_Include")),FilesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Files_Include"))
            End Set
        End Property
        
        Public Function GetFileRows() As FileRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Include_File")),FileRow())
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class IncludeRowChangeEvent
        Inherits System.EventArgs
        
        Private eventRow As IncludeRow
        
        Private eventAction As System.Data.DataRowAction
        
        Public Sub New(ByVal row As IncludeRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As IncludeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class FileDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        Public Event FileRowDeleted As FileRowChangeEventHandler
        
        Public Event FileRowDeleting As FileRowChangeEventHandler
        
        Public Event FileRowChanged As FileRowChangeEventHandler
        
        Public Event FileRowChanging As FileRowChangeEventHandler
        
        Private columnRelPath As System.Data.DataColumn
        
        Private columnSubType As System.Data.DataColumn
        
        Private columnBuildAction As System.Data.DataColumn
        
        Private columnInclude_Id As System.Data.DataColumn
        
        Private columnDependentUpon As System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("File")
            Me.InitClass
        End Sub
        
        <System.ComponentModel.BrowsableAttribute(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property RelPathColumn() As System.Data.DataColumn
            Get
                Return Me.columnRelPath
            End Get
        End Property
        
        Friend ReadOnly Property SubTypeColumn() As System.Data.DataColumn
            Get
                Return Me.columnSubType
            End Get
        End Property
        
        Friend ReadOnly Property BuildActionColumn() As System.Data.DataColumn
            Get
                Return Me.columnBuildAction
            End Get
        End Property
        
        Friend ReadOnly Property Include_IdColumn() As System.Data.DataColumn
            Get
                Return Me.columnInclude_Id
            End Get
        End Property
        
        Friend ReadOnly Property DependentUponColumn() As System.Data.DataColumn
            Get
                Return Me.columnDependentUpon
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As FileRow
            Get
                Return CType(Me.Rows(index),FileRow)
            End Get
        End Property
        
        Public Overloads Sub AddFileRow(ByVal row As FileRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddFileRow(ByVal RelPath As String, ByVal SubType As String, ByVal BuildAction As String, ByVal parentIncludeRowByInclude_File As IncludeRow, ByVal DependentUpon As String) As FileRow
            Dim rowFileRow As FileRow = CType(Me.NewRow,FileRow)
            rowFileRow.ItemArray = New Object() {RelPath, SubType, BuildAction, parentIncludeRowByInclude_File(0), DependentUpon}
            Me.Rows.Add(rowFileRow)
            Return rowFileRow
        End Function
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Private Sub InitClass()
            Me.columnRelPath = New System.Data.DataColumn("RelPath", GetType(String), "", System.Data.MappingType.Attribute)
            Me.Columns.Add(Me.columnRelPath)
            Me.columnSubType = New System.Data.DataColumn("SubType", GetType(String), "", System.Data.MappingType.Attribute)
            Me.Columns.Add(Me.columnSubType)
            Me.columnBuildAction = New System.Data.DataColumn("BuildAction", GetType(String), "", System.Data.MappingType.Attribute)
            Me.Columns.Add(Me.columnBuildAction)
            Me.columnInclude_Id = New System.Data.DataColumn("Include_Id", GetType(Integer), "", System.Data.MappingType.Hidden)
            Me.Columns.Add(Me.columnInclude_Id)
            Me.columnDependentUpon = New System.Data.DataColumn("DependentUpon", GetType(String), "", System.Data.MappingType.Attribute)
            Me.Columns.Add(Me.columnDependentUpon)
        End Sub
        
        Public Function NewFileRow() As FileRow
            Return CType(Me.NewRow,FileRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New FileRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(FileRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FileRowChanged(Me, New FileRowChangeEvent(CType(e.Row,FileRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FileRowChanging(Me, New FileRowChangeEvent(CType(e.Row,FileRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FileRowDeleted(Me, New FileRowChangeEvent(CType(e.Row,FileRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FileRowDeleting(Me, New FileRowChangeEvent(CType(e.Row,FileRow), e.Action))
        End Sub
        
        Public Sub RemoveFileRow(ByVal row As FileRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class FileRow
        Inherits System.Data.DataRow
        
        Private tableFile As FileDataTable
        
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFile = CType(Me.Table,FileDataTable)
        End Sub
        
        Public Property RelPath() As String
            Get
                Try 
                    Return CType(Me(Me.tableFile.RelPathColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFile.RelPathColumn) = value
            End Set
        End Property
        
        Public Property SubType() As String
            Get
                Try 
                    Return CType(Me(Me.tableFile.SubTypeColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFile.SubTypeColumn) = value
            End Set
        End Property
        
        Public Property BuildAction() As String
            Get
                Try 
                    Return CType(Me(Me.tableFile.BuildActionColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFile.BuildActionColumn) = value
            End Set
        End Property
        
        Public Property DependentUpon() As String
            Get
                Try 
                    Return CType(Me(Me.tableFile.DependentUponColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFile.DependentUponColumn) = value
            End Set
        End Property
        
        Public Property IncludeRow() As IncludeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Include_File")),IncludeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Include_File"))
            End Set
        End Property
        
        Public Function IsRelPathNull() As Boolean
            Return Me.IsNull(Me.tableFile.RelPathColumn)
        End Function
        
        Public Sub SetRelPathNull()
            Me(Me.tableFile.RelPathColumn) = System.Convert.DBNull
        End Sub
        
        Public Function IsSubTypeNull() As Boolean
            Return Me.IsNull(Me.tableFile.SubTypeColumn)
        End Function
        
        Public Sub SetSubTypeNull()
            Me(Me.tableFile.SubTypeColumn) = System.Convert.DBNull
        End Sub
        
        Public Function IsBuildActionNull() As Boolean
            Return Me.IsNull(Me.tableFile.BuildActionColumn)
        End Function
        
        Public Sub SetBuildActionNull()
            Me(Me.tableFile.BuildActionColumn) = System.Convert.DBNull
        End Sub
        
        Public Function IsDependentUponNull() As Boolean
            Return Me.IsNull(Me.tableFile.DependentUponColumn)
        End Function
        
        Public Sub SetDependentUponNull()
            Me(Me.tableFile.DependentUponColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class FileRowChangeEvent
        Inherits System.EventArgs
        
        Private eventRow As FileRow
        
        Private eventAction As System.Data.DataRowAction
        
        Public Sub New(ByVal row As FileRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As FileRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub VisualBasicRowChangeEventHandler(ByVal sender As Object, ByVal e As VisualBasicRowChangeEvent)
    
    Public Delegate Sub BuildRowChangeEventHandler(ByVal sender As Object, ByVal e As BuildRowChangeEvent)
    
    Public Delegate Sub SettingsRowChangeEventHandler(ByVal sender As Object, ByVal e As SettingsRowChangeEvent)
    
    Public Delegate Sub ConfigRowChangeEventHandler(ByVal sender As Object, ByVal e As ConfigRowChangeEvent)
    
    Public Delegate Sub ReferencesRowChangeEventHandler(ByVal sender As Object, ByVal e As ReferencesRowChangeEvent)
    
    Public Delegate Sub ReferenceRowChangeEventHandler(ByVal sender As Object, ByVal e As ReferenceRowChangeEvent)
    
    Public Delegate Sub _ImportsRowChangeEventHandler(ByVal sender As Object, ByVal e As _ImportsRowChangeEvent)
    
    Public Delegate Sub ImportRowChangeEventHandler(ByVal sender As Object, ByVal e As ImportRowChangeEvent)
    
    Public Delegate Sub FilesRowChangeEventHandler(ByVal sender As Object, ByVal e As FilesRowChangeEvent)
    
    Public Delegate Sub IncludeRowChangeEventHandler(ByVal sender As Object, ByVal e As IncludeRowChangeEvent)
    
    Public Delegate Sub FileRowChangeEventHandler(ByVal sender As Object, ByVal e As FileRowChangeEvent)
End Class
