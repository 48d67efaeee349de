Option Strict Off
Option Explicit On

Partial Public Class _Wd_dbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ELENCO_LOGDataTable
        Inherits Global.System.Data.TypedTableBase(Of ELENCO_LOGRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UNIT_LOGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNIT_LOG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STA_SP_AWCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTA_SP_AWC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TIPO_LOGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIPO_LOG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ID_LOGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_LOG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CALL_MAN_SSPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCALL_MAN_SSP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OPER_MAN_SSPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPER_MAN_SSP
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
        Public ReadOnly Property ITA_ESTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITA_EST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SEND_LOGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEND_LOG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NUM_SENDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUM_SEND
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CHLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHL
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ELENCO_LOGRow
            Get
                Return CType(Me.Rows(index),ELENCO_LOGRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ELENCO_LOGRowChanging As ELENCO_LOGRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ELENCO_LOGRowChanged As ELENCO_LOGRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ELENCO_LOGRowDeleting As ELENCO_LOGRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ELENCO_LOGRowDeleted As ELENCO_LOGRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddELENCO_LOGRow(ByVal row As ELENCO_LOGRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddELENCO_LOGRow( _
                    ByVal LOG_NUM As Decimal,  _
                    ByVal CALL_LOG As String,  _
                    ByVal OPER_LOG As String,  _
                    ByVal YEAR_LOG As Decimal,  _
                    ByVal TIPO_CONTEST As Decimal,  _
                    ByVal PROG_LOG As Decimal,  _
                    ByVal CART_LOG As String,  _
                    ByVal AT_NAT_LOG As String,  _
                    ByVal KEY_LOG As String,  _
                    ByVal ABBIN_LOG As String,  _
                    ByVal NUM_ABBIN_LOG As Decimal,  _
                    ByVal LOG_SIN_MUL As String,  _
                    ByVal NAME_LOG As String,  _
                    ByVal LOG_USE As String,  _
                    ByVal LOG_ANNUL As String,  _
                    ByVal LOG_CODE_DT As String,  _
                    ByVal PV_RES_SIG As String,  _
                    ByVal PV_RTX_SIG As String,  _
                    ByVal REG_RES_SIG As String,  _
                    ByVal REG_RTX_SIG As String,  _
                    ByVal COUNTRY_RES As String,  _
                    ByVal COUNTRY_RTX As String,  _
                    ByVal PREFIX_RES As Decimal,  _
                    ByVal PREFIX_RTX As Decimal,  _
                    ByVal LOG_STROKE As String,  _
                    ByVal LOG_WD_YL_HUN As String,  _
                    ByVal ABBIN_KEY As String,  _
                    ByVal SCORE As Decimal,  _
                    ByVal PREF_LOG As Decimal,  _
                    ByVal CLUB_LOG As String,  _
                    ByVal UNIT_LOG As String,  _
                    ByVal STA_SP_AWC As String,  _
                    ByVal TIPO_LOG As String,  _
                    ByVal CALL_MAN_SSP As String,  _
                    ByVal OPER_MAN_SSP As String,  _
                    ByVal CALL_M1 As String,  _
                    ByVal OPER_M1 As String,  _
                    ByVal CALL_M2 As String,  _
                    ByVal OPER_M2 As String,  _
                    ByVal ITA_EST As String,  _
                    ByVal SEND_LOG As String,  _
                    ByVal NUM_SEND As Decimal,  _
                    ByVal CHL As String) As ELENCO_LOGRow
            Dim rowELENCO_LOGRow As ELENCO_LOGRow = CType(Me.NewRow,ELENCO_LOGRow)
            Dim columnValuesArray() As Object = New Object() {LOG_NUM, CALL_LOG, OPER_LOG, YEAR_LOG, TIPO_CONTEST, PROG_LOG, CART_LOG, AT_NAT_LOG, KEY_LOG, ABBIN_LOG, NUM_ABBIN_LOG, LOG_SIN_MUL, NAME_LOG, LOG_USE, LOG_ANNUL, LOG_CODE_DT, PV_RES_SIG, PV_RTX_SIG, REG_RES_SIG, REG_RTX_SIG, COUNTRY_RES, COUNTRY_RTX, PREFIX_RES, PREFIX_RTX, LOG_STROKE, LOG_WD_YL_HUN, ABBIN_KEY, SCORE, PREF_LOG, CLUB_LOG, UNIT_LOG, STA_SP_AWC, TIPO_LOG, Nothing, CALL_MAN_SSP, OPER_MAN_SSP, CALL_M1, OPER_M1, CALL_M2, OPER_M2, ITA_EST, SEND_LOG, NUM_SEND, CHL}
            rowELENCO_LOGRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowELENCO_LOGRow)
            Return rowELENCO_LOGRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID_LOG(ByVal ID_LOG As Integer) As ELENCO_LOGRow
            Return CType(Me.Rows.Find(New Object() {ID_LOG}),ELENCO_LOGRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ELENCO_LOGDataTable = CType(MyBase.Clone,ELENCO_LOGDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ELENCO_LOGDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLOG_NUM = MyBase.Columns("LOG_NUM")
            Me.columnCALL_LOG = MyBase.Columns("CALL_LOG")
            Me.columnOPER_LOG = MyBase.Columns("OPER_LOG")
            Me.columnYEAR_LOG = MyBase.Columns("YEAR_LOG")
            Me.columnTIPO_CONTEST = MyBase.Columns("TIPO_CONTEST")
            Me.columnPROG_LOG = MyBase.Columns("PROG_LOG")
            Me.columnCART_LOG = MyBase.Columns("CART_LOG")
            Me.columnAT_NAT_LOG = MyBase.Columns("AT_NAT_LOG")
            Me.columnKEY_LOG = MyBase.Columns("KEY_LOG")
            Me.columnABBIN_LOG = MyBase.Columns("ABBIN_LOG")
            Me.columnNUM_ABBIN_LOG = MyBase.Columns("NUM_ABBIN_LOG")
            Me.columnLOG_SIN_MUL = MyBase.Columns("LOG_SIN_MUL")
            Me.columnNAME_LOG = MyBase.Columns("NAME_LOG")
            Me.columnLOG_USE = MyBase.Columns("LOG_USE")
            Me.columnLOG_ANNUL = MyBase.Columns("LOG_ANNUL")
            Me.columnLOG_CODE_DT = MyBase.Columns("LOG_CODE_DT")
            Me.columnPV_RES_SIG = MyBase.Columns("PV_RES_SIG")
            Me.columnPV_RTX_SIG = MyBase.Columns("PV_RTX_SIG")
            Me.columnREG_RES_SIG = MyBase.Columns("REG_RES_SIG")
            Me.columnREG_RTX_SIG = MyBase.Columns("REG_RTX_SIG")
            Me.columnCOUNTRY_RES = MyBase.Columns("COUNTRY_RES")
            Me.columnCOUNTRY_RTX = MyBase.Columns("COUNTRY_RTX")
            Me.columnPREFIX_RES = MyBase.Columns("PREFIX_RES")
            Me.columnPREFIX_RTX = MyBase.Columns("PREFIX_RTX")
            Me.columnLOG_STROKE = MyBase.Columns("LOG_STROKE")
            Me.columnLOG_WD_YL_HUN = MyBase.Columns("LOG_WD_YL_HUN")
            Me.columnABBIN_KEY = MyBase.Columns("ABBIN_KEY")
            Me.columnSCORE = MyBase.Columns("SCORE")
            Me.columnPREF_LOG = MyBase.Columns("PREF_LOG")
            Me.columnCLUB_LOG = MyBase.Columns("CLUB_LOG")
            Me.columnUNIT_LOG = MyBase.Columns("UNIT_LOG")
            Me.columnSTA_SP_AWC = MyBase.Columns("STA_SP_AWC")
            Me.columnTIPO_LOG = MyBase.Columns("TIPO_LOG")
            Me.columnID_LOG = MyBase.Columns("ID_LOG")
            Me.columnCALL_MAN_SSP = MyBase.Columns("CALL_MAN_SSP")
            Me.columnOPER_MAN_SSP = MyBase.Columns("OPER_MAN_SSP")
            Me.columnCALL_M1 = MyBase.Columns("CALL_M1")
            Me.columnOPER_M1 = MyBase.Columns("OPER_M1")
            Me.columnCALL_M2 = MyBase.Columns("CALL_M2")
            Me.columnOPER_M2 = MyBase.Columns("OPER_M2")
            Me.columnITA_EST = MyBase.Columns("ITA_EST")
            Me.columnSEND_LOG = MyBase.Columns("SEND_LOG")
            Me.columnNUM_SEND = MyBase.Columns("NUM_SEND")
            Me.columnCHL = MyBase.Columns("CHL")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLOG_NUM = New Global.System.Data.DataColumn("LOG_NUM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOG_NUM)
            Me.columnCALL_LOG = New Global.System.Data.DataColumn("CALL_LOG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCALL_LOG)
            Me.columnOPER_LOG = New Global.System.Data.DataColumn("OPER_LOG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPER_LOG)
            Me.columnYEAR_LOG = New Global.System.Data.DataColumn("YEAR_LOG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYEAR_LOG)
            Me.columnTIPO_CONTEST = New Global.System.Data.DataColumn("TIPO_CONTEST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPO_CONTEST)
            Me.columnPROG_LOG = New Global.System.Data.DataColumn("PROG_LOG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROG_LOG)
            Me.columnCART_LOG = New Global.System.Data.DataColumn("CART_LOG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCART_LOG)
            Me.columnAT_NAT_LOG = New Global.System.Data.DataColumn("AT_NAT_LOG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAT_NAT_LOG)
            Me.columnKEY_LOG = New Global.System.Data.DataColumn("KEY_LOG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKEY_LOG)
            Me.columnABBIN_LOG = New Global.System.Data.DataColumn("ABBIN_LOG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnABBIN_LOG)
            Me.columnNUM_ABBIN_LOG = New Global.System.Data.DataColumn("NUM_ABBIN_LOG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUM_ABBIN_LOG)
            Me.columnLOG_SIN_MUL = New Global.System.Data.DataColumn("LOG_SIN_MUL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOG_SIN_MUL)
            Me.columnNAME_LOG = New Global.System.Data.DataColumn("NAME_LOG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME_LOG)
            Me.columnLOG_USE = New Global.System.Data.DataColumn("LOG_USE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOG_USE)
            Me.columnLOG_ANNUL = New Global.System.Data.DataColumn("LOG_ANNUL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOG_ANNUL)
            Me.columnLOG_CODE_DT = New Global.System.Data.DataColumn("LOG_CODE_DT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOG_CODE_DT)
            Me.columnPV_RES_SIG = New Global.System.Data.DataColumn("PV_RES_SIG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPV_RES_SIG)
            Me.columnPV_RTX_SIG = New Global.System.Data.DataColumn("PV_RTX_SIG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPV_RTX_SIG)
            Me.columnREG_RES_SIG = New Global.System.Data.DataColumn("REG_RES_SIG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREG_RES_SIG)
            Me.columnREG_RTX_SIG = New Global.System.Data.DataColumn("REG_RTX_SIG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREG_RTX_SIG)
            Me.columnCOUNTRY_RES = New Global.System.Data.DataColumn("COUNTRY_RES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOUNTRY_RES)
            Me.columnCOUNTRY_RTX = New Global.System.Data.DataColumn("COUNTRY_RTX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOUNTRY_RTX)
            Me.columnPREFIX_RES = New Global.System.Data.DataColumn("PREFIX_RES", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPREFIX_RES)
            Me.columnPREFIX_RTX = New Global.System.Data.DataColumn("PREFIX_RTX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPREFIX_RTX)
            Me.columnLOG_STROKE = New Global.System.Data.DataColumn("LOG_STROKE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOG_STROKE)
            Me.columnLOG_WD_YL_HUN = New Global.System.Data.DataColumn("LOG_WD_YL_HUN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOG_WD_YL_HUN)
            Me.columnABBIN_KEY = New Global.System.Data.DataColumn("ABBIN_KEY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnABBIN_KEY)
            Me.columnSCORE = New Global.System.Data.DataColumn("SCORE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCORE)
            Me.columnPREF_LOG = New Global.System.Data.DataColumn("PREF_LOG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPREF_LOG)
            Me.columnCLUB_LOG = New Global.System.Data.DataColumn("CLUB_LOG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLUB_LOG)
            Me.columnUNIT_LOG = New Global.System.Data.DataColumn("UNIT_LOG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNIT_LOG)
            Me.columnSTA_SP_AWC = New Global.System.Data.DataColumn("STA_SP_AWC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTA_SP_AWC)
            Me.columnTIPO_LOG = New Global.System.Data.DataColumn("TIPO_LOG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPO_LOG)
            Me.columnID_LOG = New Global.System.Data.DataColumn("ID_LOG", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_LOG)
            Me.columnCALL_MAN_SSP = New Global.System.Data.DataColumn("CALL_MAN_SSP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCALL_MAN_SSP)
            Me.columnOPER_MAN_SSP = New Global.System.Data.DataColumn("OPER_MAN_SSP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPER_MAN_SSP)
            Me.columnCALL_M1 = New Global.System.Data.DataColumn("CALL_M1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCALL_M1)
            Me.columnOPER_M1 = New Global.System.Data.DataColumn("OPER_M1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPER_M1)
            Me.columnCALL_M2 = New Global.System.Data.DataColumn("CALL_M2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCALL_M2)
            Me.columnOPER_M2 = New Global.System.Data.DataColumn("OPER_M2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPER_M2)
            Me.columnITA_EST = New Global.System.Data.DataColumn("ITA_EST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITA_EST)
            Me.columnSEND_LOG = New Global.System.Data.DataColumn("SEND_LOG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEND_LOG)
            Me.columnNUM_SEND = New Global.System.Data.DataColumn("NUM_SEND", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUM_SEND)
            Me.columnCHL = New Global.System.Data.DataColumn("CHL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHL)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_LOG}, true))
            Me.columnCALL_LOG.MaxLength = 15
            Me.columnOPER_LOG.MaxLength = 50
            Me.columnCART_LOG.MaxLength = 2
            Me.columnAT_NAT_LOG.MaxLength = 2
            Me.columnKEY_LOG.MaxLength = 5
            Me.columnABBIN_LOG.MaxLength = 15
            Me.columnLOG_SIN_MUL.MaxLength = 2
            Me.columnNAME_LOG.MaxLength = 30
            Me.columnLOG_USE.MaxLength = 2
            Me.columnLOG_ANNUL.MaxLength = 2
            Me.columnLOG_CODE_DT.MaxLength = 20
            Me.columnPV_RES_SIG.MaxLength = 5
            Me.columnPV_RTX_SIG.MaxLength = 5
            Me.columnREG_RES_SIG.MaxLength = 5
            Me.columnREG_RTX_SIG.MaxLength = 5
            Me.columnCOUNTRY_RES.MaxLength = 100
            Me.columnCOUNTRY_RTX.MaxLength = 100
            Me.columnLOG_STROKE.MaxLength = 2
            Me.columnLOG_WD_YL_HUN.MaxLength = 10
            Me.columnABBIN_KEY.MaxLength = 5
            Me.columnCLUB_LOG.MaxLength = 10
            Me.columnUNIT_LOG.MaxLength = 10
            Me.columnSTA_SP_AWC.MaxLength = 3
            Me.columnTIPO_LOG.MaxLength = 5
            Me.columnID_LOG.AutoIncrement = true
            Me.columnID_LOG.AutoIncrementSeed = -1
            Me.columnID_LOG.AutoIncrementStep = -1
            Me.columnID_LOG.AllowDBNull = false
            Me.columnID_LOG.ReadOnly = true
            Me.columnID_LOG.Unique = true
            Me.columnCALL_MAN_SSP.MaxLength = 20
            Me.columnOPER_MAN_SSP.MaxLength = 50
            Me.columnCALL_M1.MaxLength = 20
            Me.columnOPER_M1.MaxLength = 50
            Me.columnCALL_M2.MaxLength = 20
            Me.columnOPER_M2.MaxLength = 50
            Me.columnITA_EST.MaxLength = 5
            Me.columnSEND_LOG.MaxLength = 3
            Me.columnCHL.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewELENCO_LOGRow() As ELENCO_LOGRow
            Return CType(Me.NewRow,ELENCO_LOGRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ELENCO_LOGRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ELENCO_LOGRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ELENCO_LOGRowChanged(Me, New ELENCO_LOGRowChangeEvent(CType(e.Row,ELENCO_LOGRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ELENCO_LOGRowChanging(Me, New ELENCO_LOGRowChangeEvent(CType(e.Row,ELENCO_LOGRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ELENCO_LOGRowDeleted(Me, New ELENCO_LOGRowChangeEvent(CType(e.Row,ELENCO_LOGRow), e.Action))
        End Sub
        
    End Class
    
End Class
