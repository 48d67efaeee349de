Option Strict Off
Option Explicit On

Partial Public Class _Db_Gen_dbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class WEB_ADDRESSDataTable
        Inherits Global.System.Data.TypedTableBase(Of WEB_ADDRESSRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddWEB_ADDRESSRow( _
                    ByVal SEND_LOG_NAZ As String,  _
                    ByVal SEND_LOG_ITA As String,  _
                    ByVal SEND_LOG_WD As String,  _
                    ByVal SEND_LOG_AWC As String,  _
                    ByVal REGOL_NAZ As String,  _
                    ByVal REGOL_ITA As String,  _
                    ByVal REGOL_WD As String,  _
                    ByVal REGOL_AWC As String,  _
                    ByVal AGG_NAZ As String,  _
                    ByVal AGG_ITA As String,  _
                    ByVal AGG_WD As String,  _
                    ByVal AGG_AWC As String,  _
                    ByVal AGG_GEN As String,  _
                    ByVal DLOAD_NAZ As String,  _
                    ByVal DLOAD_ITA As String,  _
                    ByVal DLOAD_WD As String,  _
                    ByVal DLOAD_AWC As String,  _
                    ByVal SITO_JALVALIX As String,  _
                    ByVal SITO_ATHQ_IT As String,  _
                    ByVal SITO_ATHQ_ORG As String,  _
                    ByVal SITO_CM_NAZ As String,  _
                    ByVal SITO_CM_ITA As String,  _
                    ByVal SITO_CM_WD As String,  _
                    ByVal SITO_CM_AWC As String,  _
                    ByVal WEB_ADD_00 As String,  _
                    ByVal WEB_ADD_01 As String,  _
                    ByVal WEB_ADD_02 As String,  _
                    ByVal WEB_ADD_03 As String,  _
                    ByVal WEB_ADD_04 As String,  _
                    ByVal WEB_ADD_05 As String,  _
                    ByVal AGG_DBASE As String,  _
                    ByVal AGG_SOFT As String,  _
                    ByVal DLOAD_GEN As String,  _
                    ByVal AGG_SOFT_WD As String,  _
                    ByVal AGG_SOFT_AWC As String,  _
                    ByVal DESC_LOG_NAZ As String,  _
                    ByVal DESC_LOG_ITA As String,  _
                    ByVal DESC_LOG_WD As String,  _
                    ByVal DESC_LOG_AWC As String,  _
                    ByVal REGOL_GEN As String,  _
                    ByVal DESC_REG_GEN As String,  _
                    ByVal DESC_REG_NAZ As String,  _
                    ByVal DESC_REG_ITA As String,  _
                    ByVal DESC_REG_WD As String,  _
                    ByVal DESC_REG_AWC As String,  _
                    ByVal DESC_AGG_NAZ As String,  _
                    ByVal DESC_AGG_ITA As String,  _
                    ByVal DESC_AGG_WD As String,  _
                    ByVal DESC_AGG_AWC As String,  _
                    ByVal DESC_AGG_GEN As String,  _
                    ByVal DESC_DLOAD_NAZ As String,  _
                    ByVal DESC_DLOAD_ITA As String,  _
                    ByVal DESC_DLOAD_WD As String,  _
                    ByVal DESC_DLOAD_AWC As String,  _
                    ByVal DESC_SITO_JALVALIX As String,  _
                    ByVal DESC_SITO_ATHQ_IT As String,  _
                    ByVal DESC_SITO_ATHQ_ORG As String,  _
                    ByVal SITO_FACEBOOK As String,  _
                    ByVal DESC_SITO_FACEBOOK As String,  _
                    ByVal DESC_SITO_CM_NAZ As String,  _
                    ByVal DESC_SITO_CM_ITA As String,  _
                    ByVal DESC_SITO_CM_WD As String,  _
                    ByVal DESC_SITO_CM_AWC As String,  _
                    ByVal DESC_WEB_ADD_00 As String,  _
                    ByVal DESC_WEB_ADD_01 As String,  _
                    ByVal DESC_WEB_ADD_02 As String,  _
                    ByVal DESC_WEB_ADD_03 As String,  _
                    ByVal DESC_WEB_ADD_04 As String,  _
                    ByVal DESC_WEB_ADD_05 As String,  _
                    ByVal WEB_ADD_06 As String,  _
                    ByVal DESC_WEB_ADD_06 As String,  _
                    ByVal WEB_ADD_07 As String,  _
                    ByVal DESC_WEB_ADD_07 As String,  _
                    ByVal WEB_ADD_08 As String,  _
                    ByVal DESC_WEB_ADD_08 As String,  _
                    ByVal WEB_ADD_09 As String,  _
                    ByVal DESC_WEB_ADD_09 As String,  _
                    ByVal DESC_AGG_DBASE As String,  _
                    ByVal DESC_AGG_SOFT As String,  _
                    ByVal DESC_DLOAD_GEN As String,  _
                    ByVal AGG_SOFT_NAZ As String,  _
                    ByVal DESC_AGG_SOFT_NAZ As String,  _
                    ByVal AGG_SOFT_ITA As String,  _
                    ByVal DESC_AGG_SOFT_ITA As String,  _
                    ByVal DESC_AGG_SOFT_WD As String,  _
                    ByVal DESC_AGG_SOFT_AWC As String,  _
                    ByVal SEL_LANG As Decimal) As WEB_ADDRESSRow
            Dim rowWEB_ADDRESSRow As WEB_ADDRESSRow = CType(Me.NewRow,WEB_ADDRESSRow)
            Dim columnValuesArray() As Object = New Object() {SEND_LOG_NAZ, SEND_LOG_ITA, SEND_LOG_WD, SEND_LOG_AWC, REGOL_NAZ, REGOL_ITA, REGOL_WD, REGOL_AWC, AGG_NAZ, AGG_ITA, AGG_WD, AGG_AWC, AGG_GEN, DLOAD_NAZ, DLOAD_ITA, DLOAD_WD, DLOAD_AWC, SITO_JALVALIX, SITO_ATHQ_IT, SITO_ATHQ_ORG, SITO_CM_NAZ, SITO_CM_ITA, SITO_CM_WD, SITO_CM_AWC, WEB_ADD_00, WEB_ADD_01, WEB_ADD_02, WEB_ADD_03, WEB_ADD_04, WEB_ADD_05, AGG_DBASE, AGG_SOFT, DLOAD_GEN, AGG_SOFT_WD, AGG_SOFT_AWC, DESC_LOG_NAZ, DESC_LOG_ITA, DESC_LOG_WD, DESC_LOG_AWC, REGOL_GEN, DESC_REG_GEN, DESC_REG_NAZ, DESC_REG_ITA, DESC_REG_WD, DESC_REG_AWC, DESC_AGG_NAZ, DESC_AGG_ITA, DESC_AGG_WD, DESC_AGG_AWC, DESC_AGG_GEN, DESC_DLOAD_NAZ, DESC_DLOAD_ITA, DESC_DLOAD_WD, DESC_DLOAD_AWC, DESC_SITO_JALVALIX, DESC_SITO_ATHQ_IT, DESC_SITO_ATHQ_ORG, SITO_FACEBOOK, DESC_SITO_FACEBOOK, DESC_SITO_CM_NAZ, DESC_SITO_CM_ITA, DESC_SITO_CM_WD, DESC_SITO_CM_AWC, DESC_WEB_ADD_00, DESC_WEB_ADD_01, DESC_WEB_ADD_02, DESC_WEB_ADD_03, DESC_WEB_ADD_04, DESC_WEB_ADD_05, WEB_ADD_06, DESC_WEB_ADD_06, WEB_ADD_07, DESC_WEB_ADD_07, WEB_ADD_08, DESC_WEB_ADD_08, WEB_ADD_09, DESC_WEB_ADD_09, DESC_AGG_DBASE, DESC_AGG_SOFT, DESC_DLOAD_GEN, AGG_SOFT_NAZ, DESC_AGG_SOFT_NAZ, AGG_SOFT_ITA, DESC_AGG_SOFT_ITA, DESC_AGG_SOFT_WD, DESC_AGG_SOFT_AWC, SEL_LANG}
            rowWEB_ADDRESSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowWEB_ADDRESSRow)
            Return rowWEB_ADDRESSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As WEB_ADDRESSDataTable = CType(MyBase.Clone,WEB_ADDRESSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New WEB_ADDRESSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSEND_LOG_NAZ = MyBase.Columns("SEND_LOG_NAZ")
            Me.columnSEND_LOG_ITA = MyBase.Columns("SEND_LOG_ITA")
            Me.columnSEND_LOG_WD = MyBase.Columns("SEND_LOG_WD")
            Me.columnSEND_LOG_AWC = MyBase.Columns("SEND_LOG_AWC")
            Me.columnREGOL_NAZ = MyBase.Columns("REGOL_NAZ")
            Me.columnREGOL_ITA = MyBase.Columns("REGOL_ITA")
            Me.columnREGOL_WD = MyBase.Columns("REGOL_WD")
            Me.columnREGOL_AWC = MyBase.Columns("REGOL_AWC")
            Me.columnAGG_NAZ = MyBase.Columns("AGG_NAZ")
            Me.columnAGG_ITA = MyBase.Columns("AGG_ITA")
            Me.columnAGG_WD = MyBase.Columns("AGG_WD")
            Me.columnAGG_AWC = MyBase.Columns("AGG_AWC")
            Me.columnAGG_GEN = MyBase.Columns("AGG_GEN")
            Me.columnDLOAD_NAZ = MyBase.Columns("DLOAD_NAZ")
            Me.columnDLOAD_ITA = MyBase.Columns("DLOAD_ITA")
            Me.columnDLOAD_WD = MyBase.Columns("DLOAD_WD")
            Me.columnDLOAD_AWC = MyBase.Columns("DLOAD_AWC")
            Me.columnSITO_JALVALIX = MyBase.Columns("SITO_JALVALIX")
            Me.columnSITO_ATHQ_IT = MyBase.Columns("SITO_ATHQ_IT")
            Me.columnSITO_ATHQ_ORG = MyBase.Columns("SITO_ATHQ_ORG")
            Me.columnSITO_CM_NAZ = MyBase.Columns("SITO_CM_NAZ")
            Me.columnSITO_CM_ITA = MyBase.Columns("SITO_CM_ITA")
            Me.columnSITO_CM_WD = MyBase.Columns("SITO_CM_WD")
            Me.columnSITO_CM_AWC = MyBase.Columns("SITO_CM_AWC")
            Me.columnWEB_ADD_00 = MyBase.Columns("WEB_ADD_00")
            Me.columnWEB_ADD_01 = MyBase.Columns("WEB_ADD_01")
            Me.columnWEB_ADD_02 = MyBase.Columns("WEB_ADD_02")
            Me.columnWEB_ADD_03 = MyBase.Columns("WEB_ADD_03")
            Me.columnWEB_ADD_04 = MyBase.Columns("WEB_ADD_04")
            Me.columnWEB_ADD_05 = MyBase.Columns("WEB_ADD_05")
            Me.columnAGG_DBASE = MyBase.Columns("AGG_DBASE")
            Me.columnAGG_SOFT = MyBase.Columns("AGG_SOFT")
            Me.columnDLOAD_GEN = MyBase.Columns("DLOAD_GEN")
            Me.columnAGG_SOFT_WD = MyBase.Columns("AGG_SOFT_WD")
            Me.columnAGG_SOFT_AWC = MyBase.Columns("AGG_SOFT_AWC")
            Me.columnDESC_LOG_NAZ = MyBase.Columns("DESC_LOG_NAZ")
            Me.columnDESC_LOG_ITA = MyBase.Columns("DESC_LOG_ITA")
            Me.columnDESC_LOG_WD = MyBase.Columns("DESC_LOG_WD")
            Me.columnDESC_LOG_AWC = MyBase.Columns("DESC_LOG_AWC")
            Me.columnREGOL_GEN = MyBase.Columns("REGOL_GEN")
            Me.columnDESC_REG_GEN = MyBase.Columns("DESC_REG_GEN")
            Me.columnDESC_REG_NAZ = MyBase.Columns("DESC_REG_NAZ")
            Me.columnDESC_REG_ITA = MyBase.Columns("DESC_REG_ITA")
            Me.columnDESC_REG_WD = MyBase.Columns("DESC_REG_WD")
            Me.columnDESC_REG_AWC = MyBase.Columns("DESC_REG_AWC")
            Me.columnDESC_AGG_NAZ = MyBase.Columns("DESC_AGG_NAZ")
            Me.columnDESC_AGG_ITA = MyBase.Columns("DESC_AGG_ITA")
            Me.columnDESC_AGG_WD = MyBase.Columns("DESC_AGG_WD")
            Me.columnDESC_AGG_AWC = MyBase.Columns("DESC_AGG_AWC")
            Me.columnDESC_AGG_GEN = MyBase.Columns("DESC_AGG_GEN")
            Me.columnDESC_DLOAD_NAZ = MyBase.Columns("DESC_DLOAD_NAZ")
            Me.columnDESC_DLOAD_ITA = MyBase.Columns("DESC_DLOAD_ITA")
            Me.columnDESC_DLOAD_WD = MyBase.Columns("DESC_DLOAD_WD")
            Me.columnDESC_DLOAD_AWC = MyBase.Columns("DESC_DLOAD_AWC")
            Me.columnDESC_SITO_JALVALIX = MyBase.Columns("DESC_SITO_JALVALIX")
            Me.columnDESC_SITO_ATHQ_IT = MyBase.Columns("DESC_SITO_ATHQ_IT")
            Me.columnDESC_SITO_ATHQ_ORG = MyBase.Columns("DESC_SITO_ATHQ_ORG")
            Me.columnSITO_FACEBOOK = MyBase.Columns("SITO_FACEBOOK")
            Me.columnDESC_SITO_FACEBOOK = MyBase.Columns("DESC_SITO_FACEBOOK")
            Me.columnDESC_SITO_CM_NAZ = MyBase.Columns("DESC_SITO_CM_NAZ")
            Me.columnDESC_SITO_CM_ITA = MyBase.Columns("DESC_SITO_CM_ITA")
            Me.columnDESC_SITO_CM_WD = MyBase.Columns("DESC_SITO_CM_WD")
            Me.columnDESC_SITO_CM_AWC = MyBase.Columns("DESC_SITO_CM_AWC")
            Me.columnDESC_WEB_ADD_00 = MyBase.Columns("DESC_WEB_ADD_00")
            Me.columnDESC_WEB_ADD_01 = MyBase.Columns("DESC_WEB_ADD_01")
            Me.columnDESC_WEB_ADD_02 = MyBase.Columns("DESC_WEB_ADD_02")
            Me.columnDESC_WEB_ADD_03 = MyBase.Columns("DESC_WEB_ADD_03")
            Me.columnDESC_WEB_ADD_04 = MyBase.Columns("DESC_WEB_ADD_04")
            Me.columnDESC_WEB_ADD_05 = MyBase.Columns("DESC_WEB_ADD_05")
            Me.columnWEB_ADD_06 = MyBase.Columns("WEB_ADD_06")
            Me.columnDESC_WEB_ADD_06 = MyBase.Columns("DESC_WEB_ADD_06")
            Me.columnWEB_ADD_07 = MyBase.Columns("WEB_ADD_07")
            Me.columnDESC_WEB_ADD_07 = MyBase.Columns("DESC_WEB_ADD_07")
            Me.columnWEB_ADD_08 = MyBase.Columns("WEB_ADD_08")
            Me.columnDESC_WEB_ADD_08 = MyBase.Columns("DESC_WEB_ADD_08")
            Me.columnWEB_ADD_09 = MyBase.Columns("WEB_ADD_09")
            Me.columnDESC_WEB_ADD_09 = MyBase.Columns("DESC_WEB_ADD_09")
            Me.columnDESC_AGG_DBASE = MyBase.Columns("DESC_AGG_DBASE")
            Me.columnDESC_AGG_SOFT = MyBase.Columns("DESC_AGG_SOFT")
            Me.columnDESC_DLOAD_GEN = MyBase.Columns("DESC_DLOAD_GEN")
            Me.columnAGG_SOFT_NAZ = MyBase.Columns("AGG_SOFT_NAZ")
            Me.columnDESC_AGG_SOFT_NAZ = MyBase.Columns("DESC_AGG_SOFT_NAZ")
            Me.columnAGG_SOFT_ITA = MyBase.Columns("AGG_SOFT_ITA")
            Me.columnDESC_AGG_SOFT_ITA = MyBase.Columns("DESC_AGG_SOFT_ITA")
            Me.columnDESC_AGG_SOFT_WD = MyBase.Columns("DESC_AGG_SOFT_WD")
            Me.columnDESC_AGG_SOFT_AWC = MyBase.Columns("DESC_AGG_SOFT_AWC")
            Me.columnSEL_LANG = MyBase.Columns("SEL_LANG")
        End Sub
        
    End Class
    
End Class
