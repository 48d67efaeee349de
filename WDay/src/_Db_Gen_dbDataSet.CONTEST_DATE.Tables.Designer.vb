Option Strict Off
Option Explicit On

Partial Public Class _Db_Gen_dbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CONTEST_DATEDataTable
        Inherits Global.System.Data.TypedTableBase(Of CONTEST_DATERow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DAT_COD_OUT_AWC_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAT_COD_OUT_AWC_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TIM_COD_OUT_AWC_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIM_COD_OUT_AWC_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DAT_COD_IN_AWC_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAT_COD_IN_AWC_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TIM_COD_IN_AWC_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIM_COD_IN_AWC_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DAT_COD_OUT_AWC_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAT_COD_OUT_AWC_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TIM_COD_OUT_AWC_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIM_COD_OUT_AWC_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YEAR_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYEAR_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TIME_GMT_ILT_NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIME_GMT_ILT_N
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TIME_GMT_ILT_IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIME_GMT_ILT_I
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TIME_GMT_ILT_WColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIME_GMT_ILT_W
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TIME_GMT_ILT_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIME_GMT_ILT_A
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CONTEST_DATERow
            Get
                Return CType(Me.Rows(index),CONTEST_DATERow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddCONTEST_DATERow(ByVal row As CONTEST_DATERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddCONTEST_DATERow( _
                    ByVal DAT_COD_IN_NAZ As String,  _
                    ByVal DAT_COD_OUT_NAZ As String,  _
                    ByVal TIM_COD_IN_NAZ As String,  _
                    ByVal TIM_COD_OUT_NAZ As String,  _
                    ByVal DAT_COD_IN_ITA As String,  _
                    ByVal DAT_COD_OUT_ITA As String,  _
                    ByVal TIM_COD_IN_ITA As String,  _
                    ByVal TIM_COD_OUT_ITA As String,  _
                    ByVal DAT_COD_IN_WD As String,  _
                    ByVal DAT_COD_OUT_WD As String,  _
                    ByVal TIM_COD_IN_WD As String,  _
                    ByVal TIM_COD_OUT_WD As String,  _
                    ByVal DAT_COD_IN_AWC_1 As String,  _
                    ByVal TIM_COD_IN_AWC_1 As String,  _
                    ByVal DAT_COD_OUT_AWC_1 As String,  _
                    ByVal TIM_COD_OUT_AWC_1 As String,  _
                    ByVal DAT_COD_IN_AWC_2 As String,  _
                    ByVal TIM_COD_IN_AWC_2 As String,  _
                    ByVal DAT_COD_OUT_AWC_2 As String,  _
                    ByVal TIM_COD_OUT_AWC_2 As String,  _
                    ByVal YEAR_DATE As String,  _
                    ByVal TIME_GMT_ILT_N As String,  _
                    ByVal TIME_GMT_ILT_I As String,  _
                    ByVal TIME_GMT_ILT_W As String,  _
                    ByVal TIME_GMT_ILT_A As String) As CONTEST_DATERow
            Dim rowCONTEST_DATERow As CONTEST_DATERow = CType(Me.NewRow,CONTEST_DATERow)
            Dim columnValuesArray() As Object = New Object() {DAT_COD_IN_NAZ, DAT_COD_OUT_NAZ, TIM_COD_IN_NAZ, TIM_COD_OUT_NAZ, DAT_COD_IN_ITA, DAT_COD_OUT_ITA, TIM_COD_IN_ITA, TIM_COD_OUT_ITA, DAT_COD_IN_WD, DAT_COD_OUT_WD, TIM_COD_IN_WD, TIM_COD_OUT_WD, DAT_COD_IN_AWC_1, TIM_COD_IN_AWC_1, DAT_COD_OUT_AWC_1, TIM_COD_OUT_AWC_1, DAT_COD_IN_AWC_2, TIM_COD_IN_AWC_2, DAT_COD_OUT_AWC_2, TIM_COD_OUT_AWC_2, YEAR_DATE, TIME_GMT_ILT_N, TIME_GMT_ILT_I, TIME_GMT_ILT_W, TIME_GMT_ILT_A}
            rowCONTEST_DATERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCONTEST_DATERow)
            Return rowCONTEST_DATERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CONTEST_DATEDataTable = CType(MyBase.Clone,CONTEST_DATEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CONTEST_DATEDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDAT_COD_IN_NAZ = MyBase.Columns("DAT_COD_IN_NAZ")
            Me.columnDAT_COD_OUT_NAZ = MyBase.Columns("DAT_COD_OUT_NAZ")
            Me.columnTIM_COD_IN_NAZ = MyBase.Columns("TIM_COD_IN_NAZ")
            Me.columnTIM_COD_OUT_NAZ = MyBase.Columns("TIM_COD_OUT_NAZ")
            Me.columnDAT_COD_IN_ITA = MyBase.Columns("DAT_COD_IN_ITA")
            Me.columnDAT_COD_OUT_ITA = MyBase.Columns("DAT_COD_OUT_ITA")
            Me.columnTIM_COD_IN_ITA = MyBase.Columns("TIM_COD_IN_ITA")
            Me.columnTIM_COD_OUT_ITA = MyBase.Columns("TIM_COD_OUT_ITA")
            Me.columnDAT_COD_IN_WD = MyBase.Columns("DAT_COD_IN_WD")
            Me.columnDAT_COD_OUT_WD = MyBase.Columns("DAT_COD_OUT_WD")
            Me.columnTIM_COD_IN_WD = MyBase.Columns("TIM_COD_IN_WD")
            Me.columnTIM_COD_OUT_WD = MyBase.Columns("TIM_COD_OUT_WD")
            Me.columnDAT_COD_IN_AWC_1 = MyBase.Columns("DAT_COD_IN_AWC_1")
            Me.columnTIM_COD_IN_AWC_1 = MyBase.Columns("TIM_COD_IN_AWC_1")
            Me.columnDAT_COD_OUT_AWC_1 = MyBase.Columns("DAT_COD_OUT_AWC_1")
            Me.columnTIM_COD_OUT_AWC_1 = MyBase.Columns("TIM_COD_OUT_AWC_1")
            Me.columnDAT_COD_IN_AWC_2 = MyBase.Columns("DAT_COD_IN_AWC_2")
            Me.columnTIM_COD_IN_AWC_2 = MyBase.Columns("TIM_COD_IN_AWC_2")
            Me.columnDAT_COD_OUT_AWC_2 = MyBase.Columns("DAT_COD_OUT_AWC_2")
            Me.columnTIM_COD_OUT_AWC_2 = MyBase.Columns("TIM_COD_OUT_AWC_2")
            Me.columnYEAR_DATE = MyBase.Columns("YEAR_DATE")
            Me.columnTIME_GMT_ILT_N = MyBase.Columns("TIME_GMT_ILT_N")
            Me.columnTIME_GMT_ILT_I = MyBase.Columns("TIME_GMT_ILT_I")
            Me.columnTIME_GMT_ILT_W = MyBase.Columns("TIME_GMT_ILT_W")
            Me.columnTIME_GMT_ILT_A = MyBase.Columns("TIME_GMT_ILT_A")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDAT_COD_IN_NAZ = New Global.System.Data.DataColumn("DAT_COD_IN_NAZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAT_COD_IN_NAZ)
            Me.columnDAT_COD_OUT_NAZ = New Global.System.Data.DataColumn("DAT_COD_OUT_NAZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAT_COD_OUT_NAZ)
            Me.columnTIM_COD_IN_NAZ = New Global.System.Data.DataColumn("TIM_COD_IN_NAZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIM_COD_IN_NAZ)
            Me.columnTIM_COD_OUT_NAZ = New Global.System.Data.DataColumn("TIM_COD_OUT_NAZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIM_COD_OUT_NAZ)
            Me.columnDAT_COD_IN_ITA = New Global.System.Data.DataColumn("DAT_COD_IN_ITA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAT_COD_IN_ITA)
            Me.columnDAT_COD_OUT_ITA = New Global.System.Data.DataColumn("DAT_COD_OUT_ITA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAT_COD_OUT_ITA)
            Me.columnTIM_COD_IN_ITA = New Global.System.Data.DataColumn("TIM_COD_IN_ITA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIM_COD_IN_ITA)
            Me.columnTIM_COD_OUT_ITA = New Global.System.Data.DataColumn("TIM_COD_OUT_ITA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIM_COD_OUT_ITA)
            Me.columnDAT_COD_IN_WD = New Global.System.Data.DataColumn("DAT_COD_IN_WD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAT_COD_IN_WD)
            Me.columnDAT_COD_OUT_WD = New Global.System.Data.DataColumn("DAT_COD_OUT_WD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAT_COD_OUT_WD)
            Me.columnTIM_COD_IN_WD = New Global.System.Data.DataColumn("TIM_COD_IN_WD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIM_COD_IN_WD)
            Me.columnTIM_COD_OUT_WD = New Global.System.Data.DataColumn("TIM_COD_OUT_WD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIM_COD_OUT_WD)
            Me.columnDAT_COD_IN_AWC_1 = New Global.System.Data.DataColumn("DAT_COD_IN_AWC_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAT_COD_IN_AWC_1)
            Me.columnTIM_COD_IN_AWC_1 = New Global.System.Data.DataColumn("TIM_COD_IN_AWC_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIM_COD_IN_AWC_1)
            Me.columnDAT_COD_OUT_AWC_1 = New Global.System.Data.DataColumn("DAT_COD_OUT_AWC_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAT_COD_OUT_AWC_1)
            Me.columnTIM_COD_OUT_AWC_1 = New Global.System.Data.DataColumn("TIM_COD_OUT_AWC_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIM_COD_OUT_AWC_1)
            Me.columnDAT_COD_IN_AWC_2 = New Global.System.Data.DataColumn("DAT_COD_IN_AWC_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAT_COD_IN_AWC_2)
            Me.columnTIM_COD_IN_AWC_2 = New Global.System.Data.DataColumn("TIM_COD_IN_AWC_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIM_COD_IN_AWC_2)
            Me.columnDAT_COD_OUT_AWC_2 = New Global.System.Data.DataColumn("DAT_COD_OUT_AWC_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAT_COD_OUT_AWC_2)
            Me.columnTIM_COD_OUT_AWC_2 = New Global.System.Data.DataColumn("TIM_COD_OUT_AWC_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIM_COD_OUT_AWC_2)
            Me.columnYEAR_DATE = New Global.System.Data.DataColumn("YEAR_DATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYEAR_DATE)
            Me.columnTIME_GMT_ILT_N = New Global.System.Data.DataColumn("TIME_GMT_ILT_N", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIME_GMT_ILT_N)
            Me.columnTIME_GMT_ILT_I = New Global.System.Data.DataColumn("TIME_GMT_ILT_I", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIME_GMT_ILT_I)
            Me.columnTIME_GMT_ILT_W = New Global.System.Data.DataColumn("TIME_GMT_ILT_W", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIME_GMT_ILT_W)
            Me.columnTIME_GMT_ILT_A = New Global.System.Data.DataColumn("TIME_GMT_ILT_A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIME_GMT_ILT_A)
            Me.columnDAT_COD_IN_NAZ.MaxLength = 15
            Me.columnDAT_COD_OUT_NAZ.MaxLength = 15
            Me.columnTIM_COD_IN_NAZ.MaxLength = 15
            Me.columnTIM_COD_OUT_NAZ.MaxLength = 15
            Me.columnDAT_COD_IN_ITA.MaxLength = 15
            Me.columnDAT_COD_OUT_ITA.MaxLength = 15
            Me.columnTIM_COD_IN_ITA.MaxLength = 15
            Me.columnTIM_COD_OUT_ITA.MaxLength = 15
            Me.columnDAT_COD_IN_WD.MaxLength = 15
            Me.columnDAT_COD_OUT_WD.MaxLength = 15
            Me.columnTIM_COD_IN_WD.MaxLength = 15
            Me.columnTIM_COD_OUT_WD.MaxLength = 15
            Me.columnDAT_COD_IN_AWC_1.MaxLength = 15
            Me.columnTIM_COD_IN_AWC_1.MaxLength = 15
            Me.columnDAT_COD_OUT_AWC_1.MaxLength = 15
            Me.columnTIM_COD_OUT_AWC_1.MaxLength = 15
            Me.columnDAT_COD_IN_AWC_2.MaxLength = 15
            Me.columnTIM_COD_IN_AWC_2.MaxLength = 15
            Me.columnDAT_COD_OUT_AWC_2.MaxLength = 15
            Me.columnTIM_COD_OUT_AWC_2.MaxLength = 15
            Me.columnYEAR_DATE.MaxLength = 15
            Me.columnTIME_GMT_ILT_N.MaxLength = 5
            Me.columnTIME_GMT_ILT_I.MaxLength = 5
            Me.columnTIME_GMT_ILT_W.MaxLength = 5
            Me.columnTIME_GMT_ILT_A.MaxLength = 5
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCONTEST_DATERow() As CONTEST_DATERow
            Return CType(Me.NewRow,CONTEST_DATERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CONTEST_DATERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CONTEST_DATERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CONTEST_DATERowChanged(Me, New CONTEST_DATERowChangeEvent(CType(e.Row,CONTEST_DATERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CONTEST_DATERowChanging(Me, New CONTEST_DATERowChangeEvent(CType(e.Row,CONTEST_DATERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CONTEST_DATERowDeleted(Me, New CONTEST_DATERowChangeEvent(CType(e.Row,CONTEST_DATERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CONTEST_DATERowDeleting(Me, New CONTEST_DATERowChangeEvent(CType(e.Row,CONTEST_DATERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveCONTEST_DATERow(ByVal row As CONTEST_DATERow)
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
            attribute2.FixedValue = "CONTEST_DATEDataTable"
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
    
End Class
