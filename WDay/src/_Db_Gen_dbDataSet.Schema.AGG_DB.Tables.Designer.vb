Option Strict Off
Option Explicit On

Partial Public Class _Db_Gen_dbDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAGG_DB = CType(MyBase.Tables("AGG_DB"),AGG_DBDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAGG_DB) Is Nothing) Then
                Me.tableAGG_DB.InitVars
            End If
        End If
        Me.tableAGG_STATUS = CType(MyBase.Tables("AGG_STATUS"),AGG_STATUSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAGG_STATUS) Is Nothing) Then
                Me.tableAGG_STATUS.InitVars
            End If
        End If
        Me.tableAGGIORN_STRING = CType(MyBase.Tables("AGGIORN_STRING"),AGGIORN_STRINGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAGGIORN_STRING) Is Nothing) Then
                Me.tableAGGIORN_STRING.InitVars
            End If
        End If
        Me.tableCODE_MOD = CType(MyBase.Tables("CODE_MOD"),CODE_MODDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCODE_MOD) Is Nothing) Then
                Me.tableCODE_MOD.InitVars
            End If
        End If
        Me.tableCONTEST_DATE = CType(MyBase.Tables("CONTEST_DATE"),CONTEST_DATEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCONTEST_DATE) Is Nothing) Then
                Me.tableCONTEST_DATE.InitVars
            End If
        End If
        Me.tableCOUNTRY = CType(MyBase.Tables("COUNTRY"),COUNTRYDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCOUNTRY) Is Nothing) Then
                Me.tableCOUNTRY.InitVars
            End If
        End If
        Me.tableDIR_GEN = CType(MyBase.Tables("DIR_GEN"),DIR_GENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDIR_GEN) Is Nothing) Then
                Me.tableDIR_GEN.InitVars
            End If
        End If
        Me.tableEMAIL_INDIR = CType(MyBase.Tables("EMAIL_INDIR"),EMAIL_INDIRDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEMAIL_INDIR) Is Nothing) Then
                Me.tableEMAIL_INDIR.InitVars
            End If
        End If
        Me.tableGENERAL_OPTION = CType(MyBase.Tables("GENERAL_OPTION"),GENERAL_OPTIONDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGENERAL_OPTION) Is Nothing) Then
                Me.tableGENERAL_OPTION.InitVars
            End If
        End If
        Me.tableIMPOSTAZIONI = CType(MyBase.Tables("IMPOSTAZIONI"),IMPOSTAZIONIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIMPOSTAZIONI) Is Nothing) Then
                Me.tableIMPOSTAZIONI.InitVars
            End If
        End If
        Me.tableNOMI_OPER = CType(MyBase.Tables("NOMI_OPER"),NOMI_OPERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNOMI_OPER) Is Nothing) Then
                Me.tableNOMI_OPER.InitVars
            End If
        End If
        Me.tablePROV_ITA = CType(MyBase.Tables("PROV_ITA"),PROV_ITADataTable)
        If (initTable = true) Then
            If (Not (Me.tablePROV_ITA) Is Nothing) Then
                Me.tablePROV_ITA.InitVars
            End If
        End If
        Me.tableWEB_ADDRESS = CType(MyBase.Tables("WEB_ADDRESS"),WEB_ADDRESSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWEB_ADDRESS) Is Nothing) Then
                Me.tableWEB_ADDRESS.InitVars
            End If
        End If
        Me.tableGEST_PUNTI = CType(MyBase.Tables("GEST_PUNTI"),GEST_PUNTIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGEST_PUNTI) Is Nothing) Then
                Me.tableGEST_PUNTI.InitVars
            End If
        End If
        Me.tableAT_CONTINENT = CType(MyBase.Tables("AT_CONTINENT"),AT_CONTINENTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAT_CONTINENT) Is Nothing) Then
                Me.tableAT_CONTINENT.InitVars
            End If
        End If
        Me.tableADDRESS_WEB = CType(MyBase.Tables("ADDRESS_WEB"),ADDRESS_WEBDataTable)
        If (initTable = true) Then
            If (Not (Me.tableADDRESS_WEB) Is Nothing) Then
                Me.tableADDRESS_WEB.InitVars
            End If
        End If
        Me.tableWEB_ADDRESS_1 = CType(MyBase.Tables("WEB_ADDRESS_1"),WEB_ADDRESS_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableWEB_ADDRESS_1) Is Nothing) Then
                Me.tableWEB_ADDRESS_1.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "_Db_Gen_dbDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/_Db_Gen_dbDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAGG_DB = New AGG_DBDataTable()
        MyBase.Tables.Add(Me.tableAGG_DB)
        Me.tableAGG_STATUS = New AGG_STATUSDataTable()
        MyBase.Tables.Add(Me.tableAGG_STATUS)
        Me.tableAGGIORN_STRING = New AGGIORN_STRINGDataTable()
        MyBase.Tables.Add(Me.tableAGGIORN_STRING)
        Me.tableCODE_MOD = New CODE_MODDataTable()
        MyBase.Tables.Add(Me.tableCODE_MOD)
        Me.tableCONTEST_DATE = New CONTEST_DATEDataTable()
        MyBase.Tables.Add(Me.tableCONTEST_DATE)
        Me.tableCOUNTRY = New COUNTRYDataTable()
        MyBase.Tables.Add(Me.tableCOUNTRY)
        Me.tableDIR_GEN = New DIR_GENDataTable()
        MyBase.Tables.Add(Me.tableDIR_GEN)
        Me.tableEMAIL_INDIR = New EMAIL_INDIRDataTable()
        MyBase.Tables.Add(Me.tableEMAIL_INDIR)
        Me.tableGENERAL_OPTION = New GENERAL_OPTIONDataTable()
        MyBase.Tables.Add(Me.tableGENERAL_OPTION)
        Me.tableIMPOSTAZIONI = New IMPOSTAZIONIDataTable()
        MyBase.Tables.Add(Me.tableIMPOSTAZIONI)
        Me.tableNOMI_OPER = New NOMI_OPERDataTable()
        MyBase.Tables.Add(Me.tableNOMI_OPER)
        Me.tablePROV_ITA = New PROV_ITADataTable()
        MyBase.Tables.Add(Me.tablePROV_ITA)
        Me.tableWEB_ADDRESS = New WEB_ADDRESSDataTable()
        MyBase.Tables.Add(Me.tableWEB_ADDRESS)
        Me.tableGEST_PUNTI = New GEST_PUNTIDataTable()
        MyBase.Tables.Add(Me.tableGEST_PUNTI)
        Me.tableAT_CONTINENT = New AT_CONTINENTDataTable()
        MyBase.Tables.Add(Me.tableAT_CONTINENT)
        Me.tableADDRESS_WEB = New ADDRESS_WEBDataTable()
        MyBase.Tables.Add(Me.tableADDRESS_WEB)
        Me.tableWEB_ADDRESS_1 = New WEB_ADDRESS_1DataTable()
        MyBase.Tables.Add(Me.tableWEB_ADDRESS_1)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAGG_DB() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAGG_STATUS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAGGIORN_STRING() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCODE_MOD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCONTEST_DATE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCOUNTRY() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDIR_GEN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEMAIL_INDIR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGENERAL_OPTION() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeIMPOSTAZIONI() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeNOMI_OPER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePROV_ITA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeWEB_ADDRESS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGEST_PUNTI() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAT_CONTINENT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeADDRESS_WEB() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeWEB_ADDRESS_1() As Boolean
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
        Dim ds As _Db_Gen_dbDataSet = New _Db_Gen_dbDataSet()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AGG_DBDataTable
        Inherits Global.System.Data.TypedTableBase(Of AGG_DBRow)
        
        Private columnDB_AGG_NUM As Global.System.Data.DataColumn
        
        Private columnDB_AGG_CODE As Global.System.Data.DataColumn
        
        Private columnDB_AGG_DESC As Global.System.Data.DataColumn
        
        Private columnDB_AGG_DATE_COD As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AGG_DB"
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
        Public ReadOnly Property DB_AGG_NUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDB_AGG_NUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DB_AGG_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDB_AGG_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DB_AGG_DESCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDB_AGG_DESC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DB_AGG_DATE_CODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDB_AGG_DATE_COD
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AGG_DBRow
            Get
                Return CType(Me.Rows(index),AGG_DBRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AGG_DBRowChanging As AGG_DBRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AGG_DBRowChanged As AGG_DBRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AGG_DBRowDeleting As AGG_DBRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AGG_DBRowDeleted As AGG_DBRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAGG_DBRow(ByVal row As AGG_DBRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAGG_DBRow(ByVal DB_AGG_NUM As Decimal, ByVal DB_AGG_CODE As Decimal, ByVal DB_AGG_DESC As String, ByVal DB_AGG_DATE_COD As Decimal) As AGG_DBRow
            Dim rowAGG_DBRow As AGG_DBRow = CType(Me.NewRow,AGG_DBRow)
            Dim columnValuesArray() As Object = New Object() {DB_AGG_NUM, DB_AGG_CODE, DB_AGG_DESC, DB_AGG_DATE_COD}
            rowAGG_DBRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAGG_DBRow)
            Return rowAGG_DBRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AGG_DBDataTable = CType(MyBase.Clone,AGG_DBDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AGG_DBDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDB_AGG_NUM = MyBase.Columns("DB_AGG_NUM")
            Me.columnDB_AGG_CODE = MyBase.Columns("DB_AGG_CODE")
            Me.columnDB_AGG_DESC = MyBase.Columns("DB_AGG_DESC")
            Me.columnDB_AGG_DATE_COD = MyBase.Columns("DB_AGG_DATE_COD")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDB_AGG_NUM = New Global.System.Data.DataColumn("DB_AGG_NUM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDB_AGG_NUM)
            Me.columnDB_AGG_CODE = New Global.System.Data.DataColumn("DB_AGG_CODE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDB_AGG_CODE)
            Me.columnDB_AGG_DESC = New Global.System.Data.DataColumn("DB_AGG_DESC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDB_AGG_DESC)
            Me.columnDB_AGG_DATE_COD = New Global.System.Data.DataColumn("DB_AGG_DATE_COD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDB_AGG_DATE_COD)
            Me.columnDB_AGG_DESC.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAGG_DBRow() As AGG_DBRow
            Return CType(Me.NewRow,AGG_DBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AGG_DBRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AGG_DBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AGG_DBRowChanged(Me, New AGG_DBRowChangeEvent(CType(e.Row,AGG_DBRow), e.Action))
        End Sub
        
    End Class
    
End Class
