Partial Public Class _Wd_dbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OPTION_PROGDataTable
        Inherits Global.System.Data.TypedTableBase(Of OPTION_PROGRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "OPTION_PROG"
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
        Public ReadOnly Property COLOR_FORM_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOLOR_FORM_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LANGUAGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLANGUAGE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FONT_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFONT_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FONT_HColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFONT_H
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COLOR_FORMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOLOR_FORM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MULTI_LOGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMULTI_LOG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ABIL_SCORCIATOIEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnABIL_SCORCIATOIE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UNIT_SSPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNIT_SSP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PER_BACKUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPER_BACKUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PER_EXPORTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPER_EXPORT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PER_LOGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPER_LOG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PER_DOWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPER_DOW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FTP_SITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFTP_SITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FTP_LOGINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFTP_LOGIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FTP_PWDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFTP_PWD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PERC_FTPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERC_FTP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FTP_VARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFTP_VAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PREF_PREFIXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPREF_PREFIX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PREF_CLUBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPREF_CLUB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PREF_RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPREF_R
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PREF_SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPREF_S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PREF_MODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPREF_MOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PREF_SOUNDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPREF_SOUND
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As OPTION_PROGRow
            Get
                Return CType(Me.Rows(index),OPTION_PROGRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event OPTION_PROGRowChanging As OPTION_PROGRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event OPTION_PROGRowChanged As OPTION_PROGRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event OPTION_PROGRowDeleting As OPTION_PROGRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event OPTION_PROGRowDeleted As OPTION_PROGRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddOPTION_PROGRow(ByVal row As OPTION_PROGRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddOPTION_PROGRow(ByVal COLOR_FORM_START As String, ByVal LANGUAGE As Decimal, ByVal FONT_TYPE As String, ByVal FONT_H As Decimal, ByVal COLOR_FORM As String, ByVal MULTI_LOG As String, ByVal ABIL_SCORCIATOIE As String, ByVal UNIT_SSP As String, ByVal PER_BACKUP As String, ByVal PER_EXPORT As String, ByVal PER_LOG As String, ByVal PER_DOW As String, ByVal FTP_SITE As String, ByVal FTP_LOGIN As String, ByVal FTP_PWD As String, ByVal PERC_FTP As String, ByVal FTP_VAR As String, ByVal PREF_PREFIX As Decimal, ByVal PREF_CLUB As String, ByVal PREF_R As String, ByVal PREF_S As String, ByVal PREF_MOD As String, ByVal PREF_SOUND As String) As OPTION_PROGRow
            Dim rowOPTION_PROGRow As OPTION_PROGRow = CType(Me.NewRow,OPTION_PROGRow)
            Dim columnValuesArray() As Object = New Object() {COLOR_FORM_START, LANGUAGE, FONT_TYPE, FONT_H, COLOR_FORM, MULTI_LOG, ABIL_SCORCIATOIE, UNIT_SSP, PER_BACKUP, PER_EXPORT, PER_LOG, PER_DOW, FTP_SITE, FTP_LOGIN, FTP_PWD, PERC_FTP, FTP_VAR, PREF_PREFIX, PREF_CLUB, PREF_R, PREF_S, PREF_MOD, PREF_SOUND}
            rowOPTION_PROGRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOPTION_PROGRow)
            Return rowOPTION_PROGRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OPTION_PROGDataTable = CType(MyBase.Clone,OPTION_PROGDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OPTION_PROGDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCOLOR_FORM_START = MyBase.Columns("COLOR_FORM_START")
            Me.columnLANGUAGE = MyBase.Columns("LANGUAGE")
            Me.columnFONT_TYPE = MyBase.Columns("FONT_TYPE")
            Me.columnFONT_H = MyBase.Columns("FONT_H")
            Me.columnCOLOR_FORM = MyBase.Columns("COLOR_FORM")
            Me.columnMULTI_LOG = MyBase.Columns("MULTI_LOG")
            Me.columnABIL_SCORCIATOIE = MyBase.Columns("ABIL_SCORCIATOIE")
            Me.columnUNIT_SSP = MyBase.Columns("UNIT_SSP")
            Me.columnPER_BACKUP = MyBase.Columns("PER_BACKUP")
            Me.columnPER_EXPORT = MyBase.Columns("PER_EXPORT")
            Me.columnPER_LOG = MyBase.Columns("PER_LOG")
            Me.columnPER_DOW = MyBase.Columns("PER_DOW")
            Me.columnFTP_SITE = MyBase.Columns("FTP_SITE")
            Me.columnFTP_LOGIN = MyBase.Columns("FTP_LOGIN")
            Me.columnFTP_PWD = MyBase.Columns("FTP_PWD")
            Me.columnPERC_FTP = MyBase.Columns("PERC_FTP")
            Me.columnFTP_VAR = MyBase.Columns("FTP_VAR")
            Me.columnPREF_PREFIX = MyBase.Columns("PREF_PREFIX")
            Me.columnPREF_CLUB = MyBase.Columns("PREF_CLUB")
            Me.columnPREF_R = MyBase.Columns("PREF_R")
            Me.columnPREF_S = MyBase.Columns("PREF_S")
            Me.columnPREF_MOD = MyBase.Columns("PREF_MOD")
            Me.columnPREF_SOUND = MyBase.Columns("PREF_SOUND")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCOLOR_FORM_START = New Global.System.Data.DataColumn("COLOR_FORM_START", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLOR_FORM_START)
            Me.columnLANGUAGE = New Global.System.Data.DataColumn("LANGUAGE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLANGUAGE)
            Me.columnFONT_TYPE = New Global.System.Data.DataColumn("FONT_TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFONT_TYPE)
            Me.columnFONT_H = New Global.System.Data.DataColumn("FONT_H", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFONT_H)
            Me.columnCOLOR_FORM = New Global.System.Data.DataColumn("COLOR_FORM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLOR_FORM)
            Me.columnMULTI_LOG = New Global.System.Data.DataColumn("MULTI_LOG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMULTI_LOG)
            Me.columnABIL_SCORCIATOIE = New Global.System.Data.DataColumn("ABIL_SCORCIATOIE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnABIL_SCORCIATOIE)
            Me.columnUNIT_SSP = New Global.System.Data.DataColumn("UNIT_SSP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNIT_SSP)
            Me.columnPER_BACKUP = New Global.System.Data.DataColumn("PER_BACKUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPER_BACKUP)
            Me.columnPER_EXPORT = New Global.System.Data.DataColumn("PER_EXPORT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPER_EXPORT)
            Me.columnPER_LOG = New Global.System.Data.DataColumn("PER_LOG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPER_LOG)
            Me.columnPER_DOW = New Global.System.Data.DataColumn("PER_DOW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPER_DOW)
            Me.columnFTP_SITE = New Global.System.Data.DataColumn("FTP_SITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTP_SITE)
            Me.columnFTP_LOGIN = New Global.System.Data.DataColumn("FTP_LOGIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTP_LOGIN)
            Me.columnFTP_PWD = New Global.System.Data.DataColumn("FTP_PWD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTP_PWD)
            Me.columnPERC_FTP = New Global.System.Data.DataColumn("PERC_FTP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERC_FTP)
            Me.columnFTP_VAR = New Global.System.Data.DataColumn("FTP_VAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTP_VAR)
            Me.columnPREF_PREFIX = New Global.System.Data.DataColumn("PREF_PREFIX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPREF_PREFIX)
            Me.columnPREF_CLUB = New Global.System.Data.DataColumn("PREF_CLUB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPREF_CLUB)
            Me.columnPREF_R = New Global.System.Data.DataColumn("PREF_R", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPREF_R)
            Me.columnPREF_S = New Global.System.Data.DataColumn("PREF_S", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPREF_S)
            Me.columnPREF_MOD = New Global.System.Data.DataColumn("PREF_MOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPREF_MOD)
            Me.columnPREF_SOUND = New Global.System.Data.DataColumn("PREF_SOUND", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPREF_SOUND)
            Me.columnCOLOR_FORM_START.MaxLength = 2
            Me.columnFONT_TYPE.MaxLength = 100
            Me.columnCOLOR_FORM.MaxLength = 2
            Me.columnMULTI_LOG.MaxLength = 2
            Me.columnABIL_SCORCIATOIE.MaxLength = 2
            Me.columnUNIT_SSP.MaxLength = 5
            Me.columnPER_BACKUP.MaxLength = 200
            Me.columnPER_EXPORT.MaxLength = 200
            Me.columnPER_LOG.MaxLength = 200
            Me.columnPER_DOW.MaxLength = 200
            Me.columnFTP_SITE.MaxLength = 100
            Me.columnFTP_LOGIN.MaxLength = 50
            Me.columnFTP_PWD.MaxLength = 50
            Me.columnPERC_FTP.MaxLength = 100
            Me.columnFTP_VAR.MaxLength = 100
            Me.columnPREF_CLUB.MaxLength = 10
            Me.columnPREF_R.MaxLength = 3
            Me.columnPREF_S.MaxLength = 10
            Me.columnPREF_MOD.MaxLength = 10
            Me.columnPREF_SOUND.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewOPTION_PROGRow() As OPTION_PROGRow
            Return CType(Me.NewRow,OPTION_PROGRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OPTION_PROGRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OPTION_PROGRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent OPTION_PROGRowChanged(Me, New OPTION_PROGRowChangeEvent(CType(e.Row,OPTION_PROGRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent OPTION_PROGRowChanging(Me, New OPTION_PROGRowChangeEvent(CType(e.Row,OPTION_PROGRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent OPTION_PROGRowDeleted(Me, New OPTION_PROGRowChangeEvent(CType(e.Row,OPTION_PROGRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent OPTION_PROGRowDeleting(Me, New OPTION_PROGRowChangeEvent(CType(e.Row,OPTION_PROGRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveOPTION_PROGRow(ByVal row As OPTION_PROGRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
