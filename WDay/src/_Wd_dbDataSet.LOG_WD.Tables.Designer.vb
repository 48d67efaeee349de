Partial Public Class _Wd_dbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LOG_WDDataTable
        Inherits Global.System.Data.TypedTableBase(Of LOG_WDRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STROKEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTROKE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PREFIX_STROKEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPREFIX_STROKE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QSO_RSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQSO_RST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QSO_MODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQSO_MODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QSO_BANDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQSO_BAND
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CQ_ZONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCQ_ZONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AT_CONTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAT_CONT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CONT_DESCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONT_DESC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AT_NOATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAT_NOAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ITU_ZONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITU_ZON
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As LOG_WDRow
            Get
                Return CType(Me.Rows(index),LOG_WDRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LOG_WDRowChanging As LOG_WDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LOG_WDRowChanged As LOG_WDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LOG_WDRowDeleting As LOG_WDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LOG_WDRowDeleted As LOG_WDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddLOG_WDRow(ByVal row As LOG_WDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddLOG_WDRow( _
                    ByVal PROG_INV As Decimal,  _
                    ByVal PROG_RIC As Decimal,  _
                    ByVal CALL_COL As String,  _
                    ByVal NOME_OPER As String,  _
                    ByVal GEN_OPE As String,  _
                    ByVal COUNTRY_COL As String,  _
                    ByVal DATA_COL As String,  _
                    ByVal TIME_COL As String,  _
                    ByVal COL_ANN As String,  _
                    ByVal DATA_ANN As String,  _
                    ByVal ANNO_LOG As Decimal,  _
                    ByVal CALL_USER As String,  _
                    ByVal NAME_USER As String,  _
                    ByVal PROV_USER_SIG As String,  _
                    ByVal NUM_LOG As Decimal,  _
                    ByVal DAT_TIM As String,  _
                    ByVal DAT_MOD As String,  _
                    ByVal COD_MOD As String,  _
                    ByVal POINT_COL As Decimal,  _
                    ByVal NU_MOD As Decimal,  _
                    ByVal COLL_FT As String,  _
                    ByVal PREFIX_COL As Decimal,  _
                    ByVal CLUB_COL As String,  _
                    ByVal UNIT_COL As Decimal,  _
                    ByVal LOG_IMP_NUM As Decimal,  _
                    ByVal GEN_USE As String,  _
                    ByVal STROKE As String,  _
                    ByVal PREFIX_STROKE As Decimal,  _
                    ByVal QSO_RST As String,  _
                    ByVal QSO_MODE As String,  _
                    ByVal QSO_BAND As String,  _
                    ByVal CQ_ZONE As String,  _
                    ByVal AT_CONT As String,  _
                    ByVal CONT_DESC As String,  _
                    ByVal AT_NOAT As String,  _
                    ByVal ITU_ZON As String) As LOG_WDRow
            Dim rowLOG_WDRow As LOG_WDRow = CType(Me.NewRow,LOG_WDRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, PROG_INV, PROG_RIC, CALL_COL, NOME_OPER, GEN_OPE, COUNTRY_COL, DATA_COL, TIME_COL, COL_ANN, DATA_ANN, ANNO_LOG, CALL_USER, NAME_USER, PROV_USER_SIG, NUM_LOG, DAT_TIM, DAT_MOD, COD_MOD, POINT_COL, NU_MOD, COLL_FT, PREFIX_COL, CLUB_COL, UNIT_COL, LOG_IMP_NUM, GEN_USE, STROKE, PREFIX_STROKE, QSO_RST, QSO_MODE, QSO_BAND, CQ_ZONE, AT_CONT, CONT_DESC, AT_NOAT, ITU_ZON}
            rowLOG_WDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLOG_WDRow)
            Return rowLOG_WDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID_COL(ByVal ID_COL As Integer) As LOG_WDRow
            Return CType(Me.Rows.Find(New Object() {ID_COL}),LOG_WDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LOG_WDDataTable = CType(MyBase.Clone,LOG_WDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LOG_WDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID_COL = MyBase.Columns("ID_COL")
            Me.columnPROG_INV = MyBase.Columns("PROG_INV")
            Me.columnPROG_RIC = MyBase.Columns("PROG_RIC")
            Me.columnCALL_COL = MyBase.Columns("CALL_COL")
            Me.columnNOME_OPER = MyBase.Columns("NOME_OPER")
            Me.columnGEN_OPE = MyBase.Columns("GEN_OPE")
            Me.columnCOUNTRY_COL = MyBase.Columns("COUNTRY_COL")
            Me.columnDATA_COL = MyBase.Columns("DATA_COL")
            Me.columnTIME_COL = MyBase.Columns("TIME_COL")
            Me.columnCOL_ANN = MyBase.Columns("COL_ANN")
            Me.columnDATA_ANN = MyBase.Columns("DATA_ANN")
            Me.columnANNO_LOG = MyBase.Columns("ANNO_LOG")
            Me.columnCALL_USER = MyBase.Columns("CALL_USER")
            Me.columnNAME_USER = MyBase.Columns("NAME_USER")
            Me.columnPROV_USER_SIG = MyBase.Columns("PROV_USER_SIG")
            Me.columnNUM_LOG = MyBase.Columns("NUM_LOG")
            Me.columnDAT_TIM = MyBase.Columns("DAT_TIM")
            Me.columnDAT_MOD = MyBase.Columns("DAT_MOD")
            Me.columnCOD_MOD = MyBase.Columns("COD_MOD")
            Me.columnPOINT_COL = MyBase.Columns("POINT_COL")
            Me.columnNU_MOD = MyBase.Columns("NU_MOD")
            Me.columnCOLL_FT = MyBase.Columns("COLL_FT")
            Me.columnPREFIX_COL = MyBase.Columns("PREFIX_COL")
            Me.columnCLUB_COL = MyBase.Columns("CLUB_COL")
            Me.columnUNIT_COL = MyBase.Columns("UNIT_COL")
            Me.columnLOG_IMP_NUM = MyBase.Columns("LOG_IMP_NUM")
            Me.columnGEN_USE = MyBase.Columns("GEN_USE")
            Me.columnSTROKE = MyBase.Columns("STROKE")
            Me.columnPREFIX_STROKE = MyBase.Columns("PREFIX_STROKE")
            Me.columnQSO_RST = MyBase.Columns("QSO_RST")
            Me.columnQSO_MODE = MyBase.Columns("QSO_MODE")
            Me.columnQSO_BAND = MyBase.Columns("QSO_BAND")
            Me.columnCQ_ZONE = MyBase.Columns("CQ_ZONE")
            Me.columnAT_CONT = MyBase.Columns("AT_CONT")
            Me.columnCONT_DESC = MyBase.Columns("CONT_DESC")
            Me.columnAT_NOAT = MyBase.Columns("AT_NOAT")
            Me.columnITU_ZON = MyBase.Columns("ITU_ZON")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID_COL = New Global.System.Data.DataColumn("ID_COL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_COL)
            Me.columnPROG_INV = New Global.System.Data.DataColumn("PROG_INV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROG_INV)
            Me.columnPROG_RIC = New Global.System.Data.DataColumn("PROG_RIC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROG_RIC)
            Me.columnCALL_COL = New Global.System.Data.DataColumn("CALL_COL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCALL_COL)
            Me.columnNOME_OPER = New Global.System.Data.DataColumn("NOME_OPER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOME_OPER)
            Me.columnGEN_OPE = New Global.System.Data.DataColumn("GEN_OPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGEN_OPE)
            Me.columnCOUNTRY_COL = New Global.System.Data.DataColumn("COUNTRY_COL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOUNTRY_COL)
            Me.columnDATA_COL = New Global.System.Data.DataColumn("DATA_COL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATA_COL)
            Me.columnTIME_COL = New Global.System.Data.DataColumn("TIME_COL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIME_COL)
            Me.columnCOL_ANN = New Global.System.Data.DataColumn("COL_ANN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOL_ANN)
            Me.columnDATA_ANN = New Global.System.Data.DataColumn("DATA_ANN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATA_ANN)
            Me.columnANNO_LOG = New Global.System.Data.DataColumn("ANNO_LOG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnANNO_LOG)
            Me.columnCALL_USER = New Global.System.Data.DataColumn("CALL_USER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCALL_USER)
            Me.columnNAME_USER = New Global.System.Data.DataColumn("NAME_USER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME_USER)
            Me.columnPROV_USER_SIG = New Global.System.Data.DataColumn("PROV_USER_SIG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROV_USER_SIG)
            Me.columnNUM_LOG = New Global.System.Data.DataColumn("NUM_LOG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUM_LOG)
            Me.columnDAT_TIM = New Global.System.Data.DataColumn("DAT_TIM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAT_TIM)
            Me.columnDAT_MOD = New Global.System.Data.DataColumn("DAT_MOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAT_MOD)
            Me.columnCOD_MOD = New Global.System.Data.DataColumn("COD_MOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_MOD)
            Me.columnPOINT_COL = New Global.System.Data.DataColumn("POINT_COL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOINT_COL)
            Me.columnNU_MOD = New Global.System.Data.DataColumn("NU_MOD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNU_MOD)
            Me.columnCOLL_FT = New Global.System.Data.DataColumn("COLL_FT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLL_FT)
            Me.columnPREFIX_COL = New Global.System.Data.DataColumn("PREFIX_COL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPREFIX_COL)
            Me.columnCLUB_COL = New Global.System.Data.DataColumn("CLUB_COL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLUB_COL)
            Me.columnUNIT_COL = New Global.System.Data.DataColumn("UNIT_COL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNIT_COL)
            Me.columnLOG_IMP_NUM = New Global.System.Data.DataColumn("LOG_IMP_NUM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOG_IMP_NUM)
            Me.columnGEN_USE = New Global.System.Data.DataColumn("GEN_USE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGEN_USE)
            Me.columnSTROKE = New Global.System.Data.DataColumn("STROKE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTROKE)
            Me.columnPREFIX_STROKE = New Global.System.Data.DataColumn("PREFIX_STROKE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPREFIX_STROKE)
            Me.columnQSO_RST = New Global.System.Data.DataColumn("QSO_RST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQSO_RST)
            Me.columnQSO_MODE = New Global.System.Data.DataColumn("QSO_MODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQSO_MODE)
            Me.columnQSO_BAND = New Global.System.Data.DataColumn("QSO_BAND", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQSO_BAND)
            Me.columnCQ_ZONE = New Global.System.Data.DataColumn("CQ_ZONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCQ_ZONE)
            Me.columnAT_CONT = New Global.System.Data.DataColumn("AT_CONT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAT_CONT)
            Me.columnCONT_DESC = New Global.System.Data.DataColumn("CONT_DESC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONT_DESC)
            Me.columnAT_NOAT = New Global.System.Data.DataColumn("AT_NOAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAT_NOAT)
            Me.columnITU_ZON = New Global.System.Data.DataColumn("ITU_ZON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITU_ZON)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_COL}, true))
            Me.columnID_COL.AutoIncrement = true
            Me.columnID_COL.AutoIncrementSeed = -1
            Me.columnID_COL.AutoIncrementStep = -1
            Me.columnID_COL.AllowDBNull = false
            Me.columnID_COL.ReadOnly = true
            Me.columnID_COL.Unique = true
            Me.columnCALL_COL.MaxLength = 30
            Me.columnNOME_OPER.MaxLength = 50
            Me.columnGEN_OPE.MaxLength = 2
            Me.columnCOUNTRY_COL.MaxLength = 100
            Me.columnDATA_COL.MaxLength = 12
            Me.columnTIME_COL.MaxLength = 10
            Me.columnCOL_ANN.MaxLength = 2
            Me.columnDATA_ANN.MaxLength = 50
            Me.columnCALL_USER.MaxLength = 30
            Me.columnNAME_USER.MaxLength = 50
            Me.columnPROV_USER_SIG.MaxLength = 2
            Me.columnDAT_TIM.MaxLength = 25
            Me.columnDAT_MOD.MaxLength = 25
            Me.columnCOD_MOD.MaxLength = 5
            Me.columnCOLL_FT.MaxLength = 5
            Me.columnCLUB_COL.MaxLength = 15
            Me.columnGEN_USE.MaxLength = 2
            Me.columnSTROKE.MaxLength = 2
            Me.columnQSO_RST.MaxLength = 10
            Me.columnQSO_MODE.MaxLength = 10
            Me.columnQSO_BAND.MaxLength = 10
            Me.columnCQ_ZONE.MaxLength = 10
            Me.columnAT_CONT.MaxLength = 10
            Me.columnCONT_DESC.MaxLength = 30
            Me.columnAT_NOAT.MaxLength = 2
            Me.columnITU_ZON.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewLOG_WDRow() As LOG_WDRow
            Return CType(Me.NewRow,LOG_WDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LOG_WDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LOG_WDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent LOG_WDRowChanged(Me, New LOG_WDRowChangeEvent(CType(e.Row,LOG_WDRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent LOG_WDRowChanging(Me, New LOG_WDRowChangeEvent(CType(e.Row,LOG_WDRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent LOG_WDRowDeleted(Me, New LOG_WDRowChangeEvent(CType(e.Row,LOG_WDRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent LOG_WDRowDeleting(Me, New LOG_WDRowChangeEvent(CType(e.Row,LOG_WDRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveLOG_WDRow(ByVal row As LOG_WDRow)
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
            attribute2.FixedValue = "LOG_WDDataTable"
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
