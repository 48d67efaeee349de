Partial Public Class _Wd_dbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LOG_ABBINDataTable
        Inherits Global.System.Data.TypedTableBase(Of LOG_ABBINRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LOG_ABBINRowChanged As LOG_ABBINRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LOG_ABBINRowDeleting As LOG_ABBINRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LOG_ABBINRowDeleted As LOG_ABBINRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddLOG_ABBINRow(ByVal row As LOG_ABBINRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddLOG_ABBINRow( _
                    ByVal LOG_KEY As String,  _
                    ByVal CONTEST_TIPO As Decimal,  _
                    ByVal CALL_USE As String,  _
                    ByVal LOG_NUM As Decimal,  _
                    ByVal LOG_YEAR As Decimal,  _
                    ByVal LOG_PROG As Decimal,  _
                    ByVal LOG_SM As String,  _
                    ByVal LOG_ABBIN_NUM As Decimal,  _
                    ByVal LOG_ABBIN As String,  _
                    ByVal LOG_USE As String,  _
                    ByVal LOG_ABB_KEY As String,  _
                    ByVal LOG_STAZ_SPEC As String) As LOG_ABBINRow
            Dim rowLOG_ABBINRow As LOG_ABBINRow = CType(Me.NewRow,LOG_ABBINRow)
            Dim columnValuesArray() As Object = New Object() {LOG_KEY, CONTEST_TIPO, CALL_USE, LOG_NUM, LOG_YEAR, LOG_PROG, LOG_SM, LOG_ABBIN_NUM, LOG_ABBIN, LOG_USE, LOG_ABB_KEY, LOG_STAZ_SPEC}
            rowLOG_ABBINRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLOG_ABBINRow)
            Return rowLOG_ABBINRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LOG_ABBINDataTable = CType(MyBase.Clone,LOG_ABBINDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LOG_ABBINDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLOG_KEY = MyBase.Columns("LOG_KEY")
            Me.columnCONTEST_TIPO = MyBase.Columns("CONTEST_TIPO")
            Me.columnCALL_USE = MyBase.Columns("CALL_USE")
            Me.columnLOG_NUM = MyBase.Columns("LOG_NUM")
            Me.columnLOG_YEAR = MyBase.Columns("LOG_YEAR")
            Me.columnLOG_PROG = MyBase.Columns("LOG_PROG")
            Me.columnLOG_SM = MyBase.Columns("LOG_SM")
            Me.columnLOG_ABBIN_NUM = MyBase.Columns("LOG_ABBIN_NUM")
            Me.columnLOG_ABBIN = MyBase.Columns("LOG_ABBIN")
            Me.columnLOG_USE = MyBase.Columns("LOG_USE")
            Me.columnLOG_ABB_KEY = MyBase.Columns("LOG_ABB_KEY")
            Me.columnLOG_STAZ_SPEC = MyBase.Columns("LOG_STAZ_SPEC")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLOG_KEY = New Global.System.Data.DataColumn("LOG_KEY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOG_KEY)
            Me.columnCONTEST_TIPO = New Global.System.Data.DataColumn("CONTEST_TIPO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONTEST_TIPO)
            Me.columnCALL_USE = New Global.System.Data.DataColumn("CALL_USE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCALL_USE)
            Me.columnLOG_NUM = New Global.System.Data.DataColumn("LOG_NUM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOG_NUM)
            Me.columnLOG_YEAR = New Global.System.Data.DataColumn("LOG_YEAR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOG_YEAR)
            Me.columnLOG_PROG = New Global.System.Data.DataColumn("LOG_PROG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOG_PROG)
            Me.columnLOG_SM = New Global.System.Data.DataColumn("LOG_SM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOG_SM)
            Me.columnLOG_ABBIN_NUM = New Global.System.Data.DataColumn("LOG_ABBIN_NUM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOG_ABBIN_NUM)
            Me.columnLOG_ABBIN = New Global.System.Data.DataColumn("LOG_ABBIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOG_ABBIN)
            Me.columnLOG_USE = New Global.System.Data.DataColumn("LOG_USE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOG_USE)
            Me.columnLOG_ABB_KEY = New Global.System.Data.DataColumn("LOG_ABB_KEY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOG_ABB_KEY)
            Me.columnLOG_STAZ_SPEC = New Global.System.Data.DataColumn("LOG_STAZ_SPEC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOG_STAZ_SPEC)
            Me.columnLOG_KEY.MaxLength = 5
            Me.columnCALL_USE.MaxLength = 15
            Me.columnLOG_SM.MaxLength = 2
            Me.columnLOG_ABBIN.MaxLength = 2
            Me.columnLOG_USE.MaxLength = 2
            Me.columnLOG_ABB_KEY.MaxLength = 5
            Me.columnLOG_STAZ_SPEC.MaxLength = 2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewLOG_ABBINRow() As LOG_ABBINRow
            Return CType(Me.NewRow,LOG_ABBINRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LOG_ABBINRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LOG_ABBINRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent LOG_ABBINRowChanged(Me, New LOG_ABBINRowChangeEvent(CType(e.Row,LOG_ABBINRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent LOG_ABBINRowChanging(Me, New LOG_ABBINRowChangeEvent(CType(e.Row,LOG_ABBINRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent LOG_ABBINRowDeleted(Me, New LOG_ABBINRowChangeEvent(CType(e.Row,LOG_ABBINRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent LOG_ABBINRowDeleting(Me, New LOG_ABBINRowChangeEvent(CType(e.Row,LOG_ABBINRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveLOG_ABBINRow(ByVal row As LOG_ABBINRow)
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
            attribute2.FixedValue = "LOG_ABBINDataTable"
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
    Partial Public Class LOG_WDDataTable
        Inherits Global.System.Data.TypedTableBase(Of LOG_WDRow)
        
        Private columnID_COL As Global.System.Data.DataColumn
        
        Private columnPROG_INV As Global.System.Data.DataColumn
        
        Private columnPROG_RIC As Global.System.Data.DataColumn
        
        Private columnCALL_COL As Global.System.Data.DataColumn
        
        Private columnNOME_OPER As Global.System.Data.DataColumn
        
        Private columnGEN_OPE As Global.System.Data.DataColumn
        
        Private columnCOUNTRY_COL As Global.System.Data.DataColumn
        
        Private columnDATA_COL As Global.System.Data.DataColumn
        
        Private columnTIME_COL As Global.System.Data.DataColumn
        
        Private columnCOL_ANN As Global.System.Data.DataColumn
        
        Private columnDATA_ANN As Global.System.Data.DataColumn
        
        Private columnANNO_LOG As Global.System.Data.DataColumn
        
        Private columnCALL_USER As Global.System.Data.DataColumn
        
        Private columnNAME_USER As Global.System.Data.DataColumn
        
        Private columnPROV_USER_SIG As Global.System.Data.DataColumn
        
        Private columnNUM_LOG As Global.System.Data.DataColumn
        
        Private columnDAT_TIM As Global.System.Data.DataColumn
        
        Private columnDAT_MOD As Global.System.Data.DataColumn
        
        Private columnCOD_MOD As Global.System.Data.DataColumn
        
        Private columnPOINT_COL As Global.System.Data.DataColumn
        
        Private columnNU_MOD As Global.System.Data.DataColumn
        
        Private columnCOLL_FT As Global.System.Data.DataColumn
        
        Private columnPREFIX_COL As Global.System.Data.DataColumn
        
        Private columnCLUB_COL As Global.System.Data.DataColumn
        
        Private columnUNIT_COL As Global.System.Data.DataColumn
        
        Private columnLOG_IMP_NUM As Global.System.Data.DataColumn
        
        Private columnGEN_USE As Global.System.Data.DataColumn
        
        Private columnSTROKE As Global.System.Data.DataColumn
        
        Private columnPREFIX_STROKE As Global.System.Data.DataColumn
        
        Private columnQSO_RST As Global.System.Data.DataColumn
        
        Private columnQSO_MODE As Global.System.Data.DataColumn
        
        Private columnQSO_BAND As Global.System.Data.DataColumn
        
        Private columnCQ_ZONE As Global.System.Data.DataColumn
        
        Private columnAT_CONT As Global.System.Data.DataColumn
        
        Private columnCONT_DESC As Global.System.Data.DataColumn
        
        Private columnAT_NOAT As Global.System.Data.DataColumn
        
        Private columnITU_ZON As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LOG_WD"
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
        Public ReadOnly Property ID_COLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_COL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PROG_INVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROG_INV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PROG_RICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROG_RIC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CALL_COLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCALL_COL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NOME_OPERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOME_OPER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GEN_OPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGEN_OPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COUNTRY_COLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOUNTRY_COL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DATA_COLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATA_COL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TIME_COLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIME_COL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COL_ANNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOL_ANN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DATA_ANNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATA_ANN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ANNO_LOGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnANNO_LOG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CALL_USERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCALL_USER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NAME_USERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME_USER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PROV_USER_SIGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROV_USER_SIG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NUM_LOGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUM_LOG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DAT_TIMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAT_TIM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DAT_MODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAT_MOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COD_MODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_MOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property POINT_COLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOINT_COL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NU_MODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNU_MOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COLL_FTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOLL_FT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PREFIX_COLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPREFIX_COL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CLUB_COLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLUB_COL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UNIT_COLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNIT_COL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LOG_IMP_NUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOG_IMP_NUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GEN_USEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGEN_USE
            End Get
        End Property
        
    End Class
    
End Class
