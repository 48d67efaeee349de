Option Strict Off
Option Explicit On

Partial Public Class _Db_Gen_dbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EMAIL_INDIRDataTable
        Inherits Global.System.Data.TypedTableBase(Of EMAIL_INDIRRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMAIL_05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMAIL_05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMAIL_06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMAIL_06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMAIL_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMAIL_07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMAIL_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMAIL_08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMAIL_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMAIL_09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMAIL_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMAIL_10
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As EMAIL_INDIRRow
            Get
                Return CType(Me.Rows(index),EMAIL_INDIRRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EMAIL_INDIRRowChanging As EMAIL_INDIRRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EMAIL_INDIRRowChanged As EMAIL_INDIRRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EMAIL_INDIRRowDeleting As EMAIL_INDIRRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EMAIL_INDIRRowDeleted As EMAIL_INDIRRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddEMAIL_INDIRRow(ByVal row As EMAIL_INDIRRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddEMAIL_INDIRRow(ByVal EMAIL_01 As String, ByVal EMAIL_02 As String, ByVal EMAIL_03 As String, ByVal EMAIL_04 As String, ByVal EMAIL_05 As String, ByVal EMAIL_06 As String, ByVal EMAIL_07 As String, ByVal EMAIL_08 As String, ByVal EMAIL_09 As String, ByVal EMAIL_10 As String) As EMAIL_INDIRRow
            Dim rowEMAIL_INDIRRow As EMAIL_INDIRRow = CType(Me.NewRow,EMAIL_INDIRRow)
            Dim columnValuesArray() As Object = New Object() {EMAIL_01, EMAIL_02, EMAIL_03, EMAIL_04, EMAIL_05, EMAIL_06, EMAIL_07, EMAIL_08, EMAIL_09, EMAIL_10}
            rowEMAIL_INDIRRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEMAIL_INDIRRow)
            Return rowEMAIL_INDIRRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EMAIL_INDIRDataTable = CType(MyBase.Clone,EMAIL_INDIRDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EMAIL_INDIRDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEMAIL_01 = MyBase.Columns("EMAIL_01")
            Me.columnEMAIL_02 = MyBase.Columns("EMAIL_02")
            Me.columnEMAIL_03 = MyBase.Columns("EMAIL_03")
            Me.columnEMAIL_04 = MyBase.Columns("EMAIL_04")
            Me.columnEMAIL_05 = MyBase.Columns("EMAIL_05")
            Me.columnEMAIL_06 = MyBase.Columns("EMAIL_06")
            Me.columnEMAIL_07 = MyBase.Columns("EMAIL_07")
            Me.columnEMAIL_08 = MyBase.Columns("EMAIL_08")
            Me.columnEMAIL_09 = MyBase.Columns("EMAIL_09")
            Me.columnEMAIL_10 = MyBase.Columns("EMAIL_10")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEMAIL_01 = New Global.System.Data.DataColumn("EMAIL_01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMAIL_01)
            Me.columnEMAIL_02 = New Global.System.Data.DataColumn("EMAIL_02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMAIL_02)
            Me.columnEMAIL_03 = New Global.System.Data.DataColumn("EMAIL_03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMAIL_03)
            Me.columnEMAIL_04 = New Global.System.Data.DataColumn("EMAIL_04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMAIL_04)
            Me.columnEMAIL_05 = New Global.System.Data.DataColumn("EMAIL_05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMAIL_05)
            Me.columnEMAIL_06 = New Global.System.Data.DataColumn("EMAIL_06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMAIL_06)
            Me.columnEMAIL_07 = New Global.System.Data.DataColumn("EMAIL_07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMAIL_07)
            Me.columnEMAIL_08 = New Global.System.Data.DataColumn("EMAIL_08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMAIL_08)
            Me.columnEMAIL_09 = New Global.System.Data.DataColumn("EMAIL_09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMAIL_09)
            Me.columnEMAIL_10 = New Global.System.Data.DataColumn("EMAIL_10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMAIL_10)
            Me.columnEMAIL_01.MaxLength = 100
            Me.columnEMAIL_02.MaxLength = 100
            Me.columnEMAIL_03.MaxLength = 100
            Me.columnEMAIL_04.MaxLength = 100
            Me.columnEMAIL_05.MaxLength = 100
            Me.columnEMAIL_06.MaxLength = 100
            Me.columnEMAIL_07.MaxLength = 100
            Me.columnEMAIL_08.MaxLength = 100
            Me.columnEMAIL_09.MaxLength = 100
            Me.columnEMAIL_10.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewEMAIL_INDIRRow() As EMAIL_INDIRRow
            Return CType(Me.NewRow,EMAIL_INDIRRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EMAIL_INDIRRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EMAIL_INDIRRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent EMAIL_INDIRRowChanged(Me, New EMAIL_INDIRRowChangeEvent(CType(e.Row,EMAIL_INDIRRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent EMAIL_INDIRRowChanging(Me, New EMAIL_INDIRRowChangeEvent(CType(e.Row,EMAIL_INDIRRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent EMAIL_INDIRRowDeleted(Me, New EMAIL_INDIRRowChangeEvent(CType(e.Row,EMAIL_INDIRRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent EMAIL_INDIRRowDeleting(Me, New EMAIL_INDIRRowChangeEvent(CType(e.Row,EMAIL_INDIRRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveEMAIL_INDIRRow(ByVal row As EMAIL_INDIRRow)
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
            attribute2.FixedValue = "EMAIL_INDIRDataTable"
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
    Partial Public Class GENERAL_OPTIONDataTable
        Inherits Global.System.Data.TypedTableBase(Of GENERAL_OPTIONRow)
        
        Private columnDATA_IN_NAZ As Global.System.Data.DataColumn
        
        Private columnDATA_OUT_NAZ As Global.System.Data.DataColumn
        
        Private columnTIME_IN_NAZ As Global.System.Data.DataColumn
        
        Private columnTIME_OUT_NAZ As Global.System.Data.DataColumn
        
        Private columnDATA_IN_ITA As Global.System.Data.DataColumn
        
        Private columnDATA_OUT_ITA As Global.System.Data.DataColumn
        
        Private columnTIME_IN_ITA As Global.System.Data.DataColumn
        
        Private columnTIME_OUT_ITA As Global.System.Data.DataColumn
        
        Private columnDAT_COD_IN_NAZ As Global.System.Data.DataColumn
        
        Private columnDAT_COD_OUT_NAZ As Global.System.Data.DataColumn
        
        Private columnDAT_COD_IN_ITA As Global.System.Data.DataColumn
        
        Private columnDAT_COD_OUT_ITA As Global.System.Data.DataColumn
        
        Private columnTIM_COD_IN_NAZ As Global.System.Data.DataColumn
        
        Private columnTIM_COD_OUT_NAZ As Global.System.Data.DataColumn
        
        Private columnTIM_COD_IN_ITA As Global.System.Data.DataColumn
        
        Private columnTIM_COD_OUT_ITA As Global.System.Data.DataColumn
        
        Private columnCOLOR_FORM_ITA As Global.System.Data.DataColumn
        
        Private columnCOLOR_FORM_NAZ As Global.System.Data.DataColumn
        
        Private columnMULTI_LOG_NAZ As Global.System.Data.DataColumn
        
        Private columnMULTI_LOG_ITA As Global.System.Data.DataColumn
        
        Private columnMULTI_LOG_WD As Global.System.Data.DataColumn
        
        Private columnMULTI_LOG_WRM As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GENERAL_OPTION"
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
        Public ReadOnly Property DATA_IN_NAZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATA_IN_NAZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DATA_OUT_NAZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATA_OUT_NAZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TIME_IN_NAZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIME_IN_NAZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TIME_OUT_NAZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIME_OUT_NAZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DATA_IN_ITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATA_IN_ITA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DATA_OUT_ITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATA_OUT_ITA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TIME_IN_ITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIME_IN_ITA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TIME_OUT_ITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIME_OUT_ITA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DAT_COD_IN_NAZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAT_COD_IN_NAZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DAT_COD_OUT_NAZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAT_COD_OUT_NAZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DAT_COD_IN_ITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAT_COD_IN_ITA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DAT_COD_OUT_ITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAT_COD_OUT_ITA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TIM_COD_IN_NAZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIM_COD_IN_NAZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TIM_COD_OUT_NAZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIM_COD_OUT_NAZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TIM_COD_IN_ITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIM_COD_IN_ITA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TIM_COD_OUT_ITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIM_COD_OUT_ITA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COLOR_FORM_ITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOLOR_FORM_ITA
            End Get
        End Property
        
    End Class
    
End Class
