Partial Public Class _Db_Gen_dbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class WEB_ADDRESSRow
        Inherits Global.System.Data.DataRow
        
        Private tableWEB_ADDRESS As WEB_ADDRESSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SEND_LOG_NAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.SEND_LOG_NAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SEND_LOG_NAZ' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.SEND_LOG_NAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SEND_LOG_ITA() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.SEND_LOG_ITAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SEND_LOG_ITA' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.SEND_LOG_ITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SEND_LOG_WD() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.SEND_LOG_WDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SEND_LOG_WD' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.SEND_LOG_WDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SEND_LOG_AWC() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.SEND_LOG_AWCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SEND_LOG_AWC' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.SEND_LOG_AWCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REGOL_NAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.REGOL_NAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'REGOL_NAZ' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.REGOL_NAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REGOL_ITA() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.REGOL_ITAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'REGOL_ITA' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.REGOL_ITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REGOL_WD() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.REGOL_WDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'REGOL_WD' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.REGOL_WDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REGOL_AWC() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.REGOL_AWCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'REGOL_AWC' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.REGOL_AWCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AGG_NAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.AGG_NAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AGG_NAZ' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.AGG_NAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AGG_ITA() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.AGG_ITAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AGG_ITA' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.AGG_ITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AGG_WD() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.AGG_WDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AGG_WD' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.AGG_WDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AGG_AWC() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.AGG_AWCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AGG_AWC' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.AGG_AWCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AGG_GEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.AGG_GENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AGG_GEN' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.AGG_GENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLOAD_NAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DLOAD_NAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DLOAD_NAZ' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DLOAD_NAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLOAD_ITA() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DLOAD_ITAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DLOAD_ITA' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DLOAD_ITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLOAD_WD() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DLOAD_WDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DLOAD_WD' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DLOAD_WDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLOAD_AWC() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DLOAD_AWCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DLOAD_AWC' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DLOAD_AWCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SITO_JALVALIX() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.SITO_JALVALIXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SITO_JALVALIX' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.SITO_JALVALIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SITO_ATHQ_IT() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.SITO_ATHQ_ITColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SITO_ATHQ_IT' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.SITO_ATHQ_ITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SITO_ATHQ_ORG() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.SITO_ATHQ_ORGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SITO_ATHQ_ORG' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.SITO_ATHQ_ORGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SITO_CM_NAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.SITO_CM_NAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SITO_CM_NAZ' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.SITO_CM_NAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SITO_CM_ITA() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.SITO_CM_ITAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SITO_CM_ITA' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.SITO_CM_ITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SITO_CM_WD() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.SITO_CM_WDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SITO_CM_WD' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.SITO_CM_WDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SITO_CM_AWC() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.SITO_CM_AWCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SITO_CM_AWC' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.SITO_CM_AWCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WEB_ADD_00() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.WEB_ADD_00Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'WEB_ADD_00' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.WEB_ADD_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WEB_ADD_01() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.WEB_ADD_01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'WEB_ADD_01' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.WEB_ADD_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WEB_ADD_02() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.WEB_ADD_02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'WEB_ADD_02' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.WEB_ADD_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WEB_ADD_03() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.WEB_ADD_03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'WEB_ADD_03' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.WEB_ADD_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WEB_ADD_04() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.WEB_ADD_04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'WEB_ADD_04' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.WEB_ADD_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WEB_ADD_05() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.WEB_ADD_05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'WEB_ADD_05' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.WEB_ADD_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AGG_DBASE() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.AGG_DBASEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AGG_DBASE' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.AGG_DBASEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AGG_SOFT() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.AGG_SOFTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AGG_SOFT' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.AGG_SOFTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLOAD_GEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.DLOAD_GENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DLOAD_GEN' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.DLOAD_GENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AGG_SOFT_WD() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.AGG_SOFT_WDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AGG_SOFT_WD' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.AGG_SOFT_WDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AGG_SOFT_AWC() As String
            Get
                Try 
                    Return CType(Me(Me.tableWEB_ADDRESS.AGG_SOFT_AWCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AGG_SOFT_AWC' nella tabella 'WEB_ADDRESS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWEB_ADDRESS.AGG_SOFT_AWCColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
