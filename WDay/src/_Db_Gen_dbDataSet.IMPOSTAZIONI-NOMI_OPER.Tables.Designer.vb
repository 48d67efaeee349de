Partial Public Class _Db_Gen_dbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class IMPOSTAZIONIDataTable
        Inherits Global.System.Data.TypedTableBase(Of IMPOSTAZIONIRow)
        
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
        Public ReadOnly Property MAX_PREFIXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAX_PREFIX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MAX_UNI_ATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAX_UNI_AT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MAX_UNI_ONORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAX_UNI_ONOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MAX_UNI_NO_ATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAX_UNI_NO_AT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QSO_AWARD_REGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQSO_AWARD_REG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QSO_AWARD_PROVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQSO_AWARD_PROV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WEB_ADD_0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWEB_ADD_0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WEB_ADD_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWEB_ADD_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WEB_ADD_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWEB_ADD_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WEB_ADD_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWEB_ADD_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WEB_ADD_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWEB_ADD_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WEB_ADD_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWEB_ADD_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WEB_ADD_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWEB_ADD_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMAIL_0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMAIL_0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMAIL_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMAIL_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMAIL_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMAIL_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMAIL_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMAIL_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMAIL_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMAIL_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMAIL_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMAIL_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As IMPOSTAZIONIRow
            Get
                Return CType(Me.Rows(index),IMPOSTAZIONIRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event IMPOSTAZIONIRowChanging As IMPOSTAZIONIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event IMPOSTAZIONIRowChanged As IMPOSTAZIONIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event IMPOSTAZIONIRowDeleting As IMPOSTAZIONIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event IMPOSTAZIONIRowDeleted As IMPOSTAZIONIRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddIMPOSTAZIONIRow(ByVal row As IMPOSTAZIONIRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddIMPOSTAZIONIRow(ByVal MAX_PREFIX As Decimal, ByVal MAX_UNI_AT As Decimal, ByVal MAX_UNI_ONOR As Decimal, ByVal MAX_UNI_NO_AT As Decimal, ByVal QSO_AWARD_REG As Decimal, ByVal QSO_AWARD_PROV As Decimal, ByVal WEB_ADD_0 As String, ByVal WEB_ADD_1 As String, ByVal WEB_ADD_2 As String, ByVal WEB_ADD_3 As String, ByVal WEB_ADD_4 As String, ByVal WEB_ADD_5 As String, ByVal WEB_ADD_6 As String, ByVal EMAIL_0 As String, ByVal EMAIL_1 As String, ByVal EMAIL_2 As String, ByVal EMAIL_3 As String, ByVal EMAIL_4 As String, ByVal EMAIL_5 As String) As IMPOSTAZIONIRow
            Dim rowIMPOSTAZIONIRow As IMPOSTAZIONIRow = CType(Me.NewRow,IMPOSTAZIONIRow)
            Dim columnValuesArray() As Object = New Object() {MAX_PREFIX, MAX_UNI_AT, MAX_UNI_ONOR, MAX_UNI_NO_AT, QSO_AWARD_REG, QSO_AWARD_PROV, WEB_ADD_0, WEB_ADD_1, WEB_ADD_2, WEB_ADD_3, WEB_ADD_4, WEB_ADD_5, WEB_ADD_6, EMAIL_0, EMAIL_1, EMAIL_2, EMAIL_3, EMAIL_4, EMAIL_5}
            rowIMPOSTAZIONIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowIMPOSTAZIONIRow)
            Return rowIMPOSTAZIONIRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As IMPOSTAZIONIDataTable = CType(MyBase.Clone,IMPOSTAZIONIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New IMPOSTAZIONIDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnMAX_PREFIX = MyBase.Columns("MAX_PREFIX")
            Me.columnMAX_UNI_AT = MyBase.Columns("MAX_UNI_AT")
            Me.columnMAX_UNI_ONOR = MyBase.Columns("MAX_UNI_ONOR")
            Me.columnMAX_UNI_NO_AT = MyBase.Columns("MAX_UNI_NO_AT")
            Me.columnQSO_AWARD_REG = MyBase.Columns("QSO_AWARD_REG")
            Me.columnQSO_AWARD_PROV = MyBase.Columns("QSO_AWARD_PROV")
            Me.columnWEB_ADD_0 = MyBase.Columns("WEB_ADD_0")
            Me.columnWEB_ADD_1 = MyBase.Columns("WEB_ADD_1")
            Me.columnWEB_ADD_2 = MyBase.Columns("WEB_ADD_2")
            Me.columnWEB_ADD_3 = MyBase.Columns("WEB_ADD_3")
            Me.columnWEB_ADD_4 = MyBase.Columns("WEB_ADD_4")
            Me.columnWEB_ADD_5 = MyBase.Columns("WEB_ADD_5")
            Me.columnWEB_ADD_6 = MyBase.Columns("WEB_ADD_6")
            Me.columnEMAIL_0 = MyBase.Columns("EMAIL_0")
            Me.columnEMAIL_1 = MyBase.Columns("EMAIL_1")
            Me.columnEMAIL_2 = MyBase.Columns("EMAIL_2")
            Me.columnEMAIL_3 = MyBase.Columns("EMAIL_3")
            Me.columnEMAIL_4 = MyBase.Columns("EMAIL_4")
            Me.columnEMAIL_5 = MyBase.Columns("EMAIL_5")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnMAX_PREFIX = New Global.System.Data.DataColumn("MAX_PREFIX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAX_PREFIX)
            Me.columnMAX_UNI_AT = New Global.System.Data.DataColumn("MAX_UNI_AT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAX_UNI_AT)
            Me.columnMAX_UNI_ONOR = New Global.System.Data.DataColumn("MAX_UNI_ONOR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAX_UNI_ONOR)
            Me.columnMAX_UNI_NO_AT = New Global.System.Data.DataColumn("MAX_UNI_NO_AT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAX_UNI_NO_AT)
            Me.columnQSO_AWARD_REG = New Global.System.Data.DataColumn("QSO_AWARD_REG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQSO_AWARD_REG)
            Me.columnQSO_AWARD_PROV = New Global.System.Data.DataColumn("QSO_AWARD_PROV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQSO_AWARD_PROV)
            Me.columnWEB_ADD_0 = New Global.System.Data.DataColumn("WEB_ADD_0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEB_ADD_0)
            Me.columnWEB_ADD_1 = New Global.System.Data.DataColumn("WEB_ADD_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEB_ADD_1)
            Me.columnWEB_ADD_2 = New Global.System.Data.DataColumn("WEB_ADD_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEB_ADD_2)
            Me.columnWEB_ADD_3 = New Global.System.Data.DataColumn("WEB_ADD_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEB_ADD_3)
            Me.columnWEB_ADD_4 = New Global.System.Data.DataColumn("WEB_ADD_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEB_ADD_4)
            Me.columnWEB_ADD_5 = New Global.System.Data.DataColumn("WEB_ADD_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEB_ADD_5)
            Me.columnWEB_ADD_6 = New Global.System.Data.DataColumn("WEB_ADD_6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEB_ADD_6)
            Me.columnEMAIL_0 = New Global.System.Data.DataColumn("EMAIL_0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMAIL_0)
            Me.columnEMAIL_1 = New Global.System.Data.DataColumn("EMAIL_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMAIL_1)
            Me.columnEMAIL_2 = New Global.System.Data.DataColumn("EMAIL_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMAIL_2)
            Me.columnEMAIL_3 = New Global.System.Data.DataColumn("EMAIL_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMAIL_3)
            Me.columnEMAIL_4 = New Global.System.Data.DataColumn("EMAIL_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMAIL_4)
            Me.columnEMAIL_5 = New Global.System.Data.DataColumn("EMAIL_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMAIL_5)
            Me.columnWEB_ADD_0.MaxLength = 100
            Me.columnWEB_ADD_1.MaxLength = 100
            Me.columnWEB_ADD_2.MaxLength = 100
            Me.columnWEB_ADD_3.MaxLength = 100
            Me.columnWEB_ADD_4.MaxLength = 100
            Me.columnWEB_ADD_5.MaxLength = 100
            Me.columnWEB_ADD_6.MaxLength = 100
            Me.columnEMAIL_0.MaxLength = 100
            Me.columnEMAIL_1.MaxLength = 100
            Me.columnEMAIL_2.MaxLength = 100
            Me.columnEMAIL_3.MaxLength = 100
            Me.columnEMAIL_4.MaxLength = 100
            Me.columnEMAIL_5.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewIMPOSTAZIONIRow() As IMPOSTAZIONIRow
            Return CType(Me.NewRow,IMPOSTAZIONIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New IMPOSTAZIONIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(IMPOSTAZIONIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.IMPOSTAZIONIRowChangedEvent) Is Nothing) Then
                RaiseEvent IMPOSTAZIONIRowChanged(Me, New IMPOSTAZIONIRowChangeEvent(CType(e.Row,IMPOSTAZIONIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.IMPOSTAZIONIRowChangingEvent) Is Nothing) Then
                RaiseEvent IMPOSTAZIONIRowChanging(Me, New IMPOSTAZIONIRowChangeEvent(CType(e.Row,IMPOSTAZIONIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.IMPOSTAZIONIRowDeletedEvent) Is Nothing) Then
                RaiseEvent IMPOSTAZIONIRowDeleted(Me, New IMPOSTAZIONIRowChangeEvent(CType(e.Row,IMPOSTAZIONIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.IMPOSTAZIONIRowDeletingEvent) Is Nothing) Then
                RaiseEvent IMPOSTAZIONIRowDeleting(Me, New IMPOSTAZIONIRowChangeEvent(CType(e.Row,IMPOSTAZIONIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveIMPOSTAZIONIRow(ByVal row As IMPOSTAZIONIRow)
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
            attribute2.FixedValue = "IMPOSTAZIONIDataTable"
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
    Partial Public Class NOMI_OPERDataTable
        Inherits Global.System.Data.TypedTableBase(Of NOMI_OPERRow)
        
        Private columnNAME As Global.System.Data.DataColumn
        
        Private columnCODE_NAME As Global.System.Data.DataColumn
        
    End Class
    
End Class
