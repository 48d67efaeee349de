Option Strict Off
Option Explicit On

Partial Public Class _Db_Gen_dbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GENERAL_OPTIONDataTable
        Inherits Global.System.Data.TypedTableBase(Of GENERAL_OPTIONRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COLOR_FORM_NAZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOLOR_FORM_NAZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MULTI_LOG_NAZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMULTI_LOG_NAZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MULTI_LOG_ITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMULTI_LOG_ITA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MULTI_LOG_WDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMULTI_LOG_WD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MULTI_LOG_WRMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMULTI_LOG_WRM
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As GENERAL_OPTIONRow
            Get
                Return CType(Me.Rows(index),GENERAL_OPTIONRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GENERAL_OPTIONRowChanging As GENERAL_OPTIONRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GENERAL_OPTIONRowChanged As GENERAL_OPTIONRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GENERAL_OPTIONRowDeleting As GENERAL_OPTIONRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GENERAL_OPTIONRowDeleted As GENERAL_OPTIONRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddGENERAL_OPTIONRow(ByVal row As GENERAL_OPTIONRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGENERAL_OPTIONRow(ByVal DATA_IN_NAZ As String, ByVal DATA_OUT_NAZ As String, ByVal TIME_IN_NAZ As String, ByVal TIME_OUT_NAZ As String, ByVal DATA_IN_ITA As String, ByVal DATA_OUT_ITA As String, ByVal TIME_IN_ITA As String, ByVal TIME_OUT_ITA As String, ByVal DAT_COD_IN_NAZ As String, ByVal DAT_COD_OUT_NAZ As String, ByVal DAT_COD_IN_ITA As String, ByVal DAT_COD_OUT_ITA As String, ByVal TIM_COD_IN_NAZ As String, ByVal TIM_COD_OUT_NAZ As String, ByVal TIM_COD_IN_ITA As String, ByVal TIM_COD_OUT_ITA As String, ByVal COLOR_FORM_ITA As String, ByVal COLOR_FORM_NAZ As String, ByVal MULTI_LOG_NAZ As String, ByVal MULTI_LOG_ITA As String, ByVal MULTI_LOG_WD As String, ByVal MULTI_LOG_WRM As String) As GENERAL_OPTIONRow
            Dim rowGENERAL_OPTIONRow As GENERAL_OPTIONRow = CType(Me.NewRow,GENERAL_OPTIONRow)
            Dim columnValuesArray() As Object = New Object() {DATA_IN_NAZ, DATA_OUT_NAZ, TIME_IN_NAZ, TIME_OUT_NAZ, DATA_IN_ITA, DATA_OUT_ITA, TIME_IN_ITA, TIME_OUT_ITA, DAT_COD_IN_NAZ, DAT_COD_OUT_NAZ, DAT_COD_IN_ITA, DAT_COD_OUT_ITA, TIM_COD_IN_NAZ, TIM_COD_OUT_NAZ, TIM_COD_IN_ITA, TIM_COD_OUT_ITA, COLOR_FORM_ITA, COLOR_FORM_NAZ, MULTI_LOG_NAZ, MULTI_LOG_ITA, MULTI_LOG_WD, MULTI_LOG_WRM}
            rowGENERAL_OPTIONRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGENERAL_OPTIONRow)
            Return rowGENERAL_OPTIONRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GENERAL_OPTIONDataTable = CType(MyBase.Clone,GENERAL_OPTIONDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GENERAL_OPTIONDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDATA_IN_NAZ = MyBase.Columns("DATA_IN_NAZ")
            Me.columnDATA_OUT_NAZ = MyBase.Columns("DATA_OUT_NAZ")
            Me.columnTIME_IN_NAZ = MyBase.Columns("TIME_IN_NAZ")
            Me.columnTIME_OUT_NAZ = MyBase.Columns("TIME_OUT_NAZ")
            Me.columnDATA_IN_ITA = MyBase.Columns("DATA_IN_ITA")
            Me.columnDATA_OUT_ITA = MyBase.Columns("DATA_OUT_ITA")
            Me.columnTIME_IN_ITA = MyBase.Columns("TIME_IN_ITA")
            Me.columnTIME_OUT_ITA = MyBase.Columns("TIME_OUT_ITA")
            Me.columnDAT_COD_IN_NAZ = MyBase.Columns("DAT_COD_IN_NAZ")
            Me.columnDAT_COD_OUT_NAZ = MyBase.Columns("DAT_COD_OUT_NAZ")
            Me.columnDAT_COD_IN_ITA = MyBase.Columns("DAT_COD_IN_ITA")
            Me.columnDAT_COD_OUT_ITA = MyBase.Columns("DAT_COD_OUT_ITA")
            Me.columnTIM_COD_IN_NAZ = MyBase.Columns("TIM_COD_IN_NAZ")
            Me.columnTIM_COD_OUT_NAZ = MyBase.Columns("TIM_COD_OUT_NAZ")
            Me.columnTIM_COD_IN_ITA = MyBase.Columns("TIM_COD_IN_ITA")
            Me.columnTIM_COD_OUT_ITA = MyBase.Columns("TIM_COD_OUT_ITA")
            Me.columnCOLOR_FORM_ITA = MyBase.Columns("COLOR_FORM_ITA")
            Me.columnCOLOR_FORM_NAZ = MyBase.Columns("COLOR_FORM_NAZ")
            Me.columnMULTI_LOG_NAZ = MyBase.Columns("MULTI_LOG_NAZ")
            Me.columnMULTI_LOG_ITA = MyBase.Columns("MULTI_LOG_ITA")
            Me.columnMULTI_LOG_WD = MyBase.Columns("MULTI_LOG_WD")
            Me.columnMULTI_LOG_WRM = MyBase.Columns("MULTI_LOG_WRM")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDATA_IN_NAZ = New Global.System.Data.DataColumn("DATA_IN_NAZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATA_IN_NAZ)
            Me.columnDATA_OUT_NAZ = New Global.System.Data.DataColumn("DATA_OUT_NAZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATA_OUT_NAZ)
            Me.columnTIME_IN_NAZ = New Global.System.Data.DataColumn("TIME_IN_NAZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIME_IN_NAZ)
            Me.columnTIME_OUT_NAZ = New Global.System.Data.DataColumn("TIME_OUT_NAZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIME_OUT_NAZ)
            Me.columnDATA_IN_ITA = New Global.System.Data.DataColumn("DATA_IN_ITA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATA_IN_ITA)
            Me.columnDATA_OUT_ITA = New Global.System.Data.DataColumn("DATA_OUT_ITA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATA_OUT_ITA)
            Me.columnTIME_IN_ITA = New Global.System.Data.DataColumn("TIME_IN_ITA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIME_IN_ITA)
            Me.columnTIME_OUT_ITA = New Global.System.Data.DataColumn("TIME_OUT_ITA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIME_OUT_ITA)
            Me.columnDAT_COD_IN_NAZ = New Global.System.Data.DataColumn("DAT_COD_IN_NAZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAT_COD_IN_NAZ)
            Me.columnDAT_COD_OUT_NAZ = New Global.System.Data.DataColumn("DAT_COD_OUT_NAZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAT_COD_OUT_NAZ)
            Me.columnDAT_COD_IN_ITA = New Global.System.Data.DataColumn("DAT_COD_IN_ITA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAT_COD_IN_ITA)
            Me.columnDAT_COD_OUT_ITA = New Global.System.Data.DataColumn("DAT_COD_OUT_ITA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAT_COD_OUT_ITA)
            Me.columnTIM_COD_IN_NAZ = New Global.System.Data.DataColumn("TIM_COD_IN_NAZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIM_COD_IN_NAZ)
            Me.columnTIM_COD_OUT_NAZ = New Global.System.Data.DataColumn("TIM_COD_OUT_NAZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIM_COD_OUT_NAZ)
            Me.columnTIM_COD_IN_ITA = New Global.System.Data.DataColumn("TIM_COD_IN_ITA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIM_COD_IN_ITA)
            Me.columnTIM_COD_OUT_ITA = New Global.System.Data.DataColumn("TIM_COD_OUT_ITA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIM_COD_OUT_ITA)
            Me.columnCOLOR_FORM_ITA = New Global.System.Data.DataColumn("COLOR_FORM_ITA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLOR_FORM_ITA)
            Me.columnCOLOR_FORM_NAZ = New Global.System.Data.DataColumn("COLOR_FORM_NAZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLOR_FORM_NAZ)
            Me.columnMULTI_LOG_NAZ = New Global.System.Data.DataColumn("MULTI_LOG_NAZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMULTI_LOG_NAZ)
            Me.columnMULTI_LOG_ITA = New Global.System.Data.DataColumn("MULTI_LOG_ITA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMULTI_LOG_ITA)
            Me.columnMULTI_LOG_WD = New Global.System.Data.DataColumn("MULTI_LOG_WD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMULTI_LOG_WD)
            Me.columnMULTI_LOG_WRM = New Global.System.Data.DataColumn("MULTI_LOG_WRM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMULTI_LOG_WRM)
            Me.columnDATA_IN_NAZ.MaxLength = 15
            Me.columnDATA_OUT_NAZ.MaxLength = 15
            Me.columnTIME_IN_NAZ.MaxLength = 15
            Me.columnTIME_OUT_NAZ.MaxLength = 15
            Me.columnDATA_IN_ITA.MaxLength = 15
            Me.columnDATA_OUT_ITA.MaxLength = 15
            Me.columnTIME_IN_ITA.MaxLength = 15
            Me.columnTIME_OUT_ITA.MaxLength = 15
            Me.columnDAT_COD_IN_NAZ.MaxLength = 15
            Me.columnDAT_COD_OUT_NAZ.MaxLength = 15
            Me.columnDAT_COD_IN_ITA.MaxLength = 15
            Me.columnDAT_COD_OUT_ITA.MaxLength = 15
            Me.columnTIM_COD_IN_NAZ.MaxLength = 15
            Me.columnTIM_COD_OUT_NAZ.MaxLength = 15
            Me.columnTIM_COD_IN_ITA.MaxLength = 15
            Me.columnTIM_COD_OUT_ITA.MaxLength = 15
            Me.columnCOLOR_FORM_ITA.MaxLength = 2
            Me.columnCOLOR_FORM_NAZ.MaxLength = 2
            Me.columnMULTI_LOG_NAZ.MaxLength = 2
            Me.columnMULTI_LOG_ITA.MaxLength = 2
            Me.columnMULTI_LOG_WD.MaxLength = 2
            Me.columnMULTI_LOG_WRM.MaxLength = 2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewGENERAL_OPTIONRow() As GENERAL_OPTIONRow
            Return CType(Me.NewRow,GENERAL_OPTIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GENERAL_OPTIONRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GENERAL_OPTIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent GENERAL_OPTIONRowChanged(Me, New GENERAL_OPTIONRowChangeEvent(CType(e.Row,GENERAL_OPTIONRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent GENERAL_OPTIONRowChanging(Me, New GENERAL_OPTIONRowChangeEvent(CType(e.Row,GENERAL_OPTIONRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent GENERAL_OPTIONRowDeleted(Me, New GENERAL_OPTIONRowChangeEvent(CType(e.Row,GENERAL_OPTIONRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent GENERAL_OPTIONRowDeleting(Me, New GENERAL_OPTIONRowChangeEvent(CType(e.Row,GENERAL_OPTIONRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveGENERAL_OPTIONRow(ByVal row As GENERAL_OPTIONRow)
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
            attribute2.FixedValue = "GENERAL_OPTIONDataTable"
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
    Partial Public Class IMPOSTAZIONIDataTable
        Inherits Global.System.Data.TypedTableBase(Of IMPOSTAZIONIRow)
        
        Private columnMAX_PREFIX As Global.System.Data.DataColumn
        
        Private columnMAX_UNI_AT As Global.System.Data.DataColumn
        
        Private columnMAX_UNI_ONOR As Global.System.Data.DataColumn
        
        Private columnMAX_UNI_NO_AT As Global.System.Data.DataColumn
        
        Private columnQSO_AWARD_REG As Global.System.Data.DataColumn
        
        Private columnQSO_AWARD_PROV As Global.System.Data.DataColumn
        
        Private columnWEB_ADD_0 As Global.System.Data.DataColumn
        
        Private columnWEB_ADD_1 As Global.System.Data.DataColumn
        
        Private columnWEB_ADD_2 As Global.System.Data.DataColumn
        
        Private columnWEB_ADD_3 As Global.System.Data.DataColumn
        
        Private columnWEB_ADD_4 As Global.System.Data.DataColumn
        
        Private columnWEB_ADD_5 As Global.System.Data.DataColumn
        
        Private columnWEB_ADD_6 As Global.System.Data.DataColumn
        
        Private columnEMAIL_0 As Global.System.Data.DataColumn
        
        Private columnEMAIL_1 As Global.System.Data.DataColumn
        
        Private columnEMAIL_2 As Global.System.Data.DataColumn
        
        Private columnEMAIL_3 As Global.System.Data.DataColumn
        
        Private columnEMAIL_4 As Global.System.Data.DataColumn
        
        Private columnEMAIL_5 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "IMPOSTAZIONI"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
