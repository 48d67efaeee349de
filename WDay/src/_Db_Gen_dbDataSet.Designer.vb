'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("_Db_Gen_dbDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class _Db_Gen_dbDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableAGG_DB As AGG_DBDataTable
    
    Private tableAGG_STATUS As AGG_STATUSDataTable
    
    Private tableAGGIORN_STRING As AGGIORN_STRINGDataTable
    
    Private tableCODE_MOD As CODE_MODDataTable
    
    Private tableCONTEST_DATE As CONTEST_DATEDataTable
    
    Private tableCOUNTRY As COUNTRYDataTable
    
    Private tableDIR_GEN As DIR_GENDataTable
    
    Private tableEMAIL_INDIR As EMAIL_INDIRDataTable
    
    Private tableGENERAL_OPTION As GENERAL_OPTIONDataTable
    
    Private tableIMPOSTAZIONI As IMPOSTAZIONIDataTable
    
    Private tableNOMI_OPER As NOMI_OPERDataTable
    
    Private tablePROV_ITA As PROV_ITADataTable
    
    Private tableWEB_ADDRESS As WEB_ADDRESSDataTable
    
    Private tableGEST_PUNTI As GEST_PUNTIDataTable
    
    Private tableAT_CONTINENT As AT_CONTINENTDataTable
    
    Private tableADDRESS_WEB As ADDRESS_WEBDataTable
    
    Private tableWEB_ADDRESS_1 As WEB_ADDRESS_1DataTable
    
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
            If (Not (ds.Tables("AGG_DB")) Is Nothing) Then
                MyBase.Tables.Add(New AGG_DBDataTable(ds.Tables("AGG_DB")))
            End If
            If (Not (ds.Tables("AGG_STATUS")) Is Nothing) Then
                MyBase.Tables.Add(New AGG_STATUSDataTable(ds.Tables("AGG_STATUS")))
            End If
            If (Not (ds.Tables("AGGIORN_STRING")) Is Nothing) Then
                MyBase.Tables.Add(New AGGIORN_STRINGDataTable(ds.Tables("AGGIORN_STRING")))
            End If
            If (Not (ds.Tables("CODE_MOD")) Is Nothing) Then
                MyBase.Tables.Add(New CODE_MODDataTable(ds.Tables("CODE_MOD")))
            End If
            If (Not (ds.Tables("CONTEST_DATE")) Is Nothing) Then
                MyBase.Tables.Add(New CONTEST_DATEDataTable(ds.Tables("CONTEST_DATE")))
            End If
            If (Not (ds.Tables("COUNTRY")) Is Nothing) Then
                MyBase.Tables.Add(New COUNTRYDataTable(ds.Tables("COUNTRY")))
            End If
            If (Not (ds.Tables("DIR_GEN")) Is Nothing) Then
                MyBase.Tables.Add(New DIR_GENDataTable(ds.Tables("DIR_GEN")))
            End If
            If (Not (ds.Tables("EMAIL_INDIR")) Is Nothing) Then
                MyBase.Tables.Add(New EMAIL_INDIRDataTable(ds.Tables("EMAIL_INDIR")))
            End If
            If (Not (ds.Tables("GENERAL_OPTION")) Is Nothing) Then
                MyBase.Tables.Add(New GENERAL_OPTIONDataTable(ds.Tables("GENERAL_OPTION")))
            End If
            If (Not (ds.Tables("IMPOSTAZIONI")) Is Nothing) Then
                MyBase.Tables.Add(New IMPOSTAZIONIDataTable(ds.Tables("IMPOSTAZIONI")))
            End If
            If (Not (ds.Tables("NOMI_OPER")) Is Nothing) Then
                MyBase.Tables.Add(New NOMI_OPERDataTable(ds.Tables("NOMI_OPER")))
            End If
            If (Not (ds.Tables("PROV_ITA")) Is Nothing) Then
                MyBase.Tables.Add(New PROV_ITADataTable(ds.Tables("PROV_ITA")))
            End If
            If (Not (ds.Tables("WEB_ADDRESS")) Is Nothing) Then
                MyBase.Tables.Add(New WEB_ADDRESSDataTable(ds.Tables("WEB_ADDRESS")))
            End If
            If (Not (ds.Tables("GEST_PUNTI")) Is Nothing) Then
                MyBase.Tables.Add(New GEST_PUNTIDataTable(ds.Tables("GEST_PUNTI")))
            End If
            If (Not (ds.Tables("AT_CONTINENT")) Is Nothing) Then
                MyBase.Tables.Add(New AT_CONTINENTDataTable(ds.Tables("AT_CONTINENT")))
            End If
            If (Not (ds.Tables("ADDRESS_WEB")) Is Nothing) Then
                MyBase.Tables.Add(New ADDRESS_WEBDataTable(ds.Tables("ADDRESS_WEB")))
            End If
            If (Not (ds.Tables("WEB_ADDRESS_1")) Is Nothing) Then
                MyBase.Tables.Add(New WEB_ADDRESS_1DataTable(ds.Tables("WEB_ADDRESS_1")))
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
    Public ReadOnly Property AGG_DB() As AGG_DBDataTable
        Get
            Return Me.tableAGG_DB
        End Get
    End Property
    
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
    Public ReadOnly Property AGGIORN_STRING() As AGGIORN_STRINGDataTable
        Get
            Return Me.tableAGGIORN_STRING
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
    Public ReadOnly Property CONTEST_DATE() As CONTEST_DATEDataTable
        Get
            Return Me.tableCONTEST_DATE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property COUNTRY() As COUNTRYDataTable
        Get
            Return Me.tableCOUNTRY
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DIR_GEN() As DIR_GENDataTable
        Get
            Return Me.tableDIR_GEN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EMAIL_INDIR() As EMAIL_INDIRDataTable
        Get
            Return Me.tableEMAIL_INDIR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GENERAL_OPTION() As GENERAL_OPTIONDataTable
        Get
            Return Me.tableGENERAL_OPTION
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IMPOSTAZIONI() As IMPOSTAZIONIDataTable
        Get
            Return Me.tableIMPOSTAZIONI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NOMI_OPER() As NOMI_OPERDataTable
        Get
            Return Me.tableNOMI_OPER
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PROV_ITA() As PROV_ITADataTable
        Get
            Return Me.tablePROV_ITA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WEB_ADDRESS() As WEB_ADDRESSDataTable
        Get
            Return Me.tableWEB_ADDRESS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GEST_PUNTI() As GEST_PUNTIDataTable
        Get
            Return Me.tableGEST_PUNTI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AT_CONTINENT() As AT_CONTINENTDataTable
        Get
            Return Me.tableAT_CONTINENT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ADDRESS_WEB() As ADDRESS_WEBDataTable
        Get
            Return Me.tableADDRESS_WEB
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WEB_ADDRESS_1() As WEB_ADDRESS_1DataTable
        Get
            Return Me.tableWEB_ADDRESS_1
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
        Dim cln As _Db_Gen_dbDataSet = CType(MyBase.Clone,_Db_Gen_dbDataSet)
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
            If (Not (ds.Tables("AGG_DB")) Is Nothing) Then
                MyBase.Tables.Add(New AGG_DBDataTable(ds.Tables("AGG_DB")))
            End If
            If (Not (ds.Tables("AGG_STATUS")) Is Nothing) Then
                MyBase.Tables.Add(New AGG_STATUSDataTable(ds.Tables("AGG_STATUS")))
            End If
            If (Not (ds.Tables("AGGIORN_STRING")) Is Nothing) Then
                MyBase.Tables.Add(New AGGIORN_STRINGDataTable(ds.Tables("AGGIORN_STRING")))
            End If
            If (Not (ds.Tables("CODE_MOD")) Is Nothing) Then
                MyBase.Tables.Add(New CODE_MODDataTable(ds.Tables("CODE_MOD")))
            End If
            If (Not (ds.Tables("CONTEST_DATE")) Is Nothing) Then
                MyBase.Tables.Add(New CONTEST_DATEDataTable(ds.Tables("CONTEST_DATE")))
            End If
            If (Not (ds.Tables("COUNTRY")) Is Nothing) Then
                MyBase.Tables.Add(New COUNTRYDataTable(ds.Tables("COUNTRY")))
            End If
            If (Not (ds.Tables("DIR_GEN")) Is Nothing) Then
                MyBase.Tables.Add(New DIR_GENDataTable(ds.Tables("DIR_GEN")))
            End If
            If (Not (ds.Tables("EMAIL_INDIR")) Is Nothing) Then
                MyBase.Tables.Add(New EMAIL_INDIRDataTable(ds.Tables("EMAIL_INDIR")))
            End If
            If (Not (ds.Tables("GENERAL_OPTION")) Is Nothing) Then
                MyBase.Tables.Add(New GENERAL_OPTIONDataTable(ds.Tables("GENERAL_OPTION")))
            End If
            If (Not (ds.Tables("IMPOSTAZIONI")) Is Nothing) Then
                MyBase.Tables.Add(New IMPOSTAZIONIDataTable(ds.Tables("IMPOSTAZIONI")))
            End If
            If (Not (ds.Tables("NOMI_OPER")) Is Nothing) Then
                MyBase.Tables.Add(New NOMI_OPERDataTable(ds.Tables("NOMI_OPER")))
            End If
            If (Not (ds.Tables("PROV_ITA")) Is Nothing) Then
                MyBase.Tables.Add(New PROV_ITADataTable(ds.Tables("PROV_ITA")))
            End If
            If (Not (ds.Tables("WEB_ADDRESS")) Is Nothing) Then
                MyBase.Tables.Add(New WEB_ADDRESSDataTable(ds.Tables("WEB_ADDRESS")))
            End If
            If (Not (ds.Tables("GEST_PUNTI")) Is Nothing) Then
                MyBase.Tables.Add(New GEST_PUNTIDataTable(ds.Tables("GEST_PUNTI")))
            End If
            If (Not (ds.Tables("AT_CONTINENT")) Is Nothing) Then
                MyBase.Tables.Add(New AT_CONTINENTDataTable(ds.Tables("AT_CONTINENT")))
            End If
            If (Not (ds.Tables("ADDRESS_WEB")) Is Nothing) Then
                MyBase.Tables.Add(New ADDRESS_WEBDataTable(ds.Tables("ADDRESS_WEB")))
            End If
            If (Not (ds.Tables("WEB_ADDRESS_1")) Is Nothing) Then
                MyBase.Tables.Add(New WEB_ADDRESS_1DataTable(ds.Tables("WEB_ADDRESS_1")))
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
    
End Class
