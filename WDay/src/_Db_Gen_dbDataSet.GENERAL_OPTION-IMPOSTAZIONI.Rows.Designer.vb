Partial Public Class _Db_Gen_dbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GENERAL_OPTIONRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTIM_COD_IN_ITANull()
            Me(Me.tableGENERAL_OPTION.TIM_COD_IN_ITAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTIM_COD_OUT_ITANull() As Boolean
            Return Me.IsNull(Me.tableGENERAL_OPTION.TIM_COD_OUT_ITAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTIM_COD_OUT_ITANull()
            Me(Me.tableGENERAL_OPTION.TIM_COD_OUT_ITAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCOLOR_FORM_ITANull() As Boolean
            Return Me.IsNull(Me.tableGENERAL_OPTION.COLOR_FORM_ITAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCOLOR_FORM_ITANull()
            Me(Me.tableGENERAL_OPTION.COLOR_FORM_ITAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCOLOR_FORM_NAZNull() As Boolean
            Return Me.IsNull(Me.tableGENERAL_OPTION.COLOR_FORM_NAZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCOLOR_FORM_NAZNull()
            Me(Me.tableGENERAL_OPTION.COLOR_FORM_NAZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMULTI_LOG_NAZNull() As Boolean
            Return Me.IsNull(Me.tableGENERAL_OPTION.MULTI_LOG_NAZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMULTI_LOG_NAZNull()
            Me(Me.tableGENERAL_OPTION.MULTI_LOG_NAZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMULTI_LOG_ITANull() As Boolean
            Return Me.IsNull(Me.tableGENERAL_OPTION.MULTI_LOG_ITAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMULTI_LOG_ITANull()
            Me(Me.tableGENERAL_OPTION.MULTI_LOG_ITAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMULTI_LOG_WDNull() As Boolean
            Return Me.IsNull(Me.tableGENERAL_OPTION.MULTI_LOG_WDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMULTI_LOG_WDNull()
            Me(Me.tableGENERAL_OPTION.MULTI_LOG_WDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMULTI_LOG_WRMNull() As Boolean
            Return Me.IsNull(Me.tableGENERAL_OPTION.MULTI_LOG_WRMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMULTI_LOG_WRMNull()
            Me(Me.tableGENERAL_OPTION.MULTI_LOG_WRMColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class IMPOSTAZIONIRow
        Inherits Global.System.Data.DataRow
        
        Private tableIMPOSTAZIONI As IMPOSTAZIONIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIMPOSTAZIONI = CType(Me.Table,IMPOSTAZIONIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MAX_PREFIX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableIMPOSTAZIONI.MAX_PREFIXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MAX_PREFIX' nella tabella 'IMPOSTAZIONI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPOSTAZIONI.MAX_PREFIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MAX_UNI_AT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableIMPOSTAZIONI.MAX_UNI_ATColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MAX_UNI_AT' nella tabella 'IMPOSTAZIONI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPOSTAZIONI.MAX_UNI_ATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MAX_UNI_ONOR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableIMPOSTAZIONI.MAX_UNI_ONORColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MAX_UNI_ONOR' nella tabella 'IMPOSTAZIONI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPOSTAZIONI.MAX_UNI_ONORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MAX_UNI_NO_AT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableIMPOSTAZIONI.MAX_UNI_NO_ATColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MAX_UNI_NO_AT' nella tabella 'IMPOSTAZIONI' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPOSTAZIONI.MAX_UNI_NO_ATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QSO_AWARD_REG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableIMPOSTAZIONI.QSO_AWARD_REGColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QSO_AWARD_REG' nella tabella 'IMPOSTAZIONI' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPOSTAZIONI.QSO_AWARD_REGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QSO_AWARD_PROV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableIMPOSTAZIONI.QSO_AWARD_PROVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QSO_AWARD_PROV' nella tabella 'IMPOSTAZIONI' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPOSTAZIONI.QSO_AWARD_PROVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WEB_ADD_0() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPOSTAZIONI.WEB_ADD_0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'WEB_ADD_0' nella tabella 'IMPOSTAZIONI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPOSTAZIONI.WEB_ADD_0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WEB_ADD_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPOSTAZIONI.WEB_ADD_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'WEB_ADD_1' nella tabella 'IMPOSTAZIONI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPOSTAZIONI.WEB_ADD_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WEB_ADD_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPOSTAZIONI.WEB_ADD_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'WEB_ADD_2' nella tabella 'IMPOSTAZIONI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPOSTAZIONI.WEB_ADD_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WEB_ADD_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPOSTAZIONI.WEB_ADD_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'WEB_ADD_3' nella tabella 'IMPOSTAZIONI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPOSTAZIONI.WEB_ADD_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WEB_ADD_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPOSTAZIONI.WEB_ADD_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'WEB_ADD_4' nella tabella 'IMPOSTAZIONI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPOSTAZIONI.WEB_ADD_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WEB_ADD_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPOSTAZIONI.WEB_ADD_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'WEB_ADD_5' nella tabella 'IMPOSTAZIONI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPOSTAZIONI.WEB_ADD_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WEB_ADD_6() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPOSTAZIONI.WEB_ADD_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'WEB_ADD_6' nella tabella 'IMPOSTAZIONI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPOSTAZIONI.WEB_ADD_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMAIL_0() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPOSTAZIONI.EMAIL_0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EMAIL_0' nella tabella 'IMPOSTAZIONI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPOSTAZIONI.EMAIL_0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMAIL_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPOSTAZIONI.EMAIL_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EMAIL_1' nella tabella 'IMPOSTAZIONI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPOSTAZIONI.EMAIL_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMAIL_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPOSTAZIONI.EMAIL_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EMAIL_2' nella tabella 'IMPOSTAZIONI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPOSTAZIONI.EMAIL_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMAIL_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPOSTAZIONI.EMAIL_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EMAIL_3' nella tabella 'IMPOSTAZIONI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPOSTAZIONI.EMAIL_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMAIL_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPOSTAZIONI.EMAIL_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EMAIL_4' nella tabella 'IMPOSTAZIONI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPOSTAZIONI.EMAIL_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMAIL_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPOSTAZIONI.EMAIL_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EMAIL_5' nella tabella 'IMPOSTAZIONI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPOSTAZIONI.EMAIL_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMAX_PREFIXNull() As Boolean
            Return Me.IsNull(Me.tableIMPOSTAZIONI.MAX_PREFIXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMAX_PREFIXNull()
            Me(Me.tableIMPOSTAZIONI.MAX_PREFIXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMAX_UNI_ATNull() As Boolean
            Return Me.IsNull(Me.tableIMPOSTAZIONI.MAX_UNI_ATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMAX_UNI_ATNull()
            Me(Me.tableIMPOSTAZIONI.MAX_UNI_ATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMAX_UNI_ONORNull() As Boolean
            Return Me.IsNull(Me.tableIMPOSTAZIONI.MAX_UNI_ONORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMAX_UNI_ONORNull()
            Me(Me.tableIMPOSTAZIONI.MAX_UNI_ONORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMAX_UNI_NO_ATNull() As Boolean
            Return Me.IsNull(Me.tableIMPOSTAZIONI.MAX_UNI_NO_ATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMAX_UNI_NO_ATNull()
            Me(Me.tableIMPOSTAZIONI.MAX_UNI_NO_ATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsQSO_AWARD_REGNull() As Boolean
            Return Me.IsNull(Me.tableIMPOSTAZIONI.QSO_AWARD_REGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetQSO_AWARD_REGNull()
            Me(Me.tableIMPOSTAZIONI.QSO_AWARD_REGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsQSO_AWARD_PROVNull() As Boolean
            Return Me.IsNull(Me.tableIMPOSTAZIONI.QSO_AWARD_PROVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetQSO_AWARD_PROVNull()
            Me(Me.tableIMPOSTAZIONI.QSO_AWARD_PROVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWEB_ADD_0Null() As Boolean
            Return Me.IsNull(Me.tableIMPOSTAZIONI.WEB_ADD_0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWEB_ADD_0Null()
            Me(Me.tableIMPOSTAZIONI.WEB_ADD_0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWEB_ADD_1Null() As Boolean
            Return Me.IsNull(Me.tableIMPOSTAZIONI.WEB_ADD_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWEB_ADD_1Null()
            Me(Me.tableIMPOSTAZIONI.WEB_ADD_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWEB_ADD_2Null() As Boolean
            Return Me.IsNull(Me.tableIMPOSTAZIONI.WEB_ADD_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWEB_ADD_2Null()
            Me(Me.tableIMPOSTAZIONI.WEB_ADD_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWEB_ADD_3Null() As Boolean
            Return Me.IsNull(Me.tableIMPOSTAZIONI.WEB_ADD_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWEB_ADD_3Null()
            Me(Me.tableIMPOSTAZIONI.WEB_ADD_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWEB_ADD_4Null() As Boolean
            Return Me.IsNull(Me.tableIMPOSTAZIONI.WEB_ADD_4Column)
        End Function
        
    End Class
    
End Class
