Option Strict Off
Option Explicit On

' Written by hand in the style of the generated pieces beside it: the members of cyvoro1 that no piece holds.
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("cyvoro1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class cyvoro1
    
    ''' <summary>
    ''' Defines the typed DataSet cyvoro1 with eleven typed tables, and the dataset-level code that
    ''' keeps one cached field per table matched to the Tables collection. The parameterless
    ''' constructor runs InitClass, which creates and adds the tables. Deserialization and XML
    ''' reading instead rebuild the tables from a schema and then call InitVars, which looks each
    ''' table up again by name; the typed table classes use the same pattern for their columns. Code
    ''' that adds or replaces tables must finish with InitVars, or the typed properties keep
    ''' returning old objects or Nothing. The row classes read columns through cached column fields
    ''' and turn a DBNull cast failure into a StrongTypingException, and the row-event classes hand
    ''' a typed row and its DataRowAction to handlers. GetTypedDataSetSchema and GetTypedTableSchema
    ''' describe the types to XML serialization and add the dataset schema to the caller's schema
    ''' set unless their byte comparison finds a copy already there.
    ''' </summary>
    Private tablecustomer_moeen As customer_moeenDataTable
    
    ''' <summary>
    ''' Cached daftar_kol table. InitClass sets it to a new daftar_kolDataTable, and InitVars
    ''' re-reads it from Tables by name, which leaves Nothing when no table has that name.
    ''' </summary>
    Private tabledaftar_kol As daftar_kolDataTable
    
    ''' <summary>
    ''' Cached daftar_moeen table. The daftar_moeen property returns this field as it stands, so it
    ''' is only as current as the last InitClass or InitVars.
    ''' </summary>
    Private tabledaftar_moeen As daftar_moeenDataTable
    
    ''' <summary>
    ''' Cached sanad_dasti table. It stays Nothing after a deserialization whose schema has no
    ''' sanad_dasti table, and the sanad_dasti property then returns Nothing.
    ''' </summary>
    Private tablesanad_dasti As sanad_dastiDataTable
    
    ''' <summary>
    ''' Cached sanad_dasti_goods table, of the type whose columns, primary-key constraint and row
    ''' events are defined further down in this file.
    ''' </summary>
    Private tablesanad_dasti_goods As sanad_dasti_goodsDataTable
    
    ''' <summary>
    ''' Cached kol_group table. SchemaChanged resets it through InitVars whenever any table is
    ''' removed from Tables.
    ''' </summary>
    Private tablekol_group As kol_groupDataTable
    
    ''' <summary>
    ''' Cached kol_status table, refreshed in the same InitVars pass as the other ten table fields.
    ''' </summary>
    Private tablekol_status As kol_statusDataTable
    
    ''' <summary>
    ''' Cached daftar_tafsili table. Each daftar_tafsiliRow keeps its own reference to its table, so
    ''' the row accessors do not read this field.
    ''' </summary>
    Private tabledaftar_tafsili As daftar_tafsiliDataTable
    
    ''' <summary>
    ''' Cached sanad_dasti_list table, created in the fixed order InitClass uses to add tables.
    ''' </summary>
    Private tablesanad_dasti_list As sanad_dasti_listDataTable
    
    ''' <summary>
    ''' Cached rep_table_list table. A Clone gets its own value for this field from InitVars and
    ''' does not share this one.
    ''' </summary>
    Private tablerep_table_list As rep_table_listDataTable
    
    ''' <summary>
    ''' Cached customer_avg table, the last of the eleven tables that InitClass adds and InitVars
    ''' rebinds.
    ''' </summary>
    Private tablecustomer_avg As customer_avgDataTable
    
    ''' <summary>
    ''' Backing store for the SchemaSerializationMode override. It starts at IncludeSchema,
    ''' InitClass assigns the same value through the property, and every later change goes through
    ''' the property setter.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds an empty dataset holding all eleven typed tables, then subscribes SchemaChanged so
    ''' that later removals from Tables or Relations keep the cached table fields current.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        ' The parameterless base constructor gives empty Tables and Relations collections for
        ' InitClass to fill.
        MyBase.New
        ' BeginInit defers initialization until EndInit, so the eleven tables and the dataset
        ' settings are set up as one batch.
        Me.BeginInit
        ' InitClass sets the dataset name, namespace and constraint flag and creates every typed
        ' table. The table fields can be used once it returns.
        Me.InitClass
        ' A single delegate serves both collections, because SchemaChanged looks only at the
        ' action and not at which collection raised the event.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' The handler is attached after InitClass, so the eleven table additions above never reach
        ' SchemaChanged.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        ' Relation changes trigger the same refresh as table changes, although only a removal
        ' makes SchemaChanged do anything.
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        ' EndInit completes the deferred initialization that BeginInit began.
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Runtime serialization constructor. It restores the dataset either from binary-serialized
    ''' tables or from the XML schema string stored under the key "XmlSchema", then loads the data
    ''' and subscribes SchemaChanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' The third argument, false, tells the base constructor not to build the schema itself;
        ' one of the branches below does that work.
        MyBase.New(info, context, false)
        ' IsBinarySerialized reads the stream format from info and context. In that format the
        ' base has already rebuilt the tables, so only the cached fields need setting.
        If (Me.IsBinarySerialized(info, context) = true) Then
            ' InitVars(false) binds the table fields without calling each table's InitVars,
            ' because the typed table serialization constructors, such as
            ' customer_moeenDataTable's, already call InitVars on themselves.
            Me.InitVars(false)
            ' The binary path attaches the same SchemaChanged handler as the XML path, and it has
            ' to do so here because it returns early.
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' Returning here skips the schema parsing and GetSerializationData steps that the XML
            ' path needs.
            Return
        End If
        ' The schema is stored as one XML string. In IncludeSchema mode it drives a full rebuild;
        ' otherwise it is read straight into this instance.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' DetermineSchemaSerializationMode reads the mode that the writer recorded in info, so the
        ' restored object follows how it was saved and not this instance's starting value.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' A plain DataSet parses the schema first, so its tables can be wrapped in the typed
            ' classes before anything is added to this instance.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' A StringReader over strSchema feeds an XmlTextReader. A malformed schema string
            ' throws here, and the constructor fails with it.
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' A table is added only when the schema contains it, and an absent table leaves its
            ' field Nothing after InitVars. Example: a schema holding only customer_moeen and
            ' daftar_kol yields two typed tables here and nine Nothing fields.
            If (Not (ds.Tables("customer_moeen")) Is Nothing) Then
                ' The typed copy constructor takes the name, prefix and capacity, plus any case,
                ' locale or namespace setting that differs from the source dataset. It takes no
                ' columns; those arrive with the Merge below.
                MyBase.Tables.Add(New customer_moeenDataTable(ds.Tables("customer_moeen")))
            End If
            ' daftar_kol is wrapped with the same condition: a typed shell now, with its columns
            ' supplied later by Merge.
            If (Not (ds.Tables("daftar_kol")) Is Nothing) Then
                MyBase.Tables.Add(New daftar_kolDataTable(ds.Tables("daftar_kol")))
            End If
            ' daftar_moeen is wrapped only when the parsed schema holds a table of that name.
            If (Not (ds.Tables("daftar_moeen")) Is Nothing) Then
                MyBase.Tables.Add(New daftar_moeenDataTable(ds.Tables("daftar_moeen")))
            End If
            ' sanad_dasti is wrapped the same way, through its class's Friend constructor that
            ' takes a DataTable.
            If (Not (ds.Tables("sanad_dasti")) Is Nothing) Then
                MyBase.Tables.Add(New sanad_dastiDataTable(ds.Tables("sanad_dasti")))
            End If
            ' sanad_dasti_goods uses the copy constructor defined below, which copies table
            ' settings and leaves Columns empty.
            If (Not (ds.Tables("sanad_dasti_goods")) Is Nothing) Then
                MyBase.Tables.Add(New sanad_dasti_goodsDataTable(ds.Tables("sanad_dasti_goods")))
            End If
            ' kol_group is wrapped through the copy constructor in kol_groupDataTable below.
            If (Not (ds.Tables("kol_group")) Is Nothing) Then
                MyBase.Tables.Add(New kol_groupDataTable(ds.Tables("kol_group")))
            End If
            ' kol_status is added under the same presence check.
            If (Not (ds.Tables("kol_status")) Is Nothing) Then
                MyBase.Tables.Add(New kol_statusDataTable(ds.Tables("kol_status")))
            End If
            ' daftar_tafsili is added under the same presence check.
            If (Not (ds.Tables("daftar_tafsili")) Is Nothing) Then
                MyBase.Tables.Add(New daftar_tafsiliDataTable(ds.Tables("daftar_tafsili")))
            End If
            ' sanad_dasti_list is added under the same presence check.
            If (Not (ds.Tables("sanad_dasti_list")) Is Nothing) Then
                MyBase.Tables.Add(New sanad_dasti_listDataTable(ds.Tables("sanad_dasti_list")))
            End If
            ' rep_table_list is added under the same presence check.
            If (Not (ds.Tables("rep_table_list")) Is Nothing) Then
                MyBase.Tables.Add(New rep_table_listDataTable(ds.Tables("rep_table_list")))
            End If
            ' customer_avg is the last of the eleven names. A table in the schema under any other
            ' name is not wrapped here, although Merge below, with MissingSchemaAction.Add, can
            ' still add it as a plain table.
            If (Not (ds.Tables("customer_avg")) Is Nothing) Then
                MyBase.Tables.Add(New customer_avgDataTable(ds.Tables("customer_avg")))
            End If
            ' The dataset-level settings are taken from the parsed schema as it was saved.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' EnforceConstraints is copied as saved, so a dataset serialized with constraints off
            ' comes back with them off.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add gives the typed shells the columns, constraints
            ' and relations they lack. With preserveChanges false, incoming values win over
            ' existing ones.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars runs after Merge because only now do the tables and their columns exist
            ' under the names that the cached fields look up.
            Me.InitVars
        Else
            ' Without an included schema, the stored schema string is read directly into this
            ' dataset.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' GetSerializationData loads the saved rows. It has to come after the schema branch,
        ' because rows need their tables and columns to exist.
        Me.GetSerializationData(info, context)
        ' The handler is attached only at the end, so the table additions above pass without
        ' calling SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' From here on, changes to Tables reach SchemaChanged, as they do after the parameterless
        ' constructor.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        ' Changes to Relations are routed to the same handler.
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed access to the customer_moeen table. Browsable(false) hides it from the property grid,
    ''' and Content visibility makes the designer persist the table's contents rather than the
    ''' reference.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property customer_moeen() As customer_moeenDataTable
        Get
            ' Returns the cached field, so after a removal it reflects whatever InitVars found,
            ' which may be Nothing.
            Return Me.tablecustomer_moeen
        End Get
    End Property
    
    ''' <summary>
    ''' Typed access to daftar_kol, with the same designer attributes. The value is the cached
    ''' field, not a new lookup in Tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property daftar_kol() As daftar_kolDataTable
        Get
            ' Nothing here when the last InitVars found no daftar_kol table.
            Return Me.tabledaftar_kol
        End Get
    End Property
    
    ''' <summary>
    ''' Typed access to daftar_moeen. Reading it does no lookup, because it returns the field that
    ''' InitVars set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property daftar_moeen() As daftar_moeenDataTable
        Get
            Return Me.tabledaftar_moeen
        End Get
    End Property
    
    ''' <summary>
    ''' Typed access to sanad_dasti; it is Nothing when a restored schema had no table of that name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sanad_dasti() As sanad_dastiDataTable
        Get
            Return Me.tablesanad_dasti
        End Get
    End Property
    
    ''' <summary>
    ''' Typed access to sanad_dasti_goods. Addsanad_dasti_goodsRow, FindBynum and the typed row
    ''' events below all work on the instance returned here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sanad_dasti_goods() As sanad_dasti_goodsDataTable
        Get
            ' Callers that add rows through this reference are bound by the num key rules set in
            ' sanad_dasti_goodsDataTable.InitClass.
            Return Me.tablesanad_dasti_goods
        End Get
    End Property
    
    ''' <summary>
    ''' Typed access to kol_group. Rows read through it are kol_groupRow objects.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property kol_group() As kol_groupDataTable
        Get
            Return Me.tablekol_group
        End Get
    End Property
    
    ''' <summary>
    ''' Typed access to kol_status, whose rows expose num and statuss through kol_statusRow.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property kol_status() As kol_statusDataTable
        Get
            Return Me.tablekol_status
        End Get
    End Property
    
    ''' <summary>
    ''' Typed access to daftar_tafsili. Its rows are read through daftar_tafsiliRow below.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property daftar_tafsili() As daftar_tafsiliDataTable
        Get
            Return Me.tabledaftar_tafsili
        End Get
    End Property
    
    ''' <summary>
    ''' Typed access to sanad_dasti_list, the table behind sanad_dasti_listRow.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sanad_dasti_list() As sanad_dasti_listDataTable
        Get
            Return Me.tablesanad_dasti_list
        End Get
    End Property
    
    ''' <summary>
    ''' Typed access to rep_table_list, the table behind rep_table_listRow.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rep_table_list() As rep_table_listDataTable
        Get
            Return Me.tablerep_table_list
        End Get
    End Property
    
    ''' <summary>
    ''' Typed access to customer_avg, the table behind customer_avgRow.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property customer_avg() As customer_avgDataTable
        Get
            Return Me.tablecustomer_avg
        End Get
    End Property
    
    ''' <summary>
    ''' Override that lets the typed dataset keep its own mode value. Browsable(true) and Visible
    ''' keep it editable and persisted in the designer.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' Returns the stored mode. Clone reads it here to carry it over to the copy.
            Return Me._schemaSerializationMode
        End Get
        Set
            ' Any value is stored without checks. IncludeSchema is the starting value.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadows the base Tables property so it can be hidden from designer serialization. It returns
    ''' the same collection object as the base.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' This is the base collection itself, so a table added through either property is the
            ' same table.
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Shadows Relations for the same designer reason. The collection is the base one.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' Returns the base collection unchanged.
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Rebuilds the typed schema in this instance with the same BeginInit, InitClass, EndInit
    ''' sequence that the parameterless constructor uses.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        ' InitClass adds all eleven tables again, so this sequence needs an instance that holds
        ' none of them yet. Adding a table whose name is already in Tables throws.
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Copies the schema into a new cyvoro1, then rebinds the copy's cached fields so that they
    ''' point at the copy's own tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The cast to cyvoro1 gives access to the Friend InitVars and to the typed mode property
        ' of the copy.
        Dim cln As cyvoro1 = CType(MyBase.Clone,cyvoro1)
        ' Without this call, the copy's typed properties would not be bound to the copy's tables.
        cln.InitVars
        ' The mode lives in this class's own field, so it is copied explicitly. A copy of an
        ' ExcludeSchema dataset stays ExcludeSchema.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning false stops serializers that honour ShouldSerialize from writing the Tables
    ''' collection; the typed table properties describe the tables instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' The same rule for Relations: it is never written through this property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads the dataset from XML on the IXmlSerializable path. With an included schema it rebuilds
    ''' the typed tables from scratch; otherwise it reads the data into the tables already here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' The mode is read from the reader's content, so the branch follows the incoming XML and
        ' not this instance's setting.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset empties the dataset. Its removals fire SchemaChanged, which runs InitVars and
            ' leaves every table field Nothing until the rebuild below.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ReadXml into a scratch DataSet takes both the inline schema and the rows, so the
            ' Merge below brings data as well as columns.
            ds.ReadXml(reader)
            ' As in the serialization constructor, only tables present in the XML are wrapped, and
            ' the rest keep Nothing fields.
            If (Not (ds.Tables("customer_moeen")) Is Nothing) Then
                MyBase.Tables.Add(New customer_moeenDataTable(ds.Tables("customer_moeen")))
            End If
            ' daftar_kol is wrapped only when the XML defines it.
            If (Not (ds.Tables("daftar_kol")) Is Nothing) Then
                MyBase.Tables.Add(New daftar_kolDataTable(ds.Tables("daftar_kol")))
            End If
            ' daftar_moeen follows the same presence rule.
            If (Not (ds.Tables("daftar_moeen")) Is Nothing) Then
                MyBase.Tables.Add(New daftar_moeenDataTable(ds.Tables("daftar_moeen")))
            End If
            ' sanad_dasti follows the same presence rule.
            If (Not (ds.Tables("sanad_dasti")) Is Nothing) Then
                MyBase.Tables.Add(New sanad_dastiDataTable(ds.Tables("sanad_dasti")))
            End If
            ' sanad_dasti_goods gets a typed shell without columns; Merge supplies its fifteen
            ' columns and the num constraint from the XML schema.
            If (Not (ds.Tables("sanad_dasti_goods")) Is Nothing) Then
                MyBase.Tables.Add(New sanad_dasti_goodsDataTable(ds.Tables("sanad_dasti_goods")))
            End If
            ' kol_group follows the same presence rule.
            If (Not (ds.Tables("kol_group")) Is Nothing) Then
                MyBase.Tables.Add(New kol_groupDataTable(ds.Tables("kol_group")))
            End If
            ' kol_status follows the same presence rule.
            If (Not (ds.Tables("kol_status")) Is Nothing) Then
                MyBase.Tables.Add(New kol_statusDataTable(ds.Tables("kol_status")))
            End If
            ' daftar_tafsili follows the same presence rule.
            If (Not (ds.Tables("daftar_tafsili")) Is Nothing) Then
                MyBase.Tables.Add(New daftar_tafsiliDataTable(ds.Tables("daftar_tafsili")))
            End If
            ' sanad_dasti_list follows the same presence rule.
            If (Not (ds.Tables("sanad_dasti_list")) Is Nothing) Then
                MyBase.Tables.Add(New sanad_dasti_listDataTable(ds.Tables("sanad_dasti_list")))
            End If
            ' rep_table_list follows the same presence rule.
            If (Not (ds.Tables("rep_table_list")) Is Nothing) Then
                MyBase.Tables.Add(New rep_table_listDataTable(ds.Tables("rep_table_list")))
            End If
            ' customer_avg is the last typed table checked; Merge can still add tables with other
            ' names as plain tables.
            If (Not (ds.Tables("customer_avg")) Is Nothing) Then
                MyBase.Tables.Add(New customer_avgDataTable(ds.Tables("customer_avg")))
            End If
            ' The dataset name, prefix, namespace, locale, case rule and constraint flag all come
            ' from the XML and replace what Reset left.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' Constraints follow the XML as well, so rows merged below are checked only if the
            ' incoming dataset had EnforceConstraints on.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge fills the typed shells with the columns, constraints, relations and rows read
            ' above. MissingSchemaAction.Add lets it create whatever the shells lack.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Rebinds the cached fields now that the tables have their columns. This call also
            ' sets each table's own column fields, through InitVars(true).
            Me.InitVars
        Else
            ' Without an included schema, the XML rows go into the tables already present, so the
            ' element names in the XML have to match those tables.
            Me.ReadXml(reader)
            ' InitVars runs here too, so the fields are refreshed after ReadXml.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Returns this dataset's schema as an XmlSchema object by writing it out as text and parsing
    ''' it back.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The MemoryStream holds the whole schema text in memory.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' An XmlTextWriter given Nothing for its encoding writes UTF-8 into the stream.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding to 0 is required; without it, XmlSchema.Read would start at the end of the
        ' stream and find nothing to read.
        stream.Position = 0
        ' With Nothing as the validation handler, schema errors throw instead of being reported to
        ' a callback.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Shorthand for a full refresh, which also rebinds every table's column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' true is the mode used after Clone, ReadXmlSerializable and SchemaChanged; only the
        ' binary deserialization path passes false.
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Re-reads each of the eleven tables from Tables by name. When initTable is true, it also
    ''' calls InitVars on each table it finds, so the column fields follow.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Tables("customer_moeen") returns Nothing for a missing name, and CType of Nothing is
        ' Nothing, so an absent table gives a Nothing field rather than an error. A table of that
        ' name whose type is a plain DataTable would throw InvalidCastException here.
        Me.tablecustomer_moeen = CType(MyBase.Tables("customer_moeen"),customer_moeenDataTable)
        ' The column refresh is skipped when initTable is false, as it is on the binary
        ' deserialization path.
        If (initTable = true) Then
            ' The Nothing check stops an absent table from causing a NullReferenceException.
            If (Not (Me.tablecustomer_moeen) Is Nothing) Then
                Me.tablecustomer_moeen.InitVars
            End If
        End If
        ' The daftar_kol lookup follows the same Nothing-tolerant pattern.
        Me.tabledaftar_kol = CType(MyBase.Tables("daftar_kol"),daftar_kolDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledaftar_kol) Is Nothing) Then
                Me.tabledaftar_kol.InitVars
            End If
        End If
        ' The daftar_moeen lookup, with the same pattern.
        Me.tabledaftar_moeen = CType(MyBase.Tables("daftar_moeen"),daftar_moeenDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledaftar_moeen) Is Nothing) Then
                Me.tabledaftar_moeen.InitVars
            End If
        End If
        ' The sanad_dasti lookup, with the same pattern.
        Me.tablesanad_dasti = CType(MyBase.Tables("sanad_dasti"),sanad_dastiDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesanad_dasti) Is Nothing) Then
                Me.tablesanad_dasti.InitVars
            End If
        End If
        ' The sanad_dasti_goods lookup; that table's InitVars below rebinds all fifteen of its
        ' column fields.
        Me.tablesanad_dasti_goods = CType(MyBase.Tables("sanad_dasti_goods"),sanad_dasti_goodsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesanad_dasti_goods) Is Nothing) Then
                Me.tablesanad_dasti_goods.InitVars
            End If
        End If
        ' The kol_group lookup, with the same pattern.
        Me.tablekol_group = CType(MyBase.Tables("kol_group"),kol_groupDataTable)
        If (initTable = true) Then
            If (Not (Me.tablekol_group) Is Nothing) Then
                Me.tablekol_group.InitVars
            End If
        End If
        ' The kol_status lookup, with the same pattern.
        Me.tablekol_status = CType(MyBase.Tables("kol_status"),kol_statusDataTable)
        If (initTable = true) Then
            If (Not (Me.tablekol_status) Is Nothing) Then
                Me.tablekol_status.InitVars
            End If
        End If
        ' The daftar_tafsili lookup, with the same pattern.
        Me.tabledaftar_tafsili = CType(MyBase.Tables("daftar_tafsili"),daftar_tafsiliDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledaftar_tafsili) Is Nothing) Then
                Me.tabledaftar_tafsili.InitVars
            End If
        End If
        ' The sanad_dasti_list lookup, with the same pattern.
        Me.tablesanad_dasti_list = CType(MyBase.Tables("sanad_dasti_list"),sanad_dasti_listDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesanad_dasti_list) Is Nothing) Then
                Me.tablesanad_dasti_list.InitVars
            End If
        End If
        ' The rep_table_list lookup, with the same pattern.
        Me.tablerep_table_list = CType(MyBase.Tables("rep_table_list"),rep_table_listDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerep_table_list) Is Nothing) Then
                Me.tablerep_table_list.InitVars
            End If
        End If
        ' The customer_avg lookup, last, in the same order in which InitClass adds the tables.
        Me.tablecustomer_avg = CType(MyBase.Tables("customer_avg"),customer_avgDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecustomer_avg) Is Nothing) Then
                Me.tablecustomer_avg.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Builds the fixed schema: first the dataset's identity and settings, then the eleven tables
    ''' in a set order, each stored in its field before it is added.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        ' The DataSetName becomes the root element name of XML written from this dataset.
        Me.DataSetName = "cyvoro1"
        Me.Prefix = ""
        ' This namespace is also the one GetTypedDataSetSchema puts on its xs:any element and the
        ' one GetTypedTableSchema fixes in its namespace attribute.
        Me.Namespace = "http://tempuri.org/cyvoro1.xsd"
        ' With EnforceConstraints true, unique and not-null rules, such as those on
        ' sanad_dasti_goods.num, apply as rows are added.
        Me.EnforceConstraints = true
        ' Written through the property setter into the backing field.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The field is set before the Add, so the field and the Tables entry are the same object
        ' from the start.
        Me.tablecustomer_moeen = New customer_moeenDataTable()
        ' Table order in Tables follows these Add calls, and any code that reaches Tables by index
        ' depends on that order.
        MyBase.Tables.Add(Me.tablecustomer_moeen)
        ' daftar_kol becomes the second table in Tables.
        Me.tabledaftar_kol = New daftar_kolDataTable()
        MyBase.Tables.Add(Me.tabledaftar_kol)
        Me.tabledaftar_moeen = New daftar_moeenDataTable()
        MyBase.Tables.Add(Me.tabledaftar_moeen)
        Me.tablesanad_dasti = New sanad_dastiDataTable()
        MyBase.Tables.Add(Me.tablesanad_dasti)
        ' sanad_dasti_goods is created with the columns and the primary-key constraint defined in
        ' its own InitClass below.
        Me.tablesanad_dasti_goods = New sanad_dasti_goodsDataTable()
        MyBase.Tables.Add(Me.tablesanad_dasti_goods)
        ' kol_group is created by its parameterless constructor, which names the table before its
        ' setup runs.
        Me.tablekol_group = New kol_groupDataTable()
        MyBase.Tables.Add(Me.tablekol_group)
        Me.tablekol_status = New kol_statusDataTable()
        MyBase.Tables.Add(Me.tablekol_status)
        Me.tabledaftar_tafsili = New daftar_tafsiliDataTable()
        MyBase.Tables.Add(Me.tabledaftar_tafsili)
        Me.tablesanad_dasti_list = New sanad_dasti_listDataTable()
        MyBase.Tables.Add(Me.tablesanad_dasti_list)
        Me.tablerep_table_list = New rep_table_listDataTable()
        MyBase.Tables.Add(Me.tablerep_table_list)
        ' customer_avg is added last. Adding a table whose name is already in Tables throws, so
        ' InitClass must only run on a dataset that holds none of these tables.
        Me.tablecustomer_avg = New customer_avgDataTable()
        MyBase.Tables.Add(Me.tablecustomer_avg)
    End Sub
    
    ''' <summary>
    ''' Returning false stops the designer from writing out the customer_moeen property; the table
    ''' is rebuilt by InitClass instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecustomer_moeen() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' daftar_kol is not persisted through its property either.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedaftar_kol() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' daftar_moeen is not persisted through its property either.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedaftar_moeen() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' sanad_dasti is not persisted through its property either.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializesanad_dasti() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' sanad_dasti_goods is not persisted through its property either.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializesanad_dasti_goods() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' kol_group is not persisted through its property either.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializekol_group() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' kol_status is not persisted through its property either.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializekol_status() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' daftar_tafsili is not persisted through its property either.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedaftar_tafsili() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' sanad_dasti_list is not persisted through its property either.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializesanad_dasti_list() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' rep_table_list is not persisted through its property either.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerep_table_list() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' customer_avg is not persisted through its property either.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecustomer_avg() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Keeps the cached fields current when a table or relation is removed. Additions are left to
    ''' the code that makes them, which calls InitVars itself, as the constructors and
    ''' ReadXmlSerializable do.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only Remove triggers the refresh; Add and Refresh actions pass through untouched.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            ' A full refresh: a removed table's field becomes Nothing, because the lookup by name
            ' no longer finds it.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' The schema provider named by the class's XmlSchemaProvider attribute. It returns a type that
    ''' accepts any element of the dataset's namespace, and it makes sure the dataset schema is in
    ''' xs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A new instance supplies the namespace and the schema, so every call builds all eleven
        ' tables.
        Dim ds As cyvoro1 = New cyvoro1()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The xs:any element lets the content be any element from the dataset namespace, as
        ' defined by the schema added to xs.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        ' The sequence holding the single xs:any is the whole content model of the returned type.
        type.Particle = sequence
        ' The schema from GetSchemaSerializable is the one compared below and, when no match turns
        ' up, added to xs.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' When xs holds nothing for this target namespace, the comparison is skipped and the
        ' schema is added directly.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' This dataset's schema is serialized once into s1, and every candidate is
                ' compared against those bytes.
                dsSchema.Write(s1)
                ' Walks every schema in xs for the same target namespace.
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' SetLength(0) empties s2, so each candidate is written from the start with no
                    ' bytes left over from the previous one.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Streams of different lengths cannot match, so the byte loop runs only when
                    ' the lengths are equal. Example: a 4,096-byte s1 and a 4,100-byte candidate
                    ' are passed over at once.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        ' Both streams are rewound, because the writes left their positions at the
                        ' end.
                        s2.Position = 0
                        
                        ' Reads one byte from each stream per pass, stopping at the end of s1 or
                        ' at the first pair that differs.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 counts as a match: the type is returned and xs is
                        ' left unchanged.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both streams, whether a match returned early or the
                ' loop ran out.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' No candidate matched, so this dataset's schema joins the set before the type is
        ' returned.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Handler type for customer_moeen row events; it receives the sending table and a
    ''' customer_moeenRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub customer_moeenRowChangeEventHandler(ByVal sender As Object, ByVal e As customer_moeenRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for daftar_kol row events, carrying a daftar_kolRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub daftar_kolRowChangeEventHandler(ByVal sender As Object, ByVal e As daftar_kolRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for daftar_moeen row events, carrying a daftar_moeenRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub daftar_moeenRowChangeEventHandler(ByVal sender As Object, ByVal e As daftar_moeenRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for sanad_dasti row events, carrying a sanad_dastiRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub sanad_dastiRowChangeEventHandler(ByVal sender As Object, ByVal e As sanad_dastiRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for the four typed events that sanad_dasti_goodsDataTable raises from its OnRow
    ''' overrides below.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub sanad_dasti_goodsRowChangeEventHandler(ByVal sender As Object, ByVal e As sanad_dasti_goodsRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for kol_group row events, carrying a kol_groupRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub kol_groupRowChangeEventHandler(ByVal sender As Object, ByVal e As kol_groupRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for kol_status row events, carrying a kol_statusRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub kol_statusRowChangeEventHandler(ByVal sender As Object, ByVal e As kol_statusRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for daftar_tafsili row events, carrying a daftar_tafsiliRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub daftar_tafsiliRowChangeEventHandler(ByVal sender As Object, ByVal e As daftar_tafsiliRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for sanad_dasti_list row events, carrying a sanad_dasti_listRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub sanad_dasti_listRowChangeEventHandler(ByVal sender As Object, ByVal e As sanad_dasti_listRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for rep_table_list row events, carrying a rep_table_listRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub rep_table_listRowChangeEventHandler(ByVal sender As Object, ByVal e As rep_table_listRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for customer_avg row events, carrying a customer_avgRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub customer_avgRowChangeEventHandler(ByVal sender As Object, ByVal e As customer_avgRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class customer_moeenDataTable
        ''' <summary>
        ''' Creates an empty customer_moeen table. The name is set before InitClass, so the table
        ''' already has its name when its setup runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "customer_moeen"
            Me.BeginInit
            ' InitClass runs between BeginInit and EndInit, as in the dataset constructor.
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copy constructor used when rebuilding from a schema. It takes the name and only those
        ''' settings that differ from the source's dataset, and it takes no columns or rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when the source table overrides its dataset's value;
            ' otherwise this table keeps following whatever dataset it joins. The source must
            ' belong to a DataSet, as the tables read in the callers above do.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by name. Example: a source table with "en-GB" in a dataset set
            ' to "en-US" copies en-GB, while two "en-US" values copy nothing.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace, like case and locale, is copied only when it differs from the dataset's.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied in every case.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Binary serialization constructor: the base restores the table, and InitVars then binds
        ''' the cached column fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The num column of customer_moeen, as last bound by InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnum
            End Get
        End Property
        
        ''' <summary>
        ''' The vahed column. It is Nothing until InitVars has run on a table that has a column of
        ''' that name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vahedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvahed
            End Get
        End Property
        
        ''' <summary>
        ''' The number of entries in Rows, which includes rows marked Deleted that have not yet been
        ''' accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Typed indexer over Rows. An index outside 0 to Count-1 throws, and the CType needs the
        ''' stored row to be a customer_moeenRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As customer_moeenRow
            Get
                Return CType(Me.Rows(index),customer_moeenRow)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class customer_moeenRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row this event reports on.
        ''' </summary>
        Private eventRow As customer_moeenRow
        
        ''' <summary>
        ''' What happened to the row, as a DataRowAction such as Add, Change or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action, which the read-only properties below return unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As customer_moeenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The customer_moeenRow passed to the constructor, already typed, so handlers need no
        ''' cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As customer_moeenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action recorded when the event was raised.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class daftar_kolRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The daftar_kol row this event reports on.
        ''' </summary>
        Private eventRow As daftar_kolRow
        
        ''' <summary>
        ''' The daftar_kol row action.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action; nothing can change them afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As daftar_kolRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed row for daftar_kol handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As daftar_kolRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Action for daftar_kol handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class daftar_moeenRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The daftar_moeen row this event reports on.
        ''' </summary>
        Private eventRow As daftar_moeenRow
        
        ''' <summary>
        ''' The daftar_moeen row action.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action for daftar_moeen handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As daftar_moeenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed row for daftar_moeen handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As daftar_moeenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Action for daftar_moeen handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class sanad_dastiRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The sanad_dasti row this event reports on.
        ''' </summary>
        Private eventRow As sanad_dastiRow
        
        ''' <summary>
        ''' The sanad_dasti row action.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action for sanad_dasti handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As sanad_dastiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed row for sanad_dasti handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As sanad_dastiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Action for sanad_dasti handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class sanad_dasti_goodsDataTable
        ''' <summary>
        ''' Copy constructor with the same rules as customer_moeenDataTable's. The fifteen columns
        ''' are not created here; on the rebuild paths above they arrive through Merge.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when the source table overrides its dataset.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locale is copied only when its name differs from the dataset locale's name.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace is copied only when it differs from the dataset namespace.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied in every case.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Binary serialization constructor. The base restores the columns and rows, and InitVars
        ''' binds the fifteen column fields to them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Integer num column: not null, unique, and the primary key that FindBynum searches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnum
            End Get
        End Property
        
        ''' <summary>
        ''' Integer sanad_code column, which may hold DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sanad_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsanad_code
            End Get
        End Property
        
        ''' <summary>
        ''' String kol_name column, limited to 255 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kol_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkol_name
            End Get
        End Property
        
        ''' <summary>
        ''' Integer kol_code column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kol_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkol_code
            End Get
        End Property
        
        ''' <summary>
        ''' String moeen_name column, limited to 255 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property moeen_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmoeen_name
            End Get
        End Property
        
        ''' <summary>
        ''' moeen_code is a String column, unlike the Integer kol_code and sanad_code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property moeen_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmoeen_code
            End Get
        End Property
        
        ''' <summary>
        ''' String code_hesab column, limited to 255 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property code_hesabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncode_hesab
            End Get
        End Property
        
        ''' <summary>
        ''' String sharhe_hesab column, limited to 255 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sharhe_hesabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsharhe_hesab
            End Get
        End Property
        
        ''' <summary>
        ''' String status column, limited to 255 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatus
            End Get
        End Property
        
        ''' <summary>
        ''' Double bed_perice column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bed_periceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbed_perice
            End Get
        End Property
        
        ''' <summary>
        ''' Double bes_perice column, the second of the table's two Double columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bes_periceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbes_perice
            End Get
        End Property
        
        ''' <summary>
        ''' sys_date is stored as a String of up to 255 characters, not as a date type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sys_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsys_date
            End Get
        End Property
        
        ''' <summary>
        ''' sys_time is likewise a String of up to 255 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sys_timeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsys_time
            End Get
        End Property
        
        ''' <summary>
        ''' String sys_user column, limited to 255 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sys_userColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsys_user
            End Get
        End Property
        
        ''' <summary>
        ''' String sa_name column, the last of the fifteen.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sa_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsa_name
            End Get
        End Property
        
        ''' <summary>
        ''' The number of entries in Rows, Deleted rows included until they are accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Typed indexer. The cast holds because NewRowFromBuilder makes every row of this table a
        ''' sanad_dasti_goodsRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sanad_dasti_goodsRow
            Get
                Return CType(Me.Rows(index),sanad_dasti_goodsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Adds a row made by Newsanad_dasti_goodsRow. num must be set and unused, and the row must
        ''' not already belong to a table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addsanad_dasti_goodsRow(ByVal row As sanad_dasti_goodsRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row in one call. The arguments follow the column order of InitClass
        ''' one for one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addsanad_dasti_goodsRow(ByVal num As Integer, ByVal sanad_code As Integer, ByVal kol_name As String, ByVal kol_code As Integer, ByVal moeen_name As String, ByVal moeen_code As String, ByVal code_hesab As String, ByVal sharhe_hesab As String, ByVal status As String, ByVal bed_perice As Double, ByVal bes_perice As Double, ByVal sys_date As String, ByVal sys_time As String, ByVal sys_user As String, ByVal sa_name As String) As sanad_dasti_goodsRow
            ' NewRow goes through NewRowFromBuilder, so this cast succeeds.
            Dim rowsanad_dasti_goodsRow As sanad_dasti_goodsRow = CType(Me.NewRow,sanad_dasti_goodsRow)
            ' The array order must match the column order. Example: passing 5 then 2 puts 5 in num
            ' and 2 in sanad_code; swapping the two Double arguments would store each amount in
            ' the other column without any error.
            Dim columnValuesArray() As Object = New Object() {num, sanad_code, kol_name, kol_code, moeen_name, moeen_code, code_hesab, sharhe_hesab, status, bed_perice, bes_perice, sys_date, sys_time, sys_user, sa_name}
            ' ItemArray sets all fifteen values at once. A string longer than 255 characters fails
            ' here against its column's MaxLength.
            rowsanad_dasti_goodsRow.ItemArray = columnValuesArray
            ' Add enforces num's rules: a second row with num 5 throws ConstraintException, and
            ' the new row is not added.
            Me.Rows.Add(rowsanad_dasti_goodsRow)
            ' The returned row is already attached to this table.
            Return rowsanad_dasti_goodsRow
        End Function
        
        ''' <summary>
        ''' Looks up a row by its primary key. Example: FindBynum(5) returns the row whose num is 5,
        ''' or Nothing when no row has that num.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBynum(ByVal num As Integer) As sanad_dasti_goodsRow
            ' Find needs a primary key, which the UniqueConstraint in InitClass, created with
            ' isPrimaryKey true, provides.
            Return CType(Me.Rows.Find(New Object() {num}),sanad_dasti_goodsRow)
        End Function
        
        ''' <summary>
        ''' Enumerates Rows, so For Each over the table yields its rows as Object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Clone copies the schema into a new table of this type, made through CreateInstance, then
        ''' rebinds the clone's column fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sanad_dasti_goodsDataTable = CType(MyBase.Clone,sanad_dasti_goodsDataTable)
            ' Without InitVars, the clone's column properties would not be bound to the clone's
            ' own columns.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base Clone and Copy call this to create the typed class; a plain DataTable here
        ''' would make the cast in Clone fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sanad_dasti_goodsDataTable()
        End Function
        
        ''' <summary>
        ''' Re-reads all fifteen column fields from Columns by name. A name not found gives Nothing,
        ''' and later access through that field then fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' The names must match those InitClass gives; renaming a column in one place and not
            ' the other leaves the field Nothing after a rebuild.
            Me.columnnum = MyBase.Columns("num")
            Me.columnsanad_code = MyBase.Columns("sanad_code")
            Me.columnkol_name = MyBase.Columns("kol_name")
            Me.columnkol_code = MyBase.Columns("kol_code")
            Me.columnmoeen_name = MyBase.Columns("moeen_name")
            Me.columnmoeen_code = MyBase.Columns("moeen_code")
            Me.columncode_hesab = MyBase.Columns("code_hesab")
            Me.columnsharhe_hesab = MyBase.Columns("sharhe_hesab")
            Me.columnstatus = MyBase.Columns("status")
            Me.columnbed_perice = MyBase.Columns("bed_perice")
            Me.columnbes_perice = MyBase.Columns("bes_perice")
            Me.columnsys_date = MyBase.Columns("sys_date")
            Me.columnsys_time = MyBase.Columns("sys_time")
            Me.columnsys_user = MyBase.Columns("sys_user")
            Me.columnsa_name = MyBase.Columns("sa_name")
        End Sub
        
        ''' <summary>
        ''' Creates the fifteen columns in a fixed order, stores each in its field, then adds the
        ''' key constraint and the string length limits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Element mapping writes num as a child element, not an attribute, in XML output.
            Me.columnnum = New Global.System.Data.DataColumn("num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnum)
            ' sanad_code is Integer and has no null or unique rule.
            Me.columnsanad_code = New Global.System.Data.DataColumn("sanad_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsanad_code)
            ' The first String column. Its 255-character limit is set at the end of this method.
            Me.columnkol_name = New Global.System.Data.DataColumn("kol_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkol_name)
            Me.columnkol_code = New Global.System.Data.DataColumn("kol_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkol_code)
            Me.columnmoeen_name = New Global.System.Data.DataColumn("moeen_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmoeen_name)
            Me.columnmoeen_code = New Global.System.Data.DataColumn("moeen_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmoeen_code)
            Me.columncode_hesab = New Global.System.Data.DataColumn("code_hesab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncode_hesab)
            Me.columnsharhe_hesab = New Global.System.Data.DataColumn("sharhe_hesab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsharhe_hesab)
            Me.columnstatus = New Global.System.Data.DataColumn("status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatus)
            ' bed_perice and bes_perice are the only Double columns and have no length or null
            ' rules.
            Me.columnbed_perice = New Global.System.Data.DataColumn("bed_perice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbed_perice)
            Me.columnbes_perice = New Global.System.Data.DataColumn("bes_perice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbes_perice)
            Me.columnsys_date = New Global.System.Data.DataColumn("sys_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsys_date)
            Me.columnsys_time = New Global.System.Data.DataColumn("sys_time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsys_time)
            Me.columnsys_user = New Global.System.Data.DataColumn("sys_user", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsys_user)
            Me.columnsa_name = New Global.System.Data.DataColumn("sa_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsa_name)
            ' A unique constraint named "Constraint1" on num, with isPrimaryKey true, which makes
            ' num the PrimaryKey that FindBynum searches.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnum}, true))
            ' num rejects DBNull: adding a row without num set throws NoNullAllowedException.
            Me.columnnum.AllowDBNull = false
            ' num is already unique through the constraint above, so this assignment keeps it
            ' unique.
            Me.columnnum.Unique = true
            ' Each String column is limited to 255 characters, and setting a longer value throws
            ' ArgumentException.
            Me.columnkol_name.MaxLength = 255
            Me.columnmoeen_name.MaxLength = 255
            Me.columnmoeen_code.MaxLength = 255
            Me.columncode_hesab.MaxLength = 255
            Me.columnsharhe_hesab.MaxLength = 255
            Me.columnstatus.MaxLength = 255
            Me.columnsys_date.MaxLength = 255
            Me.columnsys_time.MaxLength = 255
            Me.columnsys_user.MaxLength = 255
            ' sa_name is the last of the ten String columns given this limit.
            Me.columnsa_name.MaxLength = 255
        End Sub
        
        ''' <summary>
        ''' Returns a detached row whose values are DBNull, since no column sets a default. num must
        ''' be assigned before the row is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newsanad_dasti_goodsRow() As sanad_dasti_goodsRow
            Return CType(Me.NewRow,sanad_dasti_goodsRow)
        End Function
        
        ''' <summary>
        ''' Makes every row of this table a sanad_dasti_goodsRow; the casts in Item, NewRow and the
        ''' event methods rely on this.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sanad_dasti_goodsRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sanad_dasti_goodsRow)
        End Function
        
        ''' <summary>
        ''' Runs the base handling first, so the untyped RowChanged event fires, and then raises the
        ''' typed event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Tests the event's backing delegate, which VB names with an Event suffix, so no event
            ' argument is created when no handler is attached.
            If (Not (Me.sanad_dasti_goodsRowChangedEvent) Is Nothing) Then
                RaiseEvent sanad_dasti_goodsRowChanged(Me, New sanad_dasti_goodsRowChangeEvent(CType(e.Row,sanad_dasti_goodsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The typed RowChanging event, raised after the base handling, in the same way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' The same check on the RowChanging backing delegate.
            If (Not (Me.sanad_dasti_goodsRowChangingEvent) Is Nothing) Then
                RaiseEvent sanad_dasti_goodsRowChanging(Me, New sanad_dasti_goodsRowChangeEvent(CType(e.Row,sanad_dasti_goodsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The typed RowDeleted event, raised after the base handling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' The same check on the RowDeleted backing delegate.
            If (Not (Me.sanad_dasti_goodsRowDeletedEvent) Is Nothing) Then
                RaiseEvent sanad_dasti_goodsRowDeleted(Me, New sanad_dasti_goodsRowChangeEvent(CType(e.Row,sanad_dasti_goodsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The typed RowDeleting event, raised after the base handling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' The same check on the RowDeleting backing delegate.
            If (Not (Me.sanad_dasti_goodsRowDeletingEvent) Is Nothing) Then
                RaiseEvent sanad_dasti_goodsRowDeleting(Me, New sanad_dasti_goodsRowChangeEvent(CType(e.Row,sanad_dasti_goodsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from Rows outright, without leaving a Deleted row for a data adapter to
        ''' send.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removesanad_dasti_goodsRow(ByVal row As sanad_dasti_goodsRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for this table type. It describes the table as inline schema content
        ''' followed by a diffgram, and makes sure the dataset schema is in xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The type returned to the XML serializer; the sequence below is its content model.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new dataset supplies the namespace and the schema, so every call builds all eleven
            ' tables.
            Dim ds As cyvoro1 = New cyvoro1()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first xs:any admits elements from the XML Schema namespace, zero to unbounded
            ' times (Decimal.MaxValue), with lax validation.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second xs:any requires at least one element from the diffgram namespace and
            ' takes the default maximum of one.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The namespace attribute is fixed to the dataset namespace.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            ' The tableTypeName attribute is fixed to the name of this typed table class.
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sanad_dasti_goodsDataTable"
            type.Attributes.Add(attribute2)
            ' The two xs:any items in order form the type's content model.
            type.Particle = sequence
            ' The dataset schema that is compared below and, when no match turns up, added to xs.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The comparison runs only when xs already has schemas for this target namespace.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' This dataset's schema is written once into s1.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate is written into it.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Unequal lengths skip the byte loop.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Steps through both streams one byte at a time until the end of s1 or
                            ' the first differing pair.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, and xs is left unchanged.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed on every exit from the Try.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' No match was found, so the dataset schema is added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sanad_dasti_goodsRow
        ''' <summary>
        ''' The getter casts the stored value. DBNull raises an InvalidCastException, which is
        ''' rethrown as a StrongTypingException naming the column, so callers check IsstatusNull
        ''' first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesanad_dasti_goods.statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'status' in table 'sanad_dasti_goods' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter writes through the indexer, so the 255-character limit and the
                ' table's row events apply.
                Me(Me.tablesanad_dasti_goods.statusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Double getter: DBNull gives a StrongTypingException, so IsBed_periceNull has to be
        ''' checked before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bed_perice() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesanad_dasti_goods.bed_periceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bed_perice' in table 'sanad_dasti_goods' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a Double replaces any DBNull stored in bed_perice.
                Me(Me.tablesanad_dasti_goods.bed_periceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The same Double read rule for bes_perice.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bes_perice() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesanad_dasti_goods.bes_periceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bes_perice' in table 'sanad_dasti_goods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesanad_dasti_goods.bes_periceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' sys_date is read back as a String, with no date parsing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sys_date() As String
            Get
                Try 
                    Return CType(Me(Me.tablesanad_dasti_goods.sys_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sys_date' in table 'sanad_dasti_goods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesanad_dasti_goods.sys_dateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' sys_time is read back as a String, with the same DBNull rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sys_time() As String
            Get
                Try 
                    Return CType(Me(Me.tablesanad_dasti_goods.sys_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sys_time' in table 'sanad_dasti_goods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesanad_dasti_goods.sys_timeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' sys_user, read as a String, with the same DBNull rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sys_user() As String
            Get
                Try 
                    Return CType(Me(Me.tablesanad_dasti_goods.sys_userColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sys_user' in table 'sanad_dasti_goods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesanad_dasti_goods.sys_userColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' sa_name, the last column, read as a String.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sa_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablesanad_dasti_goods.sa_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sa_name' in table 'sanad_dasti_goods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesanad_dasti_goods.sa_nameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when sanad_code holds DBNull; check this before reading sanad_code to avoid a
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issanad_codeNull() As Boolean
            Return Me.IsNull(Me.tablesanad_dasti_goods.sanad_codeColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in sanad_code, which that column allows because InitClass sets no null
        ''' rule on it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsanad_codeNull()
            Me(Me.tablesanad_dasti_goods.sanad_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when kol_name holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iskol_nameNull() As Boolean
            Return Me.IsNull(Me.tablesanad_dasti_goods.kol_nameColumn)
        End Function
        
        ''' <summary>
        ''' Clears kol_name to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setkol_nameNull()
            Me(Me.tablesanad_dasti_goods.kol_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when kol_code holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iskol_codeNull() As Boolean
            Return Me.IsNull(Me.tablesanad_dasti_goods.kol_codeColumn)
        End Function
        
        ''' <summary>
        ''' Clears kol_code to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setkol_codeNull()
            Me(Me.tablesanad_dasti_goods.kol_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when moeen_name holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismoeen_nameNull() As Boolean
            Return Me.IsNull(Me.tablesanad_dasti_goods.moeen_nameColumn)
        End Function
        
        ''' <summary>
        ''' Clears moeen_name to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmoeen_nameNull()
            Me(Me.tablesanad_dasti_goods.moeen_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when moeen_code holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismoeen_codeNull() As Boolean
            Return Me.IsNull(Me.tablesanad_dasti_goods.moeen_codeColumn)
        End Function
        
        ''' <summary>
        ''' Clears moeen_code to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmoeen_codeNull()
            Me(Me.tablesanad_dasti_goods.moeen_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when code_hesab holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscode_hesabNull() As Boolean
            Return Me.IsNull(Me.tablesanad_dasti_goods.code_hesabColumn)
        End Function
        
        ''' <summary>
        ''' Clears code_hesab to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcode_hesabNull()
            Me(Me.tablesanad_dasti_goods.code_hesabColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when sharhe_hesab holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issharhe_hesabNull() As Boolean
            Return Me.IsNull(Me.tablesanad_dasti_goods.sharhe_hesabColumn)
        End Function
        
        ''' <summary>
        ''' Clears sharhe_hesab to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsharhe_hesabNull()
            Me(Me.tablesanad_dasti_goods.sharhe_hesabColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when status holds DBNull, the case in which the status getter throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsstatusNull() As Boolean
            Return Me.IsNull(Me.tablesanad_dasti_goods.statusColumn)
        End Function
        
        ''' <summary>
        ''' Clears status to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetstatusNull()
            Me(Me.tablesanad_dasti_goods.statusColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when bed_perice holds DBNull, for example on a row made by Newsanad_dasti_goodsRow
        ''' whose amount was never set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isbed_periceNull() As Boolean
            Return Me.IsNull(Me.tablesanad_dasti_goods.bed_periceColumn)
        End Function
        
        ''' <summary>
        ''' Clears bed_perice to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setbed_periceNull()
            Me(Me.tablesanad_dasti_goods.bed_periceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when bes_perice holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isbes_periceNull() As Boolean
            Return Me.IsNull(Me.tablesanad_dasti_goods.bes_periceColumn)
        End Function
        
        ''' <summary>
        ''' Clears bes_perice to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setbes_periceNull()
            Me(Me.tablesanad_dasti_goods.bes_periceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when sys_date holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issys_dateNull() As Boolean
            Return Me.IsNull(Me.tablesanad_dasti_goods.sys_dateColumn)
        End Function
        
        ''' <summary>
        ''' Clears sys_date to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsys_dateNull()
            Me(Me.tablesanad_dasti_goods.sys_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when sys_time holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issys_timeNull() As Boolean
            Return Me.IsNull(Me.tablesanad_dasti_goods.sys_timeColumn)
        End Function
        
        ''' <summary>
        ''' Clears sys_time to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsys_timeNull()
            Me(Me.tablesanad_dasti_goods.sys_timeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when sys_user holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issys_userNull() As Boolean
            Return Me.IsNull(Me.tablesanad_dasti_goods.sys_userColumn)
        End Function
        
        ''' <summary>
        ''' Clears sys_user to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsys_userNull()
            Me(Me.tablesanad_dasti_goods.sys_userColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when sa_name holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issa_nameNull() As Boolean
            Return Me.IsNull(Me.tablesanad_dasti_goods.sa_nameColumn)
        End Function
        
        ''' <summary>
        ''' Clears sa_name to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsa_nameNull()
            Me(Me.tablesanad_dasti_goods.sa_nameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class sanad_dasti_goodsRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The sanad_dasti_goods row this event reports on.
        ''' </summary>
        Private eventRow As sanad_dasti_goodsRow
        
        ''' <summary>
        ''' The action that the OnRow overrides copied from the base event arguments.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Created in OnRowChanged, OnRowChanging, OnRowDeleted and OnRowDeleting, and only when a
        ''' handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As sanad_dasti_goodsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed row; in the Deleted event it is a row in Deleted state, so reading its current
        ''' values throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As sanad_dasti_goodsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action, for example Add or Delete, taken from the base event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class kol_groupDataTable
        ''' <summary>
        ''' Creates an empty kol_group table, named before InitClass runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "kol_group"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copy constructor with the same rules as the other typed tables: name, prefix, capacity
        ''' and any settings that differ from the dataset, and no columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case rule copied only when it differs from the source's dataset.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locale copied only when its name differs.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace copied only when it differs.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Binary serialization constructor; InitVars binds the column fields after the base
        ''' restores the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The num column as bound by InitVars; kol_groupRow.num reads through it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnum
            End Get
        End Property
        
        ''' <summary>
        ''' The g_name column as bound by InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property g_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columng_name
            End Get
        End Property
        
        ''' <summary>
        ''' Row count, Deleted rows included until they are accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class kol_groupRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table, cached as its typed class so each accessor reaches the column fields
        ''' directly.
        ''' </summary>
        Private tablekol_group As kol_groupDataTable
        
        ''' <summary>
        ''' Called through the row builder the table passes when it creates a row; the cast assumes
        ''' the table is a kol_groupDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablekol_group = CType(Me.Table,kol_groupDataTable)
        End Sub
        
        ''' <summary>
        ''' num is read without DBNull handling, so a DBNull here shows up as a plain
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property num() As Integer
            Get
                Return CType(Me(Me.tablekol_group.numColumn),Integer)
            End Get
            Set
                Me(Me.tablekol_group.numColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' g_name is read with the usual DBNull check, which surfaces as a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property g_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablekol_group.g_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'g_name' in table 'kol_group' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekol_group.g_nameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when g_name holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isg_nameNull() As Boolean
            Return Me.IsNull(Me.tablekol_group.g_nameColumn)
        End Function
        
        ''' <summary>
        ''' Clears g_name to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setg_nameNull()
            Me(Me.tablekol_group.g_nameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class kol_groupRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The kol_group row this event reports on.
        ''' </summary>
        Private eventRow As kol_groupRow
        
        ''' <summary>
        ''' The kol_group row action.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action for kol_group handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As kol_groupRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed row for kol_group handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As kol_groupRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Action for kol_group handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class kol_statusRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed owning table for the kol_status accessors.
        ''' </summary>
        Private tablekol_status As kol_statusDataTable
        
        ''' <summary>
        ''' The cast to kol_statusDataTable assumes the row was built by that table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablekol_status = CType(Me.Table,kol_statusDataTable)
        End Sub
        
        ''' <summary>
        ''' num is read without DBNull handling, like kol_groupRow.num.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property num() As Integer
            Get
                Return CType(Me(Me.tablekol_status.numColumn),Integer)
            End Get
            Set
                Me(Me.tablekol_status.numColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The statuss getter turns a DBNull cast failure into a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property statuss() As String
            Get
                Try 
                    Return CType(Me(Me.tablekol_status.statussColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'statuss' in table 'kol_status' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekol_status.statussColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when statuss holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsstatussNull() As Boolean
            Return Me.IsNull(Me.tablekol_status.statussColumn)
        End Function
        
        ''' <summary>
        ''' Clears statuss to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetstatussNull()
            Me(Me.tablekol_status.statussColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class kol_statusRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The kol_status row this event reports on.
        ''' </summary>
        Private eventRow As kol_statusRow
        
        ''' <summary>
        ''' The kol_status row action.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action for kol_status handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As kol_statusRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed row for kol_status handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As kol_statusRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Action for kol_status handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class daftar_tafsiliRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed owning table for the daftar_tafsili accessors.
        ''' </summary>
        Private tabledaftar_tafsili As daftar_tafsiliDataTable
        
        ''' <summary>
        ''' The cast assumes the row was built by a daftar_tafsiliDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledaftar_tafsili = CType(Me.Table,daftar_tafsiliDataTable)
        End Sub
        
        ''' <summary>
        ''' num has no DBNull handling; every other property in this class wraps DBNull in a
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property num() As Integer
            Get
                Return CType(Me(Me.tabledaftar_tafsili.numColumn),Integer)
            End Get
            Set
                Me(Me.tabledaftar_tafsili.numColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' code_kol is an Integer here, while moeen_code and tafsili_code below are Strings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property code_kol() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledaftar_tafsili.code_kolColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'code_kol' in table 'daftar_tafsili' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledaftar_tafsili.code_kolColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' kol_name getter with the DBNull check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kol_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledaftar_tafsili.kol_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kol_name' in table 'daftar_tafsili' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledaftar_tafsili.kol_nameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' moeen_code read as a String.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property moeen_code() As String
            Get
                Try 
                    Return CType(Me(Me.tabledaftar_tafsili.moeen_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'moeen_code' in table 'daftar_tafsili' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledaftar_tafsili.moeen_codeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' moeen_name read as a String.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property moeen_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledaftar_tafsili.moeen_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'moeen_name' in table 'daftar_tafsili' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledaftar_tafsili.moeen_nameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' tafsili_code read as a String, so any numeric ordering of codes is up to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tafsili_code() As String
            Get
                Try 
                    Return CType(Me(Me.tabledaftar_tafsili.tafsili_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tafsili_code' in table 'daftar_tafsili' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledaftar_tafsili.tafsili_codeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' tafsili_name read as a String.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tafsili_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledaftar_tafsili.tafsili_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tafsili_name' in table 'daftar_tafsili' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledaftar_tafsili.tafsili_nameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' desc read as a String with the DBNull check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property desc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledaftar_tafsili.descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc' in table 'daftar_tafsili' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledaftar_tafsili.descColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' user_name read as a String with the DBNull check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property user_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledaftar_tafsili.user_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'user_name' in table 'daftar_tafsili' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledaftar_tafsili.user_nameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' system_date is stored as a String, not as a date type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property system_date() As String
            Get
                Try 
                    Return CType(Me(Me.tabledaftar_tafsili.system_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'system_date' in table 'daftar_tafsili' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledaftar_tafsili.system_dateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' system_time is likewise a String.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property system_time() As String
            Get
                Try 
                    Return CType(Me(Me.tabledaftar_tafsili.system_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'system_time' in table 'daftar_tafsili' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledaftar_tafsili.system_timeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when code_kol holds DBNull; check it before reading code_kol.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscode_kolNull() As Boolean
            Return Me.IsNull(Me.tabledaftar_tafsili.code_kolColumn)
        End Function
        
        ''' <summary>
        ''' Clears code_kol to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcode_kolNull()
            Me(Me.tabledaftar_tafsili.code_kolColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when kol_name holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iskol_nameNull() As Boolean
            Return Me.IsNull(Me.tabledaftar_tafsili.kol_nameColumn)
        End Function
        
        ''' <summary>
        ''' Clears kol_name to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setkol_nameNull()
            Me(Me.tabledaftar_tafsili.kol_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when moeen_code holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismoeen_codeNull() As Boolean
            Return Me.IsNull(Me.tabledaftar_tafsili.moeen_codeColumn)
        End Function
        
        ''' <summary>
        ''' Clears moeen_code to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmoeen_codeNull()
            Me(Me.tabledaftar_tafsili.moeen_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when moeen_name holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismoeen_nameNull() As Boolean
            Return Me.IsNull(Me.tabledaftar_tafsili.moeen_nameColumn)
        End Function
        
        ''' <summary>
        ''' Clears moeen_name to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmoeen_nameNull()
            Me(Me.tabledaftar_tafsili.moeen_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when tafsili_code holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Istafsili_codeNull() As Boolean
            Return Me.IsNull(Me.tabledaftar_tafsili.tafsili_codeColumn)
        End Function
        
        ''' <summary>
        ''' Clears tafsili_code to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Settafsili_codeNull()
            Me(Me.tabledaftar_tafsili.tafsili_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when tafsili_name holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Istafsili_nameNull() As Boolean
            Return Me.IsNull(Me.tabledaftar_tafsili.tafsili_nameColumn)
        End Function
        
        ''' <summary>
        ''' Clears tafsili_name to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Settafsili_nameNull()
            Me(Me.tabledaftar_tafsili.tafsili_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when desc holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdescNull() As Boolean
            Return Me.IsNull(Me.tabledaftar_tafsili.descColumn)
        End Function
        
        ''' <summary>
        ''' Clears desc to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdescNull()
            Me(Me.tabledaftar_tafsili.descColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when user_name holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isuser_nameNull() As Boolean
            Return Me.IsNull(Me.tabledaftar_tafsili.user_nameColumn)
        End Function
        
        ''' <summary>
        ''' Clears user_name to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setuser_nameNull()
            Me(Me.tabledaftar_tafsili.user_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when system_date holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issystem_dateNull() As Boolean
            Return Me.IsNull(Me.tabledaftar_tafsili.system_dateColumn)
        End Function
        
        ''' <summary>
        ''' Clears system_date to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsystem_dateNull()
            Me(Me.tabledaftar_tafsili.system_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when system_time holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issystem_timeNull() As Boolean
            Return Me.IsNull(Me.tabledaftar_tafsili.system_timeColumn)
        End Function
        
        ''' <summary>
        ''' Clears system_time to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsystem_timeNull()
            Me(Me.tabledaftar_tafsili.system_timeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class daftar_tafsiliRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The daftar_tafsili row this event reports on.
        ''' </summary>
        Private eventRow As daftar_tafsiliRow
        
        ''' <summary>
        ''' The daftar_tafsili row action.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action for daftar_tafsili handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As daftar_tafsiliRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed row for daftar_tafsili handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As daftar_tafsiliRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Action for daftar_tafsili handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sanad_dasti_listRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed owning table for the sanad_dasti_list accessors.
        ''' </summary>
        Private tablesanad_dasti_list As sanad_dasti_listDataTable
        
        ''' <summary>
        ''' The cast assumes the row was built by a sanad_dasti_listDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesanad_dasti_list = CType(Me.Table,sanad_dasti_listDataTable)
        End Sub
        
        ''' <summary>
        ''' num is read without DBNull handling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property num() As Integer
            Get
                Return CType(Me(Me.tablesanad_dasti_list.numColumn),Integer)
            End Get
            Set
                Me(Me.tablesanad_dasti_list.numColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' sanad_date is stored as a String, not as a date type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sanad_date() As String
            Get
                Try 
                    Return CType(Me(Me.tablesanad_dasti_list.sanad_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sanad_date' in table 'sanad_dasti_list' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesanad_dasti_list.sanad_dateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' desc read as a String with the DBNull check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property desc() As String
            Get
                Try 
                    Return CType(Me(Me.tablesanad_dasti_list.descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc' in table 'sanad_dasti_list' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesanad_dasti_list.descColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' sys_user read as a String with the DBNull check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sys_user() As String
            Get
                Try 
                    Return CType(Me(Me.tablesanad_dasti_list.sys_userColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sys_user' in table 'sanad_dasti_list' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesanad_dasti_list.sys_userColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' sum_bed_perice is a Double; DBNull gives a StrongTypingException, so check
        ''' Issum_bed_periceNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sum_bed_perice() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesanad_dasti_list.sum_bed_periceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sum_bed_perice' in table 'sanad_dasti_list' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesanad_dasti_list.sum_bed_periceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' sum_bes_perice is a Double with the same rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sum_bes_perice() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesanad_dasti_list.sum_bes_periceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sum_bes_perice' in table 'sanad_dasti_list' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesanad_dasti_list.sum_bes_periceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' diff is a stored Double column. This accessor reads whatever the column holds and
        ''' computes nothing from the two sums.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property diff() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesanad_dasti_list.diffColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'diff' in table 'sanad_dasti_list' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesanad_dasti_list.diffColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' resultt read as a String with the DBNull check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property resultt() As String
            Get
                Try 
                    Return CType(Me(Me.tablesanad_dasti_list.resulttColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'resultt' in table 'sanad_dasti_list' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesanad_dasti_list.resulttColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when sanad_date holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issanad_dateNull() As Boolean
            Return Me.IsNull(Me.tablesanad_dasti_list.sanad_dateColumn)
        End Function
        
        ''' <summary>
        ''' Clears sanad_date to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsanad_dateNull()
            Me(Me.tablesanad_dasti_list.sanad_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when desc holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdescNull() As Boolean
            Return Me.IsNull(Me.tablesanad_dasti_list.descColumn)
        End Function
        
        ''' <summary>
        ''' Clears desc to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdescNull()
            Me(Me.tablesanad_dasti_list.descColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when sys_user holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issys_userNull() As Boolean
            Return Me.IsNull(Me.tablesanad_dasti_list.sys_userColumn)
        End Function
        
        ''' <summary>
        ''' Clears sys_user to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsys_userNull()
            Me(Me.tablesanad_dasti_list.sys_userColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when sum_bed_perice holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issum_bed_periceNull() As Boolean
            Return Me.IsNull(Me.tablesanad_dasti_list.sum_bed_periceColumn)
        End Function
        
        ''' <summary>
        ''' Clears sum_bed_perice to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsum_bed_periceNull()
            Me(Me.tablesanad_dasti_list.sum_bed_periceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when sum_bes_perice holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issum_bes_periceNull() As Boolean
            Return Me.IsNull(Me.tablesanad_dasti_list.sum_bes_periceColumn)
        End Function
        
        ''' <summary>
        ''' Clears sum_bes_perice to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsum_bes_periceNull()
            Me(Me.tablesanad_dasti_list.sum_bes_periceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when diff holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdiffNull() As Boolean
            Return Me.IsNull(Me.tablesanad_dasti_list.diffColumn)
        End Function
        
        ''' <summary>
        ''' Clears diff to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdiffNull()
            Me(Me.tablesanad_dasti_list.diffColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when resultt holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsresulttNull() As Boolean
            Return Me.IsNull(Me.tablesanad_dasti_list.resulttColumn)
        End Function
        
        ''' <summary>
        ''' Clears resultt to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetresulttNull()
            Me(Me.tablesanad_dasti_list.resulttColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class sanad_dasti_listRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The sanad_dasti_list row this event reports on.
        ''' </summary>
        Private eventRow As sanad_dasti_listRow
        
        ''' <summary>
        ''' The sanad_dasti_list row action.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action for sanad_dasti_list handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As sanad_dasti_listRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed row for sanad_dasti_list handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As sanad_dasti_listRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Action for sanad_dasti_list handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class rep_table_listRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed owning table for the rep_table_list accessors.
        ''' </summary>
        Private tablerep_table_list As rep_table_listDataTable
        
        ''' <summary>
        ''' The cast assumes the row was built by a rep_table_listDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerep_table_list = CType(Me.Table,rep_table_listDataTable)
        End Sub
        
        ''' <summary>
        ''' num is read without DBNull handling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property num() As Integer
            Get
                Return CType(Me(Me.tablerep_table_list.numColumn),Integer)
            End Get
            Set
                Me(Me.tablerep_table_list.numColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' filter_txt read as a String with the DBNull check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property filter_txt() As String
            Get
                Try 
                    Return CType(Me(Me.tablerep_table_list.filter_txtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'filter_txt' in table 'rep_table_list' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerep_table_list.filter_txtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' table_name read as a String with the DBNull check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property table_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablerep_table_list.table_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'table_name' in table 'rep_table_list' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerep_table_list.table_nameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' query_action read as a String with the DBNull check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property query_action() As String
            Get
                Try 
                    Return CType(Me(Me.tablerep_table_list.query_actionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'query_action' in table 'rep_table_list' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerep_table_list.query_actionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' field_name read as a String with the DBNull check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property field_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablerep_table_list.field_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'field_name' in table 'rep_table_list' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerep_table_list.field_nameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' field_type is held as a String, not as a Type or an enumeration.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property field_type() As String
            Get
                Try 
                    Return CType(Me(Me.tablerep_table_list.field_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'field_type' in table 'rep_table_list' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerep_table_list.field_typeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' table_desc read as a String with the DBNull check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property table_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tablerep_table_list.table_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'table_desc' in table 'rep_table_list' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerep_table_list.table_descColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' field_index is the only Integer column here besides num, and it may hold DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property field_index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerep_table_list.field_indexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'field_index' in table 'rep_table_list' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerep_table_list.field_indexColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when filter_txt holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfilter_txtNull() As Boolean
            Return Me.IsNull(Me.tablerep_table_list.filter_txtColumn)
        End Function
        
        ''' <summary>
        ''' Clears filter_txt to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfilter_txtNull()
            Me(Me.tablerep_table_list.filter_txtColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when table_name holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Istable_nameNull() As Boolean
            Return Me.IsNull(Me.tablerep_table_list.table_nameColumn)
        End Function
        
        ''' <summary>
        ''' Clears table_name to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Settable_nameNull()
            Me(Me.tablerep_table_list.table_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when query_action holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isquery_actionNull() As Boolean
            Return Me.IsNull(Me.tablerep_table_list.query_actionColumn)
        End Function
        
        ''' <summary>
        ''' Clears query_action to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setquery_actionNull()
            Me(Me.tablerep_table_list.query_actionColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when field_name holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfield_nameNull() As Boolean
            Return Me.IsNull(Me.tablerep_table_list.field_nameColumn)
        End Function
        
        ''' <summary>
        ''' Clears field_name to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfield_nameNull()
            Me(Me.tablerep_table_list.field_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when field_type holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfield_typeNull() As Boolean
            Return Me.IsNull(Me.tablerep_table_list.field_typeColumn)
        End Function
        
        ''' <summary>
        ''' Clears field_type to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfield_typeNull()
            Me(Me.tablerep_table_list.field_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when table_desc holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Istable_descNull() As Boolean
            Return Me.IsNull(Me.tablerep_table_list.table_descColumn)
        End Function
        
        ''' <summary>
        ''' Clears table_desc to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Settable_descNull()
            Me(Me.tablerep_table_list.table_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when field_index holds DBNull; check it before reading field_index.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfield_indexNull() As Boolean
            Return Me.IsNull(Me.tablerep_table_list.field_indexColumn)
        End Function
        
        ''' <summary>
        ''' Clears field_index to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfield_indexNull()
            Me(Me.tablerep_table_list.field_indexColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class rep_table_listRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The rep_table_list row this event reports on.
        ''' </summary>
        Private eventRow As rep_table_listRow
        
        ''' <summary>
        ''' The rep_table_list row action.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action for rep_table_list handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As rep_table_listRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed row for rep_table_list handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As rep_table_listRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Action for rep_table_list handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class customer_avgRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed owning table for the customer_avg accessors.
        ''' </summary>
        Private tablecustomer_avg As customer_avgDataTable
        
        ''' <summary>
        ''' The cast assumes the row was built by a customer_avgDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecustomer_avg = CType(Me.Table,customer_avgDataTable)
        End Sub
        
        ''' <summary>
        ''' Unlike the other row classes in this file, num here has DBNull handling and an IsnumNull
        ''' check, so num may be missing in customer_avg rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property num() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecustomer_avg.numColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'num' in table 'customer_avg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecustomer_avg.numColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' datee is stored as a String, not as a date type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property datee() As String
            Get
                Try 
                    Return CType(Me(Me.tablecustomer_avg.dateeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datee' in table 'customer_avg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecustomer_avg.dateeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' descc read as a String with the DBNull check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property descc() As String
            Get
                Try 
                    Return CType(Me(Me.tablecustomer_avg.desccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descc' in table 'customer_avg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecustomer_avg.desccColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' bedehkar is a Double; DBNull gives a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bedehkar() As Double
            Get
                Try 
                    Return CType(Me(Me.tablecustomer_avg.bedehkarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bedehkar' in table 'customer_avg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecustomer_avg.bedehkarColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' bestankar is a Double with the same rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bestankar() As Double
            Get
                Try 
                    Return CType(Me(Me.tablecustomer_avg.bestankarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bestankar' in table 'customer_avg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecustomer_avg.bestankarColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' mandeh is a stored Double column; this accessor computes nothing from bedehkar or
        ''' bestankar.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mandeh() As Double
            Get
                Try 
                    Return CType(Me(Me.tablecustomer_avg.mandehColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mandeh' in table 'customer_avg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecustomer_avg.mandehColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' days_count is an Integer with the DBNull check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property days_count() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecustomer_avg.days_countColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'days_count' in table 'customer_avg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecustomer_avg.days_countColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' avg is a stored Double column; this accessor computes nothing from the other columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property avg() As Double
            Get
                Try 
                    Return CType(Me(Me.tablecustomer_avg.avgColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'avg' in table 'customer_avg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecustomer_avg.avgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when num holds DBNull, a state the num getter reports as a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnumNull() As Boolean
            Return Me.IsNull(Me.tablecustomer_avg.numColumn)
        End Function
        
        ''' <summary>
        ''' Clears num to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnumNull()
            Me(Me.tablecustomer_avg.numColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when datee holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdateeNull() As Boolean
            Return Me.IsNull(Me.tablecustomer_avg.dateeColumn)
        End Function
        
        ''' <summary>
        ''' Clears datee to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdateeNull()
            Me(Me.tablecustomer_avg.dateeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when descc holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdesccNull() As Boolean
            Return Me.IsNull(Me.tablecustomer_avg.desccColumn)
        End Function
        
        ''' <summary>
        ''' Clears descc to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdesccNull()
            Me(Me.tablecustomer_avg.desccColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when bedehkar holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsbedehkarNull() As Boolean
            Return Me.IsNull(Me.tablecustomer_avg.bedehkarColumn)
        End Function
        
        ''' <summary>
        ''' Clears bedehkar to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetbedehkarNull()
            Me(Me.tablecustomer_avg.bedehkarColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when bestankar holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsbestankarNull() As Boolean
            Return Me.IsNull(Me.tablecustomer_avg.bestankarColumn)
        End Function
        
        ''' <summary>
        ''' Clears bestankar to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetbestankarNull()
            Me(Me.tablecustomer_avg.bestankarColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when mandeh holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmandehNull() As Boolean
            Return Me.IsNull(Me.tablecustomer_avg.mandehColumn)
        End Function
        
        ''' <summary>
        ''' Clears mandeh to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmandehNull()
            Me(Me.tablecustomer_avg.mandehColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when days_count holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdays_countNull() As Boolean
            Return Me.IsNull(Me.tablecustomer_avg.days_countColumn)
        End Function
        
        ''' <summary>
        ''' Clears days_count to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdays_countNull()
            Me(Me.tablecustomer_avg.days_countColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when avg holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsavgNull() As Boolean
            Return Me.IsNull(Me.tablecustomer_avg.avgColumn)
        End Function
        
        ''' <summary>
        ''' Clears avg to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetavgNull()
            Me(Me.tablecustomer_avg.avgColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class customer_avgRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The customer_avg row this event reports on.
        ''' </summary>
        Private eventRow As customer_avgRow
        
        ''' <summary>
        ''' The customer_avg row action.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action for customer_avg handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As customer_avgRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed row for customer_avg handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As customer_avgRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Action for customer_avg handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
