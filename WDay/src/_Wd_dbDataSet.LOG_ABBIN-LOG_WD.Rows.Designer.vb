Option Strict Off
Option Explicit On

Partial Public Class _Wd_dbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LOG_ABBINRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LOG_ABBIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOG_ABBIN.LOG_ABBINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LOG_ABBIN' nella tabella 'LOG_ABBIN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOG_ABBIN.LOG_ABBINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LOG_USE() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOG_ABBIN.LOG_USEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LOG_USE' nella tabella 'LOG_ABBIN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOG_ABBIN.LOG_USEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LOG_ABB_KEY() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOG_ABBIN.LOG_ABB_KEYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LOG_ABB_KEY' nella tabella 'LOG_ABBIN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOG_ABBIN.LOG_ABB_KEYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LOG_STAZ_SPEC() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOG_ABBIN.LOG_STAZ_SPECColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LOG_STAZ_SPEC' nella tabella 'LOG_ABBIN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOG_ABBIN.LOG_STAZ_SPECColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLOG_KEYNull() As Boolean
            Return Me.IsNull(Me.tableLOG_ABBIN.LOG_KEYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLOG_KEYNull()
            Me(Me.tableLOG_ABBIN.LOG_KEYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCONTEST_TIPONull() As Boolean
            Return Me.IsNull(Me.tableLOG_ABBIN.CONTEST_TIPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCONTEST_TIPONull()
            Me(Me.tableLOG_ABBIN.CONTEST_TIPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCALL_USENull() As Boolean
            Return Me.IsNull(Me.tableLOG_ABBIN.CALL_USEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCALL_USENull()
            Me(Me.tableLOG_ABBIN.CALL_USEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLOG_NUMNull() As Boolean
            Return Me.IsNull(Me.tableLOG_ABBIN.LOG_NUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLOG_NUMNull()
            Me(Me.tableLOG_ABBIN.LOG_NUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLOG_YEARNull() As Boolean
            Return Me.IsNull(Me.tableLOG_ABBIN.LOG_YEARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLOG_YEARNull()
            Me(Me.tableLOG_ABBIN.LOG_YEARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLOG_PROGNull() As Boolean
            Return Me.IsNull(Me.tableLOG_ABBIN.LOG_PROGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLOG_PROGNull()
            Me(Me.tableLOG_ABBIN.LOG_PROGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLOG_SMNull() As Boolean
            Return Me.IsNull(Me.tableLOG_ABBIN.LOG_SMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLOG_SMNull()
            Me(Me.tableLOG_ABBIN.LOG_SMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLOG_ABBIN_NUMNull() As Boolean
            Return Me.IsNull(Me.tableLOG_ABBIN.LOG_ABBIN_NUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLOG_ABBIN_NUMNull()
            Me(Me.tableLOG_ABBIN.LOG_ABBIN_NUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLOG_ABBINNull() As Boolean
            Return Me.IsNull(Me.tableLOG_ABBIN.LOG_ABBINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLOG_ABBINNull()
            Me(Me.tableLOG_ABBIN.LOG_ABBINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLOG_USENull() As Boolean
            Return Me.IsNull(Me.tableLOG_ABBIN.LOG_USEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLOG_USENull()
            Me(Me.tableLOG_ABBIN.LOG_USEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLOG_ABB_KEYNull() As Boolean
            Return Me.IsNull(Me.tableLOG_ABBIN.LOG_ABB_KEYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLOG_ABB_KEYNull()
            Me(Me.tableLOG_ABBIN.LOG_ABB_KEYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLOG_STAZ_SPECNull() As Boolean
            Return Me.IsNull(Me.tableLOG_ABBIN.LOG_STAZ_SPECColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLOG_STAZ_SPECNull()
            Me(Me.tableLOG_ABBIN.LOG_STAZ_SPECColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class LOG_WDRow
        Inherits Global.System.Data.DataRow
        
        Private tableLOG_WD As LOG_WDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLOG_WD = CType(Me.Table,LOG_WDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_COL() As Integer
            Get
                Return CType(Me(Me.tableLOG_WD.ID_COLColumn),Integer)
            End Get
            Set
                Me(Me.tableLOG_WD.ID_COLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PROG_INV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLOG_WD.PROG_INVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PROG_INV' nella tabella 'LOG_WD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOG_WD.PROG_INVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PROG_RIC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLOG_WD.PROG_RICColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PROG_RIC' nella tabella 'LOG_WD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOG_WD.PROG_RICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CALL_COL() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOG_WD.CALL_COLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CALL_COL' nella tabella 'LOG_WD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOG_WD.CALL_COLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOME_OPER() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOG_WD.NOME_OPERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NOME_OPER' nella tabella 'LOG_WD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOG_WD.NOME_OPERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GEN_OPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOG_WD.GEN_OPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'GEN_OPE' nella tabella 'LOG_WD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOG_WD.GEN_OPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COUNTRY_COL() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOG_WD.COUNTRY_COLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'COUNTRY_COL' nella tabella 'LOG_WD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOG_WD.COUNTRY_COLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATA_COL() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOG_WD.DATA_COLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DATA_COL' nella tabella 'LOG_WD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOG_WD.DATA_COLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIME_COL() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOG_WD.TIME_COLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TIME_COL' nella tabella 'LOG_WD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOG_WD.TIME_COLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COL_ANN() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOG_WD.COL_ANNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'COL_ANN' nella tabella 'LOG_WD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOG_WD.COL_ANNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATA_ANN() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOG_WD.DATA_ANNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DATA_ANN' nella tabella 'LOG_WD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOG_WD.DATA_ANNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ANNO_LOG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLOG_WD.ANNO_LOGColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ANNO_LOG' nella tabella 'LOG_WD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOG_WD.ANNO_LOGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CALL_USER() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOG_WD.CALL_USERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CALL_USER' nella tabella 'LOG_WD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOG_WD.CALL_USERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAME_USER() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOG_WD.NAME_USERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NAME_USER' nella tabella 'LOG_WD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOG_WD.NAME_USERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PROV_USER_SIG() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOG_WD.PROV_USER_SIGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PROV_USER_SIG' nella tabella 'LOG_WD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOG_WD.PROV_USER_SIGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUM_LOG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLOG_WD.NUM_LOGColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NUM_LOG' nella tabella 'LOG_WD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOG_WD.NUM_LOGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAT_TIM() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOG_WD.DAT_TIMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DAT_TIM' nella tabella 'LOG_WD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOG_WD.DAT_TIMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAT_MOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOG_WD.DAT_MODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DAT_MOD' nella tabella 'LOG_WD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOG_WD.DAT_MODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COD_MOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOG_WD.COD_MODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'COD_MOD' nella tabella 'LOG_WD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOG_WD.COD_MODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POINT_COL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLOG_WD.POINT_COLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'POINT_COL' nella tabella 'LOG_WD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOG_WD.POINT_COLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NU_MOD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLOG_WD.NU_MODColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NU_MOD' nella tabella 'LOG_WD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOG_WD.NU_MODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COLL_FT() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOG_WD.COLL_FTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'COLL_FT' nella tabella 'LOG_WD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOG_WD.COLL_FTColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
