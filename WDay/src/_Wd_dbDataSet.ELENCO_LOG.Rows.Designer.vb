Option Strict Off
Option Explicit On

Partial Public Class _Wd_dbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ELENCO_LOGRow
        Inherits Global.System.Data.DataRow
        
        Private tableELENCO_LOG As ELENCO_LOGDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LOG_SIN_MUL() As String
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.LOG_SIN_MULColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LOG_SIN_MUL' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.LOG_SIN_MULColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAME_LOG() As String
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.NAME_LOGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NAME_LOG' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.NAME_LOGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LOG_USE() As String
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.LOG_USEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LOG_USE' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.LOG_USEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LOG_ANNUL() As String
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.LOG_ANNULColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LOG_ANNUL' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.LOG_ANNULColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LOG_CODE_DT() As String
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.LOG_CODE_DTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LOG_CODE_DT' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.LOG_CODE_DTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PV_RES_SIG() As String
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.PV_RES_SIGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PV_RES_SIG' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.PV_RES_SIGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PV_RTX_SIG() As String
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.PV_RTX_SIGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PV_RTX_SIG' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.PV_RTX_SIGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REG_RES_SIG() As String
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.REG_RES_SIGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'REG_RES_SIG' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.REG_RES_SIGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REG_RTX_SIG() As String
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.REG_RTX_SIGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'REG_RTX_SIG' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.REG_RTX_SIGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COUNTRY_RES() As String
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.COUNTRY_RESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'COUNTRY_RES' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.COUNTRY_RESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COUNTRY_RTX() As String
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.COUNTRY_RTXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'COUNTRY_RTX' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.COUNTRY_RTXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PREFIX_RES() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.PREFIX_RESColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PREFIX_RES' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.PREFIX_RESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PREFIX_RTX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.PREFIX_RTXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PREFIX_RTX' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.PREFIX_RTXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LOG_STROKE() As String
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.LOG_STROKEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LOG_STROKE' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.LOG_STROKEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LOG_WD_YL_HUN() As String
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.LOG_WD_YL_HUNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LOG_WD_YL_HUN' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.LOG_WD_YL_HUNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ABBIN_KEY() As String
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.ABBIN_KEYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ABBIN_KEY' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.ABBIN_KEYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SCORE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.SCOREColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SCORE' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.SCOREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PREF_LOG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.PREF_LOGColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PREF_LOG' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.PREF_LOGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CLUB_LOG() As String
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.CLUB_LOGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CLUB_LOG' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.CLUB_LOGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UNIT_LOG() As String
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.UNIT_LOGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UNIT_LOG' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.UNIT_LOGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STA_SP_AWC() As String
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.STA_SP_AWCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'STA_SP_AWC' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.STA_SP_AWCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIPO_LOG() As String
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.TIPO_LOGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TIPO_LOG' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.TIPO_LOGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_LOG() As Integer
            Get
                Return CType(Me(Me.tableELENCO_LOG.ID_LOGColumn),Integer)
            End Get
            Set
                Me(Me.tableELENCO_LOG.ID_LOGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CALL_MAN_SSP() As String
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.CALL_MAN_SSPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CALL_MAN_SSP' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.CALL_MAN_SSPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OPER_MAN_SSP() As String
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.OPER_MAN_SSPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OPER_MAN_SSP' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.OPER_MAN_SSPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CALL_M1() As String
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.CALL_M1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CALL_M1' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.CALL_M1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OPER_M1() As String
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.OPER_M1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OPER_M1' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.OPER_M1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CALL_M2() As String
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.CALL_M2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CALL_M2' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.CALL_M2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OPER_M2() As String
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.OPER_M2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OPER_M2' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.OPER_M2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ITA_EST() As String
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.ITA_ESTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ITA_EST' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.ITA_ESTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SEND_LOG() As String
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.SEND_LOGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SEND_LOG' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.SEND_LOGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUM_SEND() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.NUM_SENDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NUM_SEND' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.NUM_SENDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CHL() As String
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.CHLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CHL' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.CHLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLOG_NUMNull() As Boolean
            Return Me.IsNull(Me.tableELENCO_LOG.LOG_NUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLOG_NUMNull()
            Me(Me.tableELENCO_LOG.LOG_NUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCALL_LOGNull() As Boolean
            Return Me.IsNull(Me.tableELENCO_LOG.CALL_LOGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCALL_LOGNull()
            Me(Me.tableELENCO_LOG.CALL_LOGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOPER_LOGNull() As Boolean
            Return Me.IsNull(Me.tableELENCO_LOG.OPER_LOGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOPER_LOGNull()
            Me(Me.tableELENCO_LOG.OPER_LOGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYEAR_LOGNull() As Boolean
            Return Me.IsNull(Me.tableELENCO_LOG.YEAR_LOGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYEAR_LOGNull()
            Me(Me.tableELENCO_LOG.YEAR_LOGColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
