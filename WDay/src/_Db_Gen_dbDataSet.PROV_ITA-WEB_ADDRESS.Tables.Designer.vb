Option Strict Off
Option Explicit On

Partial Public Class _Db_Gen_dbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PROV_ITADataTable
        Inherits Global.System.Data.TypedTableBase(Of PROV_ITARow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddPROV_ITARow(ByVal PROV_SIG As String, ByVal PROV_NAM As String, ByVal REG_SIG As String, ByVal REG_NAM As String, ByVal PROV_AT_NUM As Decimal, ByVal COUNTRY As String, ByVal PREFIX As Decimal, ByVal PROV_AW As String, ByVal PROV_COLL As String, ByVal PROV_COLL_NUM As Decimal, ByVal REG_AW As String, ByVal REG_COL_ As String, ByVal REG_COL_NUM As Decimal) As PROV_ITARow
            Dim rowPROV_ITARow As PROV_ITARow = CType(Me.NewRow,PROV_ITARow)
            Dim columnValuesArray() As Object = New Object() {PROV_SIG, PROV_NAM, REG_SIG, REG_NAM, PROV_AT_NUM, COUNTRY, PREFIX, PROV_AW, PROV_COLL, PROV_COLL_NUM, REG_AW, REG_COL_, REG_COL_NUM}
            rowPROV_ITARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPROV_ITARow)
            Return rowPROV_ITARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PROV_ITADataTable = CType(MyBase.Clone,PROV_ITADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PROV_ITADataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPROV_SIG = MyBase.Columns("PROV_SIG")
            Me.columnPROV_NAM = MyBase.Columns("PROV_NAM")
            Me.columnREG_SIG = MyBase.Columns("REG_SIG")
            Me.columnREG_NAM = MyBase.Columns("REG_NAM")
            Me.columnPROV_AT_NUM = MyBase.Columns("PROV_AT_NUM")
            Me.columnCOUNTRY = MyBase.Columns("COUNTRY")
            Me.columnPREFIX = MyBase.Columns("PREFIX")
            Me.columnPROV_AW = MyBase.Columns("PROV_AW")
            Me.columnPROV_COLL = MyBase.Columns("PROV_COLL")
            Me.columnPROV_COLL_NUM = MyBase.Columns("PROV_COLL_NUM")
            Me.columnREG_AW = MyBase.Columns("REG_AW")
            Me.columnREG_COL_ = MyBase.Columns("REG_COL ")
            Me.columnREG_COL_NUM = MyBase.Columns("REG_COL_NUM")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPROV_SIG = New Global.System.Data.DataColumn("PROV_SIG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROV_SIG)
            Me.columnPROV_NAM = New Global.System.Data.DataColumn("PROV_NAM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROV_NAM)
            Me.columnREG_SIG = New Global.System.Data.DataColumn("REG_SIG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREG_SIG)
            Me.columnREG_NAM = New Global.System.Data.DataColumn("REG_NAM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREG_NAM)
            Me.columnPROV_AT_NUM = New Global.System.Data.DataColumn("PROV_AT_NUM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROV_AT_NUM)
            Me.columnCOUNTRY = New Global.System.Data.DataColumn("COUNTRY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOUNTRY)
            Me.columnPREFIX = New Global.System.Data.DataColumn("PREFIX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPREFIX)
            Me.columnPROV_AW = New Global.System.Data.DataColumn("PROV_AW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROV_AW)
            Me.columnPROV_COLL = New Global.System.Data.DataColumn("PROV_COLL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROV_COLL)
            Me.columnPROV_COLL_NUM = New Global.System.Data.DataColumn("PROV_COLL_NUM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROV_COLL_NUM)
            Me.columnREG_AW = New Global.System.Data.DataColumn("REG_AW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREG_AW)
            Me.columnREG_COL_ = New Global.System.Data.DataColumn("REG_COL ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREG_COL_)
            Me.columnREG_COL_NUM = New Global.System.Data.DataColumn("REG_COL_NUM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREG_COL_NUM)
            Me.columnPROV_SIG.MaxLength = 3
            Me.columnPROV_NAM.MaxLength = 50
            Me.columnREG_SIG.MaxLength = 4
            Me.columnREG_NAM.MaxLength = 50
            Me.columnCOUNTRY.MaxLength = 60
            Me.columnPROV_AW.MaxLength = 2
            Me.columnPROV_COLL.MaxLength = 2
            Me.columnREG_AW.MaxLength = 2
            Me.columnREG_COL_.MaxLength = 2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewPROV_ITARow() As PROV_ITARow
            Return CType(Me.NewRow,PROV_ITARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PROV_ITARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PROV_ITARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PROV_ITARowChanged(Me, New PROV_ITARowChangeEvent(CType(e.Row,PROV_ITARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PROV_ITARowChanging(Me, New PROV_ITARowChangeEvent(CType(e.Row,PROV_ITARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PROV_ITARowDeleted(Me, New PROV_ITARowChangeEvent(CType(e.Row,PROV_ITARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PROV_ITARowDeleting(Me, New PROV_ITARowChangeEvent(CType(e.Row,PROV_ITARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovePROV_ITARow(ByVal row As PROV_ITARow)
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
            attribute2.FixedValue = "PROV_ITADataTable"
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
    Partial Public Class WEB_ADDRESSDataTable
        Inherits Global.System.Data.TypedTableBase(Of WEB_ADDRESSRow)
        
        Private columnSEND_LOG_NAZ As Global.System.Data.DataColumn
        
        Private columnSEND_LOG_ITA As Global.System.Data.DataColumn
        
        Private columnSEND_LOG_WD As Global.System.Data.DataColumn
        
        Private columnSEND_LOG_AWC As Global.System.Data.DataColumn
        
        Private columnREGOL_NAZ As Global.System.Data.DataColumn
        
        Private columnREGOL_ITA As Global.System.Data.DataColumn
        
        Private columnREGOL_WD As Global.System.Data.DataColumn
        
        Private columnREGOL_AWC As Global.System.Data.DataColumn
        
        Private columnAGG_NAZ As Global.System.Data.DataColumn
        
        Private columnAGG_ITA As Global.System.Data.DataColumn
        
        Private columnAGG_WD As Global.System.Data.DataColumn
        
        Private columnAGG_AWC As Global.System.Data.DataColumn
        
        Private columnAGG_GEN As Global.System.Data.DataColumn
        
        Private columnDLOAD_NAZ As Global.System.Data.DataColumn
        
        Private columnDLOAD_ITA As Global.System.Data.DataColumn
        
        Private columnDLOAD_WD As Global.System.Data.DataColumn
        
        Private columnDLOAD_AWC As Global.System.Data.DataColumn
        
        Private columnSITO_JALVALIX As Global.System.Data.DataColumn
        
        Private columnSITO_ATHQ_IT As Global.System.Data.DataColumn
        
        Private columnSITO_ATHQ_ORG As Global.System.Data.DataColumn
        
        Private columnSITO_CM_NAZ As Global.System.Data.DataColumn
        
        Private columnSITO_CM_ITA As Global.System.Data.DataColumn
        
        Private columnSITO_CM_WD As Global.System.Data.DataColumn
        
        Private columnSITO_CM_AWC As Global.System.Data.DataColumn
        
        Private columnWEB_ADD_00 As Global.System.Data.DataColumn
        
        Private columnWEB_ADD_01 As Global.System.Data.DataColumn
        
        Private columnWEB_ADD_02 As Global.System.Data.DataColumn
        
        Private columnWEB_ADD_03 As Global.System.Data.DataColumn
        
        Private columnWEB_ADD_04 As Global.System.Data.DataColumn
        
        Private columnWEB_ADD_05 As Global.System.Data.DataColumn
        
        Private columnAGG_DBASE As Global.System.Data.DataColumn
        
        Private columnAGG_SOFT As Global.System.Data.DataColumn
        
        Private columnDLOAD_GEN As Global.System.Data.DataColumn
        
        Private columnAGG_SOFT_WD As Global.System.Data.DataColumn
        
        Private columnAGG_SOFT_AWC As Global.System.Data.DataColumn
        
        Private columnDESC_LOG_NAZ As Global.System.Data.DataColumn
        
        Private columnDESC_LOG_ITA As Global.System.Data.DataColumn
        
        Private columnDESC_LOG_WD As Global.System.Data.DataColumn
        
        Private columnDESC_LOG_AWC As Global.System.Data.DataColumn
        
        Private columnREGOL_GEN As Global.System.Data.DataColumn
        
        Private columnDESC_REG_GEN As Global.System.Data.DataColumn
        
        Private columnDESC_REG_NAZ As Global.System.Data.DataColumn
        
        Private columnDESC_REG_ITA As Global.System.Data.DataColumn
        
        Private columnDESC_REG_WD As Global.System.Data.DataColumn
        
        Private columnDESC_REG_AWC As Global.System.Data.DataColumn
        
        Private columnDESC_AGG_NAZ As Global.System.Data.DataColumn
        
        Private columnDESC_AGG_ITA As Global.System.Data.DataColumn
        
        Private columnDESC_AGG_WD As Global.System.Data.DataColumn
        
        Private columnDESC_AGG_AWC As Global.System.Data.DataColumn
        
        Private columnDESC_AGG_GEN As Global.System.Data.DataColumn
        
        Private columnDESC_DLOAD_NAZ As Global.System.Data.DataColumn
        
        Private columnDESC_DLOAD_ITA As Global.System.Data.DataColumn
        
        Private columnDESC_DLOAD_WD As Global.System.Data.DataColumn
        
        Private columnDESC_DLOAD_AWC As Global.System.Data.DataColumn
        
        Private columnDESC_SITO_JALVALIX As Global.System.Data.DataColumn
        
        Private columnDESC_SITO_ATHQ_IT As Global.System.Data.DataColumn
        
        Private columnDESC_SITO_ATHQ_ORG As Global.System.Data.DataColumn
        
        Private columnSITO_FACEBOOK As Global.System.Data.DataColumn
        
        Private columnDESC_SITO_FACEBOOK As Global.System.Data.DataColumn
        
        Private columnDESC_SITO_CM_NAZ As Global.System.Data.DataColumn
        
        Private columnDESC_SITO_CM_ITA As Global.System.Data.DataColumn
        
        Private columnDESC_SITO_CM_WD As Global.System.Data.DataColumn
        
        Private columnDESC_SITO_CM_AWC As Global.System.Data.DataColumn
        
        Private columnDESC_WEB_ADD_00 As Global.System.Data.DataColumn
        
        Private columnDESC_WEB_ADD_01 As Global.System.Data.DataColumn
        
        Private columnDESC_WEB_ADD_02 As Global.System.Data.DataColumn
        
        Private columnDESC_WEB_ADD_03 As Global.System.Data.DataColumn
        
        Private columnDESC_WEB_ADD_04 As Global.System.Data.DataColumn
        
        Private columnDESC_WEB_ADD_05 As Global.System.Data.DataColumn
        
        Private columnWEB_ADD_06 As Global.System.Data.DataColumn
        
        Private columnDESC_WEB_ADD_06 As Global.System.Data.DataColumn
        
        Private columnWEB_ADD_07 As Global.System.Data.DataColumn
        
        Private columnDESC_WEB_ADD_07 As Global.System.Data.DataColumn
        
        Private columnWEB_ADD_08 As Global.System.Data.DataColumn
        
        Private columnDESC_WEB_ADD_08 As Global.System.Data.DataColumn
        
        Private columnWEB_ADD_09 As Global.System.Data.DataColumn
        
        Private columnDESC_WEB_ADD_09 As Global.System.Data.DataColumn
        
        Private columnDESC_AGG_DBASE As Global.System.Data.DataColumn
        
        Private columnDESC_AGG_SOFT As Global.System.Data.DataColumn
        
        Private columnDESC_DLOAD_GEN As Global.System.Data.DataColumn
        
        Private columnAGG_SOFT_NAZ As Global.System.Data.DataColumn
        
        Private columnDESC_AGG_SOFT_NAZ As Global.System.Data.DataColumn
        
        Private columnAGG_SOFT_ITA As Global.System.Data.DataColumn
        
        Private columnDESC_AGG_SOFT_ITA As Global.System.Data.DataColumn
        
        Private columnDESC_AGG_SOFT_WD As Global.System.Data.DataColumn
        
        Private columnDESC_AGG_SOFT_AWC As Global.System.Data.DataColumn
        
        Private columnSEL_LANG As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "WEB_ADDRESS"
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
        Public ReadOnly Property SEND_LOG_NAZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEND_LOG_NAZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SEND_LOG_ITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEND_LOG_ITA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SEND_LOG_WDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEND_LOG_WD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SEND_LOG_AWCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEND_LOG_AWC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property REGOL_NAZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREGOL_NAZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property REGOL_ITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREGOL_ITA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property REGOL_WDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREGOL_WD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property REGOL_AWCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREGOL_AWC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AGG_NAZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGG_NAZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AGG_ITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGG_ITA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AGG_WDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGG_WD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AGG_AWCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGG_AWC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AGG_GENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGG_GEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DLOAD_NAZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLOAD_NAZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DLOAD_ITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLOAD_ITA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DLOAD_WDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLOAD_WD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DLOAD_AWCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLOAD_AWC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SITO_JALVALIXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSITO_JALVALIX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SITO_ATHQ_ITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSITO_ATHQ_IT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SITO_ATHQ_ORGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSITO_ATHQ_ORG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SITO_CM_NAZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSITO_CM_NAZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SITO_CM_ITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSITO_CM_ITA
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event WEB_ADDRESSRowChanging As WEB_ADDRESSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event WEB_ADDRESSRowChanged As WEB_ADDRESSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event WEB_ADDRESSRowDeleting As WEB_ADDRESSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event WEB_ADDRESSRowDeleted As WEB_ADDRESSRowChangeEventHandler
        
    End Class
    
End Class
