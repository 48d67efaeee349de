Option Strict Off
Option Explicit On

Partial Public Class _Db_Gen_dbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class WEB_ADDRESSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_LOG_NAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_LOG_NAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_LOG_NAZ' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_LOG_NAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_LOG_ITA() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_LOG_ITAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_LOG_ITA' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_LOG_ITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_LOG_WD() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_LOG_WDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_LOG_WD' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_LOG_WDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_LOG_AWC() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_LOG_AWCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_LOG_AWC' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_LOG_AWCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REGOL_GEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.REGOL_GENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'REGOL_GEN' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.REGOL_GENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_REG_GEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_REG_GENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_REG_GEN' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_REG_GENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_REG_NAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_REG_NAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_REG_NAZ' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_REG_NAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_REG_ITA() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_REG_ITAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_REG_ITA' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_REG_ITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_REG_WD() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_REG_WDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_REG_WD' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_REG_WDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_REG_AWC() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_REG_AWCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_REG_AWC' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_REG_AWCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_AGG_NAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_AGG_NAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_AGG_NAZ' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_AGG_NAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_AGG_ITA() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_AGG_ITAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_AGG_ITA' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_AGG_ITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_AGG_WD() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_AGG_WDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_AGG_WD' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_AGG_WDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_AGG_AWC() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_AGG_AWCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_AGG_AWC' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_AGG_AWCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_AGG_GEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_AGG_GENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_AGG_GEN' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_AGG_GENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_DLOAD_NAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_DLOAD_NAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_DLOAD_NAZ' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_DLOAD_NAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_DLOAD_ITA() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_DLOAD_ITAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_DLOAD_ITA' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_DLOAD_ITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_DLOAD_WD() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_DLOAD_WDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_DLOAD_WD' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_DLOAD_WDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_DLOAD_AWC() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_DLOAD_AWCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_DLOAD_AWC' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_DLOAD_AWCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_SITO_JALVALIX() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_SITO_JALVALIXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_SITO_JALVALIX' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_SITO_JALVALIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_SITO_ATHQ_IT() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_SITO_ATHQ_ITColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_SITO_ATHQ_IT' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_SITO_ATHQ_ITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_SITO_ATHQ_ORG() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_SITO_ATHQ_ORGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_SITO_ATHQ_ORG' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_SITO_ATHQ_ORGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SITO_FACEBOOK() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.SITO_FACEBOOKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SITO_FACEBOOK' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.SITO_FACEBOOKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_SITO_FACEBOOK() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_SITO_FACEBOOKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_SITO_FACEBOOK' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_SITO_FACEBOOKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_SITO_CM_NAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_SITO_CM_NAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_SITO_CM_NAZ' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_SITO_CM_NAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_SITO_CM_ITA() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_SITO_CM_ITAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_SITO_CM_ITA' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_SITO_CM_ITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_SITO_CM_WD() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_SITO_CM_WDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_SITO_CM_WD' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_SITO_CM_WDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_SITO_CM_AWC() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_SITO_CM_AWCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_SITO_CM_AWC' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_SITO_CM_AWCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_WEB_ADD_00() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_WEB_ADD_00Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_WEB_ADD_00' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_WEB_ADD_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_WEB_ADD_01() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_WEB_ADD_01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_WEB_ADD_01' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_WEB_ADD_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_WEB_ADD_02() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_WEB_ADD_02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_WEB_ADD_02' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_WEB_ADD_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_WEB_ADD_03() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_WEB_ADD_03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_WEB_ADD_03' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_WEB_ADD_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_WEB_ADD_04() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_WEB_ADD_04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_WEB_ADD_04' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_WEB_ADD_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC_WEB_ADD_05() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DESC_WEB_ADD_05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESC_WEB_ADD_05' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DESC_WEB_ADD_05Column) = value
            End Set
        End Property
        
    End Class
    
End Class
