Partial Public Class _Db_Gen_dbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class WEB_ADDRESSDataTable
        Inherits Global.System.Data.TypedTableBase(Of WEB_ADDRESSRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSEND_LOG_NAZ = New Global.System.Data.DataColumn("SEND_LOG_NAZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEND_LOG_NAZ)
            Me.columnSEND_LOG_ITA = New Global.System.Data.DataColumn("SEND_LOG_ITA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEND_LOG_ITA)
            Me.columnSEND_LOG_WD = New Global.System.Data.DataColumn("SEND_LOG_WD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEND_LOG_WD)
            Me.columnSEND_LOG_AWC = New Global.System.Data.DataColumn("SEND_LOG_AWC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEND_LOG_AWC)
            Me.columnREGOL_NAZ = New Global.System.Data.DataColumn("REGOL_NAZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREGOL_NAZ)
            Me.columnREGOL_ITA = New Global.System.Data.DataColumn("REGOL_ITA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREGOL_ITA)
            Me.columnREGOL_WD = New Global.System.Data.DataColumn("REGOL_WD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREGOL_WD)
            Me.columnREGOL_AWC = New Global.System.Data.DataColumn("REGOL_AWC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREGOL_AWC)
            Me.columnAGG_NAZ = New Global.System.Data.DataColumn("AGG_NAZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGG_NAZ)
            Me.columnAGG_ITA = New Global.System.Data.DataColumn("AGG_ITA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGG_ITA)
            Me.columnAGG_WD = New Global.System.Data.DataColumn("AGG_WD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGG_WD)
            Me.columnAGG_AWC = New Global.System.Data.DataColumn("AGG_AWC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGG_AWC)
            Me.columnAGG_GEN = New Global.System.Data.DataColumn("AGG_GEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGG_GEN)
            Me.columnDLOAD_NAZ = New Global.System.Data.DataColumn("DLOAD_NAZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLOAD_NAZ)
            Me.columnDLOAD_ITA = New Global.System.Data.DataColumn("DLOAD_ITA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLOAD_ITA)
            Me.columnDLOAD_WD = New Global.System.Data.DataColumn("DLOAD_WD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLOAD_WD)
            Me.columnDLOAD_AWC = New Global.System.Data.DataColumn("DLOAD_AWC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLOAD_AWC)
            Me.columnSITO_JALVALIX = New Global.System.Data.DataColumn("SITO_JALVALIX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSITO_JALVALIX)
            Me.columnSITO_ATHQ_IT = New Global.System.Data.DataColumn("SITO_ATHQ_IT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSITO_ATHQ_IT)
            Me.columnSITO_ATHQ_ORG = New Global.System.Data.DataColumn("SITO_ATHQ_ORG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSITO_ATHQ_ORG)
            Me.columnSITO_CM_NAZ = New Global.System.Data.DataColumn("SITO_CM_NAZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSITO_CM_NAZ)
            Me.columnSITO_CM_ITA = New Global.System.Data.DataColumn("SITO_CM_ITA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSITO_CM_ITA)
            Me.columnSITO_CM_WD = New Global.System.Data.DataColumn("SITO_CM_WD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSITO_CM_WD)
            Me.columnSITO_CM_AWC = New Global.System.Data.DataColumn("SITO_CM_AWC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSITO_CM_AWC)
            Me.columnWEB_ADD_00 = New Global.System.Data.DataColumn("WEB_ADD_00", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEB_ADD_00)
            Me.columnWEB_ADD_01 = New Global.System.Data.DataColumn("WEB_ADD_01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEB_ADD_01)
            Me.columnWEB_ADD_02 = New Global.System.Data.DataColumn("WEB_ADD_02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEB_ADD_02)
            Me.columnWEB_ADD_03 = New Global.System.Data.DataColumn("WEB_ADD_03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEB_ADD_03)
            Me.columnWEB_ADD_04 = New Global.System.Data.DataColumn("WEB_ADD_04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEB_ADD_04)
            Me.columnWEB_ADD_05 = New Global.System.Data.DataColumn("WEB_ADD_05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEB_ADD_05)
            Me.columnAGG_DBASE = New Global.System.Data.DataColumn("AGG_DBASE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGG_DBASE)
            Me.columnAGG_SOFT = New Global.System.Data.DataColumn("AGG_SOFT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGG_SOFT)
            Me.columnDLOAD_GEN = New Global.System.Data.DataColumn("DLOAD_GEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLOAD_GEN)
            Me.columnAGG_SOFT_WD = New Global.System.Data.DataColumn("AGG_SOFT_WD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGG_SOFT_WD)
            Me.columnAGG_SOFT_AWC = New Global.System.Data.DataColumn("AGG_SOFT_AWC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGG_SOFT_AWC)
            Me.columnDESC_LOG_NAZ = New Global.System.Data.DataColumn("DESC_LOG_NAZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_LOG_NAZ)
            Me.columnDESC_LOG_ITA = New Global.System.Data.DataColumn("DESC_LOG_ITA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_LOG_ITA)
            Me.columnDESC_LOG_WD = New Global.System.Data.DataColumn("DESC_LOG_WD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_LOG_WD)
            Me.columnDESC_LOG_AWC = New Global.System.Data.DataColumn("DESC_LOG_AWC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_LOG_AWC)
            Me.columnREGOL_GEN = New Global.System.Data.DataColumn("REGOL_GEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREGOL_GEN)
            Me.columnDESC_REG_GEN = New Global.System.Data.DataColumn("DESC_REG_GEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_REG_GEN)
            Me.columnDESC_REG_NAZ = New Global.System.Data.DataColumn("DESC_REG_NAZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_REG_NAZ)
            Me.columnDESC_REG_ITA = New Global.System.Data.DataColumn("DESC_REG_ITA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_REG_ITA)
            Me.columnDESC_REG_WD = New Global.System.Data.DataColumn("DESC_REG_WD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_REG_WD)
            Me.columnDESC_REG_AWC = New Global.System.Data.DataColumn("DESC_REG_AWC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_REG_AWC)
            Me.columnDESC_AGG_NAZ = New Global.System.Data.DataColumn("DESC_AGG_NAZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_AGG_NAZ)
            Me.columnDESC_AGG_ITA = New Global.System.Data.DataColumn("DESC_AGG_ITA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_AGG_ITA)
            Me.columnDESC_AGG_WD = New Global.System.Data.DataColumn("DESC_AGG_WD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_AGG_WD)
            Me.columnDESC_AGG_AWC = New Global.System.Data.DataColumn("DESC_AGG_AWC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_AGG_AWC)
            Me.columnDESC_AGG_GEN = New Global.System.Data.DataColumn("DESC_AGG_GEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_AGG_GEN)
            Me.columnDESC_DLOAD_NAZ = New Global.System.Data.DataColumn("DESC_DLOAD_NAZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_DLOAD_NAZ)
            Me.columnDESC_DLOAD_ITA = New Global.System.Data.DataColumn("DESC_DLOAD_ITA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_DLOAD_ITA)
            Me.columnDESC_DLOAD_WD = New Global.System.Data.DataColumn("DESC_DLOAD_WD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_DLOAD_WD)
            Me.columnDESC_DLOAD_AWC = New Global.System.Data.DataColumn("DESC_DLOAD_AWC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_DLOAD_AWC)
            Me.columnDESC_SITO_JALVALIX = New Global.System.Data.DataColumn("DESC_SITO_JALVALIX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_SITO_JALVALIX)
            Me.columnDESC_SITO_ATHQ_IT = New Global.System.Data.DataColumn("DESC_SITO_ATHQ_IT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_SITO_ATHQ_IT)
            Me.columnDESC_SITO_ATHQ_ORG = New Global.System.Data.DataColumn("DESC_SITO_ATHQ_ORG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_SITO_ATHQ_ORG)
            Me.columnSITO_FACEBOOK = New Global.System.Data.DataColumn("SITO_FACEBOOK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSITO_FACEBOOK)
            Me.columnDESC_SITO_FACEBOOK = New Global.System.Data.DataColumn("DESC_SITO_FACEBOOK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_SITO_FACEBOOK)
            Me.columnDESC_SITO_CM_NAZ = New Global.System.Data.DataColumn("DESC_SITO_CM_NAZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_SITO_CM_NAZ)
            Me.columnDESC_SITO_CM_ITA = New Global.System.Data.DataColumn("DESC_SITO_CM_ITA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_SITO_CM_ITA)
            Me.columnDESC_SITO_CM_WD = New Global.System.Data.DataColumn("DESC_SITO_CM_WD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_SITO_CM_WD)
            Me.columnDESC_SITO_CM_AWC = New Global.System.Data.DataColumn("DESC_SITO_CM_AWC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_SITO_CM_AWC)
            Me.columnDESC_WEB_ADD_00 = New Global.System.Data.DataColumn("DESC_WEB_ADD_00", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_WEB_ADD_00)
            Me.columnDESC_WEB_ADD_01 = New Global.System.Data.DataColumn("DESC_WEB_ADD_01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_WEB_ADD_01)
            Me.columnDESC_WEB_ADD_02 = New Global.System.Data.DataColumn("DESC_WEB_ADD_02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_WEB_ADD_02)
            Me.columnDESC_WEB_ADD_03 = New Global.System.Data.DataColumn("DESC_WEB_ADD_03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_WEB_ADD_03)
            Me.columnDESC_WEB_ADD_04 = New Global.System.Data.DataColumn("DESC_WEB_ADD_04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_WEB_ADD_04)
            Me.columnDESC_WEB_ADD_05 = New Global.System.Data.DataColumn("DESC_WEB_ADD_05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_WEB_ADD_05)
            Me.columnWEB_ADD_06 = New Global.System.Data.DataColumn("WEB_ADD_06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEB_ADD_06)
            Me.columnDESC_WEB_ADD_06 = New Global.System.Data.DataColumn("DESC_WEB_ADD_06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_WEB_ADD_06)
            Me.columnWEB_ADD_07 = New Global.System.Data.DataColumn("WEB_ADD_07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEB_ADD_07)
            Me.columnDESC_WEB_ADD_07 = New Global.System.Data.DataColumn("DESC_WEB_ADD_07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_WEB_ADD_07)
            Me.columnWEB_ADD_08 = New Global.System.Data.DataColumn("WEB_ADD_08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEB_ADD_08)
            Me.columnDESC_WEB_ADD_08 = New Global.System.Data.DataColumn("DESC_WEB_ADD_08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_WEB_ADD_08)
            Me.columnWEB_ADD_09 = New Global.System.Data.DataColumn("WEB_ADD_09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEB_ADD_09)
            Me.columnDESC_WEB_ADD_09 = New Global.System.Data.DataColumn("DESC_WEB_ADD_09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_WEB_ADD_09)
            Me.columnDESC_AGG_DBASE = New Global.System.Data.DataColumn("DESC_AGG_DBASE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_AGG_DBASE)
            Me.columnDESC_AGG_SOFT = New Global.System.Data.DataColumn("DESC_AGG_SOFT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_AGG_SOFT)
            Me.columnDESC_DLOAD_GEN = New Global.System.Data.DataColumn("DESC_DLOAD_GEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_DLOAD_GEN)
            Me.columnAGG_SOFT_NAZ = New Global.System.Data.DataColumn("AGG_SOFT_NAZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGG_SOFT_NAZ)
            Me.columnDESC_AGG_SOFT_NAZ = New Global.System.Data.DataColumn("DESC_AGG_SOFT_NAZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_AGG_SOFT_NAZ)
            Me.columnAGG_SOFT_ITA = New Global.System.Data.DataColumn("AGG_SOFT_ITA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGG_SOFT_ITA)
            Me.columnDESC_AGG_SOFT_ITA = New Global.System.Data.DataColumn("DESC_AGG_SOFT_ITA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_AGG_SOFT_ITA)
            Me.columnDESC_AGG_SOFT_WD = New Global.System.Data.DataColumn("DESC_AGG_SOFT_WD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_AGG_SOFT_WD)
            Me.columnDESC_AGG_SOFT_AWC = New Global.System.Data.DataColumn("DESC_AGG_SOFT_AWC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_AGG_SOFT_AWC)
            Me.columnSEL_LANG = New Global.System.Data.DataColumn("SEL_LANG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEL_LANG)
            Me.columnSEND_LOG_NAZ.MaxLength = 100
            Me.columnSEND_LOG_ITA.MaxLength = 100
            Me.columnSEND_LOG_WD.MaxLength = 100
            Me.columnSEND_LOG_AWC.MaxLength = 100
            Me.columnREGOL_NAZ.MaxLength = 100
            Me.columnREGOL_ITA.MaxLength = 100
            Me.columnREGOL_WD.MaxLength = 100
            Me.columnREGOL_AWC.MaxLength = 100
            Me.columnAGG_NAZ.MaxLength = 100
            Me.columnAGG_ITA.MaxLength = 100
            Me.columnAGG_WD.MaxLength = 100
            Me.columnAGG_AWC.MaxLength = 100
            Me.columnAGG_GEN.MaxLength = 100
            Me.columnDLOAD_NAZ.MaxLength = 100
            Me.columnDLOAD_ITA.MaxLength = 100
            Me.columnDLOAD_WD.MaxLength = 100
            Me.columnDLOAD_AWC.MaxLength = 100
            Me.columnSITO_JALVALIX.MaxLength = 100
            Me.columnSITO_ATHQ_IT.MaxLength = 100
            Me.columnSITO_ATHQ_ORG.MaxLength = 100
            Me.columnSITO_CM_NAZ.MaxLength = 100
            Me.columnSITO_CM_ITA.MaxLength = 100
            Me.columnSITO_CM_WD.MaxLength = 100
            Me.columnSITO_CM_AWC.MaxLength = 100
            Me.columnWEB_ADD_00.MaxLength = 100
            Me.columnWEB_ADD_01.MaxLength = 100
            Me.columnWEB_ADD_02.MaxLength = 100
            Me.columnWEB_ADD_03.MaxLength = 100
            Me.columnWEB_ADD_04.MaxLength = 100
            Me.columnWEB_ADD_05.MaxLength = 100
            Me.columnAGG_DBASE.MaxLength = 100
            Me.columnAGG_SOFT.MaxLength = 100
            Me.columnDLOAD_GEN.MaxLength = 100
            Me.columnAGG_SOFT_WD.MaxLength = 100
            Me.columnAGG_SOFT_AWC.MaxLength = 100
            Me.columnDESC_LOG_NAZ.MaxLength = 100
            Me.columnDESC_LOG_ITA.MaxLength = 100
            Me.columnDESC_LOG_WD.MaxLength = 100
            Me.columnDESC_LOG_AWC.MaxLength = 100
            Me.columnREGOL_GEN.MaxLength = 100
            Me.columnDESC_REG_GEN.MaxLength = 100
            Me.columnDESC_REG_NAZ.MaxLength = 100
            Me.columnDESC_REG_ITA.MaxLength = 100
            Me.columnDESC_REG_WD.MaxLength = 100
            Me.columnDESC_REG_AWC.MaxLength = 100
            Me.columnDESC_AGG_NAZ.MaxLength = 100
            Me.columnDESC_AGG_ITA.MaxLength = 100
            Me.columnDESC_AGG_WD.MaxLength = 100
            Me.columnDESC_AGG_AWC.MaxLength = 100
            Me.columnDESC_AGG_GEN.MaxLength = 100
            Me.columnDESC_DLOAD_NAZ.MaxLength = 100
            Me.columnDESC_DLOAD_ITA.MaxLength = 100
            Me.columnDESC_DLOAD_WD.MaxLength = 100
            Me.columnDESC_DLOAD_AWC.MaxLength = 100
            Me.columnDESC_SITO_JALVALIX.MaxLength = 100
            Me.columnDESC_SITO_ATHQ_IT.MaxLength = 100
            Me.columnDESC_SITO_ATHQ_ORG.MaxLength = 100
            Me.columnSITO_FACEBOOK.MaxLength = 100
            Me.columnDESC_SITO_FACEBOOK.MaxLength = 100
            Me.columnDESC_SITO_CM_NAZ.MaxLength = 100
            Me.columnDESC_SITO_CM_ITA.MaxLength = 100
            Me.columnDESC_SITO_CM_WD.MaxLength = 100
            Me.columnDESC_SITO_CM_AWC.MaxLength = 100
            Me.columnDESC_WEB_ADD_00.MaxLength = 100
            Me.columnDESC_WEB_ADD_01.MaxLength = 100
            Me.columnDESC_WEB_ADD_02.MaxLength = 100
            Me.columnDESC_WEB_ADD_03.MaxLength = 100
            Me.columnDESC_WEB_ADD_04.MaxLength = 100
            Me.columnDESC_WEB_ADD_05.MaxLength = 100
            Me.columnWEB_ADD_06.MaxLength = 100
            Me.columnDESC_WEB_ADD_06.MaxLength = 100
            Me.columnWEB_ADD_07.MaxLength = 100
            Me.columnDESC_WEB_ADD_07.MaxLength = 100
            Me.columnWEB_ADD_08.MaxLength = 100
            Me.columnDESC_WEB_ADD_08.MaxLength = 100
            Me.columnWEB_ADD_09.MaxLength = 100
            Me.columnDESC_WEB_ADD_09.MaxLength = 100
            Me.columnDESC_AGG_DBASE.MaxLength = 100
            Me.columnDESC_AGG_SOFT.MaxLength = 100
            Me.columnDESC_DLOAD_GEN.MaxLength = 100
            Me.columnAGG_SOFT_NAZ.MaxLength = 254
            Me.columnDESC_AGG_SOFT_NAZ.MaxLength = 254
            Me.columnAGG_SOFT_ITA.MaxLength = 254
            Me.columnDESC_AGG_SOFT_ITA.MaxLength = 254
            Me.columnDESC_AGG_SOFT_WD.MaxLength = 100
            Me.columnDESC_AGG_SOFT_AWC.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewWEB_ADDRESSRow() As WEB_ADDRESSRow
            Return CType(Me.NewRow,WEB_ADDRESSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New WEB_ADDRESSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(WEB_ADDRESSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent WEB_ADDRESSRowChanged(Me, New WEB_ADDRESSRowChangeEvent(CType(e.Row,WEB_ADDRESSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent WEB_ADDRESSRowChanging(Me, New WEB_ADDRESSRowChangeEvent(CType(e.Row,WEB_ADDRESSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent WEB_ADDRESSRowDeleted(Me, New WEB_ADDRESSRowChangeEvent(CType(e.Row,WEB_ADDRESSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent WEB_ADDRESSRowDeleting(Me, New WEB_ADDRESSRowChangeEvent(CType(e.Row,WEB_ADDRESSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveWEB_ADDRESSRow(ByVal row As WEB_ADDRESSRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
