Option Strict Off
Option Explicit On

Partial Public Class _Wd_dbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ELENCO_FORM_SCDataTable
        Inherits Global.System.Data.TypedTableBase(Of ELENCO_FORM_SCRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ELENCO_FORM_SCRowChanged As ELENCO_FORM_SCRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ELENCO_FORM_SCRowDeleting As ELENCO_FORM_SCRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ELENCO_FORM_SCRowDeleted As ELENCO_FORM_SCRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddELENCO_FORM_SCRow(ByVal row As ELENCO_FORM_SCRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddELENCO_FORM_SCRow(ByVal FORM_NAME As String, ByVal FORM_NUM As Decimal) As ELENCO_FORM_SCRow
            Dim rowELENCO_FORM_SCRow As ELENCO_FORM_SCRow = CType(Me.NewRow,ELENCO_FORM_SCRow)
            Dim columnValuesArray() As Object = New Object() {FORM_NAME, FORM_NUM, Nothing}
            rowELENCO_FORM_SCRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowELENCO_FORM_SCRow)
            Return rowELENCO_FORM_SCRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByFORM_ID(ByVal FORM_ID As Integer) As ELENCO_FORM_SCRow
            Return CType(Me.Rows.Find(New Object() {FORM_ID}),ELENCO_FORM_SCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ELENCO_FORM_SCDataTable = CType(MyBase.Clone,ELENCO_FORM_SCDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ELENCO_FORM_SCDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnFORM_NAME = MyBase.Columns("FORM_NAME")
            Me.columnFORM_NUM = MyBase.Columns("FORM_NUM")
            Me.columnFORM_ID = MyBase.Columns("FORM_ID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnFORM_NAME = New Global.System.Data.DataColumn("FORM_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFORM_NAME)
            Me.columnFORM_NUM = New Global.System.Data.DataColumn("FORM_NUM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFORM_NUM)
            Me.columnFORM_ID = New Global.System.Data.DataColumn("FORM_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFORM_ID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnFORM_ID}, true))
            Me.columnFORM_NAME.MaxLength = 30
            Me.columnFORM_ID.AutoIncrement = true
            Me.columnFORM_ID.AutoIncrementSeed = -1
            Me.columnFORM_ID.AutoIncrementStep = -1
            Me.columnFORM_ID.AllowDBNull = false
            Me.columnFORM_ID.ReadOnly = true
            Me.columnFORM_ID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewELENCO_FORM_SCRow() As ELENCO_FORM_SCRow
            Return CType(Me.NewRow,ELENCO_FORM_SCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ELENCO_FORM_SCRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ELENCO_FORM_SCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ELENCO_FORM_SCRowChanged(Me, New ELENCO_FORM_SCRowChangeEvent(CType(e.Row,ELENCO_FORM_SCRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ELENCO_FORM_SCRowChanging(Me, New ELENCO_FORM_SCRowChangeEvent(CType(e.Row,ELENCO_FORM_SCRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ELENCO_FORM_SCRowDeleted(Me, New ELENCO_FORM_SCRowChangeEvent(CType(e.Row,ELENCO_FORM_SCRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ELENCO_FORM_SCRowDeleting(Me, New ELENCO_FORM_SCRowChangeEvent(CType(e.Row,ELENCO_FORM_SCRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveELENCO_FORM_SCRow(ByVal row As ELENCO_FORM_SCRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As _Wd_dbDataSet = New _Wd_dbDataSet()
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
            attribute2.FixedValue = "ELENCO_FORM_SCDataTable"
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
    Partial Public Class ELENCO_LOGDataTable
        Inherits Global.System.Data.TypedTableBase(Of ELENCO_LOGRow)
        
        Private columnLOG_NUM As Global.System.Data.DataColumn
        
        Private columnCALL_LOG As Global.System.Data.DataColumn
        
        Private columnOPER_LOG As Global.System.Data.DataColumn
        
        Private columnYEAR_LOG As Global.System.Data.DataColumn
        
        Private columnTIPO_CONTEST As Global.System.Data.DataColumn
        
        Private columnPROG_LOG As Global.System.Data.DataColumn
        
        Private columnCART_LOG As Global.System.Data.DataColumn
        
        Private columnAT_NAT_LOG As Global.System.Data.DataColumn
        
        Private columnKEY_LOG As Global.System.Data.DataColumn
        
        Private columnABBIN_LOG As Global.System.Data.DataColumn
        
        Private columnNUM_ABBIN_LOG As Global.System.Data.DataColumn
        
        Private columnLOG_SIN_MUL As Global.System.Data.DataColumn
        
        Private columnNAME_LOG As Global.System.Data.DataColumn
        
        Private columnLOG_USE As Global.System.Data.DataColumn
        
        Private columnLOG_ANNUL As Global.System.Data.DataColumn
        
        Private columnLOG_CODE_DT As Global.System.Data.DataColumn
        
        Private columnPV_RES_SIG As Global.System.Data.DataColumn
        
        Private columnPV_RTX_SIG As Global.System.Data.DataColumn
        
        Private columnREG_RES_SIG As Global.System.Data.DataColumn
        
        Private columnREG_RTX_SIG As Global.System.Data.DataColumn
        
        Private columnCOUNTRY_RES As Global.System.Data.DataColumn
        
        Private columnCOUNTRY_RTX As Global.System.Data.DataColumn
        
        Private columnPREFIX_RES As Global.System.Data.DataColumn
        
        Private columnPREFIX_RTX As Global.System.Data.DataColumn
        
        Private columnLOG_STROKE As Global.System.Data.DataColumn
        
        Private columnLOG_WD_YL_HUN As Global.System.Data.DataColumn
        
        Private columnABBIN_KEY As Global.System.Data.DataColumn
        
        Private columnSCORE As Global.System.Data.DataColumn
        
        Private columnPREF_LOG As Global.System.Data.DataColumn
        
        Private columnCLUB_LOG As Global.System.Data.DataColumn
        
        Private columnUNIT_LOG As Global.System.Data.DataColumn
        
        Private columnSTA_SP_AWC As Global.System.Data.DataColumn
        
        Private columnTIPO_LOG As Global.System.Data.DataColumn
        
        Private columnID_LOG As Global.System.Data.DataColumn
        
        Private columnCALL_MAN_SSP As Global.System.Data.DataColumn
        
        Private columnOPER_MAN_SSP As Global.System.Data.DataColumn
        
        Private columnCALL_M1 As Global.System.Data.DataColumn
        
        Private columnOPER_M1 As Global.System.Data.DataColumn
        
        Private columnCALL_M2 As Global.System.Data.DataColumn
        
        Private columnOPER_M2 As Global.System.Data.DataColumn
        
        Private columnITA_EST As Global.System.Data.DataColumn
        
        Private columnSEND_LOG As Global.System.Data.DataColumn
        
        Private columnNUM_SEND As Global.System.Data.DataColumn
        
        Private columnCHL As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ELENCO_LOG"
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
        Public ReadOnly Property LOG_NUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOG_NUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CALL_LOGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCALL_LOG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OPER_LOGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPER_LOG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YEAR_LOGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYEAR_LOG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TIPO_CONTESTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIPO_CONTEST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PROG_LOGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROG_LOG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CART_LOGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCART_LOG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AT_NAT_LOGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAT_NAT_LOG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KEY_LOGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKEY_LOG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ABBIN_LOGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnABBIN_LOG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NUM_ABBIN_LOGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUM_ABBIN_LOG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LOG_SIN_MULColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOG_SIN_MUL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NAME_LOGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME_LOG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LOG_USEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOG_USE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LOG_ANNULColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOG_ANNUL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LOG_CODE_DTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOG_CODE_DT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PV_RES_SIGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPV_RES_SIG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PV_RTX_SIGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPV_RTX_SIG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property REG_RES_SIGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREG_RES_SIG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property REG_RTX_SIGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREG_RTX_SIG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COUNTRY_RESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOUNTRY_RES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COUNTRY_RTXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOUNTRY_RTX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PREFIX_RESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPREFIX_RES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PREFIX_RTXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPREFIX_RTX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LOG_STROKEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOG_STROKE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LOG_WD_YL_HUNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOG_WD_YL_HUN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ABBIN_KEYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnABBIN_KEY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SCOREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSCORE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PREF_LOGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPREF_LOG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CLUB_LOGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLUB_LOG
            End Get
        End Property
        
    End Class
    
End Class
