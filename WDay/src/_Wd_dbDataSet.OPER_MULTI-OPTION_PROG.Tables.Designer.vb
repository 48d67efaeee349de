Option Strict Off
Option Explicit On

Partial Public Class _Wd_dbDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class OPER_MULTIDataTable
        Inherits Global.System.Data.TypedTableBase(Of OPER_MULTIRow)
        
        Private columnNUM_LOG As Global.System.Data.DataColumn
        
        Private columnANNO_LOG As Global.System.Data.DataColumn
        
        Private columnTYPE_LOG As Global.System.Data.DataColumn
        
        Private columnCALL_LOG As Global.System.Data.DataColumn
        
        Private columnOPER_LOG As Global.System.Data.DataColumn
        
        Private columnCALL_M1 As Global.System.Data.DataColumn
        
        Private columnOPER_M1 As Global.System.Data.DataColumn
        
        Private columnMF_M1 As Global.System.Data.DataColumn
        
        Private columnPROV_RES_M1 As Global.System.Data.DataColumn
        
        Private columnCOUNTRY_RES_M1 As Global.System.Data.DataColumn
        
        Private columnCALL_M2 As Global.System.Data.DataColumn
        
        Private columnOPER_M2 As Global.System.Data.DataColumn
        
        Private columnMF_M2 As Global.System.Data.DataColumn
        
        Private columnPROV_RES_M2 As Global.System.Data.DataColumn
        
        Private columnCOUNTRY_M2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "OPER_MULTI"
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
        Public ReadOnly Property NUM_LOGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUM_LOG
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
        Public ReadOnly Property TYPE_LOGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTYPE_LOG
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
        Public ReadOnly Property CALL_M1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCALL_M1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OPER_M1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPER_M1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MF_M1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMF_M1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PROV_RES_M1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROV_RES_M1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COUNTRY_RES_M1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOUNTRY_RES_M1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CALL_M2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCALL_M2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OPER_M2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPER_M2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MF_M2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMF_M2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PROV_RES_M2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROV_RES_M2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COUNTRY_M2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOUNTRY_M2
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As OPER_MULTIRow
            Get
                Return CType(Me.Rows(index),OPER_MULTIRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event OPER_MULTIRowChanging As OPER_MULTIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event OPER_MULTIRowChanged As OPER_MULTIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event OPER_MULTIRowDeleting As OPER_MULTIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event OPER_MULTIRowDeleted As OPER_MULTIRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddOPER_MULTIRow(ByVal row As OPER_MULTIRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddOPER_MULTIRow(ByVal NUM_LOG As Decimal, ByVal ANNO_LOG As Decimal, ByVal TYPE_LOG As Decimal, ByVal CALL_LOG As String, ByVal OPER_LOG As String, ByVal CALL_M1 As String, ByVal OPER_M1 As String, ByVal MF_M1 As String, ByVal PROV_RES_M1 As String, ByVal COUNTRY_RES_M1 As String, ByVal CALL_M2 As String, ByVal OPER_M2 As String, ByVal MF_M2 As String, ByVal PROV_RES_M2 As String, ByVal COUNTRY_M2 As String) As OPER_MULTIRow
            Dim rowOPER_MULTIRow As OPER_MULTIRow = CType(Me.NewRow,OPER_MULTIRow)
            Dim columnValuesArray() As Object = New Object() {NUM_LOG, ANNO_LOG, TYPE_LOG, CALL_LOG, OPER_LOG, CALL_M1, OPER_M1, MF_M1, PROV_RES_M1, COUNTRY_RES_M1, CALL_M2, OPER_M2, MF_M2, PROV_RES_M2, COUNTRY_M2}
            rowOPER_MULTIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOPER_MULTIRow)
            Return rowOPER_MULTIRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OPER_MULTIDataTable = CType(MyBase.Clone,OPER_MULTIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OPER_MULTIDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNUM_LOG = MyBase.Columns("NUM_LOG")
            Me.columnANNO_LOG = MyBase.Columns("ANNO_LOG")
            Me.columnTYPE_LOG = MyBase.Columns("TYPE_LOG")
            Me.columnCALL_LOG = MyBase.Columns("CALL_LOG")
            Me.columnOPER_LOG = MyBase.Columns("OPER_LOG")
            Me.columnCALL_M1 = MyBase.Columns("CALL_M1")
            Me.columnOPER_M1 = MyBase.Columns("OPER_M1")
            Me.columnMF_M1 = MyBase.Columns("MF_M1")
            Me.columnPROV_RES_M1 = MyBase.Columns("PROV_RES_M1")
            Me.columnCOUNTRY_RES_M1 = MyBase.Columns("COUNTRY_RES_M1")
            Me.columnCALL_M2 = MyBase.Columns("CALL_M2")
            Me.columnOPER_M2 = MyBase.Columns("OPER_M2")
            Me.columnMF_M2 = MyBase.Columns("MF_M2")
            Me.columnPROV_RES_M2 = MyBase.Columns("PROV_RES_M2")
            Me.columnCOUNTRY_M2 = MyBase.Columns("COUNTRY_M2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNUM_LOG = New Global.System.Data.DataColumn("NUM_LOG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUM_LOG)
            Me.columnANNO_LOG = New Global.System.Data.DataColumn("ANNO_LOG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnANNO_LOG)
            Me.columnTYPE_LOG = New Global.System.Data.DataColumn("TYPE_LOG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTYPE_LOG)
            Me.columnCALL_LOG = New Global.System.Data.DataColumn("CALL_LOG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCALL_LOG)
            Me.columnOPER_LOG = New Global.System.Data.DataColumn("OPER_LOG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPER_LOG)
            Me.columnCALL_M1 = New Global.System.Data.DataColumn("CALL_M1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCALL_M1)
            Me.columnOPER_M1 = New Global.System.Data.DataColumn("OPER_M1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPER_M1)
            Me.columnMF_M1 = New Global.System.Data.DataColumn("MF_M1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMF_M1)
            Me.columnPROV_RES_M1 = New Global.System.Data.DataColumn("PROV_RES_M1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROV_RES_M1)
            Me.columnCOUNTRY_RES_M1 = New Global.System.Data.DataColumn("COUNTRY_RES_M1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOUNTRY_RES_M1)
            Me.columnCALL_M2 = New Global.System.Data.DataColumn("CALL_M2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCALL_M2)
            Me.columnOPER_M2 = New Global.System.Data.DataColumn("OPER_M2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPER_M2)
            Me.columnMF_M2 = New Global.System.Data.DataColumn("MF_M2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMF_M2)
            Me.columnPROV_RES_M2 = New Global.System.Data.DataColumn("PROV_RES_M2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROV_RES_M2)
            Me.columnCOUNTRY_M2 = New Global.System.Data.DataColumn("COUNTRY_M2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOUNTRY_M2)
            Me.columnCALL_LOG.MaxLength = 20
            Me.columnOPER_LOG.MaxLength = 60
            Me.columnCALL_M1.MaxLength = 20
            Me.columnOPER_M1.MaxLength = 60
            Me.columnMF_M1.MaxLength = 2
            Me.columnPROV_RES_M1.MaxLength = 5
            Me.columnCOUNTRY_RES_M1.MaxLength = 100
            Me.columnCALL_M2.MaxLength = 20
            Me.columnOPER_M2.MaxLength = 60
            Me.columnMF_M2.MaxLength = 2
            Me.columnPROV_RES_M2.MaxLength = 5
            Me.columnCOUNTRY_M2.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewOPER_MULTIRow() As OPER_MULTIRow
            Return CType(Me.NewRow,OPER_MULTIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OPER_MULTIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OPER_MULTIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.OPER_MULTIRowChangedEvent) Is Nothing) Then
                RaiseEvent OPER_MULTIRowChanged(Me, New OPER_MULTIRowChangeEvent(CType(e.Row,OPER_MULTIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.OPER_MULTIRowChangingEvent) Is Nothing) Then
                RaiseEvent OPER_MULTIRowChanging(Me, New OPER_MULTIRowChangeEvent(CType(e.Row,OPER_MULTIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.OPER_MULTIRowDeletedEvent) Is Nothing) Then
                RaiseEvent OPER_MULTIRowDeleted(Me, New OPER_MULTIRowChangeEvent(CType(e.Row,OPER_MULTIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.OPER_MULTIRowDeletingEvent) Is Nothing) Then
                RaiseEvent OPER_MULTIRowDeleting(Me, New OPER_MULTIRowChangeEvent(CType(e.Row,OPER_MULTIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveOPER_MULTIRow(ByVal row As OPER_MULTIRow)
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
            attribute2.FixedValue = "OPER_MULTIDataTable"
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
    Partial Public Class OPTION_PROGDataTable
        Inherits Global.System.Data.TypedTableBase(Of OPTION_PROGRow)
        
        Private columnCOLOR_FORM_START As Global.System.Data.DataColumn
        
        Private columnLANGUAGE As Global.System.Data.DataColumn
        
        Private columnFONT_TYPE As Global.System.Data.DataColumn
        
        Private columnFONT_H As Global.System.Data.DataColumn
        
        Private columnCOLOR_FORM As Global.System.Data.DataColumn
        
        Private columnMULTI_LOG As Global.System.Data.DataColumn
        
        Private columnABIL_SCORCIATOIE As Global.System.Data.DataColumn
        
        Private columnUNIT_SSP As Global.System.Data.DataColumn
        
        Private columnPER_BACKUP As Global.System.Data.DataColumn
        
        Private columnPER_EXPORT As Global.System.Data.DataColumn
        
        Private columnPER_LOG As Global.System.Data.DataColumn
        
        Private columnPER_DOW As Global.System.Data.DataColumn
        
        Private columnFTP_SITE As Global.System.Data.DataColumn
        
        Private columnFTP_LOGIN As Global.System.Data.DataColumn
        
        Private columnFTP_PWD As Global.System.Data.DataColumn
        
        Private columnPERC_FTP As Global.System.Data.DataColumn
        
        Private columnFTP_VAR As Global.System.Data.DataColumn
        
        Private columnPREF_PREFIX As Global.System.Data.DataColumn
        
        Private columnPREF_CLUB As Global.System.Data.DataColumn
        
        Private columnPREF_R As Global.System.Data.DataColumn
        
        Private columnPREF_S As Global.System.Data.DataColumn
        
        Private columnPREF_MOD As Global.System.Data.DataColumn
        
        Private columnPREF_SOUND As Global.System.Data.DataColumn
        
    End Class
    
End Class
