Partial Public Class _Wd_dbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ELENCO_FILE_HELPRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INDICE_FILE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_FILE_HELP.INDICE_FILEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'INDICE_FILE' nella tabella 'ELENCO_FILE_HELP' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_FILE_HELP.INDICE_FILEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIPO_CONTEST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_FILE_HELP.TIPO_CONTESTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TIPO_CONTEST' nella tabella 'ELENCO_FILE_HELP' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_FILE_HELP.TIPO_CONTESTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LANG_CODE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_FILE_HELP.LANG_CODEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LANG_CODE' nella tabella 'ELENCO_FILE_HELP' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_FILE_HELP.LANG_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VERS_FILE() As String
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_FILE_HELP.VERS_FILEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'VERS_FILE' nella tabella 'ELENCO_FILE_HELP' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_FILE_HELP.VERS_FILEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SEGNALIBRO() As String
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_FILE_HELP.SEGNALIBROColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SEGNALIBRO' nella tabella 'ELENCO_FILE_HELP' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_FILE_HELP.SEGNALIBROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUM_PAGE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_FILE_HELP.NUM_PAGEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NUM_PAGE' nella tabella 'ELENCO_FILE_HELP' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_FILE_HELP.NUM_PAGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PDF_FILE_NOME() As String
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_FILE_HELP.PDF_FILE_NOMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PDF_FILE_NOME' nella tabella 'ELENCO_FILE_HELP' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_FILE_HELP.PDF_FILE_NOMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNOME_FILE_ITANull() As Boolean
            Return Me.IsNull(Me.tableELENCO_FILE_HELP.NOME_FILE_ITAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNOME_FILE_ITANull()
            Me(Me.tableELENCO_FILE_HELP.NOME_FILE_ITAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNOME_FILE_ENGNull() As Boolean
            Return Me.IsNull(Me.tableELENCO_FILE_HELP.NOME_FILE_ENGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNOME_FILE_ENGNull()
            Me(Me.tableELENCO_FILE_HELP.NOME_FILE_ENGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNOME_FILE_FRANull() As Boolean
            Return Me.IsNull(Me.tableELENCO_FILE_HELP.NOME_FILE_FRAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNOME_FILE_FRANull()
            Me(Me.tableELENCO_FILE_HELP.NOME_FILE_FRAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNOME_FILE_ESPNull() As Boolean
            Return Me.IsNull(Me.tableELENCO_FILE_HELP.NOME_FILE_ESPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNOME_FILE_ESPNull()
            Me(Me.tableELENCO_FILE_HELP.NOME_FILE_ESPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNOME_FILE_GERNull() As Boolean
            Return Me.IsNull(Me.tableELENCO_FILE_HELP.NOME_FILE_GERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNOME_FILE_GERNull()
            Me(Me.tableELENCO_FILE_HELP.NOME_FILE_GERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDATA_FILE_CODNull() As Boolean
            Return Me.IsNull(Me.tableELENCO_FILE_HELP.DATA_FILE_CODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDATA_FILE_CODNull()
            Me(Me.tableELENCO_FILE_HELP.DATA_FILE_CODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsINDICE_FILENull() As Boolean
            Return Me.IsNull(Me.tableELENCO_FILE_HELP.INDICE_FILEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetINDICE_FILENull()
            Me(Me.tableELENCO_FILE_HELP.INDICE_FILEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTIPO_CONTESTNull() As Boolean
            Return Me.IsNull(Me.tableELENCO_FILE_HELP.TIPO_CONTESTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTIPO_CONTESTNull()
            Me(Me.tableELENCO_FILE_HELP.TIPO_CONTESTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLANG_CODENull() As Boolean
            Return Me.IsNull(Me.tableELENCO_FILE_HELP.LANG_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLANG_CODENull()
            Me(Me.tableELENCO_FILE_HELP.LANG_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVERS_FILENull() As Boolean
            Return Me.IsNull(Me.tableELENCO_FILE_HELP.VERS_FILEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVERS_FILENull()
            Me(Me.tableELENCO_FILE_HELP.VERS_FILEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSEGNALIBRONull() As Boolean
            Return Me.IsNull(Me.tableELENCO_FILE_HELP.SEGNALIBROColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSEGNALIBRONull()
            Me(Me.tableELENCO_FILE_HELP.SEGNALIBROColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNUM_PAGENull() As Boolean
            Return Me.IsNull(Me.tableELENCO_FILE_HELP.NUM_PAGEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNUM_PAGENull()
            Me(Me.tableELENCO_FILE_HELP.NUM_PAGEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPDF_FILE_NOMENull() As Boolean
            Return Me.IsNull(Me.tableELENCO_FILE_HELP.PDF_FILE_NOMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPDF_FILE_NOMENull()
            Me(Me.tableELENCO_FILE_HELP.PDF_FILE_NOMEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ELENCO_FORM_SCRow
        Inherits Global.System.Data.DataRow
        
        Private tableELENCO_FORM_SC As ELENCO_FORM_SCDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableELENCO_FORM_SC = CType(Me.Table,ELENCO_FORM_SCDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FORM_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_FORM_SC.FORM_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FORM_NAME' nella tabella 'ELENCO_FORM_SC' è DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_FORM_SC.FORM_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FORM_NUM() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_FORM_SC.FORM_NUMColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FORM_NUM' nella tabella 'ELENCO_FORM_SC' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_FORM_SC.FORM_NUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FORM_ID() As Integer
            Get
                Return CType(Me(Me.tableELENCO_FORM_SC.FORM_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableELENCO_FORM_SC.FORM_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFORM_NAMENull() As Boolean
            Return Me.IsNull(Me.tableELENCO_FORM_SC.FORM_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFORM_NAMENull()
            Me(Me.tableELENCO_FORM_SC.FORM_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFORM_NUMNull() As Boolean
            Return Me.IsNull(Me.tableELENCO_FORM_SC.FORM_NUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFORM_NUMNull()
            Me(Me.tableELENCO_FORM_SC.FORM_NUMColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ELENCO_LOGRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableELENCO_LOG = CType(Me.Table,ELENCO_LOGDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LOG_NUM() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.LOG_NUMColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LOG_NUM' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.LOG_NUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CALL_LOG() As String
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.CALL_LOGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CALL_LOG' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.CALL_LOGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OPER_LOG() As String
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.OPER_LOGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OPER_LOG' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.OPER_LOGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YEAR_LOG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.YEAR_LOGColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'YEAR_LOG' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.YEAR_LOGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIPO_CONTEST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.TIPO_CONTESTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TIPO_CONTEST' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.TIPO_CONTESTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PROG_LOG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.PROG_LOGColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PROG_LOG' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.PROG_LOGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CART_LOG() As String
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.CART_LOGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CART_LOG' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.CART_LOGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AT_NAT_LOG() As String
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.AT_NAT_LOGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AT_NAT_LOG' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.AT_NAT_LOGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KEY_LOG() As String
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.KEY_LOGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'KEY_LOG' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.KEY_LOGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ABBIN_LOG() As String
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.ABBIN_LOGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ABBIN_LOG' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.ABBIN_LOGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUM_ABBIN_LOG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableELENCO_LOG.NUM_ABBIN_LOGColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NUM_ABBIN_LOG' nella tabella 'ELENCO_LOG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELENCO_LOG.NUM_ABBIN_LOGColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
