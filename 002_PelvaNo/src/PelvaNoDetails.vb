' Holds install mappings in memory as six linked ADO.NET tables that can be written to and read
' from XML. A container table holds map entries. Under each entry sit automatic-install records,
' script-install records and groups of files, and each group owns single file names. The outer
' DataSet class builds the tables, foreign keys and nested relations in InitClass and caches them
' in fields. InitVars re-reads those fields by name whenever tables are cloned, deserialized, read
' from XML or removed. Each nested table class defines its own columns, keys and defaults, and
' each row class reads and writes one row through the cached columns.
Option Strict Off
Option Explicit On

''' <summary>
''' Typed DataSet root. XmlSchemaProvider names GetTypedDataSetSchema, the method XML serialization
''' calls to describe this type instead of reflecting over its members. XmlRoot fixes the element
''' name used when the set is the root of a serialized document. Relation names are plain strings
''' shared by InitClass, InitVars and the row navigation members, so a rename must be made in all of
''' them at once.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("PelvaNoDetails"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class PelvaNoDetails
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached references to the six typed tables. InitClass fills them during construction, and
    ''' InitVars re-reads them by table name. After any change to MyBase.Tables they are valid only
    ''' once InitVars has run again. A field is Nothing whenever its table is absent from the
    ''' collection.
    ''' </summary>
    Private tableMapsTables As MapsTablesDataTable
    
    Private tableMapTable As MapTableDataTable
    
    Private tableautoInstall As autoInstallDataTable
    
    Private tablescriptInstall As scriptInstallDataTable
    
    Private tableFilesToInstall As FilesToInstallDataTable
    
    Private tableFileToInstall As FileToInstallDataTable
    
    ''' <summary>
    ''' Cached relations, filled by InitClass and re-read by InitVars under the same names. The row
    ''' classes do not use these fields; they look each relation up by name through ParentRelations
    ''' and ChildRelations on every call.
    ''' </summary>
    Private relationMapsTables_MapTable As Global.System.Data.DataRelation
    
    Private relationMapTable_autoInstall As Global.System.Data.DataRelation
    
    Private relationMapTable_scriptInstall As Global.System.Data.DataRelation
    
    Private relationMapTable_FilesToInstall As Global.System.Data.DataRelation
    
    Private relationFilesToInstall_FileToInstall As Global.System.Data.DataRelation
    
    ''' <summary>
    ''' Backs the overridden SchemaSerializationMode. IncludeSchema means the XML schema travels
    ''' with the data. The deserialization constructor and ReadXmlSerializable test for
    ''' IncludeSchema to decide whether to rebuild typed tables from an embedded schema. Clone
    ''' copies this value explicitly because the base class does not know about the field.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds the complete fixed schema for a new, empty set. BeginInit and EndInit bracket
    ''' InitClass so the tables, constraints and relations are set up as one initialisation step.
    ''' The SchemaChanged handler is hooked to both collections only afterwards, and it reacts only
    ''' to later removals.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Restores a set from runtime serialization. Passing False as the last base argument leaves
    ''' schema construction to this constructor. For the binary format the base has already restored
    ''' the tables, and each table's own serialization constructor calls its InitVars.
    ''' InitVars(False) therefore only caches table and relation references, and the method returns
    ''' before any XML work.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' Otherwise the payload carries the schema as an XML string stored under the key
        ' XmlSchema.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema the schema is first parsed into a plain DataSet, and each table name
        ' this class knows is wrapped in its typed class. The wrapping constructors copy only
        ' table-level settings and create no columns. Names that are not recognised are not
        ' wrapped here and arrive through the Merge below as plain DataTables.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("MapsTables")) Is Nothing) Then
                MyBase.Tables.Add(New MapsTablesDataTable(ds.Tables("MapsTables")))
            End If
            If (Not (ds.Tables("MapTable")) Is Nothing) Then
                MyBase.Tables.Add(New MapTableDataTable(ds.Tables("MapTable")))
            End If
            If (Not (ds.Tables("autoInstall")) Is Nothing) Then
                MyBase.Tables.Add(New autoInstallDataTable(ds.Tables("autoInstall")))
            End If
            If (Not (ds.Tables("scriptInstall")) Is Nothing) Then
                MyBase.Tables.Add(New scriptInstallDataTable(ds.Tables("scriptInstall")))
            End If
            If (Not (ds.Tables("FilesToInstall")) Is Nothing) Then
                MyBase.Tables.Add(New FilesToInstallDataTable(ds.Tables("FilesToInstall")))
            End If
            If (Not (ds.Tables("FileToInstall")) Is Nothing) Then
                MyBase.Tables.Add(New FileToInstallDataTable(ds.Tables("FileToInstall")))
            End If
            ' Set-level settings come from the parsed schema because InitClass never runs on this
            ' path. EnforceConstraints, CaseSensitive and Locale therefore follow the incoming
            ' data rather than the defaults of a freshly built set.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges False and MissingSchemaAction.Add supplies the columns,
            ' constraints and relations that the newly wrapped tables still lack. InitVars then
            ' binds the cached fields to them. Calling InitVars before the Merge would leave every
            ' column field Nothing.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an embedded-schema mode the schema text is read straight into this set.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema exists, whichever branch ran. The handlers are
        ' attached last, as in the public constructor.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' The six typed table accessors return cached fields, not a fresh lookup. After code removes
    ''' or replaces a table they are correct only once SchemaChanged or another InitVars call has
    ''' refreshed them. Browsable False hides them from property grids, while Content visibility
    ''' lets a designer serialize what the tables contain rather than the references.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MapsTables() As MapsTablesDataTable
        Get
            Return Me.tableMapsTables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MapTable() As MapTableDataTable
        Get
            Return Me.tableMapTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property autoInstall() As autoInstallDataTable
        Get
            Return Me.tableautoInstall
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property scriptInstall() As scriptInstallDataTable
        Get
            Return Me.tablescriptInstall
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FilesToInstall() As FilesToInstallDataTable
        Get
            Return Me.tableFilesToInstall
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FileToInstall() As FileToInstallDataTable
        Get
            Return Me.tableFileToInstall
        End Get
    End Property
    
    ''' <summary>
    ''' Overridden with a plain field so the mode can be read and set per instance. Both
    ''' serialization paths compare it with IncludeSchema to choose between wrapping typed tables
    ''' and reading the schema directly into the set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadowed only to hide the collection from designer serialization. It returns the same
    ''' MyBase.Tables object, so changes made through it still raise the CollectionChanged event
    ''' that SchemaChanged handles.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Same treatment for Relations: one shared collection, hidden from designer serialization,
    ''' still watched by SchemaChanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Rebuilds the fixed schema through InitClass, inside a BeginInit and EndInit pair, whenever
    ''' the base class invokes this hook. Unlike the public constructor it attaches no SchemaChanged
    ''' handler.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' MyBase.Clone copies the schema without rows. InitVars then re-reads the clone's own tables
    ''' and relations by name, so its typed properties match the objects it actually holds. The
    ''' serialization mode is copied by hand because it lives in a field of this class.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As PelvaNoDetails = CType(MyBase.Clone,PelvaNoDetails)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' ShouldSerializeTables and ShouldSerializeRelations both return False. Designer code
    ''' serialization therefore skips the two collections, and construction recreates them through
    ''' InitClass instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads the set through its XML serialization hook. With an inline schema, Reset first empties
    ''' the set of tables, relations and data, so the typed tables below go into a clean collection.
    ''' Adding a second table named MapsTables while the one from InitClass remained would raise a
    ''' duplicate-name error.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ReadXml loads the inline schema and the data into a plain DataSet. The typed
            ' wrappers and the Merge then move both into this set, the same way the
            ' deserialization constructor does.
            ds.ReadXml(reader)
            If (Not (ds.Tables("MapsTables")) Is Nothing) Then
                MyBase.Tables.Add(New MapsTablesDataTable(ds.Tables("MapsTables")))
            End If
            If (Not (ds.Tables("MapTable")) Is Nothing) Then
                MyBase.Tables.Add(New MapTableDataTable(ds.Tables("MapTable")))
            End If
            If (Not (ds.Tables("autoInstall")) Is Nothing) Then
                MyBase.Tables.Add(New autoInstallDataTable(ds.Tables("autoInstall")))
            End If
            If (Not (ds.Tables("scriptInstall")) Is Nothing) Then
                MyBase.Tables.Add(New scriptInstallDataTable(ds.Tables("scriptInstall")))
            End If
            If (Not (ds.Tables("FilesToInstall")) Is Nothing) Then
                MyBase.Tables.Add(New FilesToInstallDataTable(ds.Tables("FilesToInstall")))
            End If
            If (Not (ds.Tables("FileToInstall")) Is Nothing) Then
                MyBase.Tables.Add(New FileToInstallDataTable(ds.Tables("FileToInstall")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an inline schema, data is read into the tables InitClass already built, and
            ' InitVars refreshes the cached references afterwards.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces the set's schema as an XmlSchema object by writing it to an in-memory stream and
    ''' parsing it back. Rewinding Position to 0 is required: writing leaves the stream at its end,
    ''' and a reader starting there would find no content.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Default form, which also asks every present table to re-bind its column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Re-reads each cached table and relation by name from the live collections. A missing name
    ''' leaves that field Nothing, and the table's own InitVars is skipped. If a table of that name
    ''' exists but is a plain DataTable, the CType throws InvalidCastException. When initTable is
    ''' True each present table also re-binds its columns; the binary deserialization path passes
    ''' False.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableMapsTables = CType(MyBase.Tables("MapsTables"),MapsTablesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMapsTables) Is Nothing) Then
                Me.tableMapsTables.InitVars
            End If
        End If
        Me.tableMapTable = CType(MyBase.Tables("MapTable"),MapTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMapTable) Is Nothing) Then
                Me.tableMapTable.InitVars
            End If
        End If
        Me.tableautoInstall = CType(MyBase.Tables("autoInstall"),autoInstallDataTable)
        If (initTable = true) Then
            If (Not (Me.tableautoInstall) Is Nothing) Then
                Me.tableautoInstall.InitVars
            End If
        End If
        Me.tablescriptInstall = CType(MyBase.Tables("scriptInstall"),scriptInstallDataTable)
        If (initTable = true) Then
            If (Not (Me.tablescriptInstall) Is Nothing) Then
                Me.tablescriptInstall.InitVars
            End If
        End If
        Me.tableFilesToInstall = CType(MyBase.Tables("FilesToInstall"),FilesToInstallDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFilesToInstall) Is Nothing) Then
                Me.tableFilesToInstall.InitVars
            End If
        End If
        Me.tableFileToInstall = CType(MyBase.Tables("FileToInstall"),FileToInstallDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFileToInstall) Is Nothing) Then
                Me.tableFileToInstall.InitVars
            End If
        End If
        ' Relation lookups use the exact names given in InitClass. The row classes repeat the same
        ' strings in GetParentRow, SetParentRow and GetChildRows, so renaming a relation means
        ' changing InitClass, these lines and the row members together.
        Me.relationMapsTables_MapTable = Me.Relations("MapsTables_MapTable")
        Me.relationMapTable_autoInstall = Me.Relations("MapTable_autoInstall")
        Me.relationMapTable_scriptInstall = Me.Relations("MapTable_scriptInstall")
        Me.relationMapTable_FilesToInstall = Me.Relations("MapTable_FilesToInstall")
        Me.relationFilesToInstall_FileToInstall = Me.Relations("FilesToInstall_FileToInstall")
    End Sub
    
    ''' <summary>
    ''' Builds the whole schema in dependency order: set-level settings, then the six tables, then
    ''' foreign keys on the child tables, then nested relations. Constraints and relations reach
    ''' columns through each table's column properties, so every table must be created and added
    ''' before the first constraint refers to it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "PelvaNoDetails"
        Me.Prefix = ""
        Me.Namespace = "http://www.schemas.example/computing/schemas/PelvaNoDetails.xsd"
        ' Constraint checking is switched off for the whole set, so the unique keys and foreign
        ' keys declared below are not checked while this stays False. Setting it to True later
        ' checks all existing rows at that moment and throws ConstraintException on the first
        ' violation.
        Me.EnforceConstraints = false
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMapsTables = New MapsTablesDataTable()
        MyBase.Tables.Add(Me.tableMapsTables)
        Me.tableMapTable = New MapTableDataTable()
        MyBase.Tables.Add(Me.tableMapTable)
        Me.tableautoInstall = New autoInstallDataTable()
        MyBase.Tables.Add(Me.tableautoInstall)
        Me.tablescriptInstall = New scriptInstallDataTable()
        MyBase.Tables.Add(Me.tablescriptInstall)
        Me.tableFilesToInstall = New FilesToInstallDataTable()
        MyBase.Tables.Add(Me.tableFilesToInstall)
        Me.tableFileToInstall = New FileToInstallDataTable()
        MyBase.Tables.Add(Me.tableFileToInstall)
        ' Each foreign key is added to the child table and ties the child's id column to the
        ' parent's key. Cascade delete and update rules declare that deleting a parent, or
        ' changing its key, carries down to its children. AcceptRejectRule None keeps
        ' AcceptChanges and RejectChanges on a parent from being pushed to the children. The chain
        ' runs MapsTables to MapTable, MapTable to the three tables below it, and FilesToInstall
        ' to FileToInstall.
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("MapsTables_MapTable", New Global.System.Data.DataColumn() {Me.tableMapsTables.MapsTables_IdColumn}, New Global.System.Data.DataColumn() {Me.tableMapTable.MapsTables_IdColumn})
        Me.tableMapTable.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("MapTable_autoInstall", New Global.System.Data.DataColumn() {Me.tableMapTable.MapTable_IdColumn}, New Global.System.Data.DataColumn() {Me.tableautoInstall.MapTable_IdColumn})
        Me.tableautoInstall.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("MapTable_scriptInstall", New Global.System.Data.DataColumn() {Me.tableMapTable.MapTable_IdColumn}, New Global.System.Data.DataColumn() {Me.tablescriptInstall.MapTable_IdColumn})
        Me.tablescriptInstall.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("MapTable_FilesToInstall", New Global.System.Data.DataColumn() {Me.tableMapTable.MapTable_IdColumn}, New Global.System.Data.DataColumn() {Me.tableFilesToInstall.MapTable_IdColumn})
        Me.tableFilesToInstall.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FilesToInstall_FileToInstall", New Global.System.Data.DataColumn() {Me.tableFilesToInstall.FilesToInstall_IdColumn}, New Global.System.Data.DataColumn() {Me.tableFileToInstall.FilesToInstall_IdColumn})
        Me.tableFileToInstall.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' Relations are created with createConstraints False because matching foreign keys, with
        ' the same names, already exist above. Nested True makes XML output place each child row
        ' inside its parent's element, so the hidden id columns need not appear in the document
        ' for the link to survive. Each table is the child of at most one nested relation here.
        Me.relationMapsTables_MapTable = New Global.System.Data.DataRelation("MapsTables_MapTable", New Global.System.Data.DataColumn() {Me.tableMapsTables.MapsTables_IdColumn}, New Global.System.Data.DataColumn() {Me.tableMapTable.MapsTables_IdColumn}, false)
        Me.relationMapsTables_MapTable.Nested = true
        Me.Relations.Add(Me.relationMapsTables_MapTable)
        Me.relationMapTable_autoInstall = New Global.System.Data.DataRelation("MapTable_autoInstall", New Global.System.Data.DataColumn() {Me.tableMapTable.MapTable_IdColumn}, New Global.System.Data.DataColumn() {Me.tableautoInstall.MapTable_IdColumn}, false)
        Me.relationMapTable_autoInstall.Nested = true
        Me.Relations.Add(Me.relationMapTable_autoInstall)
        Me.relationMapTable_scriptInstall = New Global.System.Data.DataRelation("MapTable_scriptInstall", New Global.System.Data.DataColumn() {Me.tableMapTable.MapTable_IdColumn}, New Global.System.Data.DataColumn() {Me.tablescriptInstall.MapTable_IdColumn}, false)
        Me.relationMapTable_scriptInstall.Nested = true
        Me.Relations.Add(Me.relationMapTable_scriptInstall)
        Me.relationMapTable_FilesToInstall = New Global.System.Data.DataRelation("MapTable_FilesToInstall", New Global.System.Data.DataColumn() {Me.tableMapTable.MapTable_IdColumn}, New Global.System.Data.DataColumn() {Me.tableFilesToInstall.MapTable_IdColumn}, false)
        Me.relationMapTable_FilesToInstall.Nested = true
        Me.Relations.Add(Me.relationMapTable_FilesToInstall)
        Me.relationFilesToInstall_FileToInstall = New Global.System.Data.DataRelation("FilesToInstall_FileToInstall", New Global.System.Data.DataColumn() {Me.tableFilesToInstall.FilesToInstall_IdColumn}, New Global.System.Data.DataColumn() {Me.tableFileToInstall.FilesToInstall_IdColumn}, false)
        Me.relationFilesToInstall_FileToInstall.Nested = true
        Me.Relations.Add(Me.relationFilesToInstall_FileToInstall)
    End Sub
    
    ''' <summary>
    ''' Each of the six returns False so designer code generation does not write that table
    ''' property. The component model finds these by the ShouldSerialize-plus-property-name pattern,
    ''' so a renamed property needs its matching method renamed too.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMapsTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMapTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeautoInstall() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializescriptInstall() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFilesToInstall() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFileToInstall() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reacts only to removals from the Tables or Relations collections. InitVars then re-reads
    ''' every field by name, so the field of a removed item becomes Nothing. Additions are ignored:
    ''' a table added or swapped in by code shows up in the typed properties only after InitVars
    ''' runs for some other reason.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named by the class attribute. It builds a throwaway instance to get the full
    ''' schema and adds that schema to xs. It returns a complex type whose only content is an xs:any
    ''' element limited to the set's target namespace, so serializers accept any element from that
    ''' namespace at this position. Each call constructs a new set and adds another schema object to
    ''' xs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As PelvaNoDetails = New PelvaNoDetails()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    ''' <summary>
    ''' One handler delegate per table. Each receives the table as sender and an argument object
    ''' carrying the typed row and the DataRowAction the base event reported.
    ''' </summary>
    Public Delegate Sub MapsTablesRowChangeEventHandler(ByVal sender As Object, ByVal e As MapsTablesRowChangeEvent)
    
    Public Delegate Sub MapTableRowChangeEventHandler(ByVal sender As Object, ByVal e As MapTableRowChangeEvent)
    
    Public Delegate Sub autoInstallRowChangeEventHandler(ByVal sender As Object, ByVal e As autoInstallRowChangeEvent)
    
    Public Delegate Sub scriptInstallRowChangeEventHandler(ByVal sender As Object, ByVal e As scriptInstallRowChangeEvent)
    
    Public Delegate Sub FilesToInstallRowChangeEventHandler(ByVal sender As Object, ByVal e As FilesToInstallRowChangeEvent)
    
    Public Delegate Sub FileToInstallRowChangeEventHandler(ByVal sender As Object, ByVal e As FileToInstallRowChangeEvent)
    
    ''' <summary>
    ''' Top-level table whose single column is an auto-increment integer key hidden from XML. A row
    ''' therefore holds no data of its own and acts as the parent that MapTable rows hang from.
    ''' XmlSchemaProvider points serializers at GetTypedTableSchema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class MapsTablesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Bound by InitClass or InitVars; Nothing until one of them has run, and every typed row
        ''' accessor depends on it.
        ''' </summary>
        Private columnMapsTables_Id As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TableName is set before InitClass because the owning set and its InitVars find this
        ''' table by that exact name. BeginInit and EndInit group the column and constraint setup.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MapsTables"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wraps a table read from a schema or XML into this typed class. Only table-level settings
        ''' are copied. CaseSensitive, Locale (compared by culture name) and Namespace are copied
        ''' only when the source differs from its own DataSet; otherwise the new table inherits them
        ''' from the set it joins. No columns are created, so the caller must Merge the source and
        ''' then run InitVars. The source must belong to a DataSet, or reading table.DataSet raises
        ''' NullReferenceException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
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
        
        ''' <summary>
        ''' The base restores columns and rows from the serialized form. InitVars then binds the
        ''' cached column field to the restored column by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MapsTables_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMapsTables_Id
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
        ''' accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes Rows directly, so an index outside 0 to Count-1 throws IndexOutOfRangeException.
        ''' The cast holds because NewRowFromBuilder makes every row of this table a MapsTablesRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MapsTablesRow
            Get
                Return CType(Me.Rows(index),MapsTablesRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events, each raised by the matching On override below after the base untyped
        ''' event.
        ''' </summary>
        Public Event MapsTablesRowChanging As MapsTablesRowChangeEventHandler
        
        Public Event MapsTablesRowChanged As MapsTablesRowChangeEventHandler
        
        Public Event MapsTablesRowDeleting As MapsTablesRowChangeEventHandler
        
        Public Event MapsTablesRowDeleted As MapsTablesRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row made earlier by NewMapsTablesRow. Rows.Add throws if the row already belongs
        ''' to this or another table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMapsTablesRow(ByVal row As MapsTablesRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates and adds a row in one step. The only value slot is Nothing, which leaves the
        ''' auto-increment key with the value NewRow drew. With the default seed 0 and step 1, the
        ''' first row gets MapsTables_Id 0 and the next 1. A NewRow whose row is never added still
        ''' uses up a value, so gaps are possible.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMapsTablesRow() As MapsTablesRow
            Dim rowMapsTablesRow As MapsTablesRow = CType(Me.NewRow,MapsTablesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing}
            rowMapsTablesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMapsTablesRow)
            Return rowMapsTablesRow
        End Function
        
        ''' <summary>
        ''' Enumerates Rows, so For Each over the table yields MapsTablesRow objects typed as
        ''' Object, Deleted rows included.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the column schema, without rows, through CreateInstance. InitVars
        ''' then binds the clone's column field to the clone's own column rather than to this
        ''' table's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MapsTablesDataTable = CType(MyBase.Clone,MapsTablesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base Clone and Copy produce this typed class instead of a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MapsTablesDataTable()
        End Function
        
        ''' <summary>
        ''' Binds the column field by name. If the column is absent the field becomes Nothing, and
        ''' typed members that pass it to the row indexer then fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMapsTables_Id = MyBase.Columns("MapsTables_Id")
        End Sub
        
        ''' <summary>
        ''' Declares the key column: integer, auto-incrementing, non-null and unique.
        ''' MappingType.Hidden keeps it from being written as an ordinary XML element or attribute.
        ''' The UniqueConstraint is created with isPrimaryKey True, which also makes this column the
        ''' table's primary key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMapsTables_Id = New Global.System.Data.DataColumn("MapsTables_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnMapsTables_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMapsTables_Id}, true))
            Me.columnMapsTables_Id.AutoIncrement = true
            Me.columnMapsTables_Id.AllowDBNull = false
            Me.columnMapsTables_Id.Unique = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that already holds the next auto-increment value. It joins the
        ''' table only when passed to AddMapsTablesRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMapsTablesRow() As MapsTablesRow
            Return CType(Me.NewRow,MapsTablesRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow, and row loading, call this so that every row the table holds is a
        ''' MapsTablesRow. The typed casts throughout the class depend on it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MapsTablesRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base which row type to use when it allocates row arrays. That is why arrays
        ''' returned by GetChildRows for this table can be cast to the typed array.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MapsTablesRow)
        End Function
        
        ''' <summary>
        ''' Runs the base handler first, so handlers of the untyped RowChanged event see the change
        ''' before MapsTablesRowChanged handlers. It then wraps the row and its action in a typed
        ''' argument.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MapsTablesRowChanged(Me, New MapsTablesRowChangeEvent(CType(e.Row,MapsTablesRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Changing fires before the new values are committed to the row, Changed afterwards. Both
        ''' keep the base-first order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MapsTablesRowChanging(Me, New MapsTablesRowChangeEvent(CType(e.Row,MapsTablesRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Deleting fires before the row is marked Deleted, Deleted afterwards. Each carries the
        ''' same typed row object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MapsTablesRowDeleted(Me, New MapsTablesRowChangeEvent(CType(e.Row,MapsTablesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MapsTablesRowDeleting(Me, New MapsTablesRowChangeEvent(CType(e.Row,MapsTablesRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out at once instead of marking it Deleted, so no Deleted
        ''' version remains for change tracking. Calling the row's Delete keeps that history.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMapsTablesRow(ByVal row As MapsTablesRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for serializing this table on its own. It adds the whole set's schema to
        ''' xs and returns a complex type. Its sequence is any number of elements from the XML
        ''' Schema namespace, followed by one required element from the DiffGram namespace, both
        ''' processed laxly. Decimal.MaxValue is how XmlSchemaAny expresses an unbounded MaxOccurs.
        ''' The fixed namespace and tableTypeName attributes name the set's namespace and this table
        ''' class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PelvaNoDetails = New PelvaNoDetails()
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "MapsTablesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MapsTablesRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning typed table, cached in the constructor so the accessors can reach its column
        ''' objects without casting Me.Table on each call.
        ''' </summary>
        Private tableMapsTables As MapsTablesDataTable
        
        ''' <summary>
        ''' Only the table's NewRowFromBuilder creates rows, passing the builder the base supplies.
        ''' MyBase.New has already set Me.Table, so the cast to the typed table holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMapsTables = CType(Me.Table,MapsTablesDataTable)
        End Sub
        
        ''' <summary>
        ''' No DBNull guard, because the column is non-null and auto-incremented. Writing another
        ''' row's value here creates a duplicate key that is reported only while constraints are
        ''' enforced. The declared cascade rule would also carry a key change to the MapTable
        ''' children.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MapsTables_Id() As Integer
            Get
                Return CType(Me(Me.tableMapsTables.MapsTables_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableMapsTables.MapsTables_IdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the MapsTables_MapTable relation by name and returns an empty array when the row
        ''' has no children. The array can be cast to MapTableRow() because MapTable's GetRowType
        ''' reports that type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMapTableRows() As MapTableRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("MapsTables_MapTable")),MapTableRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MapTableRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached owning table, as in every row class here.
        ''' </summary>
        Private tableMapTable As MapTableDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMapTable = CType(Me.Table,MapTableDataTable)
        End Sub
        
        ''' <summary>
        ''' description accepts DBNull. Reading a null value makes the String cast throw
        ''' InvalidCastException, which is rethrown as StrongTypingException naming the column. A
        ''' new row starts out null here, so call IsdescriptionNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property description() As String
            Get
                Try 
                    Return CType(Me(Me.tableMapTable.descriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'description' in table 'MapTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMapTable.descriptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Auto-increment key, read without a guard. The three child tables copy this value into
        ''' their MapTable_Id columns, so changing it depends on the cascade update rule to keep the
        ''' children attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MapTable_Id() As Integer
            Get
                Return CType(Me(Me.tableMapTable.MapTable_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableMapTable.MapTable_IdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Link to the parent MapsTables row. It is nullable, so reading it on a row with no parent
        ''' throws StrongTypingException. Setting it directly relinks the row without going through
        ''' MapsTablesRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MapsTables_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMapTable.MapsTables_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MapsTables_Id' in table 'MapTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMapTable.MapsTables_IdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter resolves the parent through the MapsTables_MapTable relation and returns
        ''' Nothing when no parent key matches. The setter copies the parent's key into
        ''' MapsTables_Id, and assigning Nothing sets that key to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MapsTablesRow() As MapsTablesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("MapsTables_MapTable")),MapsTablesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("MapsTables_MapTable"))
            End Set
        End Property
        
        ''' <summary>
        ''' True when description holds DBNull, the case in which the description getter throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescriptionNull() As Boolean
            Return Me.IsNull(Me.tableMapTable.descriptionColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull, the value IsdescriptionNull detects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescriptionNull()
            Me(Me.tableMapTable.descriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the parent link. A null link means MapsTablesRow returns Nothing and the
        ''' MapsTables_Id getter throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMapsTables_IdNull() As Boolean
            Return Me.IsNull(Me.tableMapTable.MapsTables_IdColumn)
        End Function
        
        ''' <summary>
        ''' Clearing the link detaches this row from its parent without deleting it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMapsTables_IdNull()
            Me(Me.tableMapTable.MapsTables_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' autoInstall rows whose MapTable_Id equals this row's MapTable_Id, found through
        ''' MapTable_autoInstall; an empty array when there are none.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetautoInstallRows() As autoInstallRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("MapTable_autoInstall")),autoInstallRow())
        End Function
        
        ''' <summary>
        ''' Script-install children matched on the same key through MapTable_scriptInstall; the
        ''' typed cast relies on scriptInstallDataTable.GetRowType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetscriptInstallRows() As scriptInstallRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("MapTable_scriptInstall")),scriptInstallRow())
        End Function
        
        ''' <summary>
        ''' File groups under this entry, through MapTable_FilesToInstall. Each group's own file
        ''' names are reached with GetFileToInstallRows on the returned rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFilesToInstallRows() As FilesToInstallRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("MapTable_FilesToInstall")),FilesToInstallRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class autoInstallRow
        Inherits Global.System.Data.DataRow
        
        Private tableautoInstall As autoInstallDataTable
        
        ''' <summary>
        ''' Same construction as the other row classes: the builder comes from
        ''' autoInstallDataTable.NewRowFromBuilder, and the typed table is cached for the accessors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableautoInstall = CType(Me.Table,autoInstallDataTable)
        End Sub
        
        ''' <summary>
        ''' Non-null, and the first half of the table's primary key, so there is no DBNull guard. If
        ''' DBNull were stored while constraints are off, the String cast would surface as a plain
        ''' InvalidCastException rather than StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mappingName() As String
            Get
                Return CType(Me(Me.tableautoInstall.mappingNameColumn),String)
            End Get
            Set
                Me(Me.tableautoInstall.mappingNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Second half of the primary key with mappingName. Two rows may share mappingName A if
        ''' their converterSpec differs, as with (A, x) and (A, y). A second (A, x) violates the key
        ''' once constraints are enforced.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property converterSpec() As String
            Get
                Return CType(Me(Me.tableautoInstall.converterSpecColumn),String)
            End Get
            Set
                Me(Me.tableautoInstall.converterSpecColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to False on new rows. The getter still guards against DBNull because the column
        ''' allows it, for instance after SetIsConverterSpecAFileNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsConverterSpecAFile() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableautoInstall.IsConverterSpecAFileColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsConverterSpecAFile' in table 'autoInstall' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableautoInstall.IsConverterSpecAFileColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' conversionType, and implementType below, are declared non-null and have no default. A
        ''' row built with NewautoInstallRow must have both set before constraints are enforced, or
        ''' it reads as DBNull and the cast fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property conversionType() As String
            Get
                Return CType(Me(Me.tableautoInstall.conversionTypeColumn),String)
            End Get
            Set
                Me(Me.tableautoInstall.conversionTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property implementType() As String
            Get
                Return CType(Me(Me.tableautoInstall.implementTypeColumn),String)
            End Get
            Set
                Me(Me.tableautoInstall.implementTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The default is an empty string, so a new row reads back "" rather than throwing. Only an
        ''' explicit DBNull makes the getter throw StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property leftEncoding() As String
            Get
                Try 
                    Return CType(Me(Me.tableautoInstall.leftEncodingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'leftEncoding' in table 'autoInstall' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableautoInstall.leftEncodingColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Mirrors leftEncoding: empty-string default, and the guard fires only after DBNull is
        ''' stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rightEncoding() As String
            Get
                Try 
                    Return CType(Me(Me.tableautoInstall.rightEncodingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rightEncoding' in table 'autoInstall' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableautoInstall.rightEncodingColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' New rows start with the text DontKnow from the column default. The getter throws only
        ''' once DBNull has been stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property processType() As String
            Get
                Try 
                    Return CType(Me(Me.tableautoInstall.processTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'processType' in table 'autoInstall' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableautoInstall.processTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to the text Test Data, so an untouched new row reads that value rather than
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sampleData() As String
            Get
                Try 
                    Return CType(Me(Me.tableautoInstall.sampleDataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sampleData' in table 'autoInstall' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableautoInstall.sampleDataColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Link to the parent MapTable row, not a key of this table. It is hidden from XML and is
        ''' filled from the parent when the row is added through AddautoInstallRow or MapTableRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MapTable_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableautoInstall.MapTable_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MapTable_Id' in table 'autoInstall' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableautoInstall.MapTable_IdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Parent navigation through MapTable_autoInstall. It returns Nothing when MapTable_Id is
        ''' null or matches no MapTable row, and assigning Nothing clears MapTable_Id.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MapTableRow() As MapTableRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("MapTable_autoInstall")),MapTableRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("MapTable_autoInstall"))
            End Set
        End Property
        
        ''' <summary>
        ''' Each Is...Null and Set...Null pair below tests or stores DBNull for one nullable column.
        ''' They cover exactly the columns whose getters throw StrongTypingException on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsConverterSpecAFileNull() As Boolean
            Return Me.IsNull(Me.tableautoInstall.IsConverterSpecAFileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsConverterSpecAFileNull()
            Me(Me.tableautoInstall.IsConverterSpecAFileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsleftEncodingNull() As Boolean
            Return Me.IsNull(Me.tableautoInstall.leftEncodingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetleftEncodingNull()
            Me(Me.tableautoInstall.leftEncodingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrightEncodingNull() As Boolean
            Return Me.IsNull(Me.tableautoInstall.rightEncodingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrightEncodingNull()
            Me(Me.tableautoInstall.rightEncodingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprocessTypeNull() As Boolean
            Return Me.IsNull(Me.tableautoInstall.processTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprocessTypeNull()
            Me(Me.tableautoInstall.processTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssampleDataNull() As Boolean
            Return Me.IsNull(Me.tableautoInstall.sampleDataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsampleDataNull()
            Me(Me.tableautoInstall.sampleDataColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null means the row has no parent map entry, so MapTableRow returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMapTable_IdNull() As Boolean
            Return Me.IsNull(Me.tableautoInstall.MapTable_IdColumn)
        End Function
        
        ''' <summary>
        ''' Detaches the record from its map entry while keeping the row in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMapTable_IdNull()
            Me(Me.tableautoInstall.MapTable_IdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class scriptInstallRow
        Inherits Global.System.Data.DataRow
        
        Private tablescriptInstall As scriptInstallDataTable
        
        ''' <summary>
        ''' Caches the typed table so the accessors below can reach scriptInstall's column objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablescriptInstall = CType(Me.Table,scriptInstallDataTable)
        End Sub
        
        ''' <summary>
        ''' Primary key of the table, also marked Unique, and the value FindByfilename searches for.
        ''' It is non-null, so there is no DBNull guard.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property filename() As String
            Get
                Return CType(Me(Me.tablescriptInstall.filenameColumn),String)
            End Get
            Set
                Me(Me.tablescriptInstall.filenameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required, but unlike in autoInstall it is not part of a key here, so several script rows
        ''' may share one mappingName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mappingName() As String
            Get
                Return CType(Me(Me.tablescriptInstall.mappingNameColumn),String)
            End Get
            Set
                Me(Me.tablescriptInstall.mappingNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required, with no default, so a new row must have it set before constraints are
        ''' enforced.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property implementType() As String
            Get
                Return CType(Me(Me.tablescriptInstall.implementTypeColumn),String)
            End Get
            Set
                Me(Me.tablescriptInstall.implementTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable here, whereas autoInstall requires it. It has no default, so a new row reads as
        ''' DBNull and this getter throws until a value is stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property conversionType() As String
            Get
                Try 
                    Return CType(Me(Me.tablescriptInstall.conversionTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'conversionType' in table 'scriptInstall' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablescriptInstall.conversionTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable and without a default, so a row from NewscriptInstallRow throws here until
        ''' converterSpec is set. Check IsconverterSpecNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property converterSpec() As String
            Get
                Try 
                    Return CType(Me(Me.tablescriptInstall.converterSpecColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'converterSpec' in table 'scriptInstall' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablescriptInstall.converterSpecColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' False by default. The guard matters only after SetIsConverterSpecAFileNull or another
        ''' explicit DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsConverterSpecAFile() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablescriptInstall.IsConverterSpecAFileColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsConverterSpecAFile' in table 'scriptInstall' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablescriptInstall.IsConverterSpecAFileColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Starts as Test Data from the column default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sampleData() As String
            Get
                Try 
                    Return CType(Me(Me.tablescriptInstall.sampleDataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sampleData' in table 'scriptInstall' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablescriptInstall.sampleDataColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Link to the parent map entry, hidden from XML and set from the parent row when the row
        ''' is added through AddscriptInstallRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MapTable_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescriptInstall.MapTable_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MapTable_Id' in table 'scriptInstall' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablescriptInstall.MapTable_IdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Parent navigation through MapTable_scriptInstall; Nothing when no MapTable row has this
        ''' MapTable_Id.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MapTableRow() As MapTableRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("MapTable_scriptInstall")),MapTableRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("MapTable_scriptInstall"))
            End Set
        End Property
        
        ''' <summary>
        ''' conversionType and converterSpec have no defaults, so on a fresh row these checks return
        ''' True. Testing them avoids the StrongTypingException their getters would raise.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsconversionTypeNull() As Boolean
            Return Me.IsNull(Me.tablescriptInstall.conversionTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetconversionTypeNull()
            Me(Me.tablescriptInstall.conversionTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsconverterSpecNull() As Boolean
            Return Me.IsNull(Me.tablescriptInstall.converterSpecColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetconverterSpecNull()
            Me(Me.tablescriptInstall.converterSpecColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsConverterSpecAFileNull() As Boolean
            Return Me.IsNull(Me.tablescriptInstall.IsConverterSpecAFileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsConverterSpecAFileNull()
            Me(Me.tablescriptInstall.IsConverterSpecAFileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssampleDataNull() As Boolean
            Return Me.IsNull(Me.tablescriptInstall.sampleDataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsampleDataNull()
            Me(Me.tablescriptInstall.sampleDataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMapTable_IdNull() As Boolean
            Return Me.IsNull(Me.tablescriptInstall.MapTable_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMapTable_IdNull()
            Me(Me.tablescriptInstall.MapTable_IdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FilesToInstallRow
        Inherits Global.System.Data.DataRow
        
        Private tableFilesToInstall As FilesToInstallDataTable
        
        ''' <summary>
        ''' The builder comes from FilesToInstallDataTable.NewRowFromBuilder, and the typed table is
        ''' kept for the column lookups.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFilesToInstall = CType(Me.Table,FilesToInstallDataTable)
        End Sub
        
        ''' <summary>
        ''' Auto-increment key of the group, read without a guard. FileToInstall children copy this
        ''' value to link to the group.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FilesToInstall_Id() As Integer
            Get
                Return CType(Me(Me.tableFilesToInstall.FilesToInstall_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableFilesToInstall.FilesToInstall_IdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Link to the owning map entry. It is nullable, so a group with no entry throws
        ''' StrongTypingException on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MapTable_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFilesToInstall.MapTable_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MapTable_Id' in table 'FilesToInstall' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFilesToInstall.MapTable_IdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Parent map entry through MapTable_FilesToInstall; setting Nothing clears MapTable_Id.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MapTableRow() As MapTableRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("MapTable_FilesToInstall")),MapTableRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("MapTable_FilesToInstall"))
            End Set
        End Property
        
        ''' <summary>
        ''' True when the group is not attached to any map entry.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMapTable_IdNull() As Boolean
            Return Me.IsNull(Me.tableFilesToInstall.MapTable_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMapTable_IdNull()
            Me(Me.tableFilesToInstall.MapTable_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' File-name rows of this group through FilesToInstall_FileToInstall; an empty array for an
        ''' empty group.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFileToInstallRows() As FileToInstallRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FilesToInstall_FileToInstall")),FileToInstallRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FileToInstallRow
        Inherits Global.System.Data.DataRow
        
        Private tableFileToInstall As FileToInstallDataTable
        
        ''' <summary>
        ''' Row constructor used only by FileToInstallDataTable.NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFileToInstall = CType(Me.Table,FileToInstallDataTable)
        End Sub
        
        ''' <summary>
        ''' Required, but unlike scriptInstall's filename it is neither unique nor a key. The same
        ''' name may appear in several groups, or twice in one group.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property filename() As String
            Get
                Return CType(Me(Me.tableFileToInstall.filenameColumn),String)
            End Get
            Set
                Me(Me.tableFileToInstall.filenameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Link to the owning group. Reading it throws StrongTypingException when the row has not
        ''' been attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FilesToInstall_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFileToInstall.FilesToInstall_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FilesToInstall_Id' in table 'FileToInstall' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableFileToInstall.FilesToInstall_IdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Owning group through FilesToInstall_FileToInstall; assigning a group copies its
        ''' FilesToInstall_Id here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FilesToInstallRow() As FilesToInstallRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FilesToInstall_FileToInstall")),FilesToInstallRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FilesToInstall_FileToInstall"))
            End Set
        End Property
        
        ''' <summary>
        ''' True when the file name belongs to no group.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFilesToInstall_IdNull() As Boolean
            Return Me.IsNull(Me.tableFileToInstall.FilesToInstall_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFilesToInstall_IdNull()
            Me(Me.tableFileToInstall.FilesToInstall_IdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MapsTablesRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row and action are fixed at construction. Action is the DataRowAction the base event
        ''' reported, such as Add for a new row, Change for an edit or Delete for a deletion.
        ''' </summary>
        Private eventRow As MapsTablesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MapsTablesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MapsTablesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MapTableRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the MapTable row and action passed to MapTableDataTable's four typed events.
        ''' </summary>
        Private eventRow As MapTableRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MapTableRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MapTableRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class autoInstallRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Carrier for autoInstall row events; Row is the same object the table holds, so handlers
        ''' can read its columns directly.
        ''' </summary>
        Private eventRow As autoInstallRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As autoInstallRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As autoInstallRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class scriptInstallRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Carries the scriptInstall row and action to handlers of the four typed scriptInstall
        ''' events.
        ''' </summary>
        Private eventRow As scriptInstallRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As scriptInstallRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As scriptInstallRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FilesToInstallRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Event data for FilesToInstall rows; both values are set once and exposed read-only.
        ''' </summary>
        Private eventRow As FilesToInstallRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FilesToInstallRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FilesToInstallRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FileToInstallRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Event data for FileToInstall rows, built by the table's On overrides after the base
        ''' events have run.
        ''' </summary>
        Private eventRow As FileToInstallRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FileToInstallRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FileToInstallRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Second level of the hierarchy: one row per map entry. A row has a description attribute, its
    ''' own auto-increment key and a hidden link to the MapsTables container. Three child tables
    ''' point at MapTable_Id.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class MapTableDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields bound by InitClass or InitVars; typed row accessors fail while they are
        ''' Nothing.
        ''' </summary>
        Private columndescription As Global.System.Data.DataColumn
        
        Private columnMapTable_Id As Global.System.Data.DataColumn
        
        Private columnMapsTables_Id As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table MapTable before building columns, because InitVars and the relations in
        ''' the set look it up under that name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MapTable"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Same wrapping constructor as in MapsTablesDataTable. Only table settings that differ
        ''' from the source's set are copied, and the columns come later from Merge.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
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
        
        ''' <summary>
        ''' Base restores the serialized columns and rows; InitVars binds the three column fields by
        ''' name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Column accessors expose the cached fields. The row class reads and writes through them,
        ''' so they must be bound before any typed row property is used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MapTable_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMapTable_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MapsTables_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMapsTables_Id
            End Get
        End Property
        
        ''' <summary>
        ''' Row count, Deleted rows included until changes are accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Typed positional access; the cast relies on NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MapTableRow
            Get
                Return CType(Me.Rows(index),MapTableRow)
            End Get
        End Property
        
        ''' <summary>
        ''' MapTable events, raised after the base events in the On overrides.
        ''' </summary>
        Public Event MapTableRowChanging As MapTableRowChangeEventHandler
        
        Public Event MapTableRowChanged As MapTableRowChangeEventHandler
        
        Public Event MapTableRowDeleting As MapTableRowChangeEventHandler
        
        Public Event MapTableRowDeleted As MapTableRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row built by NewMapTableRow; a row that already belongs to a table is rejected by
        ''' Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMapTableRow(ByVal row As MapTableRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Value slots follow column order: description, then Nothing for the auto-increment
        ''' MapTable_Id, then the parent's column 0, its MapsTables_Id. With a parent of id 0 and
        ''' nothing drawn yet, the row becomes (description, 0, 0). A Nothing parent throws
        ''' NullReferenceException when its index is read, so this overload cannot create an orphan
        ''' row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMapTableRow(ByVal description As String, ByVal parentMapsTablesRowByMapsTables_MapTable As MapsTablesRow) As MapTableRow
            Dim rowMapTableRow As MapTableRow = CType(Me.NewRow,MapTableRow)
            Dim columnValuesArray() As Object = New Object() {description, Nothing, parentMapsTablesRowByMapsTables_MapTable(0)}
            rowMapTableRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMapTableRow)
            Return rowMapTableRow
        End Function
        
        ''' <summary>
        ''' Enumerates Rows, yielding MapTableRow objects as Object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Schema-only copy through CreateInstance, then InitVars binds the clone's three columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MapTableDataTable = CType(MyBase.Clone,MapTableDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Makes the base Clone and Copy return a MapTableDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MapTableDataTable()
        End Function
        
        ''' <summary>
        ''' Looks columns up by name. The names must match InitClass and any schema read by the XML
        ''' paths, or the fields become Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columndescription = MyBase.Columns("description")
            Me.columnMapTable_Id = MyBase.Columns("MapTable_Id")
            Me.columnMapsTables_Id = MyBase.Columns("MapsTables_Id")
        End Sub
        
        ''' <summary>
        ''' description is an XML attribute with an empty column namespace, so it is written
        ''' unqualified; both id columns are hidden. Only MapTable_Id is constrained here, as a
        ''' unique, auto-increment primary key. MapsTables_Id gets its rule from the foreign key the
        ''' set adds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columndescription = New Global.System.Data.DataColumn("description", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columndescription)
            Me.columnMapTable_Id = New Global.System.Data.DataColumn("MapTable_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnMapTable_Id)
            Me.columnMapsTables_Id = New Global.System.Data.DataColumn("MapsTables_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnMapsTables_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMapTable_Id}, true))
            Me.columndescription.Namespace = ""
            Me.columnMapTable_Id.AutoIncrement = true
            Me.columnMapTable_Id.AllowDBNull = false
            Me.columnMapTable_Id.Unique = true
        End Sub
        
        ''' <summary>
        ''' Detached row with the next MapTable_Id already drawn; add it with AddMapTableRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMapTableRow() As MapTableRow
            Return CType(Me.NewRow,MapTableRow)
        End Function
        
        ''' <summary>
        ''' Ensures every row created or loaded here is a MapTableRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MapTableRow(builder)
        End Function
        
        ''' <summary>
        ''' Row type used by the base when it allocates arrays of this table's rows, for example in
        ''' MapsTablesRow.GetMapTableRows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MapTableRow)
        End Function
        
        ''' <summary>
        ''' Base RowChanged handlers run before MapTableRowChanged handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MapTableRowChanged(Me, New MapTableRowChangeEvent(CType(e.Row,MapTableRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Typed Changing event, raised after the base one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MapTableRowChanging(Me, New MapTableRowChangeEvent(CType(e.Row,MapTableRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Typed Deleted event, raised once the base has marked the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MapTableRowDeleted(Me, New MapTableRowChangeEvent(CType(e.Row,MapTableRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Typed Deleting event, raised before the row is marked Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MapTableRowDeleting(Me, New MapTableRowChangeEvent(CType(e.Row,MapTableRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Immediate removal without a Deleted state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMapTableRow(ByVal row As MapTableRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same schema shape as MapsTablesDataTable.GetTypedTableSchema; only the fixed
        ''' tableTypeName differs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PelvaNoDetails = New PelvaNoDetails()
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "MapTableDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    ''' <summary>
    ''' Automatic-install records under a map entry. The primary key is the pair mappingName plus
    ''' converterSpec, and every column except the hidden MapTable_Id is an XML attribute, several
    ''' of them with defaults.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class autoInstallDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Ten column fields, in the same order as the columns InitClass adds and as the slots of
        ''' the AddautoInstallRow value array.
        ''' </summary>
        Private columnmappingName As Global.System.Data.DataColumn
        
        Private columnconverterSpec As Global.System.Data.DataColumn
        
        Private columnIsConverterSpecAFile As Global.System.Data.DataColumn
        
        Private columnconversionType As Global.System.Data.DataColumn
        
        Private columnimplementType As Global.System.Data.DataColumn
        
        Private columnleftEncoding As Global.System.Data.DataColumn
        
        Private columnrightEncoding As Global.System.Data.DataColumn
        
        Private columnprocessType As Global.System.Data.DataColumn
        
        Private columnsampleData As Global.System.Data.DataColumn
        
        Private columnMapTable_Id As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table autoInstall, then builds columns, key and defaults inside BeginInit and
        ''' EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "autoInstall"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wrapping constructor used by the XML and deserialization paths of the set; it creates no
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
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
        
        ''' <summary>
        ''' Restores from serialized data and binds the ten column fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Column accessors used by autoInstallRow and by callers that need DataColumn objects for
        ''' expressions or views.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mappingNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmappingName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property converterSpecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnconverterSpec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsConverterSpecAFileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsConverterSpecAFile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property conversionTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnconversionType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property implementTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimplementType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property leftEncodingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnleftEncoding
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rightEncodingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrightEncoding
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property processTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprocessType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sampleDataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsampleData
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MapTable_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMapTable_Id
            End Get
        End Property
        
        ''' <summary>
        ''' Includes rows still in the Deleted state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Positional access cast to autoInstallRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As autoInstallRow
            Get
                Return CType(Me.Rows(index),autoInstallRow)
            End Get
        End Property
        
        ''' <summary>
        ''' autoInstall events, each raised after its base event.
        ''' </summary>
        Public Event autoInstallRowChanging As autoInstallRowChangeEventHandler
        
        Public Event autoInstallRowChanged As autoInstallRowChangeEventHandler
        
        Public Event autoInstallRowDeleting As autoInstallRowChangeEventHandler
        
        Public Event autoInstallRowDeleted As autoInstallRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row prepared with NewautoInstallRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddautoInstallRow(ByVal row As autoInstallRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Slots follow column order, and the parent's column 1 is its MapTable_Id (column 0 is
        ''' description). Every slot is filled from an argument, so column defaults such as DontKnow
        ''' apply only where Nothing is passed, which leaves the value NewRow set. A Nothing parent
        ''' throws NullReferenceException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddautoInstallRow(ByVal mappingName As String, ByVal converterSpec As String, ByVal IsConverterSpecAFile As Boolean, ByVal conversionType As String, ByVal implementType As String, ByVal leftEncoding As String, ByVal rightEncoding As String, ByVal processType As String, ByVal sampleData As String, ByVal parentMapTableRowByMapTable_autoInstall As MapTableRow) As autoInstallRow
            Dim rowautoInstallRow As autoInstallRow = CType(Me.NewRow,autoInstallRow)
            Dim columnValuesArray() As Object = New Object() {mappingName, converterSpec, IsConverterSpecAFile, conversionType, implementType, leftEncoding, rightEncoding, processType, sampleData, parentMapTableRowByMapTable_autoInstall(1)}
            rowautoInstallRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowautoInstallRow)
            Return rowautoInstallRow
        End Function
        
        ''' <summary>
        ''' Rows.Find uses the primary key set by the MapNamePlusConverterSpecKey constraint, so
        ''' values must be given in key order, mappingName first. It returns Nothing when no row
        ''' matches, and matching follows the table's CaseSensitive setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBymappingNameconverterSpec(ByVal mappingName As String, ByVal converterSpec As String) As autoInstallRow
            Return CType(Me.Rows.Find(New Object() {mappingName, converterSpec}),autoInstallRow)
        End Function
        
        ''' <summary>
        ''' For Each support over the typed rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Schema-only clone with the ten column fields re-bound.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As autoInstallDataTable = CType(MyBase.Clone,autoInstallDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Typed instance for Clone and Copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New autoInstallDataTable()
        End Function
        
        ''' <summary>
        ''' Re-binds the ten columns by name; a renamed column leaves its field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnmappingName = MyBase.Columns("mappingName")
            Me.columnconverterSpec = MyBase.Columns("converterSpec")
            Me.columnIsConverterSpecAFile = MyBase.Columns("IsConverterSpecAFile")
            Me.columnconversionType = MyBase.Columns("conversionType")
            Me.columnimplementType = MyBase.Columns("implementType")
            Me.columnleftEncoding = MyBase.Columns("leftEncoding")
            Me.columnrightEncoding = MyBase.Columns("rightEncoding")
            Me.columnprocessType = MyBase.Columns("processType")
            Me.columnsampleData = MyBase.Columns("sampleData")
            Me.columnMapTable_Id = MyBase.Columns("MapTable_Id")
        End Sub
        
        ''' <summary>
        ''' Columns are added in the order the AddautoInstallRow value array relies on, so
        ''' reordering them would shift every slot. The required columns are mappingName,
        ''' converterSpec, conversionType and implementType. The rest accept DBNull, and MapTable_Id
        ''' has neither a default nor a null rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnmappingName = New Global.System.Data.DataColumn("mappingName", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnmappingName)
            Me.columnconverterSpec = New Global.System.Data.DataColumn("converterSpec", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnconverterSpec)
            Me.columnIsConverterSpecAFile = New Global.System.Data.DataColumn("IsConverterSpecAFile", GetType(Boolean), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnIsConverterSpecAFile)
            Me.columnconversionType = New Global.System.Data.DataColumn("conversionType", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnconversionType)
            Me.columnimplementType = New Global.System.Data.DataColumn("implementType", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnimplementType)
            Me.columnleftEncoding = New Global.System.Data.DataColumn("leftEncoding", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnleftEncoding)
            Me.columnrightEncoding = New Global.System.Data.DataColumn("rightEncoding", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnrightEncoding)
            Me.columnprocessType = New Global.System.Data.DataColumn("processType", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnprocessType)
            Me.columnsampleData = New Global.System.Data.DataColumn("sampleData", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnsampleData)
            Me.columnMapTable_Id = New Global.System.Data.DataColumn("MapTable_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnMapTable_Id)
            ' The composite constraint is declared primary key, which is what
            ' FindBymappingNameconverterSpec searches.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("MapNamePlusConverterSpecKey", New Global.System.Data.DataColumn() {Me.columnmappingName, Me.columnconverterSpec}, true))
            Me.columnmappingName.AllowDBNull = false
            Me.columnmappingName.Namespace = ""
            Me.columnconverterSpec.AllowDBNull = false
            Me.columnconverterSpec.Namespace = ""
            Me.columnIsConverterSpecAFile.Namespace = ""
            ' A row from NewautoInstallRow therefore reads IsConverterSpecAFile False, both
            ' encodings "", processType DontKnow and sampleData Test Data until set.
            Me.columnIsConverterSpecAFile.DefaultValue = false
            Me.columnconversionType.AllowDBNull = false
            Me.columnconversionType.Namespace = ""
            Me.columnimplementType.AllowDBNull = false
            Me.columnimplementType.Namespace = ""
            Me.columnleftEncoding.Namespace = ""
            Me.columnleftEncoding.DefaultValue = ""
            Me.columnrightEncoding.Namespace = ""
            Me.columnrightEncoding.DefaultValue = ""
            Me.columnprocessType.Namespace = ""
            Me.columnprocessType.DefaultValue = "DontKnow"
            Me.columnsampleData.Namespace = ""
            Me.columnsampleData.DefaultValue = "Test Data"
        End Sub
        
        ''' <summary>
        ''' Detached row filled with the column defaults; add it with AddautoInstallRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewautoInstallRow() As autoInstallRow
            Return CType(Me.NewRow,autoInstallRow)
        End Function
        
        ''' <summary>
        ''' Ensures every row here is an autoInstallRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New autoInstallRow(builder)
        End Function
        
        ''' <summary>
        ''' Lets MapTableRow.GetautoInstallRows return an array castable to autoInstallRow().
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(autoInstallRow)
        End Function
        
        ''' <summary>
        ''' Typed Changed event after the base one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent autoInstallRowChanged(Me, New autoInstallRowChangeEvent(CType(e.Row,autoInstallRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Typed Changing event after the base one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent autoInstallRowChanging(Me, New autoInstallRowChangeEvent(CType(e.Row,autoInstallRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Typed Deleted event once the row is marked.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent autoInstallRowDeleted(Me, New autoInstallRowChangeEvent(CType(e.Row,autoInstallRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Typed Deleting event before the row is marked.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent autoInstallRowDeleting(Me, New autoInstallRowChangeEvent(CType(e.Row,autoInstallRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Removes without leaving a Deleted version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveautoInstallRow(ByVal row As autoInstallRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Table schema provider of the same shape as the other tables', with tableTypeName
        ''' autoInstallDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PelvaNoDetails = New PelvaNoDetails()
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "autoInstallDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    ''' <summary>
    ''' Script-install records under a map entry, keyed by filename alone. All columns but the
    ''' hidden MapTable_Id are XML attributes.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class scriptInstallDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Eight column fields in the order of the AddscriptInstallRow value slots.
        ''' </summary>
        Private columnfilename As Global.System.Data.DataColumn
        
        Private columnmappingName As Global.System.Data.DataColumn
        
        Private columnimplementType As Global.System.Data.DataColumn
        
        Private columnconversionType As Global.System.Data.DataColumn
        
        Private columnconverterSpec As Global.System.Data.DataColumn
        
        Private columnIsConverterSpecAFile As Global.System.Data.DataColumn
        
        Private columnsampleData As Global.System.Data.DataColumn
        
        Private columnMapTable_Id As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table scriptInstall before InitClass builds its columns and key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "scriptInstall"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wrapping constructor; columns arrive later through Merge.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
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
        
        ''' <summary>
        ''' Restores from serialized data, then binds columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Typed column accessors used by scriptInstallRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property filenameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfilename
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mappingNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmappingName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property implementTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimplementType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property conversionTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnconversionType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property converterSpecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnconverterSpec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsConverterSpecAFileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsConverterSpecAFile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sampleDataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsampleData
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MapTable_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMapTable_Id
            End Get
        End Property
        
        ''' <summary>
        ''' Counts all entries of Rows, Deleted ones included.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Positional access returning scriptInstallRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As scriptInstallRow
            Get
                Return CType(Me.Rows(index),scriptInstallRow)
            End Get
        End Property
        
        ''' <summary>
        ''' scriptInstall events, raised after the matching base events.
        ''' </summary>
        Public Event scriptInstallRowChanging As scriptInstallRowChangeEventHandler
        
        Public Event scriptInstallRowChanged As scriptInstallRowChangeEventHandler
        
        Public Event scriptInstallRowDeleting As scriptInstallRowChangeEventHandler
        
        Public Event scriptInstallRowDeleted As scriptInstallRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row built with NewscriptInstallRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddscriptInstallRow(ByVal row As scriptInstallRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Slots follow column order and end with the parent's column 1, its MapTable_Id. A
        ''' filename already present in the table is a key violation, but it is reported only while
        ''' constraints are enforced. A Nothing parent throws NullReferenceException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddscriptInstallRow(ByVal filename As String, ByVal mappingName As String, ByVal implementType As String, ByVal conversionType As String, ByVal converterSpec As String, ByVal IsConverterSpecAFile As Boolean, ByVal sampleData As String, ByVal parentMapTableRowByMapTable_scriptInstall As MapTableRow) As scriptInstallRow
            Dim rowscriptInstallRow As scriptInstallRow = CType(Me.NewRow,scriptInstallRow)
            Dim columnValuesArray() As Object = New Object() {filename, mappingName, implementType, conversionType, converterSpec, IsConverterSpecAFile, sampleData, parentMapTableRowByMapTable_scriptInstall(1)}
            rowscriptInstallRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowscriptInstallRow)
            Return rowscriptInstallRow
        End Function
        
        ''' <summary>
        ''' Looks the row up by the filename primary key; returns Nothing when no row has that name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByfilename(ByVal filename As String) As scriptInstallRow
            Return CType(Me.Rows.Find(New Object() {filename}),scriptInstallRow)
        End Function
        
        ''' <summary>
        ''' Enumerates the typed rows as Object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Schema-only clone with columns re-bound.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As scriptInstallDataTable = CType(MyBase.Clone,scriptInstallDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Typed instance for Clone and Copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New scriptInstallDataTable()
        End Function
        
        ''' <summary>
        ''' Re-binds the eight columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnfilename = MyBase.Columns("filename")
            Me.columnmappingName = MyBase.Columns("mappingName")
            Me.columnimplementType = MyBase.Columns("implementType")
            Me.columnconversionType = MyBase.Columns("conversionType")
            Me.columnconverterSpec = MyBase.Columns("converterSpec")
            Me.columnIsConverterSpecAFile = MyBase.Columns("IsConverterSpecAFile")
            Me.columnsampleData = MyBase.Columns("sampleData")
            Me.columnMapTable_Id = MyBase.Columns("MapTable_Id")
        End Sub
        
        ''' <summary>
        ''' filename is the primary key through ScriptNameKey and is also marked Unique. The
        ''' required columns are filename, mappingName and implementType. conversionType and
        ''' converterSpec get no default here, unlike autoInstall where both are required.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnfilename = New Global.System.Data.DataColumn("filename", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnfilename)
            Me.columnmappingName = New Global.System.Data.DataColumn("mappingName", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnmappingName)
            Me.columnimplementType = New Global.System.Data.DataColumn("implementType", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnimplementType)
            Me.columnconversionType = New Global.System.Data.DataColumn("conversionType", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnconversionType)
            Me.columnconverterSpec = New Global.System.Data.DataColumn("converterSpec", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnconverterSpec)
            Me.columnIsConverterSpecAFile = New Global.System.Data.DataColumn("IsConverterSpecAFile", GetType(Boolean), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnIsConverterSpecAFile)
            Me.columnsampleData = New Global.System.Data.DataColumn("sampleData", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnsampleData)
            Me.columnMapTable_Id = New Global.System.Data.DataColumn("MapTable_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnMapTable_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("ScriptNameKey", New Global.System.Data.DataColumn() {Me.columnfilename}, true))
            Me.columnfilename.AllowDBNull = false
            Me.columnfilename.Unique = true
            Me.columnfilename.Namespace = ""
            Me.columnmappingName.AllowDBNull = false
            Me.columnmappingName.Namespace = ""
            Me.columnimplementType.AllowDBNull = false
            Me.columnimplementType.Namespace = ""
            Me.columnconversionType.Namespace = ""
            Me.columnconverterSpec.Namespace = ""
            Me.columnIsConverterSpecAFile.Namespace = ""
            Me.columnIsConverterSpecAFile.DefaultValue = false
            Me.columnsampleData.Namespace = ""
            Me.columnsampleData.DefaultValue = "Test Data"
        End Sub
        
        ''' <summary>
        ''' Detached row with IsConverterSpecAFile False and sampleData Test Data already set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewscriptInstallRow() As scriptInstallRow
            Return CType(Me.NewRow,scriptInstallRow)
        End Function
        
        ''' <summary>
        ''' Every row here is a scriptInstallRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New scriptInstallRow(builder)
        End Function
        
        ''' <summary>
        ''' Row type for arrays returned through MapTable_scriptInstall.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(scriptInstallRow)
        End Function
        
        ''' <summary>
        ''' Base-first Changed notification.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent scriptInstallRowChanged(Me, New scriptInstallRowChangeEvent(CType(e.Row,scriptInstallRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Base-first Changing notification.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent scriptInstallRowChanging(Me, New scriptInstallRowChangeEvent(CType(e.Row,scriptInstallRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Deleted notification after the row is marked.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent scriptInstallRowDeleted(Me, New scriptInstallRowChangeEvent(CType(e.Row,scriptInstallRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Deleting notification before the row is marked.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent scriptInstallRowDeleting(Me, New scriptInstallRowChangeEvent(CType(e.Row,scriptInstallRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Immediate removal without change history.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovescriptInstallRow(ByVal row As scriptInstallRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider, identical in shape, naming scriptInstallDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PelvaNoDetails = New PelvaNoDetails()
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "scriptInstallDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    ''' <summary>
    ''' Groups of files under a map entry. A row holds only its own auto-increment key and the
    ''' hidden MapTable_Id link; the file names live in FileToInstall rows nested under it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class FilesToInstallDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Both columns are hidden ids, so a group has no attributes of its own in XML.
        ''' </summary>
        Private columnFilesToInstall_Id As Global.System.Data.DataColumn
        
        Private columnMapTable_Id As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table FilesToInstall, then builds its two columns and key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FilesToInstall"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wrapping constructor for the XML and deserialization paths.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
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
        
        ''' <summary>
        ''' Restores from serialized data and binds both columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Accessors for the two id columns; the set's foreign keys are built on them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FilesToInstall_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFilesToInstall_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MapTable_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMapTable_Id
            End Get
        End Property
        
        ''' <summary>
        ''' Row count, Deleted entries included.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Positional access cast to FilesToInstallRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FilesToInstallRow
            Get
                Return CType(Me.Rows(index),FilesToInstallRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Group events, raised after the base events.
        ''' </summary>
        Public Event FilesToInstallRowChanging As FilesToInstallRowChangeEventHandler
        
        Public Event FilesToInstallRowChanged As FilesToInstallRowChangeEventHandler
        
        Public Event FilesToInstallRowDeleting As FilesToInstallRowChangeEventHandler
        
        Public Event FilesToInstallRowDeleted As FilesToInstallRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row built with NewFilesToInstallRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFilesToInstallRow(ByVal row As FilesToInstallRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Nothing keeps the generated FilesToInstall_Id, and the parent's column 1 supplies
        ''' MapTable_Id. For a map entry with MapTable_Id 3, the new row holds (next id, 3). A
        ''' Nothing parent throws NullReferenceException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFilesToInstallRow(ByVal parentMapTableRowByMapTable_FilesToInstall As MapTableRow) As FilesToInstallRow
            Dim rowFilesToInstallRow As FilesToInstallRow = CType(Me.NewRow,FilesToInstallRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, parentMapTableRowByMapTable_FilesToInstall(1)}
            rowFilesToInstallRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFilesToInstallRow)
            Return rowFilesToInstallRow
        End Function
        
        ''' <summary>
        ''' Enumerates the group rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Schema-only clone with both columns re-bound.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FilesToInstallDataTable = CType(MyBase.Clone,FilesToInstallDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Typed instance for Clone and Copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FilesToInstallDataTable()
        End Function
        
        ''' <summary>
        ''' Re-binds the two columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnFilesToInstall_Id = MyBase.Columns("FilesToInstall_Id")
            Me.columnMapTable_Id = MyBase.Columns("MapTable_Id")
        End Sub
        
        ''' <summary>
        ''' FilesToInstall_Id is an auto-increment, non-null, unique primary key. MapTable_Id has no
        ''' rule of its own beyond the set's foreign key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnFilesToInstall_Id = New Global.System.Data.DataColumn("FilesToInstall_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnFilesToInstall_Id)
            Me.columnMapTable_Id = New Global.System.Data.DataColumn("MapTable_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnMapTable_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnFilesToInstall_Id}, true))
            Me.columnFilesToInstall_Id.AutoIncrement = true
            Me.columnFilesToInstall_Id.AllowDBNull = false
            Me.columnFilesToInstall_Id.Unique = true
        End Sub
        
        ''' <summary>
        ''' Detached row with its key already drawn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFilesToInstallRow() As FilesToInstallRow
            Return CType(Me.NewRow,FilesToInstallRow)
        End Function
        
        ''' <summary>
        ''' Every row here is a FilesToInstallRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FilesToInstallRow(builder)
        End Function
        
        ''' <summary>
        ''' Row type for arrays returned through MapTable_FilesToInstall.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FilesToInstallRow)
        End Function
        
        ''' <summary>
        ''' Changed notification after the base one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FilesToInstallRowChanged(Me, New FilesToInstallRowChangeEvent(CType(e.Row,FilesToInstallRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Changing notification after the base one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FilesToInstallRowChanging(Me, New FilesToInstallRowChangeEvent(CType(e.Row,FilesToInstallRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Deleted notification once marked.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FilesToInstallRowDeleted(Me, New FilesToInstallRowChangeEvent(CType(e.Row,FilesToInstallRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Deleting notification before marking.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FilesToInstallRowDeleting(Me, New FilesToInstallRowChangeEvent(CType(e.Row,FilesToInstallRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Immediate removal without change history.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFilesToInstallRow(ByVal row As FilesToInstallRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider naming FilesToInstallDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PelvaNoDetails = New PelvaNoDetails()
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "FilesToInstallDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    ''' <summary>
    ''' Single file names within a FilesToInstall group. The table has no primary key or unique
    ''' constraint, so it offers no Find method and accepts duplicate names.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class FileToInstallDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Two column fields: the file name and the hidden link to its group.
        ''' </summary>
        Private columnfilename As Global.System.Data.DataColumn
        
        Private columnFilesToInstall_Id As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table FileToInstall before building its columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FileToInstall"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wrapping constructor; columns arrive later through Merge.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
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
        
        ''' <summary>
        ''' Restores from serialized data and binds both columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Accessors used by FileToInstallRow and by the set's foreign key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property filenameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfilename
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FilesToInstall_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFilesToInstall_Id
            End Get
        End Property
        
        ''' <summary>
        ''' Counts all entries of Rows, Deleted ones included.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Positional access cast to FileToInstallRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FileToInstallRow
            Get
                Return CType(Me.Rows(index),FileToInstallRow)
            End Get
        End Property
        
        ''' <summary>
        ''' File events, raised after the base events.
        ''' </summary>
        Public Event FileToInstallRowChanging As FileToInstallRowChangeEventHandler
        
        Public Event FileToInstallRowChanged As FileToInstallRowChangeEventHandler
        
        Public Event FileToInstallRowDeleting As FileToInstallRowChangeEventHandler
        
        Public Event FileToInstallRowDeleted As FileToInstallRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row built with NewFileToInstallRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFileToInstallRow(ByVal row As FileToInstallRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The parent's column 0 is its FilesToInstall_Id. For a group with id 2 and the name
        ''' setup.txt, the row holds (setup.txt, 2). A Nothing parent throws NullReferenceException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFileToInstallRow(ByVal filename As String, ByVal parentFilesToInstallRowByFilesToInstall_FileToInstall As FilesToInstallRow) As FileToInstallRow
            Dim rowFileToInstallRow As FileToInstallRow = CType(Me.NewRow,FileToInstallRow)
            Dim columnValuesArray() As Object = New Object() {filename, parentFilesToInstallRowByFilesToInstall_FileToInstall(0)}
            rowFileToInstallRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFileToInstallRow)
            Return rowFileToInstallRow
        End Function
        
        ''' <summary>
        ''' Enumerates the file rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Schema-only clone with both columns re-bound.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FileToInstallDataTable = CType(MyBase.Clone,FileToInstallDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Typed instance for Clone and Copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FileToInstallDataTable()
        End Function
        
        ''' <summary>
        ''' Re-binds both columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnfilename = MyBase.Columns("filename")
            Me.columnFilesToInstall_Id = MyBase.Columns("FilesToInstall_Id")
        End Sub
        
        ''' <summary>
        ''' filename is required but carries no uniqueness rule. FilesToInstall_Id is constrained
        ''' only by the set's foreign key, so a row may exist without a group.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnfilename = New Global.System.Data.DataColumn("filename", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnfilename)
            Me.columnFilesToInstall_Id = New Global.System.Data.DataColumn("FilesToInstall_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnFilesToInstall_Id)
            Me.columnfilename.AllowDBNull = false
            Me.columnfilename.Namespace = ""
        End Sub
        
        ''' <summary>
        ''' Detached row; only filename must be set before it is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFileToInstallRow() As FileToInstallRow
            Return CType(Me.NewRow,FileToInstallRow)
        End Function
        
        ''' <summary>
        ''' Every row here is a FileToInstallRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FileToInstallRow(builder)
        End Function
        
        ''' <summary>
        ''' Row type for arrays returned by FilesToInstallRow.GetFileToInstallRows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FileToInstallRow)
        End Function
        
        ''' <summary>
        ''' Changed notification after the base one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FileToInstallRowChanged(Me, New FileToInstallRowChangeEvent(CType(e.Row,FileToInstallRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Changing notification after the base one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FileToInstallRowChanging(Me, New FileToInstallRowChangeEvent(CType(e.Row,FileToInstallRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Deleted notification once marked.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FileToInstallRowDeleted(Me, New FileToInstallRowChangeEvent(CType(e.Row,FileToInstallRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Deleting notification before marking.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FileToInstallRowDeleting(Me, New FileToInstallRowChangeEvent(CType(e.Row,FileToInstallRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Immediate removal without change history.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFileToInstallRow(ByVal row As FileToInstallRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider naming FileToInstallDataTable, same shape as the other tables'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PelvaNoDetails = New PelvaNoDetails()
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "FileToInstallDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
End Class
