Option Strict Off
Option Explicit On

Partial Public Class _Wd_dbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ID_ABBINRow
        Inherits Global.System.Data.DataRow
        
        Private tableID_ABBIN As ID_ABBINDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GRUPPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableID_ABBIN.GRUPPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'GRUPPO' nella tabella 'ID_ABBIN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableID_ABBIN.GRUPPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIP_CONT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableID_ABBIN.TIP_CONTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TIP_CONT' nella tabella 'ID_ABBIN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableID_ABBIN.TIP_CONTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ANNO_ABB() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableID_ABBIN.ANNO_ABBColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ANNO_ABB' nella tabella 'ID_ABBIN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableID_ABBIN.ANNO_ABBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsID_F10Null() As Boolean
            Return Me.IsNull(Me.tableID_ABBIN.ID_F10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetID_F10Null()
            Me(Me.tableID_ABBIN.ID_F10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsID_F11Null() As Boolean
            Return Me.IsNull(Me.tableID_ABBIN.ID_F11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetID_F11Null()
            Me(Me.tableID_ABBIN.ID_F11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsID_F12Null() As Boolean
            Return Me.IsNull(Me.tableID_ABBIN.ID_F12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetID_F12Null()
            Me(Me.tableID_ABBIN.ID_F12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGRUPPONull() As Boolean
            Return Me.IsNull(Me.tableID_ABBIN.GRUPPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGRUPPONull()
            Me(Me.tableID_ABBIN.GRUPPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTIP_CONTNull() As Boolean
            Return Me.IsNull(Me.tableID_ABBIN.TIP_CONTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTIP_CONTNull()
            Me(Me.tableID_ABBIN.TIP_CONTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsANNO_ABBNull() As Boolean
            Return Me.IsNull(Me.tableID_ABBIN.ANNO_ABBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetANNO_ABBNull()
            Me(Me.tableID_ABBIN.ANNO_ABBColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class KEY_HELPRow
        Inherits Global.System.Data.DataRow
        
        Private tableKEY_HELP As KEY_HELPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKEY_HELP = CType(Me.Table,KEY_HELPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KEY_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableKEY_HELP.KEY_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'KEY_NAME' nella tabella 'KEY_HELP' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKEY_HELP.KEY_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KEY_DESC() As String
            Get
                Try 
                    Return CType(Me(Me.tableKEY_HELP.KEY_DESCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'KEY_DESC' nella tabella 'KEY_HELP' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKEY_HELP.KEY_DESCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KEY_CODE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKEY_HELP.KEY_CODEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'KEY_CODE' nella tabella 'KEY_HELP' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKEY_HELP.KEY_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FORM_NUM() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKEY_HELP.FORM_NUMColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FORM_NUM' nella tabella 'KEY_HELP' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKEY_HELP.FORM_NUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIPO_CONTEST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKEY_HELP.TIPO_CONTESTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TIPO_CONTEST' nella tabella 'KEY_HELP' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKEY_HELP.TIPO_CONTESTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KEY_DESC_EN() As String
            Get
                Try 
                    Return CType(Me(Me.tableKEY_HELP.KEY_DESC_ENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'KEY_DESC_EN' nella tabella 'KEY_HELP' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKEY_HELP.KEY_DESC_ENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KEY_GUIDE() As String
            Get
                Try 
                    Return CType(Me(Me.tableKEY_HELP.KEY_GUIDEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'KEY_GUIDE' nella tabella 'KEY_HELP' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKEY_HELP.KEY_GUIDEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KEY_DESC_FR() As String
            Get
                Try 
                    Return CType(Me(Me.tableKEY_HELP.KEY_DESC_FRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'KEY_DESC_FR' nella tabella 'KEY_HELP' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKEY_HELP.KEY_DESC_FRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KEY_DESC_SP() As String
            Get
                Try 
                    Return CType(Me(Me.tableKEY_HELP.KEY_DESC_SPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'KEY_DESC_SP' nella tabella 'KEY_HELP' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKEY_HELP.KEY_DESC_SPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KEY_DESC_TE() As String
            Get
                Try 
                    Return CType(Me(Me.tableKEY_HELP.KEY_DESC_TEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'KEY_DESC_TE' nella tabella 'KEY_HELP' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKEY_HELP.KEY_DESC_TEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKEY_NAMENull() As Boolean
            Return Me.IsNull(Me.tableKEY_HELP.KEY_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKEY_NAMENull()
            Me(Me.tableKEY_HELP.KEY_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKEY_DESCNull() As Boolean
            Return Me.IsNull(Me.tableKEY_HELP.KEY_DESCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKEY_DESCNull()
            Me(Me.tableKEY_HELP.KEY_DESCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKEY_CODENull() As Boolean
            Return Me.IsNull(Me.tableKEY_HELP.KEY_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKEY_CODENull()
            Me(Me.tableKEY_HELP.KEY_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFORM_NUMNull() As Boolean
            Return Me.IsNull(Me.tableKEY_HELP.FORM_NUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFORM_NUMNull()
            Me(Me.tableKEY_HELP.FORM_NUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTIPO_CONTESTNull() As Boolean
            Return Me.IsNull(Me.tableKEY_HELP.TIPO_CONTESTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTIPO_CONTESTNull()
            Me(Me.tableKEY_HELP.TIPO_CONTESTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKEY_DESC_ENNull() As Boolean
            Return Me.IsNull(Me.tableKEY_HELP.KEY_DESC_ENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKEY_DESC_ENNull()
            Me(Me.tableKEY_HELP.KEY_DESC_ENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKEY_GUIDENull() As Boolean
            Return Me.IsNull(Me.tableKEY_HELP.KEY_GUIDEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKEY_GUIDENull()
            Me(Me.tableKEY_HELP.KEY_GUIDEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKEY_DESC_FRNull() As Boolean
            Return Me.IsNull(Me.tableKEY_HELP.KEY_DESC_FRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKEY_DESC_FRNull()
            Me(Me.tableKEY_HELP.KEY_DESC_FRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKEY_DESC_SPNull() As Boolean
            Return Me.IsNull(Me.tableKEY_HELP.KEY_DESC_SPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKEY_DESC_SPNull()
            Me(Me.tableKEY_HELP.KEY_DESC_SPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKEY_DESC_TENull() As Boolean
            Return Me.IsNull(Me.tableKEY_HELP.KEY_DESC_TEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKEY_DESC_TENull()
            Me(Me.tableKEY_HELP.KEY_DESC_TEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class LOG_ABBINRow
        Inherits Global.System.Data.DataRow
        
        Private tableLOG_ABBIN As LOG_ABBINDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLOG_ABBIN = CType(Me.Table,LOG_ABBINDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LOG_KEY() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOG_ABBIN.LOG_KEYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LOG_KEY' nella tabella 'LOG_ABBIN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOG_ABBIN.LOG_KEYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CONTEST_TIPO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLOG_ABBIN.CONTEST_TIPOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CONTEST_TIPO' nella tabella 'LOG_ABBIN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOG_ABBIN.CONTEST_TIPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CALL_USE() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOG_ABBIN.CALL_USEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CALL_USE' nella tabella 'LOG_ABBIN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOG_ABBIN.CALL_USEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LOG_NUM() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLOG_ABBIN.LOG_NUMColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LOG_NUM' nella tabella 'LOG_ABBIN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOG_ABBIN.LOG_NUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LOG_YEAR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLOG_ABBIN.LOG_YEARColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LOG_YEAR' nella tabella 'LOG_ABBIN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOG_ABBIN.LOG_YEARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LOG_PROG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLOG_ABBIN.LOG_PROGColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LOG_PROG' nella tabella 'LOG_ABBIN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOG_ABBIN.LOG_PROGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LOG_SM() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOG_ABBIN.LOG_SMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LOG_SM' nella tabella 'LOG_ABBIN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOG_ABBIN.LOG_SMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LOG_ABBIN_NUM() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLOG_ABBIN.LOG_ABBIN_NUMColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LOG_ABBIN_NUM' nella tabella 'LOG_ABBIN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOG_ABBIN.LOG_ABBIN_NUMColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
