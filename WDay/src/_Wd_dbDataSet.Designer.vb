Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("_Wd_dbDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class _Wd_dbDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableAGG_STATUS As AGG_STATUSDataTable
    
    Private tableCODE_MOD As CODE_MODDataTable
    
    Private tableELENCO_FILE_HELP As ELENCO_FILE_HELPDataTable
    
    Private tableELENCO_FORM_SC As ELENCO_FORM_SCDataTable
    
    Private tableELENCO_LOG As ELENCO_LOGDataTable
    
    Private tableID_ABBIN As ID_ABBINDataTable
    
    Private tableKEY_HELP As KEY_HELPDataTable
    
    Private tableLOG_ABBIN As LOG_ABBINDataTable
    
    Private tableLOG_WD As LOG_WDDataTable
    
    Private tableOPER_MULTI As OPER_MULTIDataTable
    
    Private tableOPTION_PROG As OPTION_PROGDataTable
    
    Private tablePAGINE_HELP As PAGINE_HELPDataTable
    
    Private tablePOS_FORM As POS_FORMDataTable
    
    Private tableREG_USER As REG_USERDataTable
    
    Private tableSCORCIATOIE As SCORCIATOIEDataTable
    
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
            If (Not (ds.Tables("AGG_STATUS")) Is Nothing) Then
                MyBase.Tables.Add(New AGG_STATUSDataTable(ds.Tables("AGG_STATUS")))
            End If
            If (Not (ds.Tables("CODE_MOD")) Is Nothing) Then
                MyBase.Tables.Add(New CODE_MODDataTable(ds.Tables("CODE_MOD")))
            End If
            If (Not (ds.Tables("ELENCO_FILE_HELP")) Is Nothing) Then
                MyBase.Tables.Add(New ELENCO_FILE_HELPDataTable(ds.Tables("ELENCO_FILE_HELP")))
            End If
            If (Not (ds.Tables("ELENCO_FORM_SC")) Is Nothing) Then
                MyBase.Tables.Add(New ELENCO_FORM_SCDataTable(ds.Tables("ELENCO_FORM_SC")))
            End If
            If (Not (ds.Tables("ELENCO_LOG")) Is Nothing) Then
                MyBase.Tables.Add(New ELENCO_LOGDataTable(ds.Tables("ELENCO_LOG")))
            End If
            If (Not (ds.Tables("ID_ABBIN")) Is Nothing) Then
                MyBase.Tables.Add(New ID_ABBINDataTable(ds.Tables("ID_ABBIN")))
            End If
            If (Not (ds.Tables("KEY_HELP")) Is Nothing) Then
                MyBase.Tables.Add(New KEY_HELPDataTable(ds.Tables("KEY_HELP")))
            End If
            If (Not (ds.Tables("LOG_ABBIN")) Is Nothing) Then
                MyBase.Tables.Add(New LOG_ABBINDataTable(ds.Tables("LOG_ABBIN")))
            End If
            If (Not (ds.Tables("LOG_WD")) Is Nothing) Then
                MyBase.Tables.Add(New LOG_WDDataTable(ds.Tables("LOG_WD")))
            End If
            If (Not (ds.Tables("OPER_MULTI")) Is Nothing) Then
                MyBase.Tables.Add(New OPER_MULTIDataTable(ds.Tables("OPER_MULTI")))
            End If
            If (Not (ds.Tables("OPTION_PROG")) Is Nothing) Then
                MyBase.Tables.Add(New OPTION_PROGDataTable(ds.Tables("OPTION_PROG")))
            End If
            If (Not (ds.Tables("PAGINE_HELP")) Is Nothing) Then
                MyBase.Tables.Add(New PAGINE_HELPDataTable(ds.Tables("PAGINE_HELP")))
            End If
            If (Not (ds.Tables("POS_FORM")) Is Nothing) Then
                MyBase.Tables.Add(New POS_FORMDataTable(ds.Tables("POS_FORM")))
            End If
            If (Not (ds.Tables("REG_USER")) Is Nothing) Then
                MyBase.Tables.Add(New REG_USERDataTable(ds.Tables("REG_USER")))
            End If
            If (Not (ds.Tables("SCORCIATOIE")) Is Nothing) Then
                MyBase.Tables.Add(New SCORCIATOIEDataTable(ds.Tables("SCORCIATOIE")))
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
    Public ReadOnly Property AGG_STATUS() As AGG_STATUSDataTable
        Get
            Return Me.tableAGG_STATUS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CODE_MOD() As CODE_MODDataTable
        Get
            Return Me.tableCODE_MOD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ELENCO_FILE_HELP() As ELENCO_FILE_HELPDataTable
        Get
            Return Me.tableELENCO_FILE_HELP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ELENCO_FORM_SC() As ELENCO_FORM_SCDataTable
        Get
            Return Me.tableELENCO_FORM_SC
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ELENCO_LOG() As ELENCO_LOGDataTable
        Get
            Return Me.tableELENCO_LOG
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ID_ABBIN() As ID_ABBINDataTable
        Get
            Return Me.tableID_ABBIN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KEY_HELP() As KEY_HELPDataTable
        Get
            Return Me.tableKEY_HELP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LOG_ABBIN() As LOG_ABBINDataTable
        Get
            Return Me.tableLOG_ABBIN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LOG_WD() As LOG_WDDataTable
        Get
            Return Me.tableLOG_WD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OPER_MULTI() As OPER_MULTIDataTable
        Get
            Return Me.tableOPER_MULTI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OPTION_PROG() As OPTION_PROGDataTable
        Get
            Return Me.tableOPTION_PROG
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PAGINE_HELP() As PAGINE_HELPDataTable
        Get
            Return Me.tablePAGINE_HELP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property POS_FORM() As POS_FORMDataTable
        Get
            Return Me.tablePOS_FORM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property REG_USER() As REG_USERDataTable
        Get
            Return Me.tableREG_USER
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SCORCIATOIE() As SCORCIATOIEDataTable
        Get
            Return Me.tableSCORCIATOIE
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
        Dim cln As _Wd_dbDataSet = CType(MyBase.Clone,_Wd_dbDataSet)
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
            If (Not (ds.Tables("AGG_STATUS")) Is Nothing) Then
                MyBase.Tables.Add(New AGG_STATUSDataTable(ds.Tables("AGG_STATUS")))
            End If
            If (Not (ds.Tables("CODE_MOD")) Is Nothing) Then
                MyBase.Tables.Add(New CODE_MODDataTable(ds.Tables("CODE_MOD")))
            End If
            If (Not (ds.Tables("ELENCO_FILE_HELP")) Is Nothing) Then
                MyBase.Tables.Add(New ELENCO_FILE_HELPDataTable(ds.Tables("ELENCO_FILE_HELP")))
            End If
            If (Not (ds.Tables("ELENCO_FORM_SC")) Is Nothing) Then
                MyBase.Tables.Add(New ELENCO_FORM_SCDataTable(ds.Tables("ELENCO_FORM_SC")))
            End If
            If (Not (ds.Tables("ELENCO_LOG")) Is Nothing) Then
                MyBase.Tables.Add(New ELENCO_LOGDataTable(ds.Tables("ELENCO_LOG")))
            End If
            If (Not (ds.Tables("ID_ABBIN")) Is Nothing) Then
                MyBase.Tables.Add(New ID_ABBINDataTable(ds.Tables("ID_ABBIN")))
            End If
            If (Not (ds.Tables("KEY_HELP")) Is Nothing) Then
                MyBase.Tables.Add(New KEY_HELPDataTable(ds.Tables("KEY_HELP")))
            End If
            If (Not (ds.Tables("LOG_ABBIN")) Is Nothing) Then
                MyBase.Tables.Add(New LOG_ABBINDataTable(ds.Tables("LOG_ABBIN")))
            End If
            If (Not (ds.Tables("LOG_WD")) Is Nothing) Then
                MyBase.Tables.Add(New LOG_WDDataTable(ds.Tables("LOG_WD")))
            End If
            If (Not (ds.Tables("OPER_MULTI")) Is Nothing) Then
                MyBase.Tables.Add(New OPER_MULTIDataTable(ds.Tables("OPER_MULTI")))
            End If
            If (Not (ds.Tables("OPTION_PROG")) Is Nothing) Then
                MyBase.Tables.Add(New OPTION_PROGDataTable(ds.Tables("OPTION_PROG")))
            End If
            If (Not (ds.Tables("PAGINE_HELP")) Is Nothing) Then
                MyBase.Tables.Add(New PAGINE_HELPDataTable(ds.Tables("PAGINE_HELP")))
            End If
            If (Not (ds.Tables("POS_FORM")) Is Nothing) Then
                MyBase.Tables.Add(New POS_FORMDataTable(ds.Tables("POS_FORM")))
            End If
            If (Not (ds.Tables("REG_USER")) Is Nothing) Then
                MyBase.Tables.Add(New REG_USERDataTable(ds.Tables("REG_USER")))
            End If
            If (Not (ds.Tables("SCORCIATOIE")) Is Nothing) Then
                MyBase.Tables.Add(New SCORCIATOIEDataTable(ds.Tables("SCORCIATOIE")))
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
        Me.tableAGG_STATUS = CType(MyBase.Tables("AGG_STATUS"),AGG_STATUSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAGG_STATUS) Is Nothing) Then
                Me.tableAGG_STATUS.InitVars
            End If
        End If
        Me.tableCODE_MOD = CType(MyBase.Tables("CODE_MOD"),CODE_MODDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCODE_MOD) Is Nothing) Then
                Me.tableCODE_MOD.InitVars
            End If
        End If
        Me.tableELENCO_FILE_HELP = CType(MyBase.Tables("ELENCO_FILE_HELP"),ELENCO_FILE_HELPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableELENCO_FILE_HELP) Is Nothing) Then
                Me.tableELENCO_FILE_HELP.InitVars
            End If
        End If
        Me.tableELENCO_FORM_SC = CType(MyBase.Tables("ELENCO_FORM_SC"),ELENCO_FORM_SCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableELENCO_FORM_SC) Is Nothing) Then
                Me.tableELENCO_FORM_SC.InitVars
            End If
        End If
        Me.tableELENCO_LOG = CType(MyBase.Tables("ELENCO_LOG"),ELENCO_LOGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableELENCO_LOG) Is Nothing) Then
                Me.tableELENCO_LOG.InitVars
            End If
        End If
        Me.tableID_ABBIN = CType(MyBase.Tables("ID_ABBIN"),ID_ABBINDataTable)
        If (initTable = true) Then
            If (Not (Me.tableID_ABBIN) Is Nothing) Then
                Me.tableID_ABBIN.InitVars
            End If
        End If
        Me.tableKEY_HELP = CType(MyBase.Tables("KEY_HELP"),KEY_HELPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKEY_HELP) Is Nothing) Then
                Me.tableKEY_HELP.InitVars
            End If
        End If
        Me.tableLOG_ABBIN = CType(MyBase.Tables("LOG_ABBIN"),LOG_ABBINDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLOG_ABBIN) Is Nothing) Then
                Me.tableLOG_ABBIN.InitVars
            End If
        End If
        Me.tableLOG_WD = CType(MyBase.Tables("LOG_WD"),LOG_WDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLOG_WD) Is Nothing) Then
                Me.tableLOG_WD.InitVars
            End If
        End If
        Me.tableOPER_MULTI = CType(MyBase.Tables("OPER_MULTI"),OPER_MULTIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOPER_MULTI) Is Nothing) Then
                Me.tableOPER_MULTI.InitVars
            End If
        End If
        Me.tableOPTION_PROG = CType(MyBase.Tables("OPTION_PROG"),OPTION_PROGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOPTION_PROG) Is Nothing) Then
                Me.tableOPTION_PROG.InitVars
            End If
        End If
        Me.tablePAGINE_HELP = CType(MyBase.Tables("PAGINE_HELP"),PAGINE_HELPDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePAGINE_HELP) Is Nothing) Then
                Me.tablePAGINE_HELP.InitVars
            End If
        End If
        Me.tablePOS_FORM = CType(MyBase.Tables("POS_FORM"),POS_FORMDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePOS_FORM) Is Nothing) Then
                Me.tablePOS_FORM.InitVars
            End If
        End If
        Me.tableREG_USER = CType(MyBase.Tables("REG_USER"),REG_USERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableREG_USER) Is Nothing) Then
                Me.tableREG_USER.InitVars
            End If
        End If
        Me.tableSCORCIATOIE = CType(MyBase.Tables("SCORCIATOIE"),SCORCIATOIEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSCORCIATOIE) Is Nothing) Then
                Me.tableSCORCIATOIE.InitVars
            End If
        End If
    End Sub
    
End Class
