Partial Public Class _Db_Gen_dbDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DIR_GENDataTable
        Inherits Global.System.Data.TypedTableBase(Of DIR_GENRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCALL = MyBase.Columns("CALL")
            Me.columnCLUB = MyBase.Columns("CLUB")
            Me.columnPREFIX = MyBase.Columns("PREFIX")
            Me.columnUNIT = MyBase.Columns("UNIT")
            Me.columnOPER = MyBase.Columns("OPER")
            Me.columnM_F = MyBase.Columns("M_F")
            Me.columnCAP_RES = MyBase.Columns("CAP_RES")
            Me.columnPROV_RES_SIG = MyBase.Columns("PROV_RES_SIG")
            Me.columnREG_RES_SIG = MyBase.Columns("REG_RES_SIG")
            Me.columnCOUNTRY_RES = MyBase.Columns("COUNTRY_RES")
            Me.columnCAP_RTX_NAZ = MyBase.Columns("CAP_RTX_NAZ")
            Me.columnPROV_RTX_SIG_NAZ = MyBase.Columns("PROV_RTX_SIG_NAZ")
            Me.columnREG_RTX_SIG_NAZ = MyBase.Columns("REG_RTX_SIG_NAZ")
            Me.columnCOUNTRY_RTX_NAZ = MyBase.Columns("COUNTRY_RTX_NAZ")
            Me.columnCAP_RTX_ITA = MyBase.Columns("CAP_RTX_ITA")
            Me.columnPROV_RTX_SIG_IT = MyBase.Columns("PROV_RTX_SIG_IT")
            Me.columnREG_RTX_SIG_IT = MyBase.Columns("REG_RTX_SIG_IT")
            Me.columnCOUNTRY_RTX_IT = MyBase.Columns("COUNTRY_RTX_IT")
            Me.columnCAP_RTX_WD = MyBase.Columns("CAP_RTX_WD")
            Me.columnPROV_RTX_SIG_WD = MyBase.Columns("PROV_RTX_SIG_WD")
            Me.columnREG_RTX_SIG_WD = MyBase.Columns("REG_RTX_SIG_WD")
            Me.columnCOUNTRY_RTX_WD = MyBase.Columns("COUNTRY_RTX_WD")
            Me.columnCAP_RTX_AWC = MyBase.Columns("CAP_RTX_AWC")
            Me.columnPROV_RTX_SIG_AWC = MyBase.Columns("PROV_RTX_SIG_AWC")
            Me.columnREG_RTX_SIG_AWC = MyBase.Columns("REG_RTX_SIG_AWC")
            Me.columnCOUNTRY_RTX_AWC = MyBase.Columns("COUNTRY_RTX_AWC")
            Me.columnITA_ESTERO = MyBase.Columns("ITA_ESTERO")
            Me.columnABIL_NAZ = MyBase.Columns("ABIL_NAZ")
            Me.columnABIL_ITA = MyBase.Columns("ABIL_ITA")
            Me.columnABIL_WD = MyBase.Columns("ABIL_WD")
            Me.columnABIL_AWC = MyBase.Columns("ABIL_AWC")
            Me.columnABIL_SOSPESA = MyBase.Columns("ABIL_SOSPESA")
            Me.columnAT_NOAT = MyBase.Columns("AT_NOAT")
            Me.columnE_MAIL_1 = MyBase.Columns("E_MAIL_1")
            Me.columnE_MAIL_2 = MyBase.Columns("E_MAIL_2")
            Me.columnSTAZ_ONOR = MyBase.Columns("STAZ_ONOR")
            Me.columnPRIMI_20_NAZ = MyBase.Columns("PRIMI_20_NAZ")
            Me.columnPRIMI_20_ITA = MyBase.Columns("PRIMI_20_ITA")
            Me.columnANNO_VAL = MyBase.Columns("ANNO_VAL")
            Me.columnID_DIR = MyBase.Columns("ID_DIR")
            Me.columnCQ_ZONE = MyBase.Columns("CQ_ZONE")
            Me.columnAT_CONT = MyBase.Columns("AT_CONT")
            Me.columnCONT_DESC = MyBase.Columns("CONT_DESC")
            Me.columnPREF_RTX_NAZ = MyBase.Columns("PREF_RTX_NAZ")
            Me.columnPREF_RTX_ITA = MyBase.Columns("PREF_RTX_ITA")
            Me.columnPREF_RTX_WD = MyBase.Columns("PREF_RTX_WD")
            Me.columnPREF_RTX_AWC = MyBase.Columns("PREF_RTX_AWC")
            Me.columnITU_ZON = MyBase.Columns("ITU_ZON")
            Me.columnYEAR_OLD = MyBase.Columns("YEAR_OLD")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCALL = New Global.System.Data.DataColumn("CALL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnCALL.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "CALLColumn")
            Me.columnCALL.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnCALL")
            Me.columnCALL.ExtendedProperties.Add("Generator_UserColumnName", "CALL")
            MyBase.Columns.Add(Me.columnCALL)
            Me.columnCLUB = New Global.System.Data.DataColumn("CLUB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLUB)
            Me.columnPREFIX = New Global.System.Data.DataColumn("PREFIX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPREFIX)
            Me.columnUNIT = New Global.System.Data.DataColumn("UNIT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNIT)
            Me.columnOPER = New Global.System.Data.DataColumn("OPER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPER)
            Me.columnM_F = New Global.System.Data.DataColumn("M_F", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_F)
            Me.columnCAP_RES = New Global.System.Data.DataColumn("CAP_RES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAP_RES)
            Me.columnPROV_RES_SIG = New Global.System.Data.DataColumn("PROV_RES_SIG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROV_RES_SIG)
            Me.columnREG_RES_SIG = New Global.System.Data.DataColumn("REG_RES_SIG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREG_RES_SIG)
            Me.columnCOUNTRY_RES = New Global.System.Data.DataColumn("COUNTRY_RES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOUNTRY_RES)
            Me.columnCAP_RTX_NAZ = New Global.System.Data.DataColumn("CAP_RTX_NAZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAP_RTX_NAZ)
            Me.columnPROV_RTX_SIG_NAZ = New Global.System.Data.DataColumn("PROV_RTX_SIG_NAZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROV_RTX_SIG_NAZ)
            Me.columnREG_RTX_SIG_NAZ = New Global.System.Data.DataColumn("REG_RTX_SIG_NAZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREG_RTX_SIG_NAZ)
            Me.columnCOUNTRY_RTX_NAZ = New Global.System.Data.DataColumn("COUNTRY_RTX_NAZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOUNTRY_RTX_NAZ)
            Me.columnCAP_RTX_ITA = New Global.System.Data.DataColumn("CAP_RTX_ITA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAP_RTX_ITA)
            Me.columnPROV_RTX_SIG_IT = New Global.System.Data.DataColumn("PROV_RTX_SIG_IT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROV_RTX_SIG_IT)
            Me.columnREG_RTX_SIG_IT = New Global.System.Data.DataColumn("REG_RTX_SIG_IT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREG_RTX_SIG_IT)
            Me.columnCOUNTRY_RTX_IT = New Global.System.Data.DataColumn("COUNTRY_RTX_IT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOUNTRY_RTX_IT)
            Me.columnCAP_RTX_WD = New Global.System.Data.DataColumn("CAP_RTX_WD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAP_RTX_WD)
            Me.columnPROV_RTX_SIG_WD = New Global.System.Data.DataColumn("PROV_RTX_SIG_WD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROV_RTX_SIG_WD)
            Me.columnREG_RTX_SIG_WD = New Global.System.Data.DataColumn("REG_RTX_SIG_WD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREG_RTX_SIG_WD)
            Me.columnCOUNTRY_RTX_WD = New Global.System.Data.DataColumn("COUNTRY_RTX_WD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOUNTRY_RTX_WD)
            Me.columnCAP_RTX_AWC = New Global.System.Data.DataColumn("CAP_RTX_AWC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAP_RTX_AWC)
            Me.columnPROV_RTX_SIG_AWC = New Global.System.Data.DataColumn("PROV_RTX_SIG_AWC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROV_RTX_SIG_AWC)
            Me.columnREG_RTX_SIG_AWC = New Global.System.Data.DataColumn("REG_RTX_SIG_AWC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREG_RTX_SIG_AWC)
            Me.columnCOUNTRY_RTX_AWC = New Global.System.Data.DataColumn("COUNTRY_RTX_AWC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOUNTRY_RTX_AWC)
            Me.columnITA_ESTERO = New Global.System.Data.DataColumn("ITA_ESTERO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITA_ESTERO)
            Me.columnABIL_NAZ = New Global.System.Data.DataColumn("ABIL_NAZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnABIL_NAZ)
            Me.columnABIL_ITA = New Global.System.Data.DataColumn("ABIL_ITA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnABIL_ITA)
            Me.columnABIL_WD = New Global.System.Data.DataColumn("ABIL_WD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnABIL_WD)
            Me.columnABIL_AWC = New Global.System.Data.DataColumn("ABIL_AWC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnABIL_AWC)
            Me.columnABIL_SOSPESA = New Global.System.Data.DataColumn("ABIL_SOSPESA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnABIL_SOSPESA)
            Me.columnAT_NOAT = New Global.System.Data.DataColumn("AT_NOAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAT_NOAT)
            Me.columnE_MAIL_1 = New Global.System.Data.DataColumn("E_MAIL_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_MAIL_1)
            Me.columnE_MAIL_2 = New Global.System.Data.DataColumn("E_MAIL_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_MAIL_2)
            Me.columnSTAZ_ONOR = New Global.System.Data.DataColumn("STAZ_ONOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTAZ_ONOR)
            Me.columnPRIMI_20_NAZ = New Global.System.Data.DataColumn("PRIMI_20_NAZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIMI_20_NAZ)
            Me.columnPRIMI_20_ITA = New Global.System.Data.DataColumn("PRIMI_20_ITA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIMI_20_ITA)
            Me.columnANNO_VAL = New Global.System.Data.DataColumn("ANNO_VAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnANNO_VAL)
            Me.columnID_DIR = New Global.System.Data.DataColumn("ID_DIR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_DIR)
            Me.columnCQ_ZONE = New Global.System.Data.DataColumn("CQ_ZONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCQ_ZONE)
            Me.columnAT_CONT = New Global.System.Data.DataColumn("AT_CONT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAT_CONT)
            Me.columnCONT_DESC = New Global.System.Data.DataColumn("CONT_DESC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONT_DESC)
            Me.columnPREF_RTX_NAZ = New Global.System.Data.DataColumn("PREF_RTX_NAZ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPREF_RTX_NAZ)
            Me.columnPREF_RTX_ITA = New Global.System.Data.DataColumn("PREF_RTX_ITA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPREF_RTX_ITA)
            Me.columnPREF_RTX_WD = New Global.System.Data.DataColumn("PREF_RTX_WD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPREF_RTX_WD)
            Me.columnPREF_RTX_AWC = New Global.System.Data.DataColumn("PREF_RTX_AWC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPREF_RTX_AWC)
            Me.columnITU_ZON = New Global.System.Data.DataColumn("ITU_ZON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITU_ZON)
            Me.columnYEAR_OLD = New Global.System.Data.DataColumn("YEAR_OLD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYEAR_OLD)
            Me.columnCALL.MaxLength = 20
            Me.columnCLUB.MaxLength = 15
            Me.columnOPER.MaxLength = 60
            Me.columnM_F.MaxLength = 2
            Me.columnCAP_RES.MaxLength = 15
            Me.columnPROV_RES_SIG.MaxLength = 10
            Me.columnREG_RES_SIG.MaxLength = 10
            Me.columnCOUNTRY_RES.MaxLength = 100
            Me.columnCAP_RTX_NAZ.MaxLength = 15
            Me.columnPROV_RTX_SIG_NAZ.MaxLength = 10
            Me.columnREG_RTX_SIG_NAZ.MaxLength = 10
            Me.columnCOUNTRY_RTX_NAZ.MaxLength = 100
            Me.columnCAP_RTX_ITA.MaxLength = 15
            Me.columnPROV_RTX_SIG_IT.MaxLength = 10
            Me.columnREG_RTX_SIG_IT.MaxLength = 10
            Me.columnCOUNTRY_RTX_IT.MaxLength = 100
            Me.columnCAP_RTX_WD.MaxLength = 15
            Me.columnPROV_RTX_SIG_WD.MaxLength = 10
            Me.columnREG_RTX_SIG_WD.MaxLength = 10
            Me.columnCOUNTRY_RTX_WD.MaxLength = 100
            Me.columnCAP_RTX_AWC.MaxLength = 15
            Me.columnPROV_RTX_SIG_AWC.MaxLength = 10
            Me.columnREG_RTX_SIG_AWC.MaxLength = 10
            Me.columnCOUNTRY_RTX_AWC.MaxLength = 100
            Me.columnITA_ESTERO.MaxLength = 3
            Me.columnABIL_NAZ.MaxLength = 2
            Me.columnABIL_ITA.MaxLength = 2
            Me.columnABIL_WD.MaxLength = 2
            Me.columnABIL_AWC.MaxLength = 2
            Me.columnABIL_SOSPESA.MaxLength = 2
            Me.columnAT_NOAT.MaxLength = 2
            Me.columnE_MAIL_1.MaxLength = 50
            Me.columnE_MAIL_2.MaxLength = 50
            Me.columnSTAZ_ONOR.MaxLength = 2
            Me.columnPRIMI_20_NAZ.MaxLength = 2
            Me.columnPRIMI_20_ITA.MaxLength = 2
            Me.columnANNO_VAL.MaxLength = 5
            Me.columnID_DIR.AutoIncrement = true
            Me.columnID_DIR.AutoIncrementSeed = -1
            Me.columnID_DIR.AutoIncrementStep = -1
            Me.columnID_DIR.AllowDBNull = false
            Me.columnID_DIR.ReadOnly = true
            Me.columnCQ_ZONE.MaxLength = 10
            Me.columnAT_CONT.MaxLength = 20
            Me.columnCONT_DESC.MaxLength = 30
            Me.columnITU_ZON.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDIR_GENRow() As DIR_GENRow
            Return CType(Me.NewRow,DIR_GENRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DIR_GENRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DIR_GENRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DIR_GENRowChangedEvent) Is Nothing) Then
                RaiseEvent DIR_GENRowChanged(Me, New DIR_GENRowChangeEvent(CType(e.Row,DIR_GENRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DIR_GENRowChangingEvent) Is Nothing) Then
                RaiseEvent DIR_GENRowChanging(Me, New DIR_GENRowChangeEvent(CType(e.Row,DIR_GENRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DIR_GENRowDeletedEvent) Is Nothing) Then
                RaiseEvent DIR_GENRowDeleted(Me, New DIR_GENRowChangeEvent(CType(e.Row,DIR_GENRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DIR_GENRowDeletingEvent) Is Nothing) Then
                RaiseEvent DIR_GENRowDeleting(Me, New DIR_GENRowChangeEvent(CType(e.Row,DIR_GENRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDIR_GENRow(ByVal row As DIR_GENRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As _Db_Gen_dbDataSet = New _Db_Gen_dbDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DIR_GENDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class EMAIL_INDIRDataTable
        Inherits Global.System.Data.TypedTableBase(Of EMAIL_INDIRRow)
        
        Private columnEMAIL_01 As Global.System.Data.DataColumn
        
        Private columnEMAIL_02 As Global.System.Data.DataColumn
        
        Private columnEMAIL_03 As Global.System.Data.DataColumn
        
        Private columnEMAIL_04 As Global.System.Data.DataColumn
        
        Private columnEMAIL_05 As Global.System.Data.DataColumn
        
        Private columnEMAIL_06 As Global.System.Data.DataColumn
        
        Private columnEMAIL_07 As Global.System.Data.DataColumn
        
        Private columnEMAIL_08 As Global.System.Data.DataColumn
        
        Private columnEMAIL_09 As Global.System.Data.DataColumn
        
        Private columnEMAIL_10 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EMAIL_INDIR"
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
        Public ReadOnly Property EMAIL_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMAIL_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMAIL_02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMAIL_02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMAIL_03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMAIL_03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMAIL_04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMAIL_04
            End Get
        End Property
        
    End Class
    
End Class
