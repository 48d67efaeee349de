Option Strict Off
Option Explicit On

Partial Public Class _Db_Gen_dbDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class COUNTRYDataTable
        Inherits Global.System.Data.TypedTableBase(Of COUNTRYRow)
        
        Private columnPREFIX As Global.System.Data.DataColumn
        
        Private columnCOUNTRY_NAME As Global.System.Data.DataColumn
        
        Private columnAT_NUM As Global.System.Data.DataColumn
        
        Private columnPREF_DEL As Global.System.Data.DataColumn
        
        Private columnCONT_AT As Global.System.Data.DataColumn
        
        Private columnDESC_CON As Global.System.Data.DataColumn
        
        Private columnZONE_CQ As Global.System.Data.DataColumn
        
        Private columnOM_PREFIX As Global.System.Data.DataColumn
        
        Private columnCQ_ZON_DEF As Global.System.Data.DataColumn
        
        Private columnITU_ZONE As Global.System.Data.DataColumn
        
        Private columnITU_DEF As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "COUNTRY"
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
        Public ReadOnly Property PREFIXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPREFIX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COUNTRY_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOUNTRY_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AT_NUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAT_NUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PREF_DELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPREF_DEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CONT_ATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONT_AT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DESC_CONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESC_CON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZONE_CQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZONE_CQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OM_PREFIXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOM_PREFIX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CQ_ZON_DEFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCQ_ZON_DEF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ITU_ZONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITU_ZONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ITU_DEFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITU_DEF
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As COUNTRYRow
            Get
                Return CType(Me.Rows(index),COUNTRYRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event COUNTRYRowChanging As COUNTRYRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event COUNTRYRowChanged As COUNTRYRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event COUNTRYRowDeleting As COUNTRYRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event COUNTRYRowDeleted As COUNTRYRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddCOUNTRYRow(ByVal row As COUNTRYRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddCOUNTRYRow(ByVal PREFIX As Decimal, ByVal COUNTRY_NAME As String, ByVal AT_NUM As Decimal, ByVal PREF_DEL As String, ByVal CONT_AT As String, ByVal DESC_CON As String, ByVal ZONE_CQ As String, ByVal OM_PREFIX As String, ByVal CQ_ZON_DEF As String, ByVal ITU_ZONE As String, ByVal ITU_DEF As String) As COUNTRYRow
            Dim rowCOUNTRYRow As COUNTRYRow = CType(Me.NewRow,COUNTRYRow)
            Dim columnValuesArray() As Object = New Object() {PREFIX, COUNTRY_NAME, AT_NUM, PREF_DEL, CONT_AT, DESC_CON, ZONE_CQ, OM_PREFIX, CQ_ZON_DEF, ITU_ZONE, ITU_DEF}
            rowCOUNTRYRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCOUNTRYRow)
            Return rowCOUNTRYRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByPREFIX(ByVal PREFIX As Decimal) As COUNTRYRow
            Return CType(Me.Rows.Find(New Object() {PREFIX}),COUNTRYRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As COUNTRYDataTable = CType(MyBase.Clone,COUNTRYDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New COUNTRYDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPREFIX = MyBase.Columns("PREFIX")
            Me.columnCOUNTRY_NAME = MyBase.Columns("COUNTRY_NAME")
            Me.columnAT_NUM = MyBase.Columns("AT_NUM")
            Me.columnPREF_DEL = MyBase.Columns("PREF_DEL")
            Me.columnCONT_AT = MyBase.Columns("CONT_AT")
            Me.columnDESC_CON = MyBase.Columns("DESC_CON")
            Me.columnZONE_CQ = MyBase.Columns("ZONE_CQ")
            Me.columnOM_PREFIX = MyBase.Columns("OM_PREFIX")
            Me.columnCQ_ZON_DEF = MyBase.Columns("CQ_ZON_DEF")
            Me.columnITU_ZONE = MyBase.Columns("ITU_ZONE")
            Me.columnITU_DEF = MyBase.Columns("ITU_DEF")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPREFIX = New Global.System.Data.DataColumn("PREFIX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPREFIX)
            Me.columnCOUNTRY_NAME = New Global.System.Data.DataColumn("COUNTRY_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOUNTRY_NAME)
            Me.columnAT_NUM = New Global.System.Data.DataColumn("AT_NUM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAT_NUM)
            Me.columnPREF_DEL = New Global.System.Data.DataColumn("PREF_DEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPREF_DEL)
            Me.columnCONT_AT = New Global.System.Data.DataColumn("CONT_AT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONT_AT)
            Me.columnDESC_CON = New Global.System.Data.DataColumn("DESC_CON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_CON)
            Me.columnZONE_CQ = New Global.System.Data.DataColumn("ZONE_CQ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZONE_CQ)
            Me.columnOM_PREFIX = New Global.System.Data.DataColumn("OM_PREFIX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOM_PREFIX)
            Me.columnCQ_ZON_DEF = New Global.System.Data.DataColumn("CQ_ZON_DEF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCQ_ZON_DEF)
            Me.columnITU_ZONE = New Global.System.Data.DataColumn("ITU_ZONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITU_ZONE)
            Me.columnITU_DEF = New Global.System.Data.DataColumn("ITU_DEF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITU_DEF)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPREFIX}, true))
            Me.columnPREFIX.AllowDBNull = false
            Me.columnPREFIX.Unique = true
            Me.columnCOUNTRY_NAME.MaxLength = 100
            Me.columnPREF_DEL.MaxLength = 2
            Me.columnCONT_AT.MaxLength = 25
            Me.columnDESC_CON.MaxLength = 30
            Me.columnZONE_CQ.MaxLength = 30
            Me.columnOM_PREFIX.MaxLength = 100
            Me.columnCQ_ZON_DEF.MaxLength = 5
            Me.columnITU_ZONE.MaxLength = 50
            Me.columnITU_DEF.MaxLength = 5
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCOUNTRYRow() As COUNTRYRow
            Return CType(Me.NewRow,COUNTRYRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New COUNTRYRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(COUNTRYRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent COUNTRYRowChanged(Me, New COUNTRYRowChangeEvent(CType(e.Row,COUNTRYRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent COUNTRYRowChanging(Me, New COUNTRYRowChangeEvent(CType(e.Row,COUNTRYRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent COUNTRYRowDeleted(Me, New COUNTRYRowChangeEvent(CType(e.Row,COUNTRYRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent COUNTRYRowDeleting(Me, New COUNTRYRowChangeEvent(CType(e.Row,COUNTRYRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveCOUNTRYRow(ByVal row As COUNTRYRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As _Db_Gen_dbDataSet = New _Db_Gen_dbDataSet()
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
            attribute2.FixedValue = "COUNTRYDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DIR_GENDataTable
        Inherits Global.System.Data.TypedTableBase(Of DIR_GENRow)
        
        Private columnCALL As Global.System.Data.DataColumn
        
        Private columnCLUB As Global.System.Data.DataColumn
        
        Private columnPREFIX As Global.System.Data.DataColumn
        
        Private columnUNIT As Global.System.Data.DataColumn
        
        Private columnOPER As Global.System.Data.DataColumn
        
        Private columnM_F As Global.System.Data.DataColumn
        
        Private columnCAP_RES As Global.System.Data.DataColumn
        
        Private columnPROV_RES_SIG As Global.System.Data.DataColumn
        
        Private columnREG_RES_SIG As Global.System.Data.DataColumn
        
        Private columnCOUNTRY_RES As Global.System.Data.DataColumn
        
        Private columnCAP_RTX_NAZ As Global.System.Data.DataColumn
        
        Private columnPROV_RTX_SIG_NAZ As Global.System.Data.DataColumn
        
        Private columnREG_RTX_SIG_NAZ As Global.System.Data.DataColumn
        
        Private columnCOUNTRY_RTX_NAZ As Global.System.Data.DataColumn
        
        Private columnCAP_RTX_ITA As Global.System.Data.DataColumn
        
        Private columnPROV_RTX_SIG_IT As Global.System.Data.DataColumn
        
        Private columnREG_RTX_SIG_IT As Global.System.Data.DataColumn
        
        Private columnCOUNTRY_RTX_IT As Global.System.Data.DataColumn
        
        Private columnCAP_RTX_WD As Global.System.Data.DataColumn
        
        Private columnPROV_RTX_SIG_WD As Global.System.Data.DataColumn
        
        Private columnREG_RTX_SIG_WD As Global.System.Data.DataColumn
        
        Private columnCOUNTRY_RTX_WD As Global.System.Data.DataColumn
        
        Private columnCAP_RTX_AWC As Global.System.Data.DataColumn
        
        Private columnPROV_RTX_SIG_AWC As Global.System.Data.DataColumn
        
        Private columnREG_RTX_SIG_AWC As Global.System.Data.DataColumn
        
        Private columnCOUNTRY_RTX_AWC As Global.System.Data.DataColumn
        
        Private columnITA_ESTERO As Global.System.Data.DataColumn
        
        Private columnABIL_NAZ As Global.System.Data.DataColumn
        
        Private columnABIL_ITA As Global.System.Data.DataColumn
        
        Private columnABIL_WD As Global.System.Data.DataColumn
        
        Private columnABIL_AWC As Global.System.Data.DataColumn
        
        Private columnABIL_SOSPESA As Global.System.Data.DataColumn
        
        Private columnAT_NOAT As Global.System.Data.DataColumn
        
        Private columnE_MAIL_1 As Global.System.Data.DataColumn
        
        Private columnE_MAIL_2 As Global.System.Data.DataColumn
        
        Private columnSTAZ_ONOR As Global.System.Data.DataColumn
        
        Private columnPRIMI_20_NAZ As Global.System.Data.DataColumn
        
        Private columnPRIMI_20_ITA As Global.System.Data.DataColumn
        
        Private columnANNO_VAL As Global.System.Data.DataColumn
        
        Private columnID_DIR As Global.System.Data.DataColumn
        
        Private columnCQ_ZONE As Global.System.Data.DataColumn
        
        Private columnAT_CONT As Global.System.Data.DataColumn
        
        Private columnCONT_DESC As Global.System.Data.DataColumn
        
        Private columnPREF_RTX_NAZ As Global.System.Data.DataColumn
        
        Private columnPREF_RTX_ITA As Global.System.Data.DataColumn
        
        Private columnPREF_RTX_WD As Global.System.Data.DataColumn
        
        Private columnPREF_RTX_AWC As Global.System.Data.DataColumn
        
        Private columnITU_ZON As Global.System.Data.DataColumn
        
        Private columnYEAR_OLD As Global.System.Data.DataColumn
        
    End Class
    
End Class
