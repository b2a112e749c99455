Option Strict Off
Option Explicit On

' Written by hand in the style of the generated pieces beside it: the members of cyvoro2 that no piece holds.
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("cyvoro2"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class cyvoro2
    
    Private tableinfo As infoDataTable
    
    Private tablecheque_setting As cheque_settingDataTable
    
    Private tableletter As letterDataTable
    
    Private tablemoshtari As moshtariDataTable
    
    Private tablebank_info As bank_infoDataTable
    
    Private tablecheque_setting_orginal As cheque_setting_orginalDataTable
    
    Private tablecheque_setting_print As cheque_setting_printDataTable
    
    Private tablearchive_info As archive_infoDataTable
    
    Private tablebank_cheque As bank_chequeDataTable
    
    Private tabledase_check_list As dase_check_listDataTable
    
    Private tablecheck_st_list As check_st_listDataTable
    
    Private tablegh_bank As gh_bankDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("info")) Is Nothing) Then
                MyBase.Tables.Add(New infoDataTable(ds.Tables("info")))
            End If
            If (Not (ds.Tables("cheque_setting")) Is Nothing) Then
                MyBase.Tables.Add(New cheque_settingDataTable(ds.Tables("cheque_setting")))
            End If
            If (Not (ds.Tables("letter")) Is Nothing) Then
                MyBase.Tables.Add(New letterDataTable(ds.Tables("letter")))
            End If
            If (Not (ds.Tables("moshtari")) Is Nothing) Then
                MyBase.Tables.Add(New moshtariDataTable(ds.Tables("moshtari")))
            End If
            If (Not (ds.Tables("bank_info")) Is Nothing) Then
                MyBase.Tables.Add(New bank_infoDataTable(ds.Tables("bank_info")))
            End If
            If (Not (ds.Tables("cheque_setting_orginal")) Is Nothing) Then
                MyBase.Tables.Add(New cheque_setting_orginalDataTable(ds.Tables("cheque_setting_orginal")))
            End If
            If (Not (ds.Tables("cheque_setting_print")) Is Nothing) Then
                MyBase.Tables.Add(New cheque_setting_printDataTable(ds.Tables("cheque_setting_print")))
            End If
            If (Not (ds.Tables("archive_info")) Is Nothing) Then
                MyBase.Tables.Add(New archive_infoDataTable(ds.Tables("archive_info")))
            End If
            If (Not (ds.Tables("bank_cheque")) Is Nothing) Then
                MyBase.Tables.Add(New bank_chequeDataTable(ds.Tables("bank_cheque")))
            End If
            If (Not (ds.Tables("dase_check_list")) Is Nothing) Then
                MyBase.Tables.Add(New dase_check_listDataTable(ds.Tables("dase_check_list")))
            End If
            If (Not (ds.Tables("check_st_list")) Is Nothing) Then
                MyBase.Tables.Add(New check_st_listDataTable(ds.Tables("check_st_list")))
            End If
            If (Not (ds.Tables("gh_bank")) Is Nothing) Then
                MyBase.Tables.Add(New gh_bankDataTable(ds.Tables("gh_bank")))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property info() As infoDataTable
        Get
            Return Me.tableinfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cheque_setting() As cheque_settingDataTable
        Get
            Return Me.tablecheque_setting
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property letter() As letterDataTable
        Get
            Return Me.tableletter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property moshtari() As moshtariDataTable
        Get
            Return Me.tablemoshtari
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property bank_info() As bank_infoDataTable
        Get
            Return Me.tablebank_info
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cheque_setting_orginal() As cheque_setting_orginalDataTable
        Get
            Return Me.tablecheque_setting_orginal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cheque_setting_print() As cheque_setting_printDataTable
        Get
            Return Me.tablecheque_setting_print
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property archive_info() As archive_infoDataTable
        Get
            Return Me.tablearchive_info
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property bank_cheque() As bank_chequeDataTable
        Get
            Return Me.tablebank_cheque
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dase_check_list() As dase_check_listDataTable
        Get
            Return Me.tabledase_check_list
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property check_st_list() As check_st_listDataTable
        Get
            Return Me.tablecheck_st_list
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property gh_bank() As gh_bankDataTable
        Get
            Return Me.tablegh_bank
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As cyvoro2 = CType(MyBase.Clone,cyvoro2)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("info")) Is Nothing) Then
                MyBase.Tables.Add(New infoDataTable(ds.Tables("info")))
            End If
            If (Not (ds.Tables("cheque_setting")) Is Nothing) Then
                MyBase.Tables.Add(New cheque_settingDataTable(ds.Tables("cheque_setting")))
            End If
            If (Not (ds.Tables("letter")) Is Nothing) Then
                MyBase.Tables.Add(New letterDataTable(ds.Tables("letter")))
            End If
            If (Not (ds.Tables("moshtari")) Is Nothing) Then
                MyBase.Tables.Add(New moshtariDataTable(ds.Tables("moshtari")))
            End If
            If (Not (ds.Tables("bank_info")) Is Nothing) Then
                MyBase.Tables.Add(New bank_infoDataTable(ds.Tables("bank_info")))
            End If
            If (Not (ds.Tables("cheque_setting_orginal")) Is Nothing) Then
                MyBase.Tables.Add(New cheque_setting_orginalDataTable(ds.Tables("cheque_setting_orginal")))
            End If
            If (Not (ds.Tables("cheque_setting_print")) Is Nothing) Then
                MyBase.Tables.Add(New cheque_setting_printDataTable(ds.Tables("cheque_setting_print")))
            End If
            If (Not (ds.Tables("archive_info")) Is Nothing) Then
                MyBase.Tables.Add(New archive_infoDataTable(ds.Tables("archive_info")))
            End If
            If (Not (ds.Tables("bank_cheque")) Is Nothing) Then
                MyBase.Tables.Add(New bank_chequeDataTable(ds.Tables("bank_cheque")))
            End If
            If (Not (ds.Tables("dase_check_list")) Is Nothing) Then
                MyBase.Tables.Add(New dase_check_listDataTable(ds.Tables("dase_check_list")))
            End If
            If (Not (ds.Tables("check_st_list")) Is Nothing) Then
                MyBase.Tables.Add(New check_st_listDataTable(ds.Tables("check_st_list")))
            End If
            If (Not (ds.Tables("gh_bank")) Is Nothing) Then
                MyBase.Tables.Add(New gh_bankDataTable(ds.Tables("gh_bank")))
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableinfo = CType(MyBase.Tables("info"),infoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableinfo) Is Nothing) Then
                Me.tableinfo.InitVars
            End If
        End If
        Me.tablecheque_setting = CType(MyBase.Tables("cheque_setting"),cheque_settingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecheque_setting) Is Nothing) Then
                Me.tablecheque_setting.InitVars
            End If
        End If
        Me.tableletter = CType(MyBase.Tables("letter"),letterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableletter) Is Nothing) Then
                Me.tableletter.InitVars
            End If
        End If
        Me.tablemoshtari = CType(MyBase.Tables("moshtari"),moshtariDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemoshtari) Is Nothing) Then
                Me.tablemoshtari.InitVars
            End If
        End If
        Me.tablebank_info = CType(MyBase.Tables("bank_info"),bank_infoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebank_info) Is Nothing) Then
                Me.tablebank_info.InitVars
            End If
        End If
        Me.tablecheque_setting_orginal = CType(MyBase.Tables("cheque_setting_orginal"),cheque_setting_orginalDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecheque_setting_orginal) Is Nothing) Then
                Me.tablecheque_setting_orginal.InitVars
            End If
        End If
        Me.tablecheque_setting_print = CType(MyBase.Tables("cheque_setting_print"),cheque_setting_printDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecheque_setting_print) Is Nothing) Then
                Me.tablecheque_setting_print.InitVars
            End If
        End If
        Me.tablearchive_info = CType(MyBase.Tables("archive_info"),archive_infoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablearchive_info) Is Nothing) Then
                Me.tablearchive_info.InitVars
            End If
        End If
        Me.tablebank_cheque = CType(MyBase.Tables("bank_cheque"),bank_chequeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebank_cheque) Is Nothing) Then
                Me.tablebank_cheque.InitVars
            End If
        End If
        Me.tabledase_check_list = CType(MyBase.Tables("dase_check_list"),dase_check_listDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledase_check_list) Is Nothing) Then
                Me.tabledase_check_list.InitVars
            End If
        End If
        Me.tablecheck_st_list = CType(MyBase.Tables("check_st_list"),check_st_listDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecheck_st_list) Is Nothing) Then
                Me.tablecheck_st_list.InitVars
            End If
        End If
        Me.tablegh_bank = CType(MyBase.Tables("gh_bank"),gh_bankDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegh_bank) Is Nothing) Then
                Me.tablegh_bank.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "cyvoro2"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/cyvoro2.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableinfo = New infoDataTable()
        MyBase.Tables.Add(Me.tableinfo)
        Me.tablecheque_setting = New cheque_settingDataTable()
        MyBase.Tables.Add(Me.tablecheque_setting)
        Me.tableletter = New letterDataTable()
        MyBase.Tables.Add(Me.tableletter)
        Me.tablemoshtari = New moshtariDataTable()
        MyBase.Tables.Add(Me.tablemoshtari)
        Me.tablebank_info = New bank_infoDataTable()
        MyBase.Tables.Add(Me.tablebank_info)
        Me.tablecheque_setting_orginal = New cheque_setting_orginalDataTable()
        MyBase.Tables.Add(Me.tablecheque_setting_orginal)
        Me.tablecheque_setting_print = New cheque_setting_printDataTable()
        MyBase.Tables.Add(Me.tablecheque_setting_print)
        Me.tablearchive_info = New archive_infoDataTable()
        MyBase.Tables.Add(Me.tablearchive_info)
        Me.tablebank_cheque = New bank_chequeDataTable()
        MyBase.Tables.Add(Me.tablebank_cheque)
        Me.tabledase_check_list = New dase_check_listDataTable()
        MyBase.Tables.Add(Me.tabledase_check_list)
        Me.tablecheck_st_list = New check_st_listDataTable()
        MyBase.Tables.Add(Me.tablecheck_st_list)
        Me.tablegh_bank = New gh_bankDataTable()
        MyBase.Tables.Add(Me.tablegh_bank)
        Me.tableinfo.Columns.Add(New Global.System.Data.DataColumn("statuss", GetType(String), Nothing, Global.System.Data.MappingType.Element))
        Me.tablebank_info.Columns.Add(New Global.System.Data.DataColumn("owner_name", GetType(String), Nothing, Global.System.Data.MappingType.Element))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeinfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecheque_setting() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeletter() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializemoshtari() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializebank_info() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecheque_setting_orginal() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecheque_setting_print() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializearchive_info() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializebank_cheque() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedase_check_list() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecheck_st_list() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializegh_bank() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As cyvoro2 = New cyvoro2()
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
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub infoRowChangeEventHandler(ByVal sender As Object, ByVal e As infoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub cheque_settingRowChangeEventHandler(ByVal sender As Object, ByVal e As cheque_settingRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub letterRowChangeEventHandler(ByVal sender As Object, ByVal e As letterRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub moshtariRowChangeEventHandler(ByVal sender As Object, ByVal e As moshtariRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub bank_infoRowChangeEventHandler(ByVal sender As Object, ByVal e As bank_infoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub cheque_setting_orginalRowChangeEventHandler(ByVal sender As Object, ByVal e As cheque_setting_orginalRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub cheque_setting_printRowChangeEventHandler(ByVal sender As Object, ByVal e As cheque_setting_printRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub archive_infoRowChangeEventHandler(ByVal sender As Object, ByVal e As archive_infoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub bank_chequeRowChangeEventHandler(ByVal sender As Object, ByVal e As bank_chequeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dase_check_listRowChangeEventHandler(ByVal sender As Object, ByVal e As dase_check_listRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub check_st_listRowChangeEventHandler(ByVal sender As Object, ByVal e As check_st_listRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub gh_bankRowChangeEventHandler(ByVal sender As Object, ByVal e As gh_bankRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class infoDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "info"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property check_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncheck_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property priceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dar_vagheColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndar_vaghe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property current_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrent_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property current_userColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrent_user
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property current_timeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrent_time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property havaleh_kardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhavaleh_kard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property posht_nevisiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnposht_nevisi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nesfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnesf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tomanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntoman
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perferajColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperferaj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property alarm_resultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalarm_result
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property girandehColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngirandeh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property g_telColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columng_tel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property g_addColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columng_add
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bank_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbank_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property startColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property endColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnend
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bank_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbank_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cheq_numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncheq_num
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As infoRow
            Get
                Return CType(Me.Rows(index),infoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event infoRowChanging As infoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event infoRowChanged As infoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event infoRowDeleting As infoRowChangeEventHandler
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class infoRow
        Inherits Global.System.Data.DataRow
        
        Private tableinfo As infoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableinfo = CType(Me.Table,infoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property num() As Integer
            Get
                Return CType(Me(Me.tableinfo.numColumn),Integer)
            End Get
            Set
                Me(Me.tableinfo.numColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property check_date() As String
            Get
                Try 
                    Return CType(Me(Me.tableinfo.check_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'check_date' in table 'info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinfo.check_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property price() As Double
            Get
                Try 
                    Return CType(Me(Me.tableinfo.priceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'price' in table 'info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinfo.priceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dar_vaghe() As String
            Get
                Try 
                    Return CType(Me(Me.tableinfo.dar_vagheColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dar_vaghe' in table 'info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinfo.dar_vagheColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableinfo.descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc' in table 'info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinfo.descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property current_date() As String
            Get
                Try 
                    Return CType(Me(Me.tableinfo.current_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'current_date' in table 'info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinfo.current_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property current_user() As String
            Get
                Try 
                    Return CType(Me(Me.tableinfo.current_userColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'current_user' in table 'info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinfo.current_userColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property current_time() As String
            Get
                Try 
                    Return CType(Me(Me.tableinfo.current_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'current_time' in table 'info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinfo.current_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property havaleh_kard() As String
            Get
                Try 
                    Return CType(Me(Me.tableinfo.havaleh_kardColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'havaleh_kard' in table 'info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinfo.havaleh_kardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property posht_nevisi() As String
            Get
                Try 
                    Return CType(Me(Me.tableinfo.posht_nevisiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'posht_nevisi' in table 'info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinfo.posht_nevisiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nesf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableinfo.nesfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nesf' in table 'info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinfo.nesfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property toman() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableinfo.tomanColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'toman' in table 'info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinfo.tomanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perferaj() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableinfo.perferajColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'perferaj' in table 'info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinfo.perferajColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property alarm_result() As String
            Get
                Try 
                    Return CType(Me(Me.tableinfo.alarm_resultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'alarm_result' in table 'info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinfo.alarm_resultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property girandeh() As String
            Get
                Try 
                    Return CType(Me(Me.tableinfo.girandehColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'girandeh' in table 'info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinfo.girandehColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property g_tel() As String
            Get
                Try 
                    Return CType(Me(Me.tableinfo.g_telColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'g_tel' in table 'info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinfo.g_telColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property g_add() As String
            Get
                Try 
                    Return CType(Me(Me.tableinfo.g_addColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'g_add' in table 'info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinfo.g_addColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bank_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableinfo.bank_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bank_name' in table 'info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinfo.bank_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property start() As String
            Get
                Try 
                    Return CType(Me(Me.tableinfo.startColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'start' in table 'info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinfo.startColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _end() As String
            Get
                Try 
                    Return CType(Me(Me.tableinfo.endColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'end' in table 'info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinfo.endColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bank_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableinfo.bank_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bank_code' in table 'info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinfo.bank_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cheq_num() As String
            Get
                Try 
                    Return CType(Me(Me.tableinfo.cheq_numColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cheq_num' in table 'info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinfo.cheq_numColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ischeck_dateNull() As Boolean
            Return Me.IsNull(Me.tableinfo.check_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcheck_dateNull()
            Me(Me.tableinfo.check_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspriceNull() As Boolean
            Return Me.IsNull(Me.tableinfo.priceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpriceNull()
            Me(Me.tableinfo.priceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdar_vagheNull() As Boolean
            Return Me.IsNull(Me.tableinfo.dar_vagheColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdar_vagheNull()
            Me(Me.tableinfo.dar_vagheColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdescNull() As Boolean
            Return Me.IsNull(Me.tableinfo.descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdescNull()
            Me(Me.tableinfo.descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscurrent_dateNull() As Boolean
            Return Me.IsNull(Me.tableinfo.current_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcurrent_dateNull()
            Me(Me.tableinfo.current_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscurrent_userNull() As Boolean
            Return Me.IsNull(Me.tableinfo.current_userColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcurrent_userNull()
            Me(Me.tableinfo.current_userColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscurrent_timeNull() As Boolean
            Return Me.IsNull(Me.tableinfo.current_timeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcurrent_timeNull()
            Me(Me.tableinfo.current_timeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishavaleh_kardNull() As Boolean
            Return Me.IsNull(Me.tableinfo.havaleh_kardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethavaleh_kardNull()
            Me(Me.tableinfo.havaleh_kardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isposht_nevisiNull() As Boolean
            Return Me.IsNull(Me.tableinfo.posht_nevisiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setposht_nevisiNull()
            Me(Me.tableinfo.posht_nevisiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnesfNull() As Boolean
            Return Me.IsNull(Me.tableinfo.nesfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnesfNull()
            Me(Me.tableinfo.nesfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstomanNull() As Boolean
            Return Me.IsNull(Me.tableinfo.tomanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettomanNull()
            Me(Me.tableinfo.tomanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsperferajNull() As Boolean
            Return Me.IsNull(Me.tableinfo.perferajColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetperferajNull()
            Me(Me.tableinfo.perferajColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isalarm_resultNull() As Boolean
            Return Me.IsNull(Me.tableinfo.alarm_resultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setalarm_resultNull()
            Me(Me.tableinfo.alarm_resultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgirandehNull() As Boolean
            Return Me.IsNull(Me.tableinfo.girandehColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgirandehNull()
            Me(Me.tableinfo.girandehColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isg_telNull() As Boolean
            Return Me.IsNull(Me.tableinfo.g_telColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setg_telNull()
            Me(Me.tableinfo.g_telColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isg_addNull() As Boolean
            Return Me.IsNull(Me.tableinfo.g_addColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setg_addNull()
            Me(Me.tableinfo.g_addColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isbank_nameNull() As Boolean
            Return Me.IsNull(Me.tableinfo.bank_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setbank_nameNull()
            Me(Me.tableinfo.bank_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsstartNull() As Boolean
            Return Me.IsNull(Me.tableinfo.startColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetstartNull()
            Me(Me.tableinfo.startColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_endNull() As Boolean
            Return Me.IsNull(Me.tableinfo.endColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_endNull()
            Me(Me.tableinfo.endColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isbank_codeNull() As Boolean
            Return Me.IsNull(Me.tableinfo.bank_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setbank_codeNull()
            Me(Me.tableinfo.bank_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ischeq_numNull() As Boolean
            Return Me.IsNull(Me.tableinfo.cheq_numColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcheq_numNull()
            Me(Me.tableinfo.cheq_numColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class infoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As infoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As infoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As infoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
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
    Partial Public Class cheque_settingDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property qalamkhordegi_ftypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqalamkhordegi_ftype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property qalamkhordegi_fsizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqalamkhordegi_fsize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property qalamkhordegi_location_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqalamkhordegi_location_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property qalamkhordegi_location_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqalamkhordegi_location_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property qalamkhordegi_size_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqalamkhordegi_size_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property qalamkhordegi_size_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqalamkhordegi_size_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property darvagh_fnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndarvagh_fname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property darvagh_ftypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndarvagh_ftype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property darvagh_fsizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndarvagh_fsize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property darvagh_location_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndarvagh_location_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property darvagh_location_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndarvagh_location_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property darvagh_size_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndarvagh_size_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property darvagh_size_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndarvagh_size_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_horoof_fnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_horoof_fname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_horoof_ftypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_horoof_ftype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_horoof_fsizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_horoof_fsize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_horoof_location_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_horoof_location_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_horoof_location_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_horoof_location_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_horoof_size_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_horoof_size_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_horoof_size_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_horoof_size_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_adad_fnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_adad_fname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_adad_ftypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_adad_ftype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_adad_fsizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_adad_fsize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_adad_location_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_adad_location_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_adad_location_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_adad_location_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_adad_size_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_adad_size_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_adad_size_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_adad_size_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_toman_fnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_toman_fname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_toman_ftypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_toman_ftype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_toman_fsizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_toman_fsize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_toman_location_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_toman_location_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_toman_location_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_toman_location_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_toman_size_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_toman_size_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_toman_size_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_toman_size_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property havalehkard_fnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhavalehkard_fname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property havalehkard_ftypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhavalehkard_ftype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property havalehkard_fsizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhavalehkard_fsize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property havalehkard_location_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhavalehkard_location_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property havalehkard_location_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhavalehkard_location_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property havalehkard_size_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhavalehkard_size_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property havalehkard_size_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhavalehkard_size_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pic_size_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpic_size_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pic_size_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpic_size_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pic_location_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpic_location_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pic_location_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpic_location_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As cheque_settingRow
            Get
                Return CType(Me.Rows(index),cheque_settingRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event cheque_settingRowChanging As cheque_settingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event cheque_settingRowChanged As cheque_settingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event cheque_settingRowDeleting As cheque_settingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event cheque_settingRowDeleted As cheque_settingRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addcheque_settingRow(ByVal row As cheque_settingRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addcheque_settingRow(ByVal cheque_name As String, ByVal size_temp As String, ByVal path As String, ByVal perferaj_fname As String, ByVal perferaj_ftype As String, ByVal perferaj_fsize As Integer, ByVal perferaj_location_x As Integer, ByVal perferaj_location_y As Integer, ByVal perferaj_size_x As Integer, ByVal perferaj_size_y As Integer, ByVal date_adad_fname As String, ByVal date_adad_ftype As String, ByVal date_adad_fsize As Integer, ByVal date_adad_location_x As Integer, ByVal date_adad_location_y As Integer, ByVal date_adad_size_x As Integer, ByVal date_adad_size_y As Integer, ByVal date_horoof_fname As String, ByVal date_horoof_ftype As String, ByVal date_horoof_fsize As Integer, ByVal date_horoof_location_x As Integer, ByVal date_horoof_location_y As Integer, ByVal date_horoof_size_x As Integer, ByVal date_horoof_size_y As Integer, ByVal qalamkhordegi_fname As String, ByVal qalamkhordegi_ftype As String, ByVal qalamkhordegi_fsize As Integer, ByVal qalamkhordegi_location_x As Integer, ByVal qalamkhordegi_location_y As Integer, ByVal qalamkhordegi_size_x As Integer, ByVal qalamkhordegi_size_y As Integer, ByVal darvagh_fname As String, ByVal darvagh_ftype As String, ByVal darvagh_fsize As Integer, ByVal darvagh_location_x As Integer, ByVal darvagh_location_y As Integer, ByVal darvagh_size_x As Integer, ByVal darvagh_size_y As Integer, ByVal mablaq_horoof_fname As String, ByVal mablaq_horoof_ftype As String, ByVal mablaq_horoof_fsize As Integer, ByVal mablaq_horoof_location_x As Integer, ByVal mablaq_horoof_location_y As Integer, ByVal mablaq_horoof_size_x As Integer, ByVal mablaq_horoof_size_y As Integer, ByVal mablaq_adad_fname As String, ByVal mablaq_adad_ftype As String, ByVal mablaq_adad_fsize As Integer, ByVal mablaq_adad_location_x As Integer, ByVal mablaq_adad_location_y As Integer, ByVal mablaq_adad_size_x As Integer, ByVal mablaq_adad_size_y As Integer, ByVal mablaq_toman_fname As String, ByVal mablaq_toman_ftype As String, ByVal mablaq_toman_fsize As Integer, ByVal mablaq_toman_location_x As Integer, ByVal mablaq_toman_location_y As Integer, ByVal mablaq_toman_size_x As Integer, ByVal mablaq_toman_size_y As Integer, ByVal havalehkard_fname As String, ByVal havalehkard_ftype As String, ByVal havalehkard_fsize As Integer, ByVal havalehkard_location_x As Integer, ByVal havalehkard_location_y As Integer, ByVal havalehkard_size_x As Integer, ByVal havalehkard_size_y As Integer, ByVal pic_size_x As Integer, ByVal pic_size_y As Integer, ByVal pic_location_x As Integer, ByVal pic_location_y As Integer) As cheque_settingRow
            Dim rowcheque_settingRow As cheque_settingRow = CType(Me.NewRow,cheque_settingRow)
            Dim columnValuesArray() As Object = New Object() {cheque_name, size_temp, path, perferaj_fname, perferaj_ftype, perferaj_fsize, perferaj_location_x, perferaj_location_y, perferaj_size_x, perferaj_size_y, date_adad_fname, date_adad_ftype, date_adad_fsize, date_adad_location_x, date_adad_location_y, date_adad_size_x, date_adad_size_y, date_horoof_fname, date_horoof_ftype, date_horoof_fsize, date_horoof_location_x, date_horoof_location_y, date_horoof_size_x, date_horoof_size_y, qalamkhordegi_fname, qalamkhordegi_ftype, qalamkhordegi_fsize, qalamkhordegi_location_x, qalamkhordegi_location_y, qalamkhordegi_size_x, qalamkhordegi_size_y, darvagh_fname, darvagh_ftype, darvagh_fsize, darvagh_location_x, darvagh_location_y, darvagh_size_x, darvagh_size_y, mablaq_horoof_fname, mablaq_horoof_ftype, mablaq_horoof_fsize, mablaq_horoof_location_x, mablaq_horoof_location_y, mablaq_horoof_size_x, mablaq_horoof_size_y, mablaq_adad_fname, mablaq_adad_ftype, mablaq_adad_fsize, mablaq_adad_location_x, mablaq_adad_location_y, mablaq_adad_size_x, mablaq_adad_size_y, mablaq_toman_fname, mablaq_toman_ftype, mablaq_toman_fsize, mablaq_toman_location_x, mablaq_toman_location_y, mablaq_toman_size_x, mablaq_toman_size_y, havalehkard_fname, havalehkard_ftype, havalehkard_fsize, havalehkard_location_x, havalehkard_location_y, havalehkard_size_x, havalehkard_size_y, pic_size_x, pic_size_y, pic_location_x, pic_location_y}
            rowcheque_settingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcheque_settingRow)
            Return rowcheque_settingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBycheque_name(ByVal cheque_name As String) As cheque_settingRow
            Return CType(Me.Rows.Find(New Object() {cheque_name}),cheque_settingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As cheque_settingDataTable = CType(MyBase.Clone,cheque_settingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New cheque_settingDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columncheque_name = MyBase.Columns("cheque_name")
            Me.columnsize_temp = MyBase.Columns("size_temp")
            Me.columnpath = MyBase.Columns("path")
            Me.columnperferaj_fname = MyBase.Columns("perferaj_fname")
            Me.columnperferaj_ftype = MyBase.Columns("perferaj_ftype")
            Me.columnperferaj_fsize = MyBase.Columns("perferaj_fsize")
            Me.columnperferaj_location_x = MyBase.Columns("perferaj_location_x")
            Me.columnperferaj_location_y = MyBase.Columns("perferaj_location_y")
            Me.columnperferaj_size_x = MyBase.Columns("perferaj_size_x")
            Me.columnperferaj_size_y = MyBase.Columns("perferaj_size_y")
            Me.columndate_adad_fname = MyBase.Columns("date_adad_fname")
            Me.columndate_adad_ftype = MyBase.Columns("date_adad_ftype")
            Me.columndate_adad_fsize = MyBase.Columns("date_adad_fsize")
            Me.columndate_adad_location_x = MyBase.Columns("date_adad_location_x")
            Me.columndate_adad_location_y = MyBase.Columns("date_adad_location_y")
            Me.columndate_adad_size_x = MyBase.Columns("date_adad_size_x")
            Me.columndate_adad_size_y = MyBase.Columns("date_adad_size_y")
            Me.columndate_horoof_fname = MyBase.Columns("date_horoof_fname")
            Me.columndate_horoof_ftype = MyBase.Columns("date_horoof_ftype")
            Me.columndate_horoof_fsize = MyBase.Columns("date_horoof_fsize")
            Me.columndate_horoof_location_x = MyBase.Columns("date_horoof_location_x")
            Me.columndate_horoof_location_y = MyBase.Columns("date_horoof_location_y")
            Me.columndate_horoof_size_x = MyBase.Columns("date_horoof_size_x")
            Me.columndate_horoof_size_y = MyBase.Columns("date_horoof_size_y")
            Me.columnqalamkhordegi_fname = MyBase.Columns("qalamkhordegi_fname")
            Me.columnqalamkhordegi_ftype = MyBase.Columns("qalamkhordegi_ftype")
            Me.columnqalamkhordegi_fsize = MyBase.Columns("qalamkhordegi_fsize")
            Me.columnqalamkhordegi_location_x = MyBase.Columns("qalamkhordegi_location_x")
            Me.columnqalamkhordegi_location_y = MyBase.Columns("qalamkhordegi_location_y")
            Me.columnqalamkhordegi_size_x = MyBase.Columns("qalamkhordegi_size_x")
            Me.columnqalamkhordegi_size_y = MyBase.Columns("qalamkhordegi_size_y")
            Me.columndarvagh_fname = MyBase.Columns("darvagh_fname")
            Me.columndarvagh_ftype = MyBase.Columns("darvagh_ftype")
            Me.columndarvagh_fsize = MyBase.Columns("darvagh_fsize")
            Me.columndarvagh_location_x = MyBase.Columns("darvagh_location_x")
            Me.columndarvagh_location_y = MyBase.Columns("darvagh_location_y")
            Me.columndarvagh_size_x = MyBase.Columns("darvagh_size_x")
            Me.columndarvagh_size_y = MyBase.Columns("darvagh_size_y")
            Me.columnmablaq_horoof_fname = MyBase.Columns("mablaq_horoof_fname")
            Me.columnmablaq_horoof_ftype = MyBase.Columns("mablaq_horoof_ftype")
            Me.columnmablaq_horoof_fsize = MyBase.Columns("mablaq_horoof_fsize")
            Me.columnmablaq_horoof_location_x = MyBase.Columns("mablaq_horoof_location_x")
            Me.columnmablaq_horoof_location_y = MyBase.Columns("mablaq_horoof_location_y")
            Me.columnmablaq_horoof_size_x = MyBase.Columns("mablaq_horoof_size_x")
            Me.columnmablaq_horoof_size_y = MyBase.Columns("mablaq_horoof_size_y")
            Me.columnmablaq_adad_fname = MyBase.Columns("mablaq_adad_fname")
            Me.columnmablaq_adad_ftype = MyBase.Columns("mablaq_adad_ftype")
            Me.columnmablaq_adad_fsize = MyBase.Columns("mablaq_adad_fsize")
            Me.columnmablaq_adad_location_x = MyBase.Columns("mablaq_adad_location_x")
            Me.columnmablaq_adad_location_y = MyBase.Columns("mablaq_adad_location_y")
            Me.columnmablaq_adad_size_x = MyBase.Columns("mablaq_adad_size_x")
            Me.columnmablaq_adad_size_y = MyBase.Columns("mablaq_adad_size_y")
            Me.columnmablaq_toman_fname = MyBase.Columns("mablaq_toman_fname")
            Me.columnmablaq_toman_ftype = MyBase.Columns("mablaq_toman_ftype")
            Me.columnmablaq_toman_fsize = MyBase.Columns("mablaq_toman_fsize")
            Me.columnmablaq_toman_location_x = MyBase.Columns("mablaq_toman_location_x")
            Me.columnmablaq_toman_location_y = MyBase.Columns("mablaq_toman_location_y")
            Me.columnmablaq_toman_size_x = MyBase.Columns("mablaq_toman_size_x")
            Me.columnmablaq_toman_size_y = MyBase.Columns("mablaq_toman_size_y")
            Me.columnhavalehkard_fname = MyBase.Columns("havalehkard_fname")
            Me.columnhavalehkard_ftype = MyBase.Columns("havalehkard_ftype")
            Me.columnhavalehkard_fsize = MyBase.Columns("havalehkard_fsize")
            Me.columnhavalehkard_location_x = MyBase.Columns("havalehkard_location_x")
            Me.columnhavalehkard_location_y = MyBase.Columns("havalehkard_location_y")
            Me.columnhavalehkard_size_x = MyBase.Columns("havalehkard_size_x")
            Me.columnhavalehkard_size_y = MyBase.Columns("havalehkard_size_y")
            Me.columnpic_size_x = MyBase.Columns("pic_size_x")
            Me.columnpic_size_y = MyBase.Columns("pic_size_y")
            Me.columnpic_location_x = MyBase.Columns("pic_location_x")
            Me.columnpic_location_y = MyBase.Columns("pic_location_y")
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class cheque_settingRow
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecheque_setting = CType(Me.Table,cheque_settingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cheque_name() As String
            Get
                Return CType(Me(Me.tablecheque_setting.cheque_nameColumn),String)
            End Get
            Set
                Me(Me.tablecheque_setting.cheque_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property size_temp() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.size_tempColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'size_temp' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.size_tempColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property path() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.pathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'path' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.pathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perferaj_fname() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.perferaj_fnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'perferaj_fname' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.perferaj_fnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perferaj_ftype() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.perferaj_ftypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'perferaj_ftype' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.perferaj_ftypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perferaj_fsize() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.perferaj_fsizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'perferaj_fsize' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.perferaj_fsizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perferaj_location_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.perferaj_location_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'perferaj_location_x' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.perferaj_location_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perferaj_location_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.perferaj_location_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'perferaj_location_y' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.perferaj_location_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perferaj_size_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.perferaj_size_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'perferaj_size_x' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.perferaj_size_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perferaj_size_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.perferaj_size_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'perferaj_size_y' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.perferaj_size_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_adad_size_yNull()
            Me(Me.tablecheque_setting.date_adad_size_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_horoof_fnameNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.date_horoof_fnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_horoof_fnameNull()
            Me(Me.tablecheque_setting.date_horoof_fnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_horoof_ftypeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.date_horoof_ftypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_horoof_ftypeNull()
            Me(Me.tablecheque_setting.date_horoof_ftypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_horoof_fsizeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.date_horoof_fsizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_horoof_fsizeNull()
            Me(Me.tablecheque_setting.date_horoof_fsizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_horoof_location_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.date_horoof_location_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_horoof_location_xNull()
            Me(Me.tablecheque_setting.date_horoof_location_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_horoof_location_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.date_horoof_location_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_horoof_location_yNull()
            Me(Me.tablecheque_setting.date_horoof_location_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_horoof_size_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.date_horoof_size_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_horoof_size_xNull()
            Me(Me.tablecheque_setting.date_horoof_size_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_horoof_size_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.date_horoof_size_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_horoof_size_yNull()
            Me(Me.tablecheque_setting.date_horoof_size_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isqalamkhordegi_fnameNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.qalamkhordegi_fnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setqalamkhordegi_fnameNull()
            Me(Me.tablecheque_setting.qalamkhordegi_fnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isqalamkhordegi_ftypeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.qalamkhordegi_ftypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setqalamkhordegi_ftypeNull()
            Me(Me.tablecheque_setting.qalamkhordegi_ftypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isqalamkhordegi_fsizeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.qalamkhordegi_fsizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setqalamkhordegi_fsizeNull()
            Me(Me.tablecheque_setting.qalamkhordegi_fsizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isqalamkhordegi_location_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.qalamkhordegi_location_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setqalamkhordegi_location_xNull()
            Me(Me.tablecheque_setting.qalamkhordegi_location_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isqalamkhordegi_location_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.qalamkhordegi_location_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setqalamkhordegi_location_yNull()
            Me(Me.tablecheque_setting.qalamkhordegi_location_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isqalamkhordegi_size_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.qalamkhordegi_size_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setqalamkhordegi_size_xNull()
            Me(Me.tablecheque_setting.qalamkhordegi_size_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isqalamkhordegi_size_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.qalamkhordegi_size_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setqalamkhordegi_size_yNull()
            Me(Me.tablecheque_setting.qalamkhordegi_size_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdarvagh_fnameNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.darvagh_fnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdarvagh_fnameNull()
            Me(Me.tablecheque_setting.darvagh_fnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdarvagh_ftypeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.darvagh_ftypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdarvagh_ftypeNull()
            Me(Me.tablecheque_setting.darvagh_ftypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdarvagh_fsizeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.darvagh_fsizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdarvagh_fsizeNull()
            Me(Me.tablecheque_setting.darvagh_fsizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdarvagh_location_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.darvagh_location_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdarvagh_location_xNull()
            Me(Me.tablecheque_setting.darvagh_location_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdarvagh_location_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.darvagh_location_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdarvagh_location_yNull()
            Me(Me.tablecheque_setting.darvagh_location_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdarvagh_size_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.darvagh_size_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdarvagh_size_xNull()
            Me(Me.tablecheque_setting.darvagh_size_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdarvagh_size_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.darvagh_size_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdarvagh_size_yNull()
            Me(Me.tablecheque_setting.darvagh_size_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_horoof_fnameNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.mablaq_horoof_fnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_horoof_fnameNull()
            Me(Me.tablecheque_setting.mablaq_horoof_fnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_horoof_ftypeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.mablaq_horoof_ftypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_horoof_ftypeNull()
            Me(Me.tablecheque_setting.mablaq_horoof_ftypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_horoof_fsizeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.mablaq_horoof_fsizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_horoof_fsizeNull()
            Me(Me.tablecheque_setting.mablaq_horoof_fsizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_horoof_location_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.mablaq_horoof_location_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_horoof_location_xNull()
            Me(Me.tablecheque_setting.mablaq_horoof_location_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_horoof_location_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.mablaq_horoof_location_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_horoof_location_yNull()
            Me(Me.tablecheque_setting.mablaq_horoof_location_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_horoof_size_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.mablaq_horoof_size_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_horoof_size_xNull()
            Me(Me.tablecheque_setting.mablaq_horoof_size_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_horoof_size_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.mablaq_horoof_size_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_horoof_size_yNull()
            Me(Me.tablecheque_setting.mablaq_horoof_size_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_adad_fnameNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.mablaq_adad_fnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_adad_fnameNull()
            Me(Me.tablecheque_setting.mablaq_adad_fnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_adad_ftypeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.mablaq_adad_ftypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_adad_ftypeNull()
            Me(Me.tablecheque_setting.mablaq_adad_ftypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_adad_fsizeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.mablaq_adad_fsizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_adad_fsizeNull()
            Me(Me.tablecheque_setting.mablaq_adad_fsizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_adad_location_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.mablaq_adad_location_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_adad_location_xNull()
            Me(Me.tablecheque_setting.mablaq_adad_location_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_adad_location_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.mablaq_adad_location_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_adad_location_yNull()
            Me(Me.tablecheque_setting.mablaq_adad_location_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_adad_size_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.mablaq_adad_size_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_adad_size_xNull()
            Me(Me.tablecheque_setting.mablaq_adad_size_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_adad_size_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.mablaq_adad_size_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_adad_size_yNull()
            Me(Me.tablecheque_setting.mablaq_adad_size_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_toman_fnameNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.mablaq_toman_fnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_toman_fnameNull()
            Me(Me.tablecheque_setting.mablaq_toman_fnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_toman_ftypeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.mablaq_toman_ftypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_toman_ftypeNull()
            Me(Me.tablecheque_setting.mablaq_toman_ftypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_toman_fsizeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.mablaq_toman_fsizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_toman_fsizeNull()
            Me(Me.tablecheque_setting.mablaq_toman_fsizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_toman_location_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.mablaq_toman_location_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_toman_location_xNull()
            Me(Me.tablecheque_setting.mablaq_toman_location_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_toman_location_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.mablaq_toman_location_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_toman_location_yNull()
            Me(Me.tablecheque_setting.mablaq_toman_location_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_toman_size_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.mablaq_toman_size_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_toman_size_xNull()
            Me(Me.tablecheque_setting.mablaq_toman_size_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_toman_size_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.mablaq_toman_size_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_toman_size_yNull()
            Me(Me.tablecheque_setting.mablaq_toman_size_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishavalehkard_fnameNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.havalehkard_fnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethavalehkard_fnameNull()
            Me(Me.tablecheque_setting.havalehkard_fnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishavalehkard_ftypeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.havalehkard_ftypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethavalehkard_ftypeNull()
            Me(Me.tablecheque_setting.havalehkard_ftypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishavalehkard_fsizeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.havalehkard_fsizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethavalehkard_fsizeNull()
            Me(Me.tablecheque_setting.havalehkard_fsizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishavalehkard_location_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.havalehkard_location_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethavalehkard_location_xNull()
            Me(Me.tablecheque_setting.havalehkard_location_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishavalehkard_location_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.havalehkard_location_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethavalehkard_location_yNull()
            Me(Me.tablecheque_setting.havalehkard_location_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishavalehkard_size_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.havalehkard_size_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethavalehkard_size_xNull()
            Me(Me.tablecheque_setting.havalehkard_size_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishavalehkard_size_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.havalehkard_size_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethavalehkard_size_yNull()
            Me(Me.tablecheque_setting.havalehkard_size_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispic_size_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.pic_size_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpic_size_xNull()
            Me(Me.tablecheque_setting.pic_size_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispic_size_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.pic_size_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpic_size_yNull()
            Me(Me.tablecheque_setting.pic_size_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispic_location_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.pic_location_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpic_location_xNull()
            Me(Me.tablecheque_setting.pic_location_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispic_location_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.pic_location_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpic_location_yNull()
            Me(Me.tablecheque_setting.pic_location_yColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class cheque_settingRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As cheque_settingRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As cheque_settingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As cheque_settingRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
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
    Partial Public Class letterRow
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableletter = CType(Me.Table,letterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property num() As Integer
            Get
                Return CType(Me(Me.tableletter.numColumn),Integer)
            End Get
            Set
                Me(Me.tableletter.numColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property girandeh() As String
            Get
                Try 
                    Return CType(Me(Me.tableletter.girandehColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'girandeh' in table 'letter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableletter.girandehColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property g_add() As String
            Get
                Try 
                    Return CType(Me(Me.tableletter.g_addColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'g_add' in table 'letter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableletter.g_addColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableletter.descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc' in table 'letter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableletter.descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property current_date() As String
            Get
                Try 
                    Return CType(Me(Me.tableletter.current_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'current_date' in table 'letter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableletter.current_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property current_user() As String
            Get
                Try 
                    Return CType(Me(Me.tableletter.current_userColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'current_user' in table 'letter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableletter.current_userColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property current_time() As String
            Get
                Try 
                    Return CType(Me(Me.tableletter.current_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'current_time' in table 'letter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableletter.current_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property company_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableletter.company_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'company_name' in table 'letter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableletter.company_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property manager() As String
            Get
                Try 
                    Return CType(Me(Me.tableletter.managerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'manager' in table 'letter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableletter.managerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tel() As String
            Get
                Try 
                    Return CType(Me(Me.tableletter.telColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tel' in table 'letter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableletter.telColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mobile() As String
            Get
                Try 
                    Return CType(Me(Me.tableletter.mobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mobile' in table 'letter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableletter.mobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableletter.faxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fax' in table 'letter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableletter.faxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property advertisement() As String
            Get
                Try 
                    Return CType(Me(Me.tableletter.advertisementColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'advertisement' in table 'letter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableletter.advertisementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property add() As String
            Get
                Try 
                    Return CType(Me(Me.tableletter.addColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'add' in table 'letter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableletter.addColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tolidat() As String
            Get
                Try 
                    Return CType(Me(Me.tableletter.tolidatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tolidat' in table 'letter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableletter.tolidatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _end() As String
            Get
                Try 
                    Return CType(Me(Me.tableletter.endColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'end' in table 'letter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableletter.endColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property start() As String
            Get
                Try 
                    Return CType(Me(Me.tableletter.startColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'start' in table 'letter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableletter.startColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property g_tel() As String
            Get
                Try 
                    Return CType(Me(Me.tableletter.g_telColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'g_tel' in table 'letter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableletter.g_telColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgirandehNull() As Boolean
            Return Me.IsNull(Me.tableletter.girandehColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgirandehNull()
            Me(Me.tableletter.girandehColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isg_addNull() As Boolean
            Return Me.IsNull(Me.tableletter.g_addColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setg_addNull()
            Me(Me.tableletter.g_addColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdescNull() As Boolean
            Return Me.IsNull(Me.tableletter.descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdescNull()
            Me(Me.tableletter.descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscurrent_dateNull() As Boolean
            Return Me.IsNull(Me.tableletter.current_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcurrent_dateNull()
            Me(Me.tableletter.current_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscurrent_userNull() As Boolean
            Return Me.IsNull(Me.tableletter.current_userColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcurrent_userNull()
            Me(Me.tableletter.current_userColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscurrent_timeNull() As Boolean
            Return Me.IsNull(Me.tableletter.current_timeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcurrent_timeNull()
            Me(Me.tableletter.current_timeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscompany_nameNull() As Boolean
            Return Me.IsNull(Me.tableletter.company_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcompany_nameNull()
            Me(Me.tableletter.company_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmanagerNull() As Boolean
            Return Me.IsNull(Me.tableletter.managerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmanagerNull()
            Me(Me.tableletter.managerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstelNull() As Boolean
            Return Me.IsNull(Me.tableletter.telColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettelNull()
            Me(Me.tableletter.telColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmobileNull() As Boolean
            Return Me.IsNull(Me.tableletter.mobileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmobileNull()
            Me(Me.tableletter.mobileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfaxNull() As Boolean
            Return Me.IsNull(Me.tableletter.faxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfaxNull()
            Me(Me.tableletter.faxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsadvertisementNull() As Boolean
            Return Me.IsNull(Me.tableletter.advertisementColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetadvertisementNull()
            Me(Me.tableletter.advertisementColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsaddNull() As Boolean
            Return Me.IsNull(Me.tableletter.addColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetaddNull()
            Me(Me.tableletter.addColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstolidatNull() As Boolean
            Return Me.IsNull(Me.tableletter.tolidatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettolidatNull()
            Me(Me.tableletter.tolidatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_endNull() As Boolean
            Return Me.IsNull(Me.tableletter.endColumn)
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class letterRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As letterRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As letterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As letterRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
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
    Public Class moshtariRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As moshtariRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As moshtariRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As moshtariRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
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
    Partial Public Class bank_infoDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As cyvoro2 = New cyvoro2()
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
            attribute2.FixedValue = "bank_infoDataTable"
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
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class bank_infoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As bank_infoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As bank_infoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As bank_infoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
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
    Partial Public Class cheque_setting_orginalDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncheque_name As Global.System.Data.DataColumn
        
        Private columnsize_temp As Global.System.Data.DataColumn
        
        Private columnpath As Global.System.Data.DataColumn
        
        Private columnperferaj_fname As Global.System.Data.DataColumn
        
        Private columnperferaj_ftype As Global.System.Data.DataColumn
        
        Private columnperferaj_fsize As Global.System.Data.DataColumn
        
        Private columnperferaj_location_x As Global.System.Data.DataColumn
        
        Private columnperferaj_location_y As Global.System.Data.DataColumn
        
        Private columnperferaj_size_x As Global.System.Data.DataColumn
        
        Private columnperferaj_size_y As Global.System.Data.DataColumn
        
        Private columndate_adad_fname As Global.System.Data.DataColumn
        
        Private columndate_adad_ftype As Global.System.Data.DataColumn
        
        Private columndate_adad_fsize As Global.System.Data.DataColumn
        
        Private columndate_adad_location_x As Global.System.Data.DataColumn
        
        Private columndate_adad_location_y As Global.System.Data.DataColumn
        
        Private columndate_adad_size_x As Global.System.Data.DataColumn
        
        Private columndate_adad_size_y As Global.System.Data.DataColumn
        
        Private columndate_horoof_fname As Global.System.Data.DataColumn
        
        Private columndate_horoof_ftype As Global.System.Data.DataColumn
        
        Private columndate_horoof_fsize As Global.System.Data.DataColumn
        
        Private columndate_horoof_location_x As Global.System.Data.DataColumn
        
        Private columndate_horoof_location_y As Global.System.Data.DataColumn
        
        Private columndate_horoof_size_x As Global.System.Data.DataColumn
        
        Private columndate_horoof_size_y As Global.System.Data.DataColumn
        
        Private columnqalamkhordegi_fname As Global.System.Data.DataColumn
        
        Private columnqalamkhordegi_ftype As Global.System.Data.DataColumn
        
        Private columnqalamkhordegi_fsize As Global.System.Data.DataColumn
        
        Private columnqalamkhordegi_location_x As Global.System.Data.DataColumn
        
        Private columnqalamkhordegi_location_y As Global.System.Data.DataColumn
        
        Private columnqalamkhordegi_size_x As Global.System.Data.DataColumn
        
        Private columnqalamkhordegi_size_y As Global.System.Data.DataColumn
        
        Private columndarvagh_fname As Global.System.Data.DataColumn
        
        Private columndarvagh_ftype As Global.System.Data.DataColumn
        
        Private columndarvagh_fsize As Global.System.Data.DataColumn
        
        Private columndarvagh_location_x As Global.System.Data.DataColumn
        
        Private columndarvagh_location_y As Global.System.Data.DataColumn
        
        Private columndarvagh_size_x As Global.System.Data.DataColumn
        
        Private columndarvagh_size_y As Global.System.Data.DataColumn
        
        Private columnmablaq_horoof_fname As Global.System.Data.DataColumn
        
        Private columnmablaq_horoof_ftype As Global.System.Data.DataColumn
        
        Private columnmablaq_horoof_fsize As Global.System.Data.DataColumn
        
        Private columnmablaq_horoof_location_x As Global.System.Data.DataColumn
        
        Private columnmablaq_horoof_location_y As Global.System.Data.DataColumn
        
        Private columnmablaq_horoof_size_x As Global.System.Data.DataColumn
        
        Private columnmablaq_horoof_size_y As Global.System.Data.DataColumn
        
        Private columnmablaq_adad_fname As Global.System.Data.DataColumn
        
        Private columnmablaq_adad_ftype As Global.System.Data.DataColumn
        
        Private columnmablaq_adad_fsize As Global.System.Data.DataColumn
        
        Private columnmablaq_adad_location_x As Global.System.Data.DataColumn
        
        Private columnmablaq_adad_location_y As Global.System.Data.DataColumn
        
        Private columnmablaq_adad_size_x As Global.System.Data.DataColumn
        
        Private columnmablaq_adad_size_y As Global.System.Data.DataColumn
        
        Private columnmablaq_toman_fname As Global.System.Data.DataColumn
        
        Private columnmablaq_toman_ftype As Global.System.Data.DataColumn
        
        Private columnmablaq_toman_fsize As Global.System.Data.DataColumn
        
        Private columnmablaq_toman_location_x As Global.System.Data.DataColumn
        
        Private columnmablaq_toman_location_y As Global.System.Data.DataColumn
        
        Private columnmablaq_toman_size_x As Global.System.Data.DataColumn
        
        Private columnmablaq_toman_size_y As Global.System.Data.DataColumn
        
        Private columnhavalehkard_fname As Global.System.Data.DataColumn
        
        Private columnhavalehkard_ftype As Global.System.Data.DataColumn
        
        Private columnhavalehkard_fsize As Global.System.Data.DataColumn
        
        Private columnhavalehkard_location_x As Global.System.Data.DataColumn
        
        Private columnhavalehkard_location_y As Global.System.Data.DataColumn
        
        Private columnhavalehkard_size_x As Global.System.Data.DataColumn
        
        Private columnhavalehkard_size_y As Global.System.Data.DataColumn
        
        Private columnpic_size_x As Global.System.Data.DataColumn
        
        Private columnpic_size_y As Global.System.Data.DataColumn
        
        Private columnpic_location_x As Global.System.Data.DataColumn
        
        Private columnpic_location_y As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "cheque_setting_orginal"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cheque_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncheque_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property size_tempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsize_temp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perferaj_fnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperferaj_fname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perferaj_ftypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperferaj_ftype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perferaj_fsizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperferaj_fsize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perferaj_location_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperferaj_location_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perferaj_location_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperferaj_location_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perferaj_size_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperferaj_size_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perferaj_size_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperferaj_size_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_adad_fnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_adad_fname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_adad_ftypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_adad_ftype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_adad_fsizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_adad_fsize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_adad_location_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_adad_location_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_adad_location_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_adad_location_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_adad_size_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_adad_size_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_adad_size_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_adad_size_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_horoof_fnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_horoof_fname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_horoof_ftypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_horoof_ftype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_horoof_fsizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_horoof_fsize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_horoof_location_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_horoof_location_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_horoof_location_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_horoof_location_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_horoof_size_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_horoof_size_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_horoof_size_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_horoof_size_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property qalamkhordegi_fnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqalamkhordegi_fname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property qalamkhordegi_ftypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqalamkhordegi_ftype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property qalamkhordegi_fsizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqalamkhordegi_fsize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property qalamkhordegi_location_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqalamkhordegi_location_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property qalamkhordegi_location_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqalamkhordegi_location_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property qalamkhordegi_size_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqalamkhordegi_size_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property qalamkhordegi_size_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqalamkhordegi_size_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property darvagh_fnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndarvagh_fname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property darvagh_ftypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndarvagh_ftype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property darvagh_fsizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndarvagh_fsize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property darvagh_location_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndarvagh_location_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property darvagh_location_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndarvagh_location_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property darvagh_size_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndarvagh_size_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property darvagh_size_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndarvagh_size_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_horoof_fnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_horoof_fname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_horoof_ftypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_horoof_ftype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_horoof_fsizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_horoof_fsize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_horoof_location_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_horoof_location_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_horoof_location_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_horoof_location_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_horoof_size_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_horoof_size_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_horoof_size_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_horoof_size_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_adad_fnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_adad_fname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_adad_ftypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_adad_ftype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_adad_fsizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_adad_fsize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_adad_location_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_adad_location_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_adad_location_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_adad_location_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_adad_size_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_adad_size_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_adad_size_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_adad_size_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_toman_fnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_toman_fname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_toman_ftypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_toman_ftype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_toman_fsizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_toman_fsize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_toman_location_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_toman_location_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_toman_location_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_toman_location_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_toman_size_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_toman_size_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_toman_size_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_toman_size_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property havalehkard_fnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhavalehkard_fname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property havalehkard_ftypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhavalehkard_ftype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property havalehkard_fsizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhavalehkard_fsize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property havalehkard_location_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhavalehkard_location_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property havalehkard_location_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhavalehkard_location_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property havalehkard_size_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhavalehkard_size_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property havalehkard_size_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhavalehkard_size_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pic_size_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpic_size_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pic_size_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpic_size_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pic_location_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpic_location_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pic_location_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpic_location_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As cheque_setting_orginalRow
            Get
                Return CType(Me.Rows(index),cheque_setting_orginalRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event cheque_setting_orginalRowChanging As cheque_setting_orginalRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event cheque_setting_orginalRowChanged As cheque_setting_orginalRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event cheque_setting_orginalRowDeleting As cheque_setting_orginalRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event cheque_setting_orginalRowDeleted As cheque_setting_orginalRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addcheque_setting_orginalRow(ByVal row As cheque_setting_orginalRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addcheque_setting_orginalRow(ByVal cheque_name As String, ByVal size_temp As String, ByVal path As String, ByVal perferaj_fname As String, ByVal perferaj_ftype As String, ByVal perferaj_fsize As Integer, ByVal perferaj_location_x As Integer, ByVal perferaj_location_y As Integer, ByVal perferaj_size_x As Integer, ByVal perferaj_size_y As Integer, ByVal date_adad_fname As String, ByVal date_adad_ftype As String, ByVal date_adad_fsize As Integer, ByVal date_adad_location_x As Integer, ByVal date_adad_location_y As Integer, ByVal date_adad_size_x As Integer, ByVal date_adad_size_y As Integer, ByVal date_horoof_fname As String, ByVal date_horoof_ftype As String, ByVal date_horoof_fsize As Integer, ByVal date_horoof_location_x As Integer, ByVal date_horoof_location_y As Integer, ByVal date_horoof_size_x As Integer, ByVal date_horoof_size_y As Integer, ByVal qalamkhordegi_fname As String, ByVal qalamkhordegi_ftype As String, ByVal qalamkhordegi_fsize As Integer, ByVal qalamkhordegi_location_x As Integer, ByVal qalamkhordegi_location_y As Integer, ByVal qalamkhordegi_size_x As Integer, ByVal qalamkhordegi_size_y As Integer, ByVal darvagh_fname As String, ByVal darvagh_ftype As String, ByVal darvagh_fsize As Integer, ByVal darvagh_location_x As Integer, ByVal darvagh_location_y As Integer, ByVal darvagh_size_x As Integer, ByVal darvagh_size_y As Integer, ByVal mablaq_horoof_fname As String, ByVal mablaq_horoof_ftype As String, ByVal mablaq_horoof_fsize As Integer, ByVal mablaq_horoof_location_x As Integer, ByVal mablaq_horoof_location_y As Integer, ByVal mablaq_horoof_size_x As Integer, ByVal mablaq_horoof_size_y As Integer, ByVal mablaq_adad_fname As String, ByVal mablaq_adad_ftype As String, ByVal mablaq_adad_fsize As Integer, ByVal mablaq_adad_location_x As Integer, ByVal mablaq_adad_location_y As Integer, ByVal mablaq_adad_size_x As Integer, ByVal mablaq_adad_size_y As Integer, ByVal mablaq_toman_fname As String, ByVal mablaq_toman_ftype As String, ByVal mablaq_toman_fsize As Integer, ByVal mablaq_toman_location_x As Integer, ByVal mablaq_toman_location_y As Integer, ByVal mablaq_toman_size_x As Integer, ByVal mablaq_toman_size_y As Integer, ByVal havalehkard_fname As String, ByVal havalehkard_ftype As String, ByVal havalehkard_fsize As Integer, ByVal havalehkard_location_x As Integer, ByVal havalehkard_location_y As Integer, ByVal havalehkard_size_x As Integer, ByVal havalehkard_size_y As Integer, ByVal pic_size_x As Integer, ByVal pic_size_y As Integer, ByVal pic_location_x As Integer, ByVal pic_location_y As Integer) As cheque_setting_orginalRow
            Dim rowcheque_setting_orginalRow As cheque_setting_orginalRow = CType(Me.NewRow,cheque_setting_orginalRow)
            Dim columnValuesArray() As Object = New Object() {cheque_name, size_temp, path, perferaj_fname, perferaj_ftype, perferaj_fsize, perferaj_location_x, perferaj_location_y, perferaj_size_x, perferaj_size_y, date_adad_fname, date_adad_ftype, date_adad_fsize, date_adad_location_x, date_adad_location_y, date_adad_size_x, date_adad_size_y, date_horoof_fname, date_horoof_ftype, date_horoof_fsize, date_horoof_location_x, date_horoof_location_y, date_horoof_size_x, date_horoof_size_y, qalamkhordegi_fname, qalamkhordegi_ftype, qalamkhordegi_fsize, qalamkhordegi_location_x, qalamkhordegi_location_y, qalamkhordegi_size_x, qalamkhordegi_size_y, darvagh_fname, darvagh_ftype, darvagh_fsize, darvagh_location_x, darvagh_location_y, darvagh_size_x, darvagh_size_y, mablaq_horoof_fname, mablaq_horoof_ftype, mablaq_horoof_fsize, mablaq_horoof_location_x, mablaq_horoof_location_y, mablaq_horoof_size_x, mablaq_horoof_size_y, mablaq_adad_fname, mablaq_adad_ftype, mablaq_adad_fsize, mablaq_adad_location_x, mablaq_adad_location_y, mablaq_adad_size_x, mablaq_adad_size_y, mablaq_toman_fname, mablaq_toman_ftype, mablaq_toman_fsize, mablaq_toman_location_x, mablaq_toman_location_y, mablaq_toman_size_x, mablaq_toman_size_y, havalehkard_fname, havalehkard_ftype, havalehkard_fsize, havalehkard_location_x, havalehkard_location_y, havalehkard_size_x, havalehkard_size_y, pic_size_x, pic_size_y, pic_location_x, pic_location_y}
            rowcheque_setting_orginalRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcheque_setting_orginalRow)
            Return rowcheque_setting_orginalRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBycheque_name(ByVal cheque_name As String) As cheque_setting_orginalRow
            Return CType(Me.Rows.Find(New Object() {cheque_name}),cheque_setting_orginalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As cheque_setting_orginalDataTable = CType(MyBase.Clone,cheque_setting_orginalDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New cheque_setting_orginalDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columncheque_name = MyBase.Columns("cheque_name")
            Me.columnsize_temp = MyBase.Columns("size_temp")
            Me.columnpath = MyBase.Columns("path")
            Me.columnperferaj_fname = MyBase.Columns("perferaj_fname")
            Me.columnperferaj_ftype = MyBase.Columns("perferaj_ftype")
            Me.columnperferaj_fsize = MyBase.Columns("perferaj_fsize")
            Me.columnperferaj_location_x = MyBase.Columns("perferaj_location_x")
            Me.columnperferaj_location_y = MyBase.Columns("perferaj_location_y")
            Me.columnperferaj_size_x = MyBase.Columns("perferaj_size_x")
            Me.columnperferaj_size_y = MyBase.Columns("perferaj_size_y")
            Me.columndate_adad_fname = MyBase.Columns("date_adad_fname")
            Me.columndate_adad_ftype = MyBase.Columns("date_adad_ftype")
            Me.columndate_adad_fsize = MyBase.Columns("date_adad_fsize")
            Me.columndate_adad_location_x = MyBase.Columns("date_adad_location_x")
            Me.columndate_adad_location_y = MyBase.Columns("date_adad_location_y")
            Me.columndate_adad_size_x = MyBase.Columns("date_adad_size_x")
            Me.columndate_adad_size_y = MyBase.Columns("date_adad_size_y")
            Me.columndate_horoof_fname = MyBase.Columns("date_horoof_fname")
            Me.columndate_horoof_ftype = MyBase.Columns("date_horoof_ftype")
            Me.columndate_horoof_fsize = MyBase.Columns("date_horoof_fsize")
            Me.columndate_horoof_location_x = MyBase.Columns("date_horoof_location_x")
            Me.columndate_horoof_location_y = MyBase.Columns("date_horoof_location_y")
            Me.columndate_horoof_size_x = MyBase.Columns("date_horoof_size_x")
            Me.columndate_horoof_size_y = MyBase.Columns("date_horoof_size_y")
            Me.columnqalamkhordegi_fname = MyBase.Columns("qalamkhordegi_fname")
            Me.columnqalamkhordegi_ftype = MyBase.Columns("qalamkhordegi_ftype")
            Me.columnqalamkhordegi_fsize = MyBase.Columns("qalamkhordegi_fsize")
            Me.columnqalamkhordegi_location_x = MyBase.Columns("qalamkhordegi_location_x")
            Me.columnqalamkhordegi_location_y = MyBase.Columns("qalamkhordegi_location_y")
            Me.columnqalamkhordegi_size_x = MyBase.Columns("qalamkhordegi_size_x")
            Me.columnqalamkhordegi_size_y = MyBase.Columns("qalamkhordegi_size_y")
            Me.columndarvagh_fname = MyBase.Columns("darvagh_fname")
            Me.columndarvagh_ftype = MyBase.Columns("darvagh_ftype")
            Me.columndarvagh_fsize = MyBase.Columns("darvagh_fsize")
            Me.columndarvagh_location_x = MyBase.Columns("darvagh_location_x")
            Me.columndarvagh_location_y = MyBase.Columns("darvagh_location_y")
            Me.columndarvagh_size_x = MyBase.Columns("darvagh_size_x")
            Me.columndarvagh_size_y = MyBase.Columns("darvagh_size_y")
            Me.columnmablaq_horoof_fname = MyBase.Columns("mablaq_horoof_fname")
            Me.columnmablaq_horoof_ftype = MyBase.Columns("mablaq_horoof_ftype")
            Me.columnmablaq_horoof_fsize = MyBase.Columns("mablaq_horoof_fsize")
            Me.columnmablaq_horoof_location_x = MyBase.Columns("mablaq_horoof_location_x")
            Me.columnmablaq_horoof_location_y = MyBase.Columns("mablaq_horoof_location_y")
            Me.columnmablaq_horoof_size_x = MyBase.Columns("mablaq_horoof_size_x")
            Me.columnmablaq_horoof_size_y = MyBase.Columns("mablaq_horoof_size_y")
            Me.columnmablaq_adad_fname = MyBase.Columns("mablaq_adad_fname")
            Me.columnmablaq_adad_ftype = MyBase.Columns("mablaq_adad_ftype")
            Me.columnmablaq_adad_fsize = MyBase.Columns("mablaq_adad_fsize")
            Me.columnmablaq_adad_location_x = MyBase.Columns("mablaq_adad_location_x")
            Me.columnmablaq_adad_location_y = MyBase.Columns("mablaq_adad_location_y")
            Me.columnmablaq_adad_size_x = MyBase.Columns("mablaq_adad_size_x")
            Me.columnmablaq_adad_size_y = MyBase.Columns("mablaq_adad_size_y")
            Me.columnmablaq_toman_fname = MyBase.Columns("mablaq_toman_fname")
            Me.columnmablaq_toman_ftype = MyBase.Columns("mablaq_toman_ftype")
            Me.columnmablaq_toman_fsize = MyBase.Columns("mablaq_toman_fsize")
            Me.columnmablaq_toman_location_x = MyBase.Columns("mablaq_toman_location_x")
            Me.columnmablaq_toman_location_y = MyBase.Columns("mablaq_toman_location_y")
            Me.columnmablaq_toman_size_x = MyBase.Columns("mablaq_toman_size_x")
            Me.columnmablaq_toman_size_y = MyBase.Columns("mablaq_toman_size_y")
            Me.columnhavalehkard_fname = MyBase.Columns("havalehkard_fname")
            Me.columnhavalehkard_ftype = MyBase.Columns("havalehkard_ftype")
            Me.columnhavalehkard_fsize = MyBase.Columns("havalehkard_fsize")
            Me.columnhavalehkard_location_x = MyBase.Columns("havalehkard_location_x")
            Me.columnhavalehkard_location_y = MyBase.Columns("havalehkard_location_y")
            Me.columnhavalehkard_size_x = MyBase.Columns("havalehkard_size_x")
            Me.columnhavalehkard_size_y = MyBase.Columns("havalehkard_size_y")
            Me.columnpic_size_x = MyBase.Columns("pic_size_x")
            Me.columnpic_size_y = MyBase.Columns("pic_size_y")
            Me.columnpic_location_x = MyBase.Columns("pic_location_x")
            Me.columnpic_location_y = MyBase.Columns("pic_location_y")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columncheque_name = New Global.System.Data.DataColumn("cheque_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncheque_name)
            Me.columnsize_temp = New Global.System.Data.DataColumn("size_temp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsize_temp)
            Me.columnpath = New Global.System.Data.DataColumn("path", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpath)
            Me.columnperferaj_fname = New Global.System.Data.DataColumn("perferaj_fname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperferaj_fname)
            Me.columnperferaj_ftype = New Global.System.Data.DataColumn("perferaj_ftype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperferaj_ftype)
            Me.columnperferaj_fsize = New Global.System.Data.DataColumn("perferaj_fsize", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperferaj_fsize)
            Me.columnperferaj_location_x = New Global.System.Data.DataColumn("perferaj_location_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperferaj_location_x)
            Me.columnperferaj_location_y = New Global.System.Data.DataColumn("perferaj_location_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperferaj_location_y)
            Me.columnperferaj_size_x = New Global.System.Data.DataColumn("perferaj_size_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperferaj_size_x)
            Me.columnperferaj_size_y = New Global.System.Data.DataColumn("perferaj_size_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperferaj_size_y)
            Me.columndate_adad_fname = New Global.System.Data.DataColumn("date_adad_fname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_adad_fname)
            Me.columndate_adad_ftype = New Global.System.Data.DataColumn("date_adad_ftype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_adad_ftype)
            Me.columndate_adad_fsize = New Global.System.Data.DataColumn("date_adad_fsize", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_adad_fsize)
            Me.columndate_adad_location_x = New Global.System.Data.DataColumn("date_adad_location_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_adad_location_x)
            Me.columndate_adad_location_y = New Global.System.Data.DataColumn("date_adad_location_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_adad_location_y)
            Me.columndate_adad_size_x = New Global.System.Data.DataColumn("date_adad_size_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_adad_size_x)
            Me.columndate_adad_size_y = New Global.System.Data.DataColumn("date_adad_size_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_adad_size_y)
            Me.columndate_horoof_fname = New Global.System.Data.DataColumn("date_horoof_fname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_horoof_fname)
            Me.columndate_horoof_ftype = New Global.System.Data.DataColumn("date_horoof_ftype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_horoof_ftype)
            Me.columndate_horoof_fsize = New Global.System.Data.DataColumn("date_horoof_fsize", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_horoof_fsize)
            Me.columndate_horoof_location_x = New Global.System.Data.DataColumn("date_horoof_location_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_horoof_location_x)
            Me.columndate_horoof_location_y = New Global.System.Data.DataColumn("date_horoof_location_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_horoof_location_y)
            Me.columndate_horoof_size_x = New Global.System.Data.DataColumn("date_horoof_size_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_horoof_size_x)
            Me.columndate_horoof_size_y = New Global.System.Data.DataColumn("date_horoof_size_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_horoof_size_y)
            Me.columnqalamkhordegi_fname = New Global.System.Data.DataColumn("qalamkhordegi_fname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqalamkhordegi_fname)
            Me.columnqalamkhordegi_ftype = New Global.System.Data.DataColumn("qalamkhordegi_ftype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqalamkhordegi_ftype)
            Me.columnqalamkhordegi_fsize = New Global.System.Data.DataColumn("qalamkhordegi_fsize", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqalamkhordegi_fsize)
            Me.columnqalamkhordegi_location_x = New Global.System.Data.DataColumn("qalamkhordegi_location_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqalamkhordegi_location_x)
            Me.columnqalamkhordegi_location_y = New Global.System.Data.DataColumn("qalamkhordegi_location_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqalamkhordegi_location_y)
            Me.columnqalamkhordegi_size_x = New Global.System.Data.DataColumn("qalamkhordegi_size_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqalamkhordegi_size_x)
            Me.columnqalamkhordegi_size_y = New Global.System.Data.DataColumn("qalamkhordegi_size_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqalamkhordegi_size_y)
            Me.columndarvagh_fname = New Global.System.Data.DataColumn("darvagh_fname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndarvagh_fname)
            Me.columndarvagh_ftype = New Global.System.Data.DataColumn("darvagh_ftype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndarvagh_ftype)
            Me.columndarvagh_fsize = New Global.System.Data.DataColumn("darvagh_fsize", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndarvagh_fsize)
            Me.columndarvagh_location_x = New Global.System.Data.DataColumn("darvagh_location_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndarvagh_location_x)
            Me.columndarvagh_location_y = New Global.System.Data.DataColumn("darvagh_location_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndarvagh_location_y)
            Me.columndarvagh_size_x = New Global.System.Data.DataColumn("darvagh_size_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndarvagh_size_x)
            Me.columndarvagh_size_y = New Global.System.Data.DataColumn("darvagh_size_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndarvagh_size_y)
            Me.columnmablaq_horoof_fname = New Global.System.Data.DataColumn("mablaq_horoof_fname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_horoof_fname)
            Me.columnmablaq_horoof_ftype = New Global.System.Data.DataColumn("mablaq_horoof_ftype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_horoof_ftype)
            Me.columnmablaq_horoof_fsize = New Global.System.Data.DataColumn("mablaq_horoof_fsize", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_horoof_fsize)
            Me.columnmablaq_horoof_location_x = New Global.System.Data.DataColumn("mablaq_horoof_location_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_horoof_location_x)
            Me.columnmablaq_horoof_location_y = New Global.System.Data.DataColumn("mablaq_horoof_location_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_horoof_location_y)
            Me.columnmablaq_horoof_size_x = New Global.System.Data.DataColumn("mablaq_horoof_size_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_horoof_size_x)
            Me.columnmablaq_horoof_size_y = New Global.System.Data.DataColumn("mablaq_horoof_size_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_horoof_size_y)
            Me.columnmablaq_adad_fname = New Global.System.Data.DataColumn("mablaq_adad_fname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_adad_fname)
            Me.columnmablaq_adad_ftype = New Global.System.Data.DataColumn("mablaq_adad_ftype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_adad_ftype)
            Me.columnmablaq_adad_fsize = New Global.System.Data.DataColumn("mablaq_adad_fsize", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_adad_fsize)
            Me.columnmablaq_adad_location_x = New Global.System.Data.DataColumn("mablaq_adad_location_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_adad_location_x)
            Me.columnmablaq_adad_location_y = New Global.System.Data.DataColumn("mablaq_adad_location_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_adad_location_y)
            Me.columnmablaq_adad_size_x = New Global.System.Data.DataColumn("mablaq_adad_size_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_adad_size_x)
            Me.columnmablaq_adad_size_y = New Global.System.Data.DataColumn("mablaq_adad_size_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_adad_size_y)
            Me.columnmablaq_toman_fname = New Global.System.Data.DataColumn("mablaq_toman_fname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_toman_fname)
            Me.columnmablaq_toman_ftype = New Global.System.Data.DataColumn("mablaq_toman_ftype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_toman_ftype)
            Me.columnmablaq_toman_fsize = New Global.System.Data.DataColumn("mablaq_toman_fsize", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_toman_fsize)
            Me.columnmablaq_toman_location_x = New Global.System.Data.DataColumn("mablaq_toman_location_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_toman_location_x)
            Me.columnmablaq_toman_location_y = New Global.System.Data.DataColumn("mablaq_toman_location_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_toman_location_y)
            Me.columnmablaq_toman_size_x = New Global.System.Data.DataColumn("mablaq_toman_size_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_toman_size_x)
            Me.columnmablaq_toman_size_y = New Global.System.Data.DataColumn("mablaq_toman_size_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_toman_size_y)
            Me.columnhavalehkard_fname = New Global.System.Data.DataColumn("havalehkard_fname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhavalehkard_fname)
            Me.columnhavalehkard_ftype = New Global.System.Data.DataColumn("havalehkard_ftype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhavalehkard_ftype)
            Me.columnhavalehkard_fsize = New Global.System.Data.DataColumn("havalehkard_fsize", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhavalehkard_fsize)
            Me.columnhavalehkard_location_x = New Global.System.Data.DataColumn("havalehkard_location_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhavalehkard_location_x)
            Me.columnhavalehkard_location_y = New Global.System.Data.DataColumn("havalehkard_location_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhavalehkard_location_y)
            Me.columnhavalehkard_size_x = New Global.System.Data.DataColumn("havalehkard_size_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhavalehkard_size_x)
            Me.columnhavalehkard_size_y = New Global.System.Data.DataColumn("havalehkard_size_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhavalehkard_size_y)
            Me.columnpic_size_x = New Global.System.Data.DataColumn("pic_size_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpic_size_x)
            Me.columnpic_size_y = New Global.System.Data.DataColumn("pic_size_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpic_size_y)
            Me.columnpic_location_x = New Global.System.Data.DataColumn("pic_location_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpic_location_x)
            Me.columnpic_location_y = New Global.System.Data.DataColumn("pic_location_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpic_location_y)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncheque_name}, true))
            Me.columncheque_name.AllowDBNull = false
            Me.columncheque_name.Unique = true
            Me.columncheque_name.MaxLength = 255
            Me.columnsize_temp.MaxLength = 255
            Me.columnpath.MaxLength = 255
            Me.columnperferaj_fname.MaxLength = 255
            Me.columnperferaj_ftype.MaxLength = 255
            Me.columndate_adad_fname.MaxLength = 255
            Me.columndate_adad_ftype.MaxLength = 255
            Me.columndate_horoof_fname.MaxLength = 255
            Me.columndate_horoof_ftype.MaxLength = 255
            Me.columnqalamkhordegi_fname.MaxLength = 255
            Me.columnqalamkhordegi_ftype.MaxLength = 255
            Me.columndarvagh_fname.MaxLength = 255
            Me.columndarvagh_ftype.MaxLength = 255
            Me.columnmablaq_horoof_fname.MaxLength = 255
            Me.columnmablaq_horoof_ftype.MaxLength = 255
            Me.columnmablaq_adad_fname.MaxLength = 255
            Me.columnmablaq_adad_ftype.MaxLength = 255
            Me.columnmablaq_toman_fname.MaxLength = 255
            Me.columnmablaq_toman_ftype.MaxLength = 255
            Me.columnhavalehkard_fname.MaxLength = 255
            Me.columnhavalehkard_ftype.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newcheque_setting_orginalRow() As cheque_setting_orginalRow
            Return CType(Me.NewRow,cheque_setting_orginalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New cheque_setting_orginalRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(cheque_setting_orginalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.cheque_setting_orginalRowChangedEvent) Is Nothing) Then
                RaiseEvent cheque_setting_orginalRowChanged(Me, New cheque_setting_orginalRowChangeEvent(CType(e.Row,cheque_setting_orginalRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.cheque_setting_orginalRowChangingEvent) Is Nothing) Then
                RaiseEvent cheque_setting_orginalRowChanging(Me, New cheque_setting_orginalRowChangeEvent(CType(e.Row,cheque_setting_orginalRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.cheque_setting_orginalRowDeletedEvent) Is Nothing) Then
                RaiseEvent cheque_setting_orginalRowDeleted(Me, New cheque_setting_orginalRowChangeEvent(CType(e.Row,cheque_setting_orginalRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.cheque_setting_orginalRowDeletingEvent) Is Nothing) Then
                RaiseEvent cheque_setting_orginalRowDeleting(Me, New cheque_setting_orginalRowChangeEvent(CType(e.Row,cheque_setting_orginalRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removecheque_setting_orginalRow(ByVal row As cheque_setting_orginalRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As cyvoro2 = New cyvoro2()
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
            attribute2.FixedValue = "cheque_setting_orginalDataTable"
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
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class cheque_setting_orginalRow
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pic_size_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_orginal.pic_size_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pic_size_y' in table 'cheque_setting_orginal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_orginal.pic_size_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pic_location_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_orginal.pic_location_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pic_location_x' in table 'cheque_setting_orginal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_orginal.pic_location_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pic_location_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_orginal.pic_location_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pic_location_y' in table 'cheque_setting_orginal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_orginal.pic_location_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issize_tempNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.size_tempColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsize_tempNull()
            Me(Me.tablecheque_setting_orginal.size_tempColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspathNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.pathColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpathNull()
            Me(Me.tablecheque_setting_orginal.pathColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isperferaj_fnameNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.perferaj_fnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setperferaj_fnameNull()
            Me(Me.tablecheque_setting_orginal.perferaj_fnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isperferaj_ftypeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.perferaj_ftypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setperferaj_ftypeNull()
            Me(Me.tablecheque_setting_orginal.perferaj_ftypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isperferaj_fsizeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.perferaj_fsizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setperferaj_fsizeNull()
            Me(Me.tablecheque_setting_orginal.perferaj_fsizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isperferaj_location_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.perferaj_location_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setperferaj_location_xNull()
            Me(Me.tablecheque_setting_orginal.perferaj_location_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isperferaj_location_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.perferaj_location_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setperferaj_location_yNull()
            Me(Me.tablecheque_setting_orginal.perferaj_location_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isperferaj_size_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.perferaj_size_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setperferaj_size_xNull()
            Me(Me.tablecheque_setting_orginal.perferaj_size_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isperferaj_size_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.perferaj_size_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setperferaj_size_yNull()
            Me(Me.tablecheque_setting_orginal.perferaj_size_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_adad_fnameNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.date_adad_fnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_adad_fnameNull()
            Me(Me.tablecheque_setting_orginal.date_adad_fnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_adad_ftypeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.date_adad_ftypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_adad_ftypeNull()
            Me(Me.tablecheque_setting_orginal.date_adad_ftypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_adad_fsizeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.date_adad_fsizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_adad_fsizeNull()
            Me(Me.tablecheque_setting_orginal.date_adad_fsizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_adad_location_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.date_adad_location_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_adad_location_xNull()
            Me(Me.tablecheque_setting_orginal.date_adad_location_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_adad_location_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.date_adad_location_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_adad_location_yNull()
            Me(Me.tablecheque_setting_orginal.date_adad_location_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_adad_size_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.date_adad_size_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_adad_size_xNull()
            Me(Me.tablecheque_setting_orginal.date_adad_size_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_adad_size_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.date_adad_size_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_adad_size_yNull()
            Me(Me.tablecheque_setting_orginal.date_adad_size_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_horoof_fnameNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.date_horoof_fnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_horoof_fnameNull()
            Me(Me.tablecheque_setting_orginal.date_horoof_fnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_horoof_ftypeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.date_horoof_ftypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_horoof_ftypeNull()
            Me(Me.tablecheque_setting_orginal.date_horoof_ftypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_horoof_fsizeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.date_horoof_fsizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_horoof_fsizeNull()
            Me(Me.tablecheque_setting_orginal.date_horoof_fsizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_horoof_location_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.date_horoof_location_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_horoof_location_xNull()
            Me(Me.tablecheque_setting_orginal.date_horoof_location_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_horoof_location_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.date_horoof_location_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_horoof_location_yNull()
            Me(Me.tablecheque_setting_orginal.date_horoof_location_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_horoof_size_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.date_horoof_size_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_horoof_size_xNull()
            Me(Me.tablecheque_setting_orginal.date_horoof_size_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_horoof_size_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.date_horoof_size_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_horoof_size_yNull()
            Me(Me.tablecheque_setting_orginal.date_horoof_size_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isqalamkhordegi_fnameNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.qalamkhordegi_fnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setqalamkhordegi_fnameNull()
            Me(Me.tablecheque_setting_orginal.qalamkhordegi_fnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isqalamkhordegi_ftypeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.qalamkhordegi_ftypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setqalamkhordegi_ftypeNull()
            Me(Me.tablecheque_setting_orginal.qalamkhordegi_ftypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isqalamkhordegi_fsizeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.qalamkhordegi_fsizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setqalamkhordegi_fsizeNull()
            Me(Me.tablecheque_setting_orginal.qalamkhordegi_fsizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isqalamkhordegi_location_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.qalamkhordegi_location_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setqalamkhordegi_location_xNull()
            Me(Me.tablecheque_setting_orginal.qalamkhordegi_location_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isqalamkhordegi_location_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.qalamkhordegi_location_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setqalamkhordegi_location_yNull()
            Me(Me.tablecheque_setting_orginal.qalamkhordegi_location_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isqalamkhordegi_size_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.qalamkhordegi_size_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setqalamkhordegi_size_xNull()
            Me(Me.tablecheque_setting_orginal.qalamkhordegi_size_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isqalamkhordegi_size_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.qalamkhordegi_size_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setqalamkhordegi_size_yNull()
            Me(Me.tablecheque_setting_orginal.qalamkhordegi_size_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdarvagh_fnameNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.darvagh_fnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdarvagh_fnameNull()
            Me(Me.tablecheque_setting_orginal.darvagh_fnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdarvagh_ftypeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.darvagh_ftypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdarvagh_ftypeNull()
            Me(Me.tablecheque_setting_orginal.darvagh_ftypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdarvagh_fsizeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.darvagh_fsizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdarvagh_fsizeNull()
            Me(Me.tablecheque_setting_orginal.darvagh_fsizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdarvagh_location_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.darvagh_location_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdarvagh_location_xNull()
            Me(Me.tablecheque_setting_orginal.darvagh_location_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdarvagh_location_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.darvagh_location_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdarvagh_location_yNull()
            Me(Me.tablecheque_setting_orginal.darvagh_location_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdarvagh_size_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.darvagh_size_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdarvagh_size_xNull()
            Me(Me.tablecheque_setting_orginal.darvagh_size_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdarvagh_size_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.darvagh_size_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdarvagh_size_yNull()
            Me(Me.tablecheque_setting_orginal.darvagh_size_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_horoof_fnameNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.mablaq_horoof_fnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_horoof_fnameNull()
            Me(Me.tablecheque_setting_orginal.mablaq_horoof_fnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_horoof_ftypeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.mablaq_horoof_ftypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_horoof_ftypeNull()
            Me(Me.tablecheque_setting_orginal.mablaq_horoof_ftypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_horoof_fsizeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.mablaq_horoof_fsizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_horoof_fsizeNull()
            Me(Me.tablecheque_setting_orginal.mablaq_horoof_fsizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_horoof_location_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.mablaq_horoof_location_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_horoof_location_xNull()
            Me(Me.tablecheque_setting_orginal.mablaq_horoof_location_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_horoof_location_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.mablaq_horoof_location_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_horoof_location_yNull()
            Me(Me.tablecheque_setting_orginal.mablaq_horoof_location_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_horoof_size_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.mablaq_horoof_size_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_horoof_size_xNull()
            Me(Me.tablecheque_setting_orginal.mablaq_horoof_size_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_horoof_size_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.mablaq_horoof_size_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_horoof_size_yNull()
            Me(Me.tablecheque_setting_orginal.mablaq_horoof_size_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_adad_fnameNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.mablaq_adad_fnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_adad_fnameNull()
            Me(Me.tablecheque_setting_orginal.mablaq_adad_fnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_adad_ftypeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.mablaq_adad_ftypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_adad_ftypeNull()
            Me(Me.tablecheque_setting_orginal.mablaq_adad_ftypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_adad_fsizeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.mablaq_adad_fsizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_adad_fsizeNull()
            Me(Me.tablecheque_setting_orginal.mablaq_adad_fsizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_adad_location_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.mablaq_adad_location_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_adad_location_xNull()
            Me(Me.tablecheque_setting_orginal.mablaq_adad_location_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_adad_location_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.mablaq_adad_location_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_adad_location_yNull()
            Me(Me.tablecheque_setting_orginal.mablaq_adad_location_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_adad_size_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.mablaq_adad_size_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_adad_size_xNull()
            Me(Me.tablecheque_setting_orginal.mablaq_adad_size_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_adad_size_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.mablaq_adad_size_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_adad_size_yNull()
            Me(Me.tablecheque_setting_orginal.mablaq_adad_size_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_toman_fnameNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.mablaq_toman_fnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_toman_fnameNull()
            Me(Me.tablecheque_setting_orginal.mablaq_toman_fnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_toman_ftypeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.mablaq_toman_ftypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_toman_ftypeNull()
            Me(Me.tablecheque_setting_orginal.mablaq_toman_ftypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_toman_fsizeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.mablaq_toman_fsizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_toman_fsizeNull()
            Me(Me.tablecheque_setting_orginal.mablaq_toman_fsizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_toman_location_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.mablaq_toman_location_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_toman_location_xNull()
            Me(Me.tablecheque_setting_orginal.mablaq_toman_location_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_toman_location_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.mablaq_toman_location_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_toman_location_yNull()
            Me(Me.tablecheque_setting_orginal.mablaq_toman_location_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_toman_size_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.mablaq_toman_size_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_toman_size_xNull()
            Me(Me.tablecheque_setting_orginal.mablaq_toman_size_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_toman_size_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.mablaq_toman_size_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_toman_size_yNull()
            Me(Me.tablecheque_setting_orginal.mablaq_toman_size_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishavalehkard_fnameNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.havalehkard_fnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethavalehkard_fnameNull()
            Me(Me.tablecheque_setting_orginal.havalehkard_fnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishavalehkard_ftypeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.havalehkard_ftypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethavalehkard_ftypeNull()
            Me(Me.tablecheque_setting_orginal.havalehkard_ftypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishavalehkard_fsizeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.havalehkard_fsizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethavalehkard_fsizeNull()
            Me(Me.tablecheque_setting_orginal.havalehkard_fsizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishavalehkard_location_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.havalehkard_location_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethavalehkard_location_xNull()
            Me(Me.tablecheque_setting_orginal.havalehkard_location_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishavalehkard_location_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.havalehkard_location_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethavalehkard_location_yNull()
            Me(Me.tablecheque_setting_orginal.havalehkard_location_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishavalehkard_size_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.havalehkard_size_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethavalehkard_size_xNull()
            Me(Me.tablecheque_setting_orginal.havalehkard_size_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishavalehkard_size_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.havalehkard_size_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethavalehkard_size_yNull()
            Me(Me.tablecheque_setting_orginal.havalehkard_size_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispic_size_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.pic_size_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpic_size_xNull()
            Me(Me.tablecheque_setting_orginal.pic_size_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispic_size_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.pic_size_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpic_size_yNull()
            Me(Me.tablecheque_setting_orginal.pic_size_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispic_location_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.pic_location_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpic_location_xNull()
            Me(Me.tablecheque_setting_orginal.pic_location_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispic_location_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_orginal.pic_location_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpic_location_yNull()
            Me(Me.tablecheque_setting_orginal.pic_location_yColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class cheque_setting_orginalRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As cheque_setting_orginalRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As cheque_setting_orginalRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As cheque_setting_orginalRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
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
    Partial Public Class cheque_setting_printDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncheque_name As Global.System.Data.DataColumn
        
        Private columnsize_temp As Global.System.Data.DataColumn
        
        Private columnpath As Global.System.Data.DataColumn
        
        Private columnperferaj_fname As Global.System.Data.DataColumn
        
        Private columnperferaj_ftype As Global.System.Data.DataColumn
        
        Private columnperferaj_fsize As Global.System.Data.DataColumn
        
        Private columnperferaj_location_x As Global.System.Data.DataColumn
        
        Private columnperferaj_location_y As Global.System.Data.DataColumn
        
        Private columnperferaj_size_x As Global.System.Data.DataColumn
        
        Private columnperferaj_size_y As Global.System.Data.DataColumn
        
        Private columndate_adad_fname As Global.System.Data.DataColumn
        
        Private columndate_adad_ftype As Global.System.Data.DataColumn
        
        Private columndate_adad_fsize As Global.System.Data.DataColumn
        
        Private columndate_adad_location_x As Global.System.Data.DataColumn
        
        Private columndate_adad_location_y As Global.System.Data.DataColumn
        
        Private columndate_adad_size_x As Global.System.Data.DataColumn
        
        Private columndate_adad_size_y As Global.System.Data.DataColumn
        
        Private columndate_horoof_fname As Global.System.Data.DataColumn
        
        Private columndate_horoof_ftype As Global.System.Data.DataColumn
        
        Private columndate_horoof_fsize As Global.System.Data.DataColumn
        
        Private columndate_horoof_location_x As Global.System.Data.DataColumn
        
        Private columndate_horoof_location_y As Global.System.Data.DataColumn
        
        Private columndate_horoof_size_x As Global.System.Data.DataColumn
        
        Private columndate_horoof_size_y As Global.System.Data.DataColumn
        
        Private columnqalamkhordegi_fname As Global.System.Data.DataColumn
        
        Private columnqalamkhordegi_ftype As Global.System.Data.DataColumn
        
        Private columnqalamkhordegi_fsize As Global.System.Data.DataColumn
        
        Private columnqalamkhordegi_location_x As Global.System.Data.DataColumn
        
        Private columnqalamkhordegi_location_y As Global.System.Data.DataColumn
        
        Private columnqalamkhordegi_size_x As Global.System.Data.DataColumn
        
        Private columnqalamkhordegi_size_y As Global.System.Data.DataColumn
        
        Private columndarvagh_fname As Global.System.Data.DataColumn
        
        Private columndarvagh_ftype As Global.System.Data.DataColumn
        
        Private columndarvagh_fsize As Global.System.Data.DataColumn
        
        Private columndarvagh_location_x As Global.System.Data.DataColumn
        
        Private columndarvagh_location_y As Global.System.Data.DataColumn
        
        Private columndarvagh_size_x As Global.System.Data.DataColumn
        
        Private columndarvagh_size_y As Global.System.Data.DataColumn
        
        Private columnmablaq_horoof_fname As Global.System.Data.DataColumn
        
        Private columnmablaq_horoof_ftype As Global.System.Data.DataColumn
        
        Private columnmablaq_horoof_fsize As Global.System.Data.DataColumn
        
        Private columnmablaq_horoof_location_x As Global.System.Data.DataColumn
        
        Private columnmablaq_horoof_location_y As Global.System.Data.DataColumn
        
        Private columnmablaq_horoof_size_x As Global.System.Data.DataColumn
        
        Private columnmablaq_horoof_size_y As Global.System.Data.DataColumn
        
        Private columnmablaq_adad_fname As Global.System.Data.DataColumn
        
        Private columnmablaq_adad_ftype As Global.System.Data.DataColumn
        
        Private columnmablaq_adad_fsize As Global.System.Data.DataColumn
        
        Private columnmablaq_adad_location_x As Global.System.Data.DataColumn
        
        Private columnmablaq_adad_location_y As Global.System.Data.DataColumn
        
        Private columnmablaq_adad_size_x As Global.System.Data.DataColumn
        
        Private columnmablaq_adad_size_y As Global.System.Data.DataColumn
        
        Private columnmablaq_toman_fname As Global.System.Data.DataColumn
        
        Private columnmablaq_toman_ftype As Global.System.Data.DataColumn
        
        Private columnmablaq_toman_fsize As Global.System.Data.DataColumn
        
        Private columnmablaq_toman_location_x As Global.System.Data.DataColumn
        
        Private columnmablaq_toman_location_y As Global.System.Data.DataColumn
        
        Private columnmablaq_toman_size_x As Global.System.Data.DataColumn
        
        Private columnmablaq_toman_size_y As Global.System.Data.DataColumn
        
        Private columnhavalehkard_fname As Global.System.Data.DataColumn
        
        Private columnhavalehkard_ftype As Global.System.Data.DataColumn
        
        Private columnhavalehkard_fsize As Global.System.Data.DataColumn
        
        Private columnhavalehkard_location_x As Global.System.Data.DataColumn
        
        Private columnhavalehkard_location_y As Global.System.Data.DataColumn
        
        Private columnhavalehkard_size_x As Global.System.Data.DataColumn
        
        Private columnhavalehkard_size_y As Global.System.Data.DataColumn
        
        Private columnpic_size_x As Global.System.Data.DataColumn
        
        Private columnpic_size_y As Global.System.Data.DataColumn
        
        Private columnpic_location_x As Global.System.Data.DataColumn
        
        Private columnpic_location_y As Global.System.Data.DataColumn
        
        Private columndesc_fname As Global.System.Data.DataColumn
        
        Private columndesc_ftype As Global.System.Data.DataColumn
        
        Private columndesc_fsize As Global.System.Data.DataColumn
        
        Private columndesc_location_x As Global.System.Data.DataColumn
        
        Private columndesc_location_y As Global.System.Data.DataColumn
        
        Private columndesc_size_x As Global.System.Data.DataColumn
        
        Private columndesc_size_y As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "cheque_setting_print"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cheque_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncheque_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property size_tempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsize_temp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perferaj_fnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperferaj_fname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perferaj_ftypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperferaj_ftype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perferaj_fsizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperferaj_fsize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perferaj_location_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperferaj_location_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perferaj_location_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperferaj_location_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perferaj_size_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperferaj_size_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perferaj_size_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperferaj_size_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_adad_fnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_adad_fname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_adad_ftypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_adad_ftype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_adad_fsizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_adad_fsize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_adad_location_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_adad_location_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_adad_location_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_adad_location_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_adad_size_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_adad_size_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_adad_size_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_adad_size_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_horoof_fnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_horoof_fname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_horoof_ftypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_horoof_ftype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_horoof_fsizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_horoof_fsize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_horoof_location_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_horoof_location_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_horoof_location_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_horoof_location_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_horoof_size_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_horoof_size_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_horoof_size_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_horoof_size_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property qalamkhordegi_fnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqalamkhordegi_fname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property qalamkhordegi_ftypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqalamkhordegi_ftype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property qalamkhordegi_fsizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqalamkhordegi_fsize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property qalamkhordegi_location_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqalamkhordegi_location_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property qalamkhordegi_location_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqalamkhordegi_location_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property qalamkhordegi_size_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqalamkhordegi_size_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property qalamkhordegi_size_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqalamkhordegi_size_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property darvagh_fnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndarvagh_fname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property darvagh_ftypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndarvagh_ftype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property darvagh_fsizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndarvagh_fsize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property darvagh_location_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndarvagh_location_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property darvagh_location_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndarvagh_location_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property darvagh_size_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndarvagh_size_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property darvagh_size_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndarvagh_size_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_horoof_fnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_horoof_fname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_horoof_ftypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_horoof_ftype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_horoof_fsizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_horoof_fsize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_horoof_location_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_horoof_location_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_horoof_location_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_horoof_location_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_horoof_size_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_horoof_size_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_horoof_size_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_horoof_size_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_adad_fnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_adad_fname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_adad_ftypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_adad_ftype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_adad_fsizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_adad_fsize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_adad_location_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_adad_location_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_adad_location_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_adad_location_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_adad_size_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_adad_size_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_adad_size_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_adad_size_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_toman_fnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_toman_fname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_toman_ftypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_toman_ftype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_toman_fsizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_toman_fsize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_toman_location_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_toman_location_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_toman_location_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_toman_location_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_toman_size_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_toman_size_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mablaq_toman_size_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmablaq_toman_size_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property havalehkard_fnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhavalehkard_fname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property havalehkard_ftypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhavalehkard_ftype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property havalehkard_fsizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhavalehkard_fsize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property havalehkard_location_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhavalehkard_location_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property havalehkard_location_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhavalehkard_location_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property havalehkard_size_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhavalehkard_size_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property havalehkard_size_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhavalehkard_size_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pic_size_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpic_size_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pic_size_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpic_size_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pic_location_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpic_location_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pic_location_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpic_location_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property desc_fnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc_fname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property desc_ftypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc_ftype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property desc_fsizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc_fsize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property desc_location_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc_location_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property desc_location_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc_location_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property desc_size_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc_size_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property desc_size_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc_size_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As cheque_setting_printRow
            Get
                Return CType(Me.Rows(index),cheque_setting_printRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event cheque_setting_printRowChanging As cheque_setting_printRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event cheque_setting_printRowChanged As cheque_setting_printRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event cheque_setting_printRowDeleting As cheque_setting_printRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event cheque_setting_printRowDeleted As cheque_setting_printRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addcheque_setting_printRow(ByVal row As cheque_setting_printRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addcheque_setting_printRow(ByVal cheque_name As String, ByVal size_temp As String, ByVal path As String, ByVal perferaj_fname As String, ByVal perferaj_ftype As String, ByVal perferaj_fsize As Integer, ByVal perferaj_location_x As Integer, ByVal perferaj_location_y As Integer, ByVal perferaj_size_x As Integer, ByVal perferaj_size_y As Integer, ByVal date_adad_fname As String, ByVal date_adad_ftype As String, ByVal date_adad_fsize As Integer, ByVal date_adad_location_x As Integer, ByVal date_adad_location_y As Integer, ByVal date_adad_size_x As Integer, ByVal date_adad_size_y As Integer, ByVal date_horoof_fname As String, ByVal date_horoof_ftype As String, ByVal date_horoof_fsize As Integer, ByVal date_horoof_location_x As Integer, ByVal date_horoof_location_y As Integer, ByVal date_horoof_size_x As Integer, ByVal date_horoof_size_y As Integer, ByVal qalamkhordegi_fname As String, ByVal qalamkhordegi_ftype As String, ByVal qalamkhordegi_fsize As Integer, ByVal qalamkhordegi_location_x As Integer, ByVal qalamkhordegi_location_y As Integer, ByVal qalamkhordegi_size_x As Integer, ByVal qalamkhordegi_size_y As Integer, ByVal darvagh_fname As String, ByVal darvagh_ftype As String, ByVal darvagh_fsize As Integer, ByVal darvagh_location_x As Integer, ByVal darvagh_location_y As Integer, ByVal darvagh_size_x As Integer, ByVal darvagh_size_y As Integer, ByVal mablaq_horoof_fname As String, ByVal mablaq_horoof_ftype As String, ByVal mablaq_horoof_fsize As Integer, ByVal mablaq_horoof_location_x As Integer, ByVal mablaq_horoof_location_y As Integer, ByVal mablaq_horoof_size_x As Integer, ByVal mablaq_horoof_size_y As Integer, ByVal mablaq_adad_fname As String, ByVal mablaq_adad_ftype As String, ByVal mablaq_adad_fsize As Integer, ByVal mablaq_adad_location_x As Integer, ByVal mablaq_adad_location_y As Integer, ByVal mablaq_adad_size_x As Integer, ByVal mablaq_adad_size_y As Integer, ByVal mablaq_toman_fname As String, ByVal mablaq_toman_ftype As String, ByVal mablaq_toman_fsize As Integer, ByVal mablaq_toman_location_x As Integer, ByVal mablaq_toman_location_y As Integer, ByVal mablaq_toman_size_x As Integer, ByVal mablaq_toman_size_y As Integer, ByVal havalehkard_fname As String, ByVal havalehkard_ftype As String, ByVal havalehkard_fsize As Integer, ByVal havalehkard_location_x As Integer, ByVal havalehkard_location_y As Integer, ByVal havalehkard_size_x As Integer, ByVal havalehkard_size_y As Integer, ByVal pic_size_x As Integer, ByVal pic_size_y As Integer, ByVal pic_location_x As Integer, ByVal pic_location_y As Integer, ByVal desc_fname As String, ByVal desc_ftype As String, ByVal desc_fsize As Integer, ByVal desc_location_x As Integer, ByVal desc_location_y As Integer, ByVal desc_size_x As Integer, ByVal desc_size_y As Integer) As cheque_setting_printRow
            Dim rowcheque_setting_printRow As cheque_setting_printRow = CType(Me.NewRow,cheque_setting_printRow)
            Dim columnValuesArray() As Object = New Object() {cheque_name, size_temp, path, perferaj_fname, perferaj_ftype, perferaj_fsize, perferaj_location_x, perferaj_location_y, perferaj_size_x, perferaj_size_y, date_adad_fname, date_adad_ftype, date_adad_fsize, date_adad_location_x, date_adad_location_y, date_adad_size_x, date_adad_size_y, date_horoof_fname, date_horoof_ftype, date_horoof_fsize, date_horoof_location_x, date_horoof_location_y, date_horoof_size_x, date_horoof_size_y, qalamkhordegi_fname, qalamkhordegi_ftype, qalamkhordegi_fsize, qalamkhordegi_location_x, qalamkhordegi_location_y, qalamkhordegi_size_x, qalamkhordegi_size_y, darvagh_fname, darvagh_ftype, darvagh_fsize, darvagh_location_x, darvagh_location_y, darvagh_size_x, darvagh_size_y, mablaq_horoof_fname, mablaq_horoof_ftype, mablaq_horoof_fsize, mablaq_horoof_location_x, mablaq_horoof_location_y, mablaq_horoof_size_x, mablaq_horoof_size_y, mablaq_adad_fname, mablaq_adad_ftype, mablaq_adad_fsize, mablaq_adad_location_x, mablaq_adad_location_y, mablaq_adad_size_x, mablaq_adad_size_y, mablaq_toman_fname, mablaq_toman_ftype, mablaq_toman_fsize, mablaq_toman_location_x, mablaq_toman_location_y, mablaq_toman_size_x, mablaq_toman_size_y, havalehkard_fname, havalehkard_ftype, havalehkard_fsize, havalehkard_location_x, havalehkard_location_y, havalehkard_size_x, havalehkard_size_y, pic_size_x, pic_size_y, pic_location_x, pic_location_y, desc_fname, desc_ftype, desc_fsize, desc_location_x, desc_location_y, desc_size_x, desc_size_y}
            rowcheque_setting_printRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcheque_setting_printRow)
            Return rowcheque_setting_printRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBycheque_name(ByVal cheque_name As String) As cheque_setting_printRow
            Return CType(Me.Rows.Find(New Object() {cheque_name}),cheque_setting_printRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As cheque_setting_printDataTable = CType(MyBase.Clone,cheque_setting_printDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New cheque_setting_printDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columncheque_name = MyBase.Columns("cheque_name")
            Me.columnsize_temp = MyBase.Columns("size_temp")
            Me.columnpath = MyBase.Columns("path")
            Me.columnperferaj_fname = MyBase.Columns("perferaj_fname")
            Me.columnperferaj_ftype = MyBase.Columns("perferaj_ftype")
            Me.columnperferaj_fsize = MyBase.Columns("perferaj_fsize")
            Me.columnperferaj_location_x = MyBase.Columns("perferaj_location_x")
            Me.columnperferaj_location_y = MyBase.Columns("perferaj_location_y")
            Me.columnperferaj_size_x = MyBase.Columns("perferaj_size_x")
            Me.columnperferaj_size_y = MyBase.Columns("perferaj_size_y")
            Me.columndate_adad_fname = MyBase.Columns("date_adad_fname")
            Me.columndate_adad_ftype = MyBase.Columns("date_adad_ftype")
            Me.columndate_adad_fsize = MyBase.Columns("date_adad_fsize")
            Me.columndate_adad_location_x = MyBase.Columns("date_adad_location_x")
            Me.columndate_adad_location_y = MyBase.Columns("date_adad_location_y")
            Me.columndate_adad_size_x = MyBase.Columns("date_adad_size_x")
            Me.columndate_adad_size_y = MyBase.Columns("date_adad_size_y")
            Me.columndate_horoof_fname = MyBase.Columns("date_horoof_fname")
            Me.columndate_horoof_ftype = MyBase.Columns("date_horoof_ftype")
            Me.columndate_horoof_fsize = MyBase.Columns("date_horoof_fsize")
            Me.columndate_horoof_location_x = MyBase.Columns("date_horoof_location_x")
            Me.columndate_horoof_location_y = MyBase.Columns("date_horoof_location_y")
            Me.columndate_horoof_size_x = MyBase.Columns("date_horoof_size_x")
            Me.columndate_horoof_size_y = MyBase.Columns("date_horoof_size_y")
            Me.columnqalamkhordegi_fname = MyBase.Columns("qalamkhordegi_fname")
            Me.columnqalamkhordegi_ftype = MyBase.Columns("qalamkhordegi_ftype")
            Me.columnqalamkhordegi_fsize = MyBase.Columns("qalamkhordegi_fsize")
            Me.columnqalamkhordegi_location_x = MyBase.Columns("qalamkhordegi_location_x")
            Me.columnqalamkhordegi_location_y = MyBase.Columns("qalamkhordegi_location_y")
            Me.columnqalamkhordegi_size_x = MyBase.Columns("qalamkhordegi_size_x")
            Me.columnqalamkhordegi_size_y = MyBase.Columns("qalamkhordegi_size_y")
            Me.columndarvagh_fname = MyBase.Columns("darvagh_fname")
            Me.columndarvagh_ftype = MyBase.Columns("darvagh_ftype")
            Me.columndarvagh_fsize = MyBase.Columns("darvagh_fsize")
            Me.columndarvagh_location_x = MyBase.Columns("darvagh_location_x")
            Me.columndarvagh_location_y = MyBase.Columns("darvagh_location_y")
            Me.columndarvagh_size_x = MyBase.Columns("darvagh_size_x")
            Me.columndarvagh_size_y = MyBase.Columns("darvagh_size_y")
            Me.columnmablaq_horoof_fname = MyBase.Columns("mablaq_horoof_fname")
            Me.columnmablaq_horoof_ftype = MyBase.Columns("mablaq_horoof_ftype")
            Me.columnmablaq_horoof_fsize = MyBase.Columns("mablaq_horoof_fsize")
            Me.columnmablaq_horoof_location_x = MyBase.Columns("mablaq_horoof_location_x")
            Me.columnmablaq_horoof_location_y = MyBase.Columns("mablaq_horoof_location_y")
            Me.columnmablaq_horoof_size_x = MyBase.Columns("mablaq_horoof_size_x")
            Me.columnmablaq_horoof_size_y = MyBase.Columns("mablaq_horoof_size_y")
            Me.columnmablaq_adad_fname = MyBase.Columns("mablaq_adad_fname")
            Me.columnmablaq_adad_ftype = MyBase.Columns("mablaq_adad_ftype")
            Me.columnmablaq_adad_fsize = MyBase.Columns("mablaq_adad_fsize")
            Me.columnmablaq_adad_location_x = MyBase.Columns("mablaq_adad_location_x")
            Me.columnmablaq_adad_location_y = MyBase.Columns("mablaq_adad_location_y")
            Me.columnmablaq_adad_size_x = MyBase.Columns("mablaq_adad_size_x")
            Me.columnmablaq_adad_size_y = MyBase.Columns("mablaq_adad_size_y")
            Me.columnmablaq_toman_fname = MyBase.Columns("mablaq_toman_fname")
            Me.columnmablaq_toman_ftype = MyBase.Columns("mablaq_toman_ftype")
            Me.columnmablaq_toman_fsize = MyBase.Columns("mablaq_toman_fsize")
            Me.columnmablaq_toman_location_x = MyBase.Columns("mablaq_toman_location_x")
            Me.columnmablaq_toman_location_y = MyBase.Columns("mablaq_toman_location_y")
            Me.columnmablaq_toman_size_x = MyBase.Columns("mablaq_toman_size_x")
            Me.columnmablaq_toman_size_y = MyBase.Columns("mablaq_toman_size_y")
            Me.columnhavalehkard_fname = MyBase.Columns("havalehkard_fname")
            Me.columnhavalehkard_ftype = MyBase.Columns("havalehkard_ftype")
            Me.columnhavalehkard_fsize = MyBase.Columns("havalehkard_fsize")
            Me.columnhavalehkard_location_x = MyBase.Columns("havalehkard_location_x")
            Me.columnhavalehkard_location_y = MyBase.Columns("havalehkard_location_y")
            Me.columnhavalehkard_size_x = MyBase.Columns("havalehkard_size_x")
            Me.columnhavalehkard_size_y = MyBase.Columns("havalehkard_size_y")
            Me.columnpic_size_x = MyBase.Columns("pic_size_x")
            Me.columnpic_size_y = MyBase.Columns("pic_size_y")
            Me.columnpic_location_x = MyBase.Columns("pic_location_x")
            Me.columnpic_location_y = MyBase.Columns("pic_location_y")
            Me.columndesc_fname = MyBase.Columns("desc_fname")
            Me.columndesc_ftype = MyBase.Columns("desc_ftype")
            Me.columndesc_fsize = MyBase.Columns("desc_fsize")
            Me.columndesc_location_x = MyBase.Columns("desc_location_x")
            Me.columndesc_location_y = MyBase.Columns("desc_location_y")
            Me.columndesc_size_x = MyBase.Columns("desc_size_x")
            Me.columndesc_size_y = MyBase.Columns("desc_size_y")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columncheque_name = New Global.System.Data.DataColumn("cheque_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncheque_name)
            Me.columnsize_temp = New Global.System.Data.DataColumn("size_temp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsize_temp)
            Me.columnpath = New Global.System.Data.DataColumn("path", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpath)
            Me.columnperferaj_fname = New Global.System.Data.DataColumn("perferaj_fname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperferaj_fname)
            Me.columnperferaj_ftype = New Global.System.Data.DataColumn("perferaj_ftype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperferaj_ftype)
            Me.columnperferaj_fsize = New Global.System.Data.DataColumn("perferaj_fsize", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperferaj_fsize)
            Me.columnperferaj_location_x = New Global.System.Data.DataColumn("perferaj_location_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperferaj_location_x)
            Me.columnperferaj_location_y = New Global.System.Data.DataColumn("perferaj_location_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperferaj_location_y)
            Me.columnperferaj_size_x = New Global.System.Data.DataColumn("perferaj_size_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperferaj_size_x)
            Me.columnperferaj_size_y = New Global.System.Data.DataColumn("perferaj_size_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperferaj_size_y)
            Me.columndate_adad_fname = New Global.System.Data.DataColumn("date_adad_fname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_adad_fname)
            Me.columndate_adad_ftype = New Global.System.Data.DataColumn("date_adad_ftype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_adad_ftype)
            Me.columndate_adad_fsize = New Global.System.Data.DataColumn("date_adad_fsize", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_adad_fsize)
            Me.columndate_adad_location_x = New Global.System.Data.DataColumn("date_adad_location_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_adad_location_x)
            Me.columndate_adad_location_y = New Global.System.Data.DataColumn("date_adad_location_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_adad_location_y)
            Me.columndate_adad_size_x = New Global.System.Data.DataColumn("date_adad_size_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_adad_size_x)
            Me.columndate_adad_size_y = New Global.System.Data.DataColumn("date_adad_size_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_adad_size_y)
            Me.columndate_horoof_fname = New Global.System.Data.DataColumn("date_horoof_fname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_horoof_fname)
            Me.columndate_horoof_ftype = New Global.System.Data.DataColumn("date_horoof_ftype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_horoof_ftype)
            Me.columndate_horoof_fsize = New Global.System.Data.DataColumn("date_horoof_fsize", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_horoof_fsize)
            Me.columndate_horoof_location_x = New Global.System.Data.DataColumn("date_horoof_location_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_horoof_location_x)
            Me.columndate_horoof_location_y = New Global.System.Data.DataColumn("date_horoof_location_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_horoof_location_y)
            Me.columndate_horoof_size_x = New Global.System.Data.DataColumn("date_horoof_size_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_horoof_size_x)
            Me.columndate_horoof_size_y = New Global.System.Data.DataColumn("date_horoof_size_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_horoof_size_y)
            Me.columnqalamkhordegi_fname = New Global.System.Data.DataColumn("qalamkhordegi_fname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqalamkhordegi_fname)
            Me.columnqalamkhordegi_ftype = New Global.System.Data.DataColumn("qalamkhordegi_ftype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqalamkhordegi_ftype)
            Me.columnqalamkhordegi_fsize = New Global.System.Data.DataColumn("qalamkhordegi_fsize", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqalamkhordegi_fsize)
            Me.columnqalamkhordegi_location_x = New Global.System.Data.DataColumn("qalamkhordegi_location_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqalamkhordegi_location_x)
            Me.columnqalamkhordegi_location_y = New Global.System.Data.DataColumn("qalamkhordegi_location_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqalamkhordegi_location_y)
            Me.columnqalamkhordegi_size_x = New Global.System.Data.DataColumn("qalamkhordegi_size_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqalamkhordegi_size_x)
            Me.columnqalamkhordegi_size_y = New Global.System.Data.DataColumn("qalamkhordegi_size_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqalamkhordegi_size_y)
            Me.columndarvagh_fname = New Global.System.Data.DataColumn("darvagh_fname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndarvagh_fname)
            Me.columndarvagh_ftype = New Global.System.Data.DataColumn("darvagh_ftype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndarvagh_ftype)
            Me.columndarvagh_fsize = New Global.System.Data.DataColumn("darvagh_fsize", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndarvagh_fsize)
            Me.columndarvagh_location_x = New Global.System.Data.DataColumn("darvagh_location_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndarvagh_location_x)
            Me.columndarvagh_location_y = New Global.System.Data.DataColumn("darvagh_location_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndarvagh_location_y)
            Me.columndarvagh_size_x = New Global.System.Data.DataColumn("darvagh_size_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndarvagh_size_x)
            Me.columndarvagh_size_y = New Global.System.Data.DataColumn("darvagh_size_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndarvagh_size_y)
            Me.columnmablaq_horoof_fname = New Global.System.Data.DataColumn("mablaq_horoof_fname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_horoof_fname)
            Me.columnmablaq_horoof_ftype = New Global.System.Data.DataColumn("mablaq_horoof_ftype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_horoof_ftype)
            Me.columnmablaq_horoof_fsize = New Global.System.Data.DataColumn("mablaq_horoof_fsize", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_horoof_fsize)
            Me.columnmablaq_horoof_location_x = New Global.System.Data.DataColumn("mablaq_horoof_location_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_horoof_location_x)
            Me.columnmablaq_horoof_location_y = New Global.System.Data.DataColumn("mablaq_horoof_location_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_horoof_location_y)
            Me.columnmablaq_horoof_size_x = New Global.System.Data.DataColumn("mablaq_horoof_size_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_horoof_size_x)
            Me.columnmablaq_horoof_size_y = New Global.System.Data.DataColumn("mablaq_horoof_size_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_horoof_size_y)
            Me.columnmablaq_adad_fname = New Global.System.Data.DataColumn("mablaq_adad_fname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_adad_fname)
            Me.columnmablaq_adad_ftype = New Global.System.Data.DataColumn("mablaq_adad_ftype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_adad_ftype)
            Me.columnmablaq_adad_fsize = New Global.System.Data.DataColumn("mablaq_adad_fsize", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_adad_fsize)
            Me.columnmablaq_adad_location_x = New Global.System.Data.DataColumn("mablaq_adad_location_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_adad_location_x)
            Me.columnmablaq_adad_location_y = New Global.System.Data.DataColumn("mablaq_adad_location_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_adad_location_y)
            Me.columnmablaq_adad_size_x = New Global.System.Data.DataColumn("mablaq_adad_size_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_adad_size_x)
            Me.columnmablaq_adad_size_y = New Global.System.Data.DataColumn("mablaq_adad_size_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_adad_size_y)
            Me.columnmablaq_toman_fname = New Global.System.Data.DataColumn("mablaq_toman_fname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_toman_fname)
            Me.columnmablaq_toman_ftype = New Global.System.Data.DataColumn("mablaq_toman_ftype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_toman_ftype)
            Me.columnmablaq_toman_fsize = New Global.System.Data.DataColumn("mablaq_toman_fsize", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_toman_fsize)
            Me.columnmablaq_toman_location_x = New Global.System.Data.DataColumn("mablaq_toman_location_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_toman_location_x)
            Me.columnmablaq_toman_location_y = New Global.System.Data.DataColumn("mablaq_toman_location_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_toman_location_y)
            Me.columnmablaq_toman_size_x = New Global.System.Data.DataColumn("mablaq_toman_size_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_toman_size_x)
            Me.columnmablaq_toman_size_y = New Global.System.Data.DataColumn("mablaq_toman_size_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_toman_size_y)
            Me.columnhavalehkard_fname = New Global.System.Data.DataColumn("havalehkard_fname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhavalehkard_fname)
            Me.columnhavalehkard_ftype = New Global.System.Data.DataColumn("havalehkard_ftype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhavalehkard_ftype)
            Me.columnhavalehkard_fsize = New Global.System.Data.DataColumn("havalehkard_fsize", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhavalehkard_fsize)
            Me.columnhavalehkard_location_x = New Global.System.Data.DataColumn("havalehkard_location_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhavalehkard_location_x)
            Me.columnhavalehkard_location_y = New Global.System.Data.DataColumn("havalehkard_location_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhavalehkard_location_y)
            Me.columnhavalehkard_size_x = New Global.System.Data.DataColumn("havalehkard_size_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhavalehkard_size_x)
            Me.columnhavalehkard_size_y = New Global.System.Data.DataColumn("havalehkard_size_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhavalehkard_size_y)
            Me.columnpic_size_x = New Global.System.Data.DataColumn("pic_size_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpic_size_x)
            Me.columnpic_size_y = New Global.System.Data.DataColumn("pic_size_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpic_size_y)
            Me.columnpic_location_x = New Global.System.Data.DataColumn("pic_location_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpic_location_x)
            Me.columnpic_location_y = New Global.System.Data.DataColumn("pic_location_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpic_location_y)
            Me.columndesc_fname = New Global.System.Data.DataColumn("desc_fname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc_fname)
            Me.columndesc_ftype = New Global.System.Data.DataColumn("desc_ftype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc_ftype)
            Me.columndesc_fsize = New Global.System.Data.DataColumn("desc_fsize", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc_fsize)
            Me.columndesc_location_x = New Global.System.Data.DataColumn("desc_location_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc_location_x)
            Me.columndesc_location_y = New Global.System.Data.DataColumn("desc_location_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc_location_y)
            Me.columndesc_size_x = New Global.System.Data.DataColumn("desc_size_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc_size_x)
            Me.columndesc_size_y = New Global.System.Data.DataColumn("desc_size_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc_size_y)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncheque_name}, true))
            Me.columncheque_name.AllowDBNull = false
            Me.columncheque_name.Unique = true
            Me.columncheque_name.MaxLength = 255
            Me.columnsize_temp.MaxLength = 255
            Me.columnpath.MaxLength = 255
            Me.columnperferaj_fname.MaxLength = 255
            Me.columnperferaj_ftype.MaxLength = 255
            Me.columndate_adad_fname.MaxLength = 255
            Me.columndate_adad_ftype.MaxLength = 255
            Me.columndate_horoof_fname.MaxLength = 255
            Me.columndate_horoof_ftype.MaxLength = 255
            Me.columnqalamkhordegi_fname.MaxLength = 255
            Me.columnqalamkhordegi_ftype.MaxLength = 255
            Me.columndarvagh_fname.MaxLength = 255
            Me.columndarvagh_ftype.MaxLength = 255
            Me.columnmablaq_horoof_fname.MaxLength = 255
            Me.columnmablaq_horoof_ftype.MaxLength = 255
            Me.columnmablaq_adad_fname.MaxLength = 255
            Me.columnmablaq_adad_ftype.MaxLength = 255
            Me.columnmablaq_toman_fname.MaxLength = 255
            Me.columnmablaq_toman_ftype.MaxLength = 255
            Me.columnhavalehkard_fname.MaxLength = 255
            Me.columnhavalehkard_ftype.MaxLength = 255
            Me.columndesc_fname.MaxLength = 255
            Me.columndesc_ftype.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newcheque_setting_printRow() As cheque_setting_printRow
            Return CType(Me.NewRow,cheque_setting_printRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New cheque_setting_printRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(cheque_setting_printRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.cheque_setting_printRowChangedEvent) Is Nothing) Then
                RaiseEvent cheque_setting_printRowChanged(Me, New cheque_setting_printRowChangeEvent(CType(e.Row,cheque_setting_printRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.cheque_setting_printRowChangingEvent) Is Nothing) Then
                RaiseEvent cheque_setting_printRowChanging(Me, New cheque_setting_printRowChangeEvent(CType(e.Row,cheque_setting_printRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.cheque_setting_printRowDeletedEvent) Is Nothing) Then
                RaiseEvent cheque_setting_printRowDeleted(Me, New cheque_setting_printRowChangeEvent(CType(e.Row,cheque_setting_printRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.cheque_setting_printRowDeletingEvent) Is Nothing) Then
                RaiseEvent cheque_setting_printRowDeleting(Me, New cheque_setting_printRowChangeEvent(CType(e.Row,cheque_setting_printRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removecheque_setting_printRow(ByVal row As cheque_setting_printRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As cyvoro2 = New cyvoro2()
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
            attribute2.FixedValue = "cheque_setting_printDataTable"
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
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class cheque_setting_printRow
        Inherits Global.System.Data.DataRow
        
        Private tablecheque_setting_print As cheque_setting_printDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecheque_setting_print = CType(Me.Table,cheque_setting_printDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cheque_name() As String
            Get
                Return CType(Me(Me.tablecheque_setting_print.cheque_nameColumn),String)
            End Get
            Set
                Me(Me.tablecheque_setting_print.cheque_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property size_temp() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.size_tempColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'size_temp' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.size_tempColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property path() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.pathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'path' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.pathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perferaj_fname() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.perferaj_fnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'perferaj_fname' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.perferaj_fnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perferaj_ftype() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.perferaj_ftypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'perferaj_ftype' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.perferaj_ftypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perferaj_fsize() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.perferaj_fsizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'perferaj_fsize' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.perferaj_fsizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perferaj_location_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.perferaj_location_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'perferaj_location_x' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.perferaj_location_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perferaj_location_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.perferaj_location_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'perferaj_location_y' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.perferaj_location_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perferaj_size_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.perferaj_size_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'perferaj_size_x' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.perferaj_size_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perferaj_size_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.perferaj_size_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'perferaj_size_y' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.perferaj_size_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property date_adad_fname() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.date_adad_fnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_adad_fname' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.date_adad_fnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property date_adad_ftype() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.date_adad_ftypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_adad_ftype' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.date_adad_ftypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property date_adad_fsize() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.date_adad_fsizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_adad_fsize' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.date_adad_fsizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property date_adad_location_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.date_adad_location_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_adad_location_x' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.date_adad_location_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property date_adad_location_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.date_adad_location_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_adad_location_y' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.date_adad_location_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property date_adad_size_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.date_adad_size_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_adad_size_x' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.date_adad_size_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property date_adad_size_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.date_adad_size_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_adad_size_y' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.date_adad_size_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property date_horoof_fname() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.date_horoof_fnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_horoof_fname' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.date_horoof_fnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property date_horoof_ftype() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.date_horoof_ftypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_horoof_ftype' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.date_horoof_ftypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property date_horoof_fsize() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.date_horoof_fsizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_horoof_fsize' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.date_horoof_fsizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property date_horoof_location_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.date_horoof_location_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_horoof_location_x' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.date_horoof_location_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property date_horoof_location_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.date_horoof_location_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_horoof_location_y' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.date_horoof_location_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property date_horoof_size_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.date_horoof_size_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_horoof_size_x' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.date_horoof_size_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property date_horoof_size_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.date_horoof_size_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_horoof_size_y' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.date_horoof_size_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property qalamkhordegi_fname() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.qalamkhordegi_fnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qalamkhordegi_fname' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.qalamkhordegi_fnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property qalamkhordegi_ftype() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.qalamkhordegi_ftypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qalamkhordegi_ftype' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.qalamkhordegi_ftypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property qalamkhordegi_fsize() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.qalamkhordegi_fsizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qalamkhordegi_fsize' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.qalamkhordegi_fsizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property qalamkhordegi_location_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.qalamkhordegi_location_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qalamkhordegi_location_x' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.qalamkhordegi_location_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property qalamkhordegi_location_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.qalamkhordegi_location_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qalamkhordegi_location_y' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.qalamkhordegi_location_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property qalamkhordegi_size_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.qalamkhordegi_size_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qalamkhordegi_size_x' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.qalamkhordegi_size_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property qalamkhordegi_size_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.qalamkhordegi_size_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qalamkhordegi_size_y' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.qalamkhordegi_size_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property darvagh_fname() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.darvagh_fnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'darvagh_fname' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.darvagh_fnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property darvagh_ftype() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.darvagh_ftypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'darvagh_ftype' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.darvagh_ftypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property darvagh_fsize() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.darvagh_fsizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'darvagh_fsize' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.darvagh_fsizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property darvagh_location_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.darvagh_location_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'darvagh_location_x' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.darvagh_location_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property darvagh_location_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.darvagh_location_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'darvagh_location_y' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.darvagh_location_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property darvagh_size_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.darvagh_size_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'darvagh_size_x' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.darvagh_size_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property darvagh_size_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.darvagh_size_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'darvagh_size_y' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.darvagh_size_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_horoof_fname() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.mablaq_horoof_fnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_horoof_fname' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.mablaq_horoof_fnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_horoof_ftype() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.mablaq_horoof_ftypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_horoof_ftype' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.mablaq_horoof_ftypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_horoof_fsize() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.mablaq_horoof_fsizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_horoof_fsize' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.mablaq_horoof_fsizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_horoof_location_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.mablaq_horoof_location_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_horoof_location_x' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.mablaq_horoof_location_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_horoof_location_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.mablaq_horoof_location_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_horoof_location_y' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.mablaq_horoof_location_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_horoof_size_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.mablaq_horoof_size_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_horoof_size_x' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.mablaq_horoof_size_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_horoof_size_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.mablaq_horoof_size_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_horoof_size_y' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.mablaq_horoof_size_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_adad_fname() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.mablaq_adad_fnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_adad_fname' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.mablaq_adad_fnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_adad_ftype() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.mablaq_adad_ftypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_adad_ftype' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.mablaq_adad_ftypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_adad_fsize() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.mablaq_adad_fsizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_adad_fsize' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.mablaq_adad_fsizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_adad_location_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.mablaq_adad_location_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_adad_location_x' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.mablaq_adad_location_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_adad_location_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.mablaq_adad_location_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_adad_location_y' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.mablaq_adad_location_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_adad_size_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.mablaq_adad_size_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_adad_size_x' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.mablaq_adad_size_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_adad_size_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.mablaq_adad_size_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_adad_size_y' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.mablaq_adad_size_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_toman_fname() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.mablaq_toman_fnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_toman_fname' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.mablaq_toman_fnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_toman_ftype() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.mablaq_toman_ftypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_toman_ftype' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.mablaq_toman_ftypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_toman_fsize() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.mablaq_toman_fsizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_toman_fsize' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.mablaq_toman_fsizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_toman_location_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.mablaq_toman_location_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_toman_location_x' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.mablaq_toman_location_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_toman_location_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.mablaq_toman_location_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_toman_location_y' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.mablaq_toman_location_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_toman_size_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.mablaq_toman_size_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_toman_size_x' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.mablaq_toman_size_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_toman_size_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.mablaq_toman_size_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_toman_size_y' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.mablaq_toman_size_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property havalehkard_fname() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.havalehkard_fnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'havalehkard_fname' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.havalehkard_fnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property havalehkard_ftype() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.havalehkard_ftypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'havalehkard_ftype' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.havalehkard_ftypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property havalehkard_fsize() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.havalehkard_fsizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'havalehkard_fsize' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.havalehkard_fsizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property havalehkard_location_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.havalehkard_location_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'havalehkard_location_x' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.havalehkard_location_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property havalehkard_location_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.havalehkard_location_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'havalehkard_location_y' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.havalehkard_location_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property havalehkard_size_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.havalehkard_size_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'havalehkard_size_x' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.havalehkard_size_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property havalehkard_size_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.havalehkard_size_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'havalehkard_size_y' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.havalehkard_size_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pic_size_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.pic_size_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pic_size_x' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.pic_size_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pic_size_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.pic_size_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pic_size_y' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.pic_size_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pic_location_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.pic_location_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pic_location_x' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.pic_location_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pic_location_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.pic_location_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pic_location_y' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.pic_location_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property desc_fname() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.desc_fnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc_fname' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.desc_fnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property desc_ftype() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.desc_ftypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc_ftype' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.desc_ftypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property desc_fsize() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.desc_fsizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc_fsize' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.desc_fsizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property desc_location_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.desc_location_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc_location_x' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.desc_location_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property desc_location_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.desc_location_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc_location_y' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.desc_location_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property desc_size_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.desc_size_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc_size_x' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.desc_size_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property desc_size_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_print.desc_size_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc_size_y' in table 'cheque_setting_print' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_print.desc_size_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issize_tempNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.size_tempColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsize_tempNull()
            Me(Me.tablecheque_setting_print.size_tempColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspathNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.pathColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpathNull()
            Me(Me.tablecheque_setting_print.pathColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isperferaj_fnameNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.perferaj_fnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setperferaj_fnameNull()
            Me(Me.tablecheque_setting_print.perferaj_fnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isperferaj_ftypeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.perferaj_ftypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setperferaj_ftypeNull()
            Me(Me.tablecheque_setting_print.perferaj_ftypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isperferaj_fsizeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.perferaj_fsizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setperferaj_fsizeNull()
            Me(Me.tablecheque_setting_print.perferaj_fsizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isperferaj_location_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.perferaj_location_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setperferaj_location_xNull()
            Me(Me.tablecheque_setting_print.perferaj_location_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isperferaj_location_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.perferaj_location_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setperferaj_location_yNull()
            Me(Me.tablecheque_setting_print.perferaj_location_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isperferaj_size_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.perferaj_size_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setperferaj_size_xNull()
            Me(Me.tablecheque_setting_print.perferaj_size_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isperferaj_size_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.perferaj_size_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setperferaj_size_yNull()
            Me(Me.tablecheque_setting_print.perferaj_size_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_adad_fnameNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.date_adad_fnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_adad_fnameNull()
            Me(Me.tablecheque_setting_print.date_adad_fnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_adad_ftypeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.date_adad_ftypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_adad_ftypeNull()
            Me(Me.tablecheque_setting_print.date_adad_ftypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_adad_fsizeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.date_adad_fsizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_adad_fsizeNull()
            Me(Me.tablecheque_setting_print.date_adad_fsizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_adad_location_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.date_adad_location_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_adad_location_xNull()
            Me(Me.tablecheque_setting_print.date_adad_location_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_adad_location_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.date_adad_location_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_adad_location_yNull()
            Me(Me.tablecheque_setting_print.date_adad_location_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_adad_size_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.date_adad_size_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_adad_size_xNull()
            Me(Me.tablecheque_setting_print.date_adad_size_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_adad_size_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.date_adad_size_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_adad_size_yNull()
            Me(Me.tablecheque_setting_print.date_adad_size_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_horoof_fnameNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.date_horoof_fnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_horoof_fnameNull()
            Me(Me.tablecheque_setting_print.date_horoof_fnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_horoof_ftypeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.date_horoof_ftypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_horoof_ftypeNull()
            Me(Me.tablecheque_setting_print.date_horoof_ftypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_horoof_fsizeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.date_horoof_fsizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_horoof_fsizeNull()
            Me(Me.tablecheque_setting_print.date_horoof_fsizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_horoof_location_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.date_horoof_location_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_horoof_location_xNull()
            Me(Me.tablecheque_setting_print.date_horoof_location_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_horoof_location_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.date_horoof_location_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_horoof_location_yNull()
            Me(Me.tablecheque_setting_print.date_horoof_location_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_horoof_size_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.date_horoof_size_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_horoof_size_xNull()
            Me(Me.tablecheque_setting_print.date_horoof_size_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_horoof_size_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.date_horoof_size_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_horoof_size_yNull()
            Me(Me.tablecheque_setting_print.date_horoof_size_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isqalamkhordegi_fnameNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.qalamkhordegi_fnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setqalamkhordegi_fnameNull()
            Me(Me.tablecheque_setting_print.qalamkhordegi_fnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isqalamkhordegi_ftypeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.qalamkhordegi_ftypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setqalamkhordegi_ftypeNull()
            Me(Me.tablecheque_setting_print.qalamkhordegi_ftypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isqalamkhordegi_fsizeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.qalamkhordegi_fsizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setqalamkhordegi_fsizeNull()
            Me(Me.tablecheque_setting_print.qalamkhordegi_fsizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isqalamkhordegi_location_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.qalamkhordegi_location_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setqalamkhordegi_location_xNull()
            Me(Me.tablecheque_setting_print.qalamkhordegi_location_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isqalamkhordegi_location_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.qalamkhordegi_location_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setqalamkhordegi_location_yNull()
            Me(Me.tablecheque_setting_print.qalamkhordegi_location_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isqalamkhordegi_size_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.qalamkhordegi_size_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setqalamkhordegi_size_xNull()
            Me(Me.tablecheque_setting_print.qalamkhordegi_size_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isqalamkhordegi_size_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.qalamkhordegi_size_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setqalamkhordegi_size_yNull()
            Me(Me.tablecheque_setting_print.qalamkhordegi_size_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdarvagh_fnameNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.darvagh_fnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdarvagh_fnameNull()
            Me(Me.tablecheque_setting_print.darvagh_fnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdarvagh_ftypeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.darvagh_ftypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdarvagh_ftypeNull()
            Me(Me.tablecheque_setting_print.darvagh_ftypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdarvagh_fsizeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.darvagh_fsizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdarvagh_fsizeNull()
            Me(Me.tablecheque_setting_print.darvagh_fsizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdarvagh_location_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.darvagh_location_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdarvagh_location_xNull()
            Me(Me.tablecheque_setting_print.darvagh_location_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdarvagh_location_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.darvagh_location_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdarvagh_location_yNull()
            Me(Me.tablecheque_setting_print.darvagh_location_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdarvagh_size_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.darvagh_size_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdarvagh_size_xNull()
            Me(Me.tablecheque_setting_print.darvagh_size_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdarvagh_size_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.darvagh_size_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdarvagh_size_yNull()
            Me(Me.tablecheque_setting_print.darvagh_size_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_horoof_fnameNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.mablaq_horoof_fnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_horoof_fnameNull()
            Me(Me.tablecheque_setting_print.mablaq_horoof_fnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_horoof_ftypeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.mablaq_horoof_ftypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_horoof_ftypeNull()
            Me(Me.tablecheque_setting_print.mablaq_horoof_ftypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_horoof_fsizeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.mablaq_horoof_fsizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_horoof_fsizeNull()
            Me(Me.tablecheque_setting_print.mablaq_horoof_fsizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_horoof_location_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.mablaq_horoof_location_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_horoof_location_xNull()
            Me(Me.tablecheque_setting_print.mablaq_horoof_location_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_horoof_location_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.mablaq_horoof_location_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_horoof_location_yNull()
            Me(Me.tablecheque_setting_print.mablaq_horoof_location_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_horoof_size_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.mablaq_horoof_size_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_horoof_size_xNull()
            Me(Me.tablecheque_setting_print.mablaq_horoof_size_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_horoof_size_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.mablaq_horoof_size_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_horoof_size_yNull()
            Me(Me.tablecheque_setting_print.mablaq_horoof_size_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_adad_fnameNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.mablaq_adad_fnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_adad_fnameNull()
            Me(Me.tablecheque_setting_print.mablaq_adad_fnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_adad_ftypeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.mablaq_adad_ftypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_adad_ftypeNull()
            Me(Me.tablecheque_setting_print.mablaq_adad_ftypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_adad_fsizeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.mablaq_adad_fsizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_adad_fsizeNull()
            Me(Me.tablecheque_setting_print.mablaq_adad_fsizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_adad_location_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.mablaq_adad_location_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_adad_location_xNull()
            Me(Me.tablecheque_setting_print.mablaq_adad_location_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_adad_location_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.mablaq_adad_location_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_adad_location_yNull()
            Me(Me.tablecheque_setting_print.mablaq_adad_location_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_adad_size_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.mablaq_adad_size_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_adad_size_xNull()
            Me(Me.tablecheque_setting_print.mablaq_adad_size_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_adad_size_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.mablaq_adad_size_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_adad_size_yNull()
            Me(Me.tablecheque_setting_print.mablaq_adad_size_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_toman_fnameNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.mablaq_toman_fnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_toman_fnameNull()
            Me(Me.tablecheque_setting_print.mablaq_toman_fnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_toman_ftypeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.mablaq_toman_ftypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_toman_ftypeNull()
            Me(Me.tablecheque_setting_print.mablaq_toman_ftypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_toman_fsizeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.mablaq_toman_fsizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_toman_fsizeNull()
            Me(Me.tablecheque_setting_print.mablaq_toman_fsizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_toman_location_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.mablaq_toman_location_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_toman_location_xNull()
            Me(Me.tablecheque_setting_print.mablaq_toman_location_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_toman_location_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.mablaq_toman_location_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_toman_location_yNull()
            Me(Me.tablecheque_setting_print.mablaq_toman_location_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_toman_size_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.mablaq_toman_size_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_toman_size_xNull()
            Me(Me.tablecheque_setting_print.mablaq_toman_size_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismablaq_toman_size_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.mablaq_toman_size_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmablaq_toman_size_yNull()
            Me(Me.tablecheque_setting_print.mablaq_toman_size_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishavalehkard_fnameNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.havalehkard_fnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethavalehkard_fnameNull()
            Me(Me.tablecheque_setting_print.havalehkard_fnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishavalehkard_ftypeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.havalehkard_ftypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethavalehkard_ftypeNull()
            Me(Me.tablecheque_setting_print.havalehkard_ftypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishavalehkard_fsizeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.havalehkard_fsizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethavalehkard_fsizeNull()
            Me(Me.tablecheque_setting_print.havalehkard_fsizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishavalehkard_location_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.havalehkard_location_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethavalehkard_location_xNull()
            Me(Me.tablecheque_setting_print.havalehkard_location_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishavalehkard_location_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.havalehkard_location_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethavalehkard_location_yNull()
            Me(Me.tablecheque_setting_print.havalehkard_location_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishavalehkard_size_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.havalehkard_size_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethavalehkard_size_xNull()
            Me(Me.tablecheque_setting_print.havalehkard_size_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishavalehkard_size_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.havalehkard_size_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethavalehkard_size_yNull()
            Me(Me.tablecheque_setting_print.havalehkard_size_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispic_size_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.pic_size_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpic_size_xNull()
            Me(Me.tablecheque_setting_print.pic_size_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispic_size_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.pic_size_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpic_size_yNull()
            Me(Me.tablecheque_setting_print.pic_size_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispic_location_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.pic_location_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpic_location_xNull()
            Me(Me.tablecheque_setting_print.pic_location_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispic_location_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.pic_location_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpic_location_yNull()
            Me(Me.tablecheque_setting_print.pic_location_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdesc_fnameNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.desc_fnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdesc_fnameNull()
            Me(Me.tablecheque_setting_print.desc_fnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdesc_ftypeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.desc_ftypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdesc_ftypeNull()
            Me(Me.tablecheque_setting_print.desc_ftypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdesc_fsizeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.desc_fsizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdesc_fsizeNull()
            Me(Me.tablecheque_setting_print.desc_fsizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdesc_location_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.desc_location_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdesc_location_xNull()
            Me(Me.tablecheque_setting_print.desc_location_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdesc_location_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.desc_location_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdesc_location_yNull()
            Me(Me.tablecheque_setting_print.desc_location_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdesc_size_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.desc_size_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdesc_size_xNull()
            Me(Me.tablecheque_setting_print.desc_size_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdesc_size_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting_print.desc_size_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdesc_size_yNull()
            Me(Me.tablecheque_setting_print.desc_size_yColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class cheque_setting_printRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As cheque_setting_printRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As cheque_setting_printRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As cheque_setting_printRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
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
    Partial Public Class archive_infoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnnum As Global.System.Data.DataColumn
        
        Private columndarvagh As Global.System.Data.DataColumn
        
        Private columngirandeh As Global.System.Data.DataColumn
        
        Private columntel As Global.System.Data.DataColumn
        
        Private columnadd As Global.System.Data.DataColumn
        
        Private columndesc As Global.System.Data.DataColumn
        
        Private columnetcc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "archive_info"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property darvaghColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndarvagh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property girandehColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngirandeh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property telColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property addColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property etccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnetcc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As archive_infoRow
            Get
                Return CType(Me.Rows(index),archive_infoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event archive_infoRowChanging As archive_infoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event archive_infoRowChanged As archive_infoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event archive_infoRowDeleting As archive_infoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event archive_infoRowDeleted As archive_infoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addarchive_infoRow(ByVal row As archive_infoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addarchive_infoRow(ByVal num As Integer, ByVal darvagh As String, ByVal girandeh As String, ByVal tel As String, ByVal add As String, ByVal desc As String, ByVal etcc As String) As archive_infoRow
            Dim rowarchive_infoRow As archive_infoRow = CType(Me.NewRow,archive_infoRow)
            Dim columnValuesArray() As Object = New Object() {num, darvagh, girandeh, tel, add, desc, etcc}
            rowarchive_infoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowarchive_infoRow)
            Return rowarchive_infoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBynum(ByVal num As Integer) As archive_infoRow
            Return CType(Me.Rows.Find(New Object() {num}),archive_infoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As archive_infoDataTable = CType(MyBase.Clone,archive_infoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New archive_infoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnum = MyBase.Columns("num")
            Me.columndarvagh = MyBase.Columns("darvagh")
            Me.columngirandeh = MyBase.Columns("girandeh")
            Me.columntel = MyBase.Columns("tel")
            Me.columnadd = MyBase.Columns("add")
            Me.columndesc = MyBase.Columns("desc")
            Me.columnetcc = MyBase.Columns("etcc")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnnum = New Global.System.Data.DataColumn("num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnum)
            Me.columndarvagh = New Global.System.Data.DataColumn("darvagh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndarvagh)
            Me.columngirandeh = New Global.System.Data.DataColumn("girandeh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngirandeh)
            Me.columntel = New Global.System.Data.DataColumn("tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntel)
            Me.columnadd = New Global.System.Data.DataColumn("add", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadd)
            Me.columndesc = New Global.System.Data.DataColumn("desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc)
            Me.columnetcc = New Global.System.Data.DataColumn("etcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnetcc)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnum}, true))
            Me.columnnum.AllowDBNull = false
            Me.columnnum.Unique = true
            Me.columndarvagh.MaxLength = 255
            Me.columngirandeh.MaxLength = 255
            Me.columntel.MaxLength = 255
            Me.columnadd.MaxLength = 255
            Me.columndesc.MaxLength = 255
            Me.columnetcc.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newarchive_infoRow() As archive_infoRow
            Return CType(Me.NewRow,archive_infoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New archive_infoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(archive_infoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.archive_infoRowChangedEvent) Is Nothing) Then
                RaiseEvent archive_infoRowChanged(Me, New archive_infoRowChangeEvent(CType(e.Row,archive_infoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.archive_infoRowChangingEvent) Is Nothing) Then
                RaiseEvent archive_infoRowChanging(Me, New archive_infoRowChangeEvent(CType(e.Row,archive_infoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.archive_infoRowDeletedEvent) Is Nothing) Then
                RaiseEvent archive_infoRowDeleted(Me, New archive_infoRowChangeEvent(CType(e.Row,archive_infoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.archive_infoRowDeletingEvent) Is Nothing) Then
                RaiseEvent archive_infoRowDeleting(Me, New archive_infoRowChangeEvent(CType(e.Row,archive_infoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removearchive_infoRow(ByVal row As archive_infoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As cyvoro2 = New cyvoro2()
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
            attribute2.FixedValue = "archive_infoDataTable"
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
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class archive_infoRow
        Inherits Global.System.Data.DataRow
        
        Private tablearchive_info As archive_infoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearchive_info = CType(Me.Table,archive_infoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property num() As Integer
            Get
                Return CType(Me(Me.tablearchive_info.numColumn),Integer)
            End Get
            Set
                Me(Me.tablearchive_info.numColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property darvagh() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchive_info.darvaghColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'darvagh' in table 'archive_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchive_info.darvaghColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property girandeh() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchive_info.girandehColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'girandeh' in table 'archive_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchive_info.girandehColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tel() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchive_info.telColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tel' in table 'archive_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchive_info.telColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property add() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchive_info.addColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'add' in table 'archive_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchive_info.addColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property desc() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchive_info.descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc' in table 'archive_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchive_info.descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property etcc() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchive_info.etccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'etcc' in table 'archive_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchive_info.etccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdarvaghNull() As Boolean
            Return Me.IsNull(Me.tablearchive_info.darvaghColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdarvaghNull()
            Me(Me.tablearchive_info.darvaghColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgirandehNull() As Boolean
            Return Me.IsNull(Me.tablearchive_info.girandehColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgirandehNull()
            Me(Me.tablearchive_info.girandehColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstelNull() As Boolean
            Return Me.IsNull(Me.tablearchive_info.telColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettelNull()
            Me(Me.tablearchive_info.telColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsaddNull() As Boolean
            Return Me.IsNull(Me.tablearchive_info.addColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetaddNull()
            Me(Me.tablearchive_info.addColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdescNull() As Boolean
            Return Me.IsNull(Me.tablearchive_info.descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdescNull()
            Me(Me.tablearchive_info.descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsetccNull() As Boolean
            Return Me.IsNull(Me.tablearchive_info.etccColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetetccNull()
            Me(Me.tablearchive_info.etccColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class archive_infoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As archive_infoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As archive_infoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As archive_infoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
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
    Partial Public Class bank_chequeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnnum As Global.System.Data.DataColumn
        
        Private columnbank_code As Global.System.Data.DataColumn
        
        Private columnbank_name As Global.System.Data.DataColumn
        
        Private columnfrom_num As Global.System.Data.DataColumn
        
        Private columnto_num As Global.System.Data.DataColumn
        
        Private columntedad_barge As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "bank_cheque"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bank_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbank_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bank_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbank_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property from_numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfrom_num
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property to_numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnto_num
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tedad_bargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntedad_barge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As bank_chequeRow
            Get
                Return CType(Me.Rows(index),bank_chequeRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event bank_chequeRowChanging As bank_chequeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event bank_chequeRowChanged As bank_chequeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event bank_chequeRowDeleting As bank_chequeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event bank_chequeRowDeleted As bank_chequeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addbank_chequeRow(ByVal row As bank_chequeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addbank_chequeRow(ByVal num As Integer, ByVal bank_code As Integer, ByVal bank_name As String, ByVal from_num As Integer, ByVal to_num As Integer, ByVal tedad_barge As Integer) As bank_chequeRow
            Dim rowbank_chequeRow As bank_chequeRow = CType(Me.NewRow,bank_chequeRow)
            Dim columnValuesArray() As Object = New Object() {num, bank_code, bank_name, from_num, to_num, tedad_barge}
            rowbank_chequeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowbank_chequeRow)
            Return rowbank_chequeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBynum(ByVal num As Integer) As bank_chequeRow
            Return CType(Me.Rows.Find(New Object() {num}),bank_chequeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As bank_chequeDataTable = CType(MyBase.Clone,bank_chequeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New bank_chequeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnum = MyBase.Columns("num")
            Me.columnbank_code = MyBase.Columns("bank_code")
            Me.columnbank_name = MyBase.Columns("bank_name")
            Me.columnfrom_num = MyBase.Columns("from_num")
            Me.columnto_num = MyBase.Columns("to_num")
            Me.columntedad_barge = MyBase.Columns("tedad_barge")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnnum = New Global.System.Data.DataColumn("num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnum)
            Me.columnbank_code = New Global.System.Data.DataColumn("bank_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbank_code)
            Me.columnbank_name = New Global.System.Data.DataColumn("bank_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbank_name)
            Me.columnfrom_num = New Global.System.Data.DataColumn("from_num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfrom_num)
            Me.columnto_num = New Global.System.Data.DataColumn("to_num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnto_num)
            Me.columntedad_barge = New Global.System.Data.DataColumn("tedad_barge", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntedad_barge)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnum}, true))
            Me.columnnum.AllowDBNull = false
            Me.columnnum.Unique = true
            Me.columnbank_name.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newbank_chequeRow() As bank_chequeRow
            Return CType(Me.NewRow,bank_chequeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New bank_chequeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(bank_chequeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.bank_chequeRowChangedEvent) Is Nothing) Then
                RaiseEvent bank_chequeRowChanged(Me, New bank_chequeRowChangeEvent(CType(e.Row,bank_chequeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.bank_chequeRowChangingEvent) Is Nothing) Then
                RaiseEvent bank_chequeRowChanging(Me, New bank_chequeRowChangeEvent(CType(e.Row,bank_chequeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.bank_chequeRowDeletedEvent) Is Nothing) Then
                RaiseEvent bank_chequeRowDeleted(Me, New bank_chequeRowChangeEvent(CType(e.Row,bank_chequeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.bank_chequeRowDeletingEvent) Is Nothing) Then
                RaiseEvent bank_chequeRowDeleting(Me, New bank_chequeRowChangeEvent(CType(e.Row,bank_chequeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removebank_chequeRow(ByVal row As bank_chequeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As cyvoro2 = New cyvoro2()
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
            attribute2.FixedValue = "bank_chequeDataTable"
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
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class bank_chequeRow
        Inherits Global.System.Data.DataRow
        
        Private tablebank_cheque As bank_chequeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablebank_cheque = CType(Me.Table,bank_chequeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property num() As Integer
            Get
                Return CType(Me(Me.tablebank_cheque.numColumn),Integer)
            End Get
            Set
                Me(Me.tablebank_cheque.numColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bank_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebank_cheque.bank_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bank_code' in table 'bank_cheque' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebank_cheque.bank_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bank_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablebank_cheque.bank_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bank_name' in table 'bank_cheque' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebank_cheque.bank_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property from_num() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebank_cheque.from_numColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'from_num' in table 'bank_cheque' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebank_cheque.from_numColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property to_num() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebank_cheque.to_numColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'to_num' in table 'bank_cheque' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebank_cheque.to_numColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tedad_barge() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebank_cheque.tedad_bargeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tedad_barge' in table 'bank_cheque' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebank_cheque.tedad_bargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isbank_codeNull() As Boolean
            Return Me.IsNull(Me.tablebank_cheque.bank_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setbank_codeNull()
            Me(Me.tablebank_cheque.bank_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isbank_nameNull() As Boolean
            Return Me.IsNull(Me.tablebank_cheque.bank_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setbank_nameNull()
            Me(Me.tablebank_cheque.bank_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfrom_numNull() As Boolean
            Return Me.IsNull(Me.tablebank_cheque.from_numColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfrom_numNull()
            Me(Me.tablebank_cheque.from_numColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isto_numNull() As Boolean
            Return Me.IsNull(Me.tablebank_cheque.to_numColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setto_numNull()
            Me(Me.tablebank_cheque.to_numColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Istedad_bargeNull() As Boolean
            Return Me.IsNull(Me.tablebank_cheque.tedad_bargeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Settedad_bargeNull()
            Me(Me.tablebank_cheque.tedad_bargeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class bank_chequeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As bank_chequeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As bank_chequeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As bank_chequeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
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
    Partial Public Class dase_check_listDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnnum As Global.System.Data.DataColumn
        
        Private columnbank_code As Global.System.Data.DataColumn
        
        Private columnbank_name As Global.System.Data.DataColumn
        
        Private columnacc_num As Global.System.Data.DataColumn
        
        Private columndaste_check_code As Global.System.Data.DataColumn
        
        Private columnpaper_num As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dase_check_list"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bank_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbank_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bank_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbank_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property acc_numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnacc_num
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property daste_check_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndaste_check_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property paper_numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaper_num
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dase_check_listRow
            Get
                Return CType(Me.Rows(index),dase_check_listRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dase_check_listRowChanging As dase_check_listRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dase_check_listRowChanged As dase_check_listRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dase_check_listRowDeleting As dase_check_listRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dase_check_listRowDeleted As dase_check_listRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Adddase_check_listRow(ByVal row As dase_check_listRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Adddase_check_listRow(ByVal num As Integer, ByVal bank_code As Integer, ByVal bank_name As String, ByVal acc_num As String, ByVal daste_check_code As Integer, ByVal paper_num As Integer) As dase_check_listRow
            Dim rowdase_check_listRow As dase_check_listRow = CType(Me.NewRow,dase_check_listRow)
            Dim columnValuesArray() As Object = New Object() {num, bank_code, bank_name, acc_num, daste_check_code, paper_num}
            rowdase_check_listRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdase_check_listRow)
            Return rowdase_check_listRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBynum(ByVal num As Integer) As dase_check_listRow
            Return CType(Me.Rows.Find(New Object() {num}),dase_check_listRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dase_check_listDataTable = CType(MyBase.Clone,dase_check_listDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dase_check_listDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnum = MyBase.Columns("num")
            Me.columnbank_code = MyBase.Columns("bank_code")
            Me.columnbank_name = MyBase.Columns("bank_name")
            Me.columnacc_num = MyBase.Columns("acc_num")
            Me.columndaste_check_code = MyBase.Columns("daste_check_code")
            Me.columnpaper_num = MyBase.Columns("paper_num")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnnum = New Global.System.Data.DataColumn("num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnum)
            Me.columnbank_code = New Global.System.Data.DataColumn("bank_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbank_code)
            Me.columnbank_name = New Global.System.Data.DataColumn("bank_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbank_name)
            Me.columnacc_num = New Global.System.Data.DataColumn("acc_num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacc_num)
            Me.columndaste_check_code = New Global.System.Data.DataColumn("daste_check_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndaste_check_code)
            Me.columnpaper_num = New Global.System.Data.DataColumn("paper_num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaper_num)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnum}, true))
            Me.columnnum.AllowDBNull = false
            Me.columnnum.Unique = true
            Me.columnbank_name.MaxLength = 255
            Me.columnacc_num.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newdase_check_listRow() As dase_check_listRow
            Return CType(Me.NewRow,dase_check_listRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dase_check_listRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dase_check_listRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dase_check_listRowChangedEvent) Is Nothing) Then
                RaiseEvent dase_check_listRowChanged(Me, New dase_check_listRowChangeEvent(CType(e.Row,dase_check_listRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dase_check_listRowChangingEvent) Is Nothing) Then
                RaiseEvent dase_check_listRowChanging(Me, New dase_check_listRowChangeEvent(CType(e.Row,dase_check_listRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dase_check_listRowDeletedEvent) Is Nothing) Then
                RaiseEvent dase_check_listRowDeleted(Me, New dase_check_listRowChangeEvent(CType(e.Row,dase_check_listRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dase_check_listRowDeletingEvent) Is Nothing) Then
                RaiseEvent dase_check_listRowDeleting(Me, New dase_check_listRowChangeEvent(CType(e.Row,dase_check_listRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removedase_check_listRow(ByVal row As dase_check_listRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As cyvoro2 = New cyvoro2()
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
            attribute2.FixedValue = "dase_check_listDataTable"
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
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class dase_check_listRow
        Inherits Global.System.Data.DataRow
        
        Private tabledase_check_list As dase_check_listDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledase_check_list = CType(Me.Table,dase_check_listDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property num() As Integer
            Get
                Return CType(Me(Me.tabledase_check_list.numColumn),Integer)
            End Get
            Set
                Me(Me.tabledase_check_list.numColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bank_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledase_check_list.bank_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bank_code' in table 'dase_check_list' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledase_check_list.bank_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bank_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledase_check_list.bank_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bank_name' in table 'dase_check_list' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledase_check_list.bank_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property acc_num() As String
            Get
                Try 
                    Return CType(Me(Me.tabledase_check_list.acc_numColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'acc_num' in table 'dase_check_list' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledase_check_list.acc_numColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property daste_check_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledase_check_list.daste_check_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'daste_check_code' in table 'dase_check_list' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledase_check_list.daste_check_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paper_num() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledase_check_list.paper_numColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paper_num' in table 'dase_check_list' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledase_check_list.paper_numColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isbank_codeNull() As Boolean
            Return Me.IsNull(Me.tabledase_check_list.bank_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setbank_codeNull()
            Me(Me.tabledase_check_list.bank_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isbank_nameNull() As Boolean
            Return Me.IsNull(Me.tabledase_check_list.bank_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setbank_nameNull()
            Me(Me.tabledase_check_list.bank_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isacc_numNull() As Boolean
            Return Me.IsNull(Me.tabledase_check_list.acc_numColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setacc_numNull()
            Me(Me.tabledase_check_list.acc_numColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdaste_check_codeNull() As Boolean
            Return Me.IsNull(Me.tabledase_check_list.daste_check_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdaste_check_codeNull()
            Me(Me.tabledase_check_list.daste_check_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispaper_numNull() As Boolean
            Return Me.IsNull(Me.tabledase_check_list.paper_numColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpaper_numNull()
            Me(Me.tabledase_check_list.paper_numColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class dase_check_listRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As dase_check_listRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As dase_check_listRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As dase_check_listRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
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
    Partial Public Class check_st_listDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columndase_check_list_num As Global.System.Data.DataColumn
        
        Private columndaste_check_code As Global.System.Data.DataColumn
        
        Private columnbank_code As Global.System.Data.DataColumn
        
        Private columnbank_name As Global.System.Data.DataColumn
        
        Private columnacc_num As Global.System.Data.DataColumn
        
        Private columnpaper_num As Global.System.Data.DataColumn
        
        Private columnstatuss As Global.System.Data.DataColumn
        
        Private columnprice As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "check_st_list"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dase_check_list_numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndase_check_list_num
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property daste_check_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndaste_check_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bank_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbank_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bank_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbank_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property acc_numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnacc_num
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property paper_numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaper_num
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property statussColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatuss
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property priceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As check_st_listRow
            Get
                Return CType(Me.Rows(index),check_st_listRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event check_st_listRowChanging As check_st_listRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event check_st_listRowChanged As check_st_listRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event check_st_listRowDeleting As check_st_listRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event check_st_listRowDeleted As check_st_listRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addcheck_st_listRow(ByVal row As check_st_listRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addcheck_st_listRow(ByVal dase_check_list_num As Integer, ByVal daste_check_code As Integer, ByVal bank_code As Integer, ByVal bank_name As String, ByVal acc_num As String, ByVal paper_num As Integer, ByVal statuss As String, ByVal price As Double) As check_st_listRow
            Dim rowcheck_st_listRow As check_st_listRow = CType(Me.NewRow,check_st_listRow)
            Dim columnValuesArray() As Object = New Object() {dase_check_list_num, daste_check_code, bank_code, bank_name, acc_num, paper_num, statuss, price}
            rowcheck_st_listRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcheck_st_listRow)
            Return rowcheck_st_listRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As check_st_listDataTable = CType(MyBase.Clone,check_st_listDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New check_st_listDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columndase_check_list_num = MyBase.Columns("dase_check_list_num")
            Me.columndaste_check_code = MyBase.Columns("daste_check_code")
            Me.columnbank_code = MyBase.Columns("bank_code")
            Me.columnbank_name = MyBase.Columns("bank_name")
            Me.columnacc_num = MyBase.Columns("acc_num")
            Me.columnpaper_num = MyBase.Columns("paper_num")
            Me.columnstatuss = MyBase.Columns("statuss")
            Me.columnprice = MyBase.Columns("price")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columndase_check_list_num = New Global.System.Data.DataColumn("dase_check_list_num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndase_check_list_num)
            Me.columndaste_check_code = New Global.System.Data.DataColumn("daste_check_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndaste_check_code)
            Me.columnbank_code = New Global.System.Data.DataColumn("bank_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbank_code)
            Me.columnbank_name = New Global.System.Data.DataColumn("bank_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbank_name)
            Me.columnacc_num = New Global.System.Data.DataColumn("acc_num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacc_num)
            Me.columnpaper_num = New Global.System.Data.DataColumn("paper_num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaper_num)
            Me.columnstatuss = New Global.System.Data.DataColumn("statuss", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatuss)
            Me.columnprice = New Global.System.Data.DataColumn("price", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprice)
            Me.columnbank_name.MaxLength = 255
            Me.columnacc_num.MaxLength = 255
            Me.columnstatuss.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newcheck_st_listRow() As check_st_listRow
            Return CType(Me.NewRow,check_st_listRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New check_st_listRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(check_st_listRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.check_st_listRowChangedEvent) Is Nothing) Then
                RaiseEvent check_st_listRowChanged(Me, New check_st_listRowChangeEvent(CType(e.Row,check_st_listRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.check_st_listRowChangingEvent) Is Nothing) Then
                RaiseEvent check_st_listRowChanging(Me, New check_st_listRowChangeEvent(CType(e.Row,check_st_listRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.check_st_listRowDeletedEvent) Is Nothing) Then
                RaiseEvent check_st_listRowDeleted(Me, New check_st_listRowChangeEvent(CType(e.Row,check_st_listRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.check_st_listRowDeletingEvent) Is Nothing) Then
                RaiseEvent check_st_listRowDeleting(Me, New check_st_listRowChangeEvent(CType(e.Row,check_st_listRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removecheck_st_listRow(ByVal row As check_st_listRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As cyvoro2 = New cyvoro2()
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
            attribute2.FixedValue = "check_st_listDataTable"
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
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class check_st_listRow
        Inherits Global.System.Data.DataRow
        
        Private tablecheck_st_list As check_st_listDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecheck_st_list = CType(Me.Table,check_st_listDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dase_check_list_num() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheck_st_list.dase_check_list_numColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dase_check_list_num' in table 'check_st_list' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheck_st_list.dase_check_list_numColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property daste_check_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheck_st_list.daste_check_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'daste_check_code' in table 'check_st_list' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheck_st_list.daste_check_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bank_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheck_st_list.bank_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bank_code' in table 'check_st_list' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheck_st_list.bank_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bank_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheck_st_list.bank_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bank_name' in table 'check_st_list' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheck_st_list.bank_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property acc_num() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheck_st_list.acc_numColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'acc_num' in table 'check_st_list' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheck_st_list.acc_numColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paper_num() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheck_st_list.paper_numColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paper_num' in table 'check_st_list' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheck_st_list.paper_numColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property statuss() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheck_st_list.statussColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'statuss' in table 'check_st_list' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheck_st_list.statussColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property price() As Double
            Get
                Try 
                    Return CType(Me(Me.tablecheck_st_list.priceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'price' in table 'check_st_list' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheck_st_list.priceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdase_check_list_numNull() As Boolean
            Return Me.IsNull(Me.tablecheck_st_list.dase_check_list_numColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdase_check_list_numNull()
            Me(Me.tablecheck_st_list.dase_check_list_numColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdaste_check_codeNull() As Boolean
            Return Me.IsNull(Me.tablecheck_st_list.daste_check_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdaste_check_codeNull()
            Me(Me.tablecheck_st_list.daste_check_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isbank_codeNull() As Boolean
            Return Me.IsNull(Me.tablecheck_st_list.bank_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setbank_codeNull()
            Me(Me.tablecheck_st_list.bank_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isbank_nameNull() As Boolean
            Return Me.IsNull(Me.tablecheck_st_list.bank_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setbank_nameNull()
            Me(Me.tablecheck_st_list.bank_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isacc_numNull() As Boolean
            Return Me.IsNull(Me.tablecheck_st_list.acc_numColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setacc_numNull()
            Me(Me.tablecheck_st_list.acc_numColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispaper_numNull() As Boolean
            Return Me.IsNull(Me.tablecheck_st_list.paper_numColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpaper_numNull()
            Me(Me.tablecheck_st_list.paper_numColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsstatussNull() As Boolean
            Return Me.IsNull(Me.tablecheck_st_list.statussColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetstatussNull()
            Me(Me.tablecheck_st_list.statussColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspriceNull() As Boolean
            Return Me.IsNull(Me.tablecheck_st_list.priceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpriceNull()
            Me(Me.tablecheck_st_list.priceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class check_st_listRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As check_st_listRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As check_st_listRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As check_st_listRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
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
    Partial Public Class gh_bankDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnradif As Global.System.Data.DataColumn
        
        Private columndatee As Global.System.Data.DataColumn
        
        Private columnbedehkar As Global.System.Data.DataColumn
        
        Private columnbestankar As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "gh_bank"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property radifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnradif
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dateeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bedehkarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbedehkar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bestankarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbestankar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As gh_bankRow
            Get
                Return CType(Me.Rows(index),gh_bankRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event gh_bankRowChanging As gh_bankRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event gh_bankRowChanged As gh_bankRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event gh_bankRowDeleting As gh_bankRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event gh_bankRowDeleted As gh_bankRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addgh_bankRow(ByVal row As gh_bankRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addgh_bankRow(ByVal radif As Integer, ByVal datee As String, ByVal bedehkar As Double, ByVal bestankar As Double) As gh_bankRow
            Dim rowgh_bankRow As gh_bankRow = CType(Me.NewRow,gh_bankRow)
            Dim columnValuesArray() As Object = New Object() {radif, datee, bedehkar, bestankar}
            rowgh_bankRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowgh_bankRow)
            Return rowgh_bankRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As gh_bankDataTable = CType(MyBase.Clone,gh_bankDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New gh_bankDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnradif = MyBase.Columns("radif")
            Me.columndatee = MyBase.Columns("datee")
            Me.columnbedehkar = MyBase.Columns("bedehkar")
            Me.columnbestankar = MyBase.Columns("bestankar")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnradif = New Global.System.Data.DataColumn("radif", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnradif)
            MyBase.Columns.Add(New Global.System.Data.DataColumn("num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            Me.columndatee = New Global.System.Data.DataColumn("datee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatee)
            MyBase.Columns.Add(New Global.System.Data.DataColumn("name", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("sharh", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            Me.columnbedehkar = New Global.System.Data.DataColumn("bedehkar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbedehkar)
            Me.columnbestankar = New Global.System.Data.DataColumn("bestankar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbestankar)
            MyBase.Columns.Add(New Global.System.Data.DataColumn("sandoq_num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("sandoq_name", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("sanad_numm", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("sanad_numm_variz", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("variz_type", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("tedad_rooz_dirkard_count", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            Me.columndatee.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newgh_bankRow() As gh_bankRow
            Return CType(Me.NewRow,gh_bankRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New gh_bankRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(gh_bankRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.gh_bankRowChangedEvent) Is Nothing) Then
                RaiseEvent gh_bankRowChanged(Me, New gh_bankRowChangeEvent(CType(e.Row,gh_bankRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.gh_bankRowChangingEvent) Is Nothing) Then
                RaiseEvent gh_bankRowChanging(Me, New gh_bankRowChangeEvent(CType(e.Row,gh_bankRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.gh_bankRowDeletedEvent) Is Nothing) Then
                RaiseEvent gh_bankRowDeleted(Me, New gh_bankRowChangeEvent(CType(e.Row,gh_bankRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.gh_bankRowDeletingEvent) Is Nothing) Then
                RaiseEvent gh_bankRowDeleting(Me, New gh_bankRowChangeEvent(CType(e.Row,gh_bankRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removegh_bankRow(ByVal row As gh_bankRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As cyvoro2 = New cyvoro2()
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
            attribute2.FixedValue = "gh_bankDataTable"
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
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class gh_bankRow
        Inherits Global.System.Data.DataRow
        
        Private tablegh_bank As gh_bankDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablegh_bank = CType(Me.Table,gh_bankDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property radif() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablegh_bank.radifColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'radif' in table 'gh_bank' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegh_bank.radifColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property datee() As String
            Get
                Try 
                    Return CType(Me(Me.tablegh_bank.dateeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datee' in table 'gh_bank' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegh_bank.dateeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bedehkar() As Double
            Get
                Try 
                    Return CType(Me(Me.tablegh_bank.bedehkarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bedehkar' in table 'gh_bank' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegh_bank.bedehkarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bestankar() As Double
            Get
                Try 
                    Return CType(Me(Me.tablegh_bank.bestankarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bestankar' in table 'gh_bank' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegh_bank.bestankarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsradifNull() As Boolean
            Return Me.IsNull(Me.tablegh_bank.radifColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetradifNull()
            Me(Me.tablegh_bank.radifColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdateeNull() As Boolean
            Return Me.IsNull(Me.tablegh_bank.dateeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdateeNull()
            Me(Me.tablegh_bank.dateeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsbedehkarNull() As Boolean
            Return Me.IsNull(Me.tablegh_bank.bedehkarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetbedehkarNull()
            Me(Me.tablegh_bank.bedehkarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsbestankarNull() As Boolean
            Return Me.IsNull(Me.tablegh_bank.bestankarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetbestankarNull()
            Me(Me.tablegh_bank.bestankarColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class gh_bankRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As gh_bankRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As gh_bankRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As gh_bankRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
