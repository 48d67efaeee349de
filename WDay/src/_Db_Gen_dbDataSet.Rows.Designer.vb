Option Strict Off
Option Explicit On

Partial Public Class _Db_Gen_dbDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AGG_DBRowChangeEventHandler(ByVal sender As Object, ByVal e As AGG_DBRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AGG_STATUSRowChangeEventHandler(ByVal sender As Object, ByVal e As AGG_STATUSRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AGGIORN_STRINGRowChangeEventHandler(ByVal sender As Object, ByVal e As AGGIORN_STRINGRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CODE_MODRowChangeEventHandler(ByVal sender As Object, ByVal e As CODE_MODRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CONTEST_DATERowChangeEventHandler(ByVal sender As Object, ByVal e As CONTEST_DATERowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub COUNTRYRowChangeEventHandler(ByVal sender As Object, ByVal e As COUNTRYRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DIR_GENRowChangeEventHandler(ByVal sender As Object, ByVal e As DIR_GENRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub EMAIL_INDIRRowChangeEventHandler(ByVal sender As Object, ByVal e As EMAIL_INDIRRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GENERAL_OPTIONRowChangeEventHandler(ByVal sender As Object, ByVal e As GENERAL_OPTIONRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub IMPOSTAZIONIRowChangeEventHandler(ByVal sender As Object, ByVal e As IMPOSTAZIONIRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub NOMI_OPERRowChangeEventHandler(ByVal sender As Object, ByVal e As NOMI_OPERRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PROV_ITARowChangeEventHandler(ByVal sender As Object, ByVal e As PROV_ITARowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub WEB_ADDRESSRowChangeEventHandler(ByVal sender As Object, ByVal e As WEB_ADDRESSRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GEST_PUNTIRowChangeEventHandler(ByVal sender As Object, ByVal e As GEST_PUNTIRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AT_CONTINENTRowChangeEventHandler(ByVal sender As Object, ByVal e As AT_CONTINENTRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ADDRESS_WEBRowChangeEventHandler(ByVal sender As Object, ByVal e As ADDRESS_WEBRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub WEB_ADDRESS_1RowChangeEventHandler(ByVal sender As Object, ByVal e As WEB_ADDRESS_1RowChangeEvent)
    
    Partial Public Class AGG_STATUSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AGG_YEAR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAGG_STATUS.AGG_YEARColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AGG_YEAR' nella tabella 'AGG_STATUS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGG_STATUS.AGG_YEARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AGG_CONT() As String
            Get
                Try 
                    Return CType(Me(Me.tableAGG_STATUS.AGG_CONTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AGG_CONT' nella tabella 'AGG_STATUS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGG_STATUS.AGG_CONTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CONTEST_TIPO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAGG_STATUS.CONTEST_TIPOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CONTEST_TIPO' nella tabella 'AGG_STATUS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGG_STATUS.CONTEST_TIPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIPO_AGG() As String
            Get
                Try 
                    Return CType(Me(Me.tableAGG_STATUS.TIPO_AGGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TIPO_AGG' nella tabella 'AGG_STATUS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGG_STATUS.TIPO_AGGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FILE_AGG() As String
            Get
                Try 
                    Return CType(Me(Me.tableAGG_STATUS.FILE_AGGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FILE_AGG' nella tabella 'AGG_STATUS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGG_STATUS.FILE_AGGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AGG_NUM_D() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAGG_STATUS.AGG_NUM_DColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AGG_NUM_D' nella tabella 'AGG_STATUS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGG_STATUS.AGG_NUM_DColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AGG_NUM_L() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAGG_STATUS.AGG_NUM_LColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AGG_NUM_L' nella tabella 'AGG_STATUS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGG_STATUS.AGG_NUM_LColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_STA() As Integer
            Get
                Return CType(Me(Me.tableAGG_STATUS.ID_STAColumn),Integer)
            End Get
            Set
                Me(Me.tableAGG_STATUS.ID_STAColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AGGIORN_STRINGRow
        Inherits Global.System.Data.DataRow
        
        Private tableAGGIORN_STRING As AGGIORN_STRINGDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAGGIORN_STRING = CType(Me.Table,AGGIORN_STRINGDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableAGGIORN_STRING.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableAGGIORN_STRING.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIPO_CONTEST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAGGIORN_STRING.TIPO_CONTESTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TIPO_CONTEST' nella tabella 'AGGIORN_STRING' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGGIORN_STRING.TIPO_CONTESTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ANNO_CONTEST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAGGIORN_STRING.ANNO_CONTESTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ANNO_CONTEST' nella tabella 'AGGIORN_STRING' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGGIORN_STRING.ANNO_CONTESTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ACTION() As String
            Get
                Try 
                    Return CType(Me(Me.tableAGGIORN_STRING.ACTIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ACTION' nella tabella 'AGGIORN_STRING' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGGIORN_STRING.ACTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CONDIZ_01() As String
            Get
                Try 
                    Return CType(Me(Me.tableAGGIORN_STRING.CONDIZ_01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CONDIZ_01' nella tabella 'AGGIORN_STRING' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGGIORN_STRING.CONDIZ_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CONDIZ_02() As String
            Get
                Try 
                    Return CType(Me(Me.tableAGGIORN_STRING.CONDIZ_02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CONDIZ_02' nella tabella 'AGGIORN_STRING' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGGIORN_STRING.CONDIZ_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CONDIZ_03() As String
            Get
                Try 
                    Return CType(Me(Me.tableAGGIORN_STRING.CONDIZ_03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CONDIZ_03' nella tabella 'AGGIORN_STRING' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGGIORN_STRING.CONDIZ_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CONDIZ_04() As String
            Get
                Try 
                    Return CType(Me(Me.tableAGGIORN_STRING.CONDIZ_04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CONDIZ_04' nella tabella 'AGGIORN_STRING' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGGIORN_STRING.CONDIZ_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CONDIZ_05() As String
            Get
                Try 
                    Return CType(Me(Me.tableAGGIORN_STRING.CONDIZ_05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CONDIZ_05' nella tabella 'AGGIORN_STRING' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGGIORN_STRING.CONDIZ_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STRING_DATA() As String
            Get
                Try 
                    Return CType(Me(Me.tableAGGIORN_STRING.STRING_DATAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'STRING_DATA' nella tabella 'AGGIORN_STRING' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGGIORN_STRING.STRING_DATAColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class CODE_MODRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCODE_MOD = CType(Me.Table,CODE_MODDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCODE_MOD.CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CODE' nella tabella 'CODE_MOD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCODE_MOD.CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CODE_DESC() As String
            Get
                Try 
                    Return CType(Me(Me.tableCODE_MOD.CODE_DESCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CODE_DESC' nella tabella 'CODE_MOD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCODE_MOD.CODE_DESCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_CM() As Integer
            Get
                Return CType(Me(Me.tableCODE_MOD.ID_CMColumn),Integer)
            End Get
            Set
                Me(Me.tableCODE_MOD.ID_CMColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class COUNTRYRow
        Inherits Global.System.Data.DataRow
        
        Private tableCOUNTRY As COUNTRYDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCOUNTRY = CType(Me.Table,COUNTRYDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PREFIX() As Decimal
            Get
                Return CType(Me(Me.tableCOUNTRY.PREFIXColumn),Decimal)
            End Get
            Set
                Me(Me.tableCOUNTRY.PREFIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COUNTRY_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableCOUNTRY.COUNTRY_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'COUNTRY_NAME' nella tabella 'COUNTRY' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOUNTRY.COUNTRY_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AT_NUM() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCOUNTRY.AT_NUMColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AT_NUM' nella tabella 'COUNTRY' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOUNTRY.AT_NUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PREF_DEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableCOUNTRY.PREF_DELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PREF_DEL' nella tabella 'COUNTRY' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOUNTRY.PREF_DELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CONT_AT() As String
            Get
                Try 
                    Return CType(Me(Me.tableCOUNTRY.CONT_ATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CONT_AT' nella tabella 'COUNTRY' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOUNTRY.CONT_ATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_CON() As String
            Get
                Try 
                    Return CType(Me(Me.tableCOUNTRY.DESC_CONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_CON' nella tabella 'COUNTRY' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOUNTRY.DESC_CONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZONE_CQ() As String
            Get
                Try 
                    Return CType(Me(Me.tableCOUNTRY.ZONE_CQColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ZONE_CQ' nella tabella 'COUNTRY' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOUNTRY.ZONE_CQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OM_PREFIX() As String
            Get
                Try 
                    Return CType(Me(Me.tableCOUNTRY.OM_PREFIXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OM_PREFIX' nella tabella 'COUNTRY' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOUNTRY.OM_PREFIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CQ_ZON_DEF() As String
            Get
                Try 
                    Return CType(Me(Me.tableCOUNTRY.CQ_ZON_DEFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CQ_ZON_DEF' nella tabella 'COUNTRY' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOUNTRY.CQ_ZON_DEFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ITU_ZONE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCOUNTRY.ITU_ZONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ITU_ZONE' nella tabella 'COUNTRY' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOUNTRY.ITU_ZONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ITU_DEF() As String
            Get
                Try 
                    Return CType(Me(Me.tableCOUNTRY.ITU_DEFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ITU_DEF' nella tabella 'COUNTRY' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOUNTRY.ITU_DEFColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class DIR_GENRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDIR_GEN = CType(Me.Table,DIR_GENDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _CALL() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.CALLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CALL' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.CALLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CLUB() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.CLUBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CLUB' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.CLUBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRIMI_20_ITA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.PRIMI_20_ITAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRIMI_20_ITA' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.PRIMI_20_ITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ANNO_VAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.ANNO_VALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ANNO_VAL' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.ANNO_VALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_DIR() As Integer
            Get
                Return CType(Me(Me.tableDIR_GEN.ID_DIRColumn),Integer)
            End Get
            Set
                Me(Me.tableDIR_GEN.ID_DIRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CQ_ZONE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.CQ_ZONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CQ_ZONE' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.CQ_ZONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AT_CONT() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.AT_CONTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AT_CONT' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.AT_CONTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CONT_DESC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.CONT_DESCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CONT_DESC' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.CONT_DESCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PREF_RTX_NAZ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.PREF_RTX_NAZColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PREF_RTX_NAZ' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.PREF_RTX_NAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PREF_RTX_ITA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.PREF_RTX_ITAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PREF_RTX_ITA' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.PREF_RTX_ITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PREF_RTX_WD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.PREF_RTX_WDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PREF_RTX_WD' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.PREF_RTX_WDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PREF_RTX_AWC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.PREF_RTX_AWCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PREF_RTX_AWC' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.PREF_RTX_AWCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ITU_ZON() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.ITU_ZONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ITU_ZON' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.ITU_ZONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YEAR_OLD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.YEAR_OLDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'YEAR_OLD' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.YEAR_OLDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EMAIL_INDIRRow
        Inherits Global.System.Data.DataRow
        
        Private tableEMAIL_INDIR As EMAIL_INDIRDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEMAIL_INDIR = CType(Me.Table,EMAIL_INDIRDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMAIL_01() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMAIL_INDIR.EMAIL_01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EMAIL_01' nella tabella 'EMAIL_INDIR' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMAIL_INDIR.EMAIL_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMAIL_02() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMAIL_INDIR.EMAIL_02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EMAIL_02' nella tabella 'EMAIL_INDIR' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMAIL_INDIR.EMAIL_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMAIL_03() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMAIL_INDIR.EMAIL_03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EMAIL_03' nella tabella 'EMAIL_INDIR' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMAIL_INDIR.EMAIL_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMAIL_04() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMAIL_INDIR.EMAIL_04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EMAIL_04' nella tabella 'EMAIL_INDIR' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMAIL_INDIR.EMAIL_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMAIL_05() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMAIL_INDIR.EMAIL_05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EMAIL_05' nella tabella 'EMAIL_INDIR' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMAIL_INDIR.EMAIL_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMAIL_06() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMAIL_INDIR.EMAIL_06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EMAIL_06' nella tabella 'EMAIL_INDIR' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMAIL_INDIR.EMAIL_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMAIL_07() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMAIL_INDIR.EMAIL_07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EMAIL_07' nella tabella 'EMAIL_INDIR' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMAIL_INDIR.EMAIL_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMAIL_08() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMAIL_INDIR.EMAIL_08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EMAIL_08' nella tabella 'EMAIL_INDIR' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMAIL_INDIR.EMAIL_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMAIL_09() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMAIL_INDIR.EMAIL_09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EMAIL_09' nella tabella 'EMAIL_INDIR' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMAIL_INDIR.EMAIL_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMAIL_10() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMAIL_INDIR.EMAIL_10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EMAIL_10' nella tabella 'EMAIL_INDIR' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMAIL_INDIR.EMAIL_10Column) = value
            End Set
        End Property
    End Class
    
    Partial Public Class GENERAL_OPTIONRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGENERAL_OPTION = CType(Me.Table,GENERAL_OPTIONDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class NOMI_OPERRow
        Inherits Global.System.Data.DataRow
        
        Private tableNOMI_OPER As NOMI_OPERDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNOMI_OPER = CType(Me.Table,NOMI_OPERDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableNOMI_OPER.NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NAME' nella tabella 'NOMI_OPER' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNOMI_OPER.NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CODE_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableNOMI_OPER.CODE_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CODE_NAME' nella tabella 'NOMI_OPER' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNOMI_OPER.CODE_NAMEColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PROV_ITARow
        Inherits Global.System.Data.DataRow
        
        Private tablePROV_ITA As PROV_ITADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePROV_ITA = CType(Me.Table,PROV_ITADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PROV_SIG() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROV_ITA.PROV_SIGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PROV_SIG' nella tabella 'PROV_ITA' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROV_ITA.PROV_SIGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PROV_NAM() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROV_ITA.PROV_NAMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PROV_NAM' nella tabella 'PROV_ITA' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROV_ITA.PROV_NAMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REG_SIG() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROV_ITA.REG_SIGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'REG_SIG' nella tabella 'PROV_ITA' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROV_ITA.REG_SIGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REG_NAM() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROV_ITA.REG_NAMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'REG_NAM' nella tabella 'PROV_ITA' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROV_ITA.REG_NAMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PROV_AT_NUM() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePROV_ITA.PROV_AT_NUMColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PROV_AT_NUM' nella tabella 'PROV_ITA' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROV_ITA.PROV_AT_NUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COUNTRY() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROV_ITA.COUNTRYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'COUNTRY' nella tabella 'PROV_ITA' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROV_ITA.COUNTRYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PREFIX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePROV_ITA.PREFIXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PREFIX' nella tabella 'PROV_ITA' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROV_ITA.PREFIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PROV_AW() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROV_ITA.PROV_AWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PROV_AW' nella tabella 'PROV_ITA' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROV_ITA.PROV_AWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PROV_COLL() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROV_ITA.PROV_COLLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PROV_COLL' nella tabella 'PROV_ITA' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROV_ITA.PROV_COLLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PROV_COLL_NUM() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePROV_ITA.PROV_COLL_NUMColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PROV_COLL_NUM' nella tabella 'PROV_ITA' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROV_ITA.PROV_COLL_NUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REG_AW() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROV_ITA.REG_AWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'REG_AW' nella tabella 'PROV_ITA' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROV_ITA.REG_AWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REG_COL_() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROV_ITA.REG_COL_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'REG_COL ' nella tabella 'PROV_ITA' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROV_ITA.REG_COL_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REG_COL_NUM() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePROV_ITA.REG_COL_NUMColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'REG_COL_NUM' nella tabella 'PROV_ITA' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROV_ITA.REG_COL_NUMColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class WEB_ADDRESSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWEB_ADDRESS = CType(Me.Table,WEB_ADDRESSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WEB_ADD_06() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.WEB_ADD_06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'WEB_ADD_06' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.WEB_ADD_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_WEB_ADD_06() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_WEB_ADD_06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_WEB_ADD_06' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_WEB_ADD_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WEB_ADD_07() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.WEB_ADD_07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'WEB_ADD_07' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.WEB_ADD_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_WEB_ADD_07() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_WEB_ADD_07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_WEB_ADD_07' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_WEB_ADD_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WEB_ADD_08() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.WEB_ADD_08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'WEB_ADD_08' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.WEB_ADD_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_WEB_ADD_08() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_WEB_ADD_08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_WEB_ADD_08' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_WEB_ADD_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WEB_ADD_09() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.WEB_ADD_09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'WEB_ADD_09' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.WEB_ADD_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_WEB_ADD_09() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_WEB_ADD_09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_WEB_ADD_09' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_WEB_ADD_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_AGG_DBASE() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_AGG_DBASEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_AGG_DBASE' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_AGG_DBASEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_AGG_SOFT() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_AGG_SOFTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_AGG_SOFT' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_AGG_SOFTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_DLOAD_GEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_DLOAD_GENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_DLOAD_GEN' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_DLOAD_GENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AGG_SOFT_NAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.AGG_SOFT_NAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AGG_SOFT_NAZ' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.AGG_SOFT_NAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_AGG_SOFT_NAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_AGG_SOFT_NAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_AGG_SOFT_NAZ' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_AGG_SOFT_NAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AGG_SOFT_ITA() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.AGG_SOFT_ITAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AGG_SOFT_ITA' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.AGG_SOFT_ITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_AGG_SOFT_ITA() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_AGG_SOFT_ITAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_AGG_SOFT_ITA' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_AGG_SOFT_ITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_AGG_SOFT_WD() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_AGG_SOFT_WDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_AGG_SOFT_WD' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_AGG_SOFT_WDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_AGG_SOFT_AWC() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_AGG_SOFT_AWCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_AGG_SOFT_AWC' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_AGG_SOFT_AWCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SEL_LANG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.SEL_LANGColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SEL_LANG' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.SEL_LANGColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GEST_PUNTIRow
        Inherits Global.System.Data.DataRow
        
        Private tableGEST_PUNTI As GEST_PUNTIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGEST_PUNTI = CType(Me.Table,GEST_PUNTIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TYPE_CONT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGEST_PUNTI.TYPE_CONTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TYPE_CONT' nella tabella 'GEST_PUNTI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGEST_PUNTI.TYPE_CONTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PU_PV_RTX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGEST_PUNTI.PU_PV_RTXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PU_PV_RTX' nella tabella 'GEST_PUNTI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGEST_PUNTI.PU_PV_RTXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PU_PV_EXT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGEST_PUNTI.PU_PV_EXTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PU_PV_EXT' nella tabella 'GEST_PUNTI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGEST_PUNTI.PU_PV_EXTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PU_AW_PROV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGEST_PUNTI.PU_AW_PROVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PU_AW_PROV' nella tabella 'GEST_PUNTI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGEST_PUNTI.PU_AW_PROVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PU_AW_REG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGEST_PUNTI.PU_AW_REGColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PU_AW_REG' nella tabella 'GEST_PUNTI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGEST_PUNTI.PU_AW_REGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PU_COUNTRY_NEW() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGEST_PUNTI.PU_COUNTRY_NEWColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PU_COUNTRY_NEW' nella tabella 'GEST_PUNTI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGEST_PUNTI.PU_COUNTRY_NEWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PU_20_NAZ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGEST_PUNTI.PU_20_NAZColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PU_20_NAZ' nella tabella 'GEST_PUNTI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGEST_PUNTI.PU_20_NAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PU_20_ITA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGEST_PUNTI.PU_20_ITAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PU_20_ITA' nella tabella 'GEST_PUNTI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGEST_PUNTI.PU_20_ITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COL_AW_PV_NUM() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGEST_PUNTI.COL_AW_PV_NUMColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'COL_AW_PV_NUM' nella tabella 'GEST_PUNTI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGEST_PUNTI.COL_AW_PV_NUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COL_AW_RE_NUM() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGEST_PUNTI.COL_AW_RE_NUMColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'COL_AW_RE_NUM' nella tabella 'GEST_PUNTI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGEST_PUNTI.COL_AW_RE_NUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PU_PV_NEW() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGEST_PUNTI.PU_PV_NEWColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PU_PV_NEW' nella tabella 'GEST_PUNTI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGEST_PUNTI.PU_PV_NEWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PU_COUNTRY_RTX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGEST_PUNTI.PU_COUNTRY_RTXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PU_COUNTRY_RTX' nella tabella 'GEST_PUNTI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGEST_PUNTI.PU_COUNTRY_RTXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PU_COUNTRY_EXT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGEST_PUNTI.PU_COUNTRY_EXTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PU_COUNTRY_EXT' nella tabella 'GEST_PUNTI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGEST_PUNTI.PU_COUNTRY_EXTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ANNO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGEST_PUNTI.ANNOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ANNO' nella tabella 'GEST_PUNTI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGEST_PUNTI.ANNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PU_AWC_NEW_COUNTRY() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGEST_PUNTI.PU_AWC_NEW_COUNTRYColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PU_AWC_NEW_COUNTRY' nella tabella 'GEST_PUNTI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGEST_PUNTI.PU_AWC_NEW_COUNTRYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PU_AWC_STAZ_SPEC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGEST_PUNTI.PU_AWC_STAZ_SPECColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PU_AWC_STAZ_SPEC' nella tabella 'GEST_PUNTI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGEST_PUNTI.PU_AWC_STAZ_SPECColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PU_AWC_QSO_F() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGEST_PUNTI.PU_AWC_QSO_FColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PU_AWC_QSO_F' nella tabella 'GEST_PUNTI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGEST_PUNTI.PU_AWC_QSO_FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PU_AWC_QSO_D() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGEST_PUNTI.PU_AWC_QSO_DColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PU_AWC_QSO_D' nella tabella 'GEST_PUNTI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGEST_PUNTI.PU_AWC_QSO_DColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PU_AWC_QSO_C() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGEST_PUNTI.PU_AWC_QSO_CColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PU_AWC_QSO_C' nella tabella 'GEST_PUNTI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGEST_PUNTI.PU_AWC_QSO_CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PU_WD_HL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGEST_PUNTI.PU_WD_HLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PU_WD_HL' nella tabella 'GEST_PUNTI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGEST_PUNTI.PU_WD_HLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PU_WD_HH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGEST_PUNTI.PU_WD_HHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PU_WD_HH' nella tabella 'GEST_PUNTI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGEST_PUNTI.PU_WD_HHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PU_WD_LH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGEST_PUNTI.PU_WD_LHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PU_WD_LH' nella tabella 'GEST_PUNTI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGEST_PUNTI.PU_WD_LHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PU_WD_LL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGEST_PUNTI.PU_WD_LLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PU_WD_LL' nella tabella 'GEST_PUNTI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGEST_PUNTI.PU_WD_LLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PU_WD_NEW_COUNTRY() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGEST_PUNTI.PU_WD_NEW_COUNTRYColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PU_WD_NEW_COUNTRY' nella tabella 'GEST_PUNTI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGEST_PUNTI.PU_WD_NEW_COUNTRYColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AT_CONTINENTRow
        Inherits Global.System.Data.DataRow
        
        Private tableAT_CONTINENT As AT_CONTINENTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAT_CONTINENT = CType(Me.Table,AT_CONTINENTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CONT_SIG() As String
            Get
                Try 
                    Return CType(Me(Me.tableAT_CONTINENT.CONT_SIGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CONT_SIG' nella tabella 'AT_CONTINENT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAT_CONTINENT.CONT_SIGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CONT_DESC() As String
            Get
                Try 
                    Return CType(Me(Me.tableAT_CONTINENT.CONT_DESCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CONT_DESC' nella tabella 'AT_CONTINENT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAT_CONTINENT.CONT_DESCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CONT_DESC_EN() As String
            Get
                Try 
                    Return CType(Me(Me.tableAT_CONTINENT.CONT_DESC_ENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CONT_DESC_EN' nella tabella 'AT_CONTINENT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAT_CONTINENT.CONT_DESC_ENColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ADDRESS_WEBRow
        Inherits Global.System.Data.DataRow
        
        Private tableADDRESS_WEB As ADDRESS_WEBDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableADDRESS_WEB = CType(Me.Table,ADDRESS_WEBDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AGG_DBG() As String
            Get
                Try 
                    Return CType(Me(Me.tableADDRESS_WEB.AGG_DBGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AGG_DBG' nella tabella 'ADDRESS_WEB' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableADDRESS_WEB.AGG_DBGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AGG_DBL() As String
            Get
                Try 
                    Return CType(Me(Me.tableADDRESS_WEB.AGG_DBLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AGG_DBL' nella tabella 'ADDRESS_WEB' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableADDRESS_WEB.AGG_DBLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FILE_DBG() As String
            Get
                Try 
                    Return CType(Me(Me.tableADDRESS_WEB.FILE_DBGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FILE_DBG' nella tabella 'ADDRESS_WEB' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableADDRESS_WEB.FILE_DBGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FILE_DBL() As String
            Get
                Try 
                    Return CType(Me(Me.tableADDRESS_WEB.FILE_DBLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FILE_DBL' nella tabella 'ADDRESS_WEB' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableADDRESS_WEB.FILE_DBLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SOFT_AGG() As String
            Get
                Try 
                    Return CType(Me(Me.tableADDRESS_WEB.SOFT_AGGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SOFT_AGG' nella tabella 'ADDRESS_WEB' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableADDRESS_WEB.SOFT_AGGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FILE_SOFT() As String
            Get
                Try 
                    Return CType(Me(Me.tableADDRESS_WEB.FILE_SOFTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FILE_SOFT' nella tabella 'ADDRESS_WEB' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableADDRESS_WEB.FILE_SOFTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CONT_TIPE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableADDRESS_WEB.CONT_TIPEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CONT_TIPE' nella tabella 'ADDRESS_WEB' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableADDRESS_WEB.CONT_TIPEColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class WEB_ADDRESS_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableWEB_ADDRESS_1 As WEB_ADDRESS_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWEB_ADDRESS_1 = CType(Me.Table,WEB_ADDRESS_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WEB_ADD_00() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS_1.WEB_ADD_00Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'WEB_ADD_00' nella tabella 'WEB_ADDRESS_1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS_1.WEB_ADD_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WEB_DESC() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS_1.WEB_DESCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'WEB_DESC' nella tabella 'WEB_ADDRESS_1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS_1.WEB_DESCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WEB_ORD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS_1.WEB_ORDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'WEB_ORD' nella tabella 'WEB_ADDRESS_1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS_1.WEB_ORDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_WEB() As Integer
            Get
                Return CType(Me(Me.tableWEB_ADDRESS_1.ID_WEBColumn),Integer)
            End Get
            Set
                Me(Me.tableWEB_ADDRESS_1.ID_WEBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WEB_DE_EN() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS_1.WEB_DE_ENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'WEB_DE_EN' nella tabella 'WEB_ADDRESS_1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS_1.WEB_DE_ENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WEB_DE_FR() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS_1.WEB_DE_FRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'WEB_DE_FR' nella tabella 'WEB_ADDRESS_1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS_1.WEB_DE_FRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WEB_DE_SP() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS_1.WEB_DE_SPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'WEB_DE_SP' nella tabella 'WEB_ADDRESS_1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS_1.WEB_DE_SPColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class AGG_DBRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AGG_DBRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As AGG_DBRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As AGG_DBRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class AGG_STATUSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AGG_STATUSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As AGG_STATUSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As AGG_STATUSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class AGGIORN_STRINGRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AGGIORN_STRINGRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As AGGIORN_STRINGRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As AGGIORN_STRINGRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class CODE_MODRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CODE_MODRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As CODE_MODRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As CODE_MODRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class CONTEST_DATERowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CONTEST_DATERow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As CONTEST_DATERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As CONTEST_DATERow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class COUNTRYRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As COUNTRYRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As COUNTRYRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As COUNTRYRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class DIR_GENRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DIR_GENRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As DIR_GENRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As DIR_GENRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class EMAIL_INDIRRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As EMAIL_INDIRRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As EMAIL_INDIRRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As EMAIL_INDIRRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class GENERAL_OPTIONRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GENERAL_OPTIONRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As GENERAL_OPTIONRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As GENERAL_OPTIONRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class IMPOSTAZIONIRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As IMPOSTAZIONIRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As IMPOSTAZIONIRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As IMPOSTAZIONIRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class NOMI_OPERRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As NOMI_OPERRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As NOMI_OPERRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As NOMI_OPERRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class PROV_ITARowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PROV_ITARow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As PROV_ITARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As PROV_ITARow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class WEB_ADDRESSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As WEB_ADDRESSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As WEB_ADDRESSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As WEB_ADDRESSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class GEST_PUNTIRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GEST_PUNTIRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As GEST_PUNTIRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As GEST_PUNTIRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class AT_CONTINENTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AT_CONTINENTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As AT_CONTINENTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As AT_CONTINENTRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class ADDRESS_WEBRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ADDRESS_WEBRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ADDRESS_WEBRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As ADDRESS_WEBRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class WEB_ADDRESS_1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As WEB_ADDRESS_1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As WEB_ADDRESS_1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As WEB_ADDRESS_1Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
