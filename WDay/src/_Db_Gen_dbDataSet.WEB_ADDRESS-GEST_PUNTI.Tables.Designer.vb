Partial Public Class _Db_Gen_dbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class WEB_ADDRESSDataTable
        Inherits Global.System.Data.TypedTableBase(Of WEB_ADDRESSRow)
        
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
            attribute2.FixedValue = "WEB_ADDRESSDataTable"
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
    Partial Public Class GEST_PUNTIDataTable
        Inherits Global.System.Data.TypedTableBase(Of GEST_PUNTIRow)
        
        Private columnTYPE_CONT As Global.System.Data.DataColumn
        
        Private columnPU_PV_RTX As Global.System.Data.DataColumn
        
        Private columnPU_PV_EXT As Global.System.Data.DataColumn
        
        Private columnPU_AW_PROV As Global.System.Data.DataColumn
        
        Private columnPU_AW_REG As Global.System.Data.DataColumn
        
        Private columnPU_COUNTRY_NEW As Global.System.Data.DataColumn
        
        Private columnPU_20_NAZ As Global.System.Data.DataColumn
        
        Private columnPU_20_ITA As Global.System.Data.DataColumn
        
        Private columnCOL_AW_PV_NUM As Global.System.Data.DataColumn
        
        Private columnCOL_AW_RE_NUM As Global.System.Data.DataColumn
        
        Private columnPU_PV_NEW As Global.System.Data.DataColumn
        
        Private columnPU_COUNTRY_RTX As Global.System.Data.DataColumn
        
        Private columnPU_COUNTRY_EXT As Global.System.Data.DataColumn
        
        Private columnANNO As Global.System.Data.DataColumn
        
        Private columnPU_AWC_NEW_COUNTRY As Global.System.Data.DataColumn
        
        Private columnPU_AWC_STAZ_SPEC As Global.System.Data.DataColumn
        
        Private columnPU_AWC_QSO_F As Global.System.Data.DataColumn
        
        Private columnPU_AWC_QSO_D As Global.System.Data.DataColumn
        
        Private columnPU_AWC_QSO_C As Global.System.Data.DataColumn
        
        Private columnPU_WD_HL As Global.System.Data.DataColumn
        
        Private columnPU_WD_HH As Global.System.Data.DataColumn
        
        Private columnPU_WD_LH As Global.System.Data.DataColumn
        
        Private columnPU_WD_LL As Global.System.Data.DataColumn
        
        Private columnPU_WD_NEW_COUNTRY As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GEST_PUNTI"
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
        Public ReadOnly Property TYPE_CONTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTYPE_CONT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PU_PV_RTXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPU_PV_RTX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PU_PV_EXTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPU_PV_EXT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PU_AW_PROVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPU_AW_PROV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PU_AW_REGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPU_AW_REG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PU_COUNTRY_NEWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPU_COUNTRY_NEW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PU_20_NAZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPU_20_NAZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PU_20_ITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPU_20_ITA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COL_AW_PV_NUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOL_AW_PV_NUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COL_AW_RE_NUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOL_AW_RE_NUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PU_PV_NEWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPU_PV_NEW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PU_COUNTRY_RTXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPU_COUNTRY_RTX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PU_COUNTRY_EXTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPU_COUNTRY_EXT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ANNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnANNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PU_AWC_NEW_COUNTRYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPU_AWC_NEW_COUNTRY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PU_AWC_STAZ_SPECColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPU_AWC_STAZ_SPEC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PU_AWC_QSO_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPU_AWC_QSO_F
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PU_AWC_QSO_DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPU_AWC_QSO_D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PU_AWC_QSO_CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPU_AWC_QSO_C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PU_WD_HLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPU_WD_HL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PU_WD_HHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPU_WD_HH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PU_WD_LHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPU_WD_LH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PU_WD_LLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPU_WD_LL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PU_WD_NEW_COUNTRYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPU_WD_NEW_COUNTRY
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As GEST_PUNTIRow
            Get
                Return CType(Me.Rows(index),GEST_PUNTIRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GEST_PUNTIRowChanging As GEST_PUNTIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GEST_PUNTIRowChanged As GEST_PUNTIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GEST_PUNTIRowDeleting As GEST_PUNTIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GEST_PUNTIRowDeleted As GEST_PUNTIRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddGEST_PUNTIRow(ByVal row As GEST_PUNTIRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGEST_PUNTIRow( _
                    ByVal TYPE_CONT As Decimal,  _
                    ByVal PU_PV_RTX As Decimal,  _
                    ByVal PU_PV_EXT As Decimal,  _
                    ByVal PU_AW_PROV As Decimal,  _
                    ByVal PU_AW_REG As Decimal,  _
                    ByVal PU_COUNTRY_NEW As Decimal,  _
                    ByVal PU_20_NAZ As Decimal,  _
                    ByVal PU_20_ITA As Decimal,  _
                    ByVal COL_AW_PV_NUM As Decimal,  _
                    ByVal COL_AW_RE_NUM As Decimal,  _
                    ByVal PU_PV_NEW As Decimal,  _
                    ByVal PU_COUNTRY_RTX As Decimal,  _
                    ByVal PU_COUNTRY_EXT As Decimal,  _
                    ByVal ANNO As Decimal,  _
                    ByVal PU_AWC_NEW_COUNTRY As Decimal,  _
                    ByVal PU_AWC_STAZ_SPEC As Decimal,  _
                    ByVal PU_AWC_QSO_F As Decimal,  _
                    ByVal PU_AWC_QSO_D As Decimal,  _
                    ByVal PU_AWC_QSO_C As Decimal,  _
                    ByVal PU_WD_HL As Decimal,  _
                    ByVal PU_WD_HH As Decimal,  _
                    ByVal PU_WD_LH As Decimal,  _
                    ByVal PU_WD_LL As Decimal,  _
                    ByVal PU_WD_NEW_COUNTRY As Decimal) As GEST_PUNTIRow
            Dim rowGEST_PUNTIRow As GEST_PUNTIRow = CType(Me.NewRow,GEST_PUNTIRow)
            Dim columnValuesArray() As Object = New Object() {TYPE_CONT, PU_PV_RTX, PU_PV_EXT, PU_AW_PROV, PU_AW_REG, PU_COUNTRY_NEW, PU_20_NAZ, PU_20_ITA, COL_AW_PV_NUM, COL_AW_RE_NUM, PU_PV_NEW, PU_COUNTRY_RTX, PU_COUNTRY_EXT, ANNO, PU_AWC_NEW_COUNTRY, PU_AWC_STAZ_SPEC, PU_AWC_QSO_F, PU_AWC_QSO_D, PU_AWC_QSO_C, PU_WD_HL, PU_WD_HH, PU_WD_LH, PU_WD_LL, PU_WD_NEW_COUNTRY}
            rowGEST_PUNTIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGEST_PUNTIRow)
            Return rowGEST_PUNTIRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GEST_PUNTIDataTable = CType(MyBase.Clone,GEST_PUNTIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GEST_PUNTIDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTYPE_CONT = MyBase.Columns("TYPE_CONT")
            Me.columnPU_PV_RTX = MyBase.Columns("PU_PV_RTX")
            Me.columnPU_PV_EXT = MyBase.Columns("PU_PV_EXT")
            Me.columnPU_AW_PROV = MyBase.Columns("PU_AW_PROV")
            Me.columnPU_AW_REG = MyBase.Columns("PU_AW_REG")
            Me.columnPU_COUNTRY_NEW = MyBase.Columns("PU_COUNTRY_NEW")
            Me.columnPU_20_NAZ = MyBase.Columns("PU_20_NAZ")
            Me.columnPU_20_ITA = MyBase.Columns("PU_20_ITA")
            Me.columnCOL_AW_PV_NUM = MyBase.Columns("COL_AW_PV_NUM")
            Me.columnCOL_AW_RE_NUM = MyBase.Columns("COL_AW_RE_NUM")
            Me.columnPU_PV_NEW = MyBase.Columns("PU_PV_NEW")
            Me.columnPU_COUNTRY_RTX = MyBase.Columns("PU_COUNTRY_RTX")
            Me.columnPU_COUNTRY_EXT = MyBase.Columns("PU_COUNTRY_EXT")
            Me.columnANNO = MyBase.Columns("ANNO")
            Me.columnPU_AWC_NEW_COUNTRY = MyBase.Columns("PU_AWC_NEW_COUNTRY")
            Me.columnPU_AWC_STAZ_SPEC = MyBase.Columns("PU_AWC_STAZ_SPEC")
            Me.columnPU_AWC_QSO_F = MyBase.Columns("PU_AWC_QSO_F")
            Me.columnPU_AWC_QSO_D = MyBase.Columns("PU_AWC_QSO_D")
            Me.columnPU_AWC_QSO_C = MyBase.Columns("PU_AWC_QSO_C")
            Me.columnPU_WD_HL = MyBase.Columns("PU_WD_HL")
            Me.columnPU_WD_HH = MyBase.Columns("PU_WD_HH")
            Me.columnPU_WD_LH = MyBase.Columns("PU_WD_LH")
            Me.columnPU_WD_LL = MyBase.Columns("PU_WD_LL")
            Me.columnPU_WD_NEW_COUNTRY = MyBase.Columns("PU_WD_NEW_COUNTRY")
        End Sub
        
    End Class
    
End Class
