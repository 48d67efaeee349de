Option Strict Off
Option Explicit On

Partial Public Class _Db_Gen_dbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GENERAL_OPTIONRow
        Inherits Global.System.Data.DataRow
        
        Private tableGENERAL_OPTION As GENERAL_OPTIONDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATA_IN_NAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableGENERAL_OPTION.DATA_IN_NAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DATA_IN_NAZ' nella tabella 'GENERAL_OPTION' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGENERAL_OPTION.DATA_IN_NAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATA_OUT_NAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableGENERAL_OPTION.DATA_OUT_NAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DATA_OUT_NAZ' nella tabella 'GENERAL_OPTION' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGENERAL_OPTION.DATA_OUT_NAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIME_IN_NAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableGENERAL_OPTION.TIME_IN_NAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TIME_IN_NAZ' nella tabella 'GENERAL_OPTION' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGENERAL_OPTION.TIME_IN_NAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIME_OUT_NAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableGENERAL_OPTION.TIME_OUT_NAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TIME_OUT_NAZ' nella tabella 'GENERAL_OPTION' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGENERAL_OPTION.TIME_OUT_NAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATA_IN_ITA() As String
            Get
                Try 
                    Return CType(Me(Me.tableGENERAL_OPTION.DATA_IN_ITAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DATA_IN_ITA' nella tabella 'GENERAL_OPTION' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGENERAL_OPTION.DATA_IN_ITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATA_OUT_ITA() As String
            Get
                Try 
                    Return CType(Me(Me.tableGENERAL_OPTION.DATA_OUT_ITAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DATA_OUT_ITA' nella tabella 'GENERAL_OPTION' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGENERAL_OPTION.DATA_OUT_ITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIME_IN_ITA() As String
            Get
                Try 
                    Return CType(Me(Me.tableGENERAL_OPTION.TIME_IN_ITAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TIME_IN_ITA' nella tabella 'GENERAL_OPTION' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGENERAL_OPTION.TIME_IN_ITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIME_OUT_ITA() As String
            Get
                Try 
                    Return CType(Me(Me.tableGENERAL_OPTION.TIME_OUT_ITAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TIME_OUT_ITA' nella tabella 'GENERAL_OPTION' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGENERAL_OPTION.TIME_OUT_ITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAT_COD_IN_NAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableGENERAL_OPTION.DAT_COD_IN_NAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DAT_COD_IN_NAZ' nella tabella 'GENERAL_OPTION' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableGENERAL_OPTION.DAT_COD_IN_NAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAT_COD_OUT_NAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableGENERAL_OPTION.DAT_COD_OUT_NAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DAT_COD_OUT_NAZ' nella tabella 'GENERAL_OPTION' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGENERAL_OPTION.DAT_COD_OUT_NAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAT_COD_IN_ITA() As String
            Get
                Try 
                    Return CType(Me(Me.tableGENERAL_OPTION.DAT_COD_IN_ITAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DAT_COD_IN_ITA' nella tabella 'GENERAL_OPTION' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableGENERAL_OPTION.DAT_COD_IN_ITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAT_COD_OUT_ITA() As String
            Get
                Try 
                    Return CType(Me(Me.tableGENERAL_OPTION.DAT_COD_OUT_ITAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DAT_COD_OUT_ITA' nella tabella 'GENERAL_OPTION' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGENERAL_OPTION.DAT_COD_OUT_ITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIM_COD_IN_NAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableGENERAL_OPTION.TIM_COD_IN_NAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TIM_COD_IN_NAZ' nella tabella 'GENERAL_OPTION' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableGENERAL_OPTION.TIM_COD_IN_NAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIM_COD_OUT_NAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableGENERAL_OPTION.TIM_COD_OUT_NAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TIM_COD_OUT_NAZ' nella tabella 'GENERAL_OPTION' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGENERAL_OPTION.TIM_COD_OUT_NAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIM_COD_IN_ITA() As String
            Get
                Try 
                    Return CType(Me(Me.tableGENERAL_OPTION.TIM_COD_IN_ITAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TIM_COD_IN_ITA' nella tabella 'GENERAL_OPTION' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableGENERAL_OPTION.TIM_COD_IN_ITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIM_COD_OUT_ITA() As String
            Get
                Try 
                    Return CType(Me(Me.tableGENERAL_OPTION.TIM_COD_OUT_ITAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TIM_COD_OUT_ITA' nella tabella 'GENERAL_OPTION' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGENERAL_OPTION.TIM_COD_OUT_ITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COLOR_FORM_ITA() As String
            Get
                Try 
                    Return CType(Me(Me.tableGENERAL_OPTION.COLOR_FORM_ITAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'COLOR_FORM_ITA' nella tabella 'GENERAL_OPTION' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableGENERAL_OPTION.COLOR_FORM_ITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COLOR_FORM_NAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableGENERAL_OPTION.COLOR_FORM_NAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'COLOR_FORM_NAZ' nella tabella 'GENERAL_OPTION' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableGENERAL_OPTION.COLOR_FORM_NAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MULTI_LOG_NAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableGENERAL_OPTION.MULTI_LOG_NAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MULTI_LOG_NAZ' nella tabella 'GENERAL_OPTION' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGENERAL_OPTION.MULTI_LOG_NAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MULTI_LOG_ITA() As String
            Get
                Try 
                    Return CType(Me(Me.tableGENERAL_OPTION.MULTI_LOG_ITAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MULTI_LOG_ITA' nella tabella 'GENERAL_OPTION' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGENERAL_OPTION.MULTI_LOG_ITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MULTI_LOG_WD() As String
            Get
                Try 
                    Return CType(Me(Me.tableGENERAL_OPTION.MULTI_LOG_WDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MULTI_LOG_WD' nella tabella 'GENERAL_OPTION' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGENERAL_OPTION.MULTI_LOG_WDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MULTI_LOG_WRM() As String
            Get
                Try 
                    Return CType(Me(Me.tableGENERAL_OPTION.MULTI_LOG_WRMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MULTI_LOG_WRM' nella tabella 'GENERAL_OPTION' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableGENERAL_OPTION.MULTI_LOG_WRMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDATA_IN_NAZNull() As Boolean
            Return Me.IsNull(Me.tableGENERAL_OPTION.DATA_IN_NAZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDATA_IN_NAZNull()
            Me(Me.tableGENERAL_OPTION.DATA_IN_NAZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDATA_OUT_NAZNull() As Boolean
            Return Me.IsNull(Me.tableGENERAL_OPTION.DATA_OUT_NAZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDATA_OUT_NAZNull()
            Me(Me.tableGENERAL_OPTION.DATA_OUT_NAZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTIME_IN_NAZNull() As Boolean
            Return Me.IsNull(Me.tableGENERAL_OPTION.TIME_IN_NAZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTIME_IN_NAZNull()
            Me(Me.tableGENERAL_OPTION.TIME_IN_NAZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTIME_OUT_NAZNull() As Boolean
            Return Me.IsNull(Me.tableGENERAL_OPTION.TIME_OUT_NAZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTIME_OUT_NAZNull()
            Me(Me.tableGENERAL_OPTION.TIME_OUT_NAZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDATA_IN_ITANull() As Boolean
            Return Me.IsNull(Me.tableGENERAL_OPTION.DATA_IN_ITAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDATA_IN_ITANull()
            Me(Me.tableGENERAL_OPTION.DATA_IN_ITAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDATA_OUT_ITANull() As Boolean
            Return Me.IsNull(Me.tableGENERAL_OPTION.DATA_OUT_ITAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDATA_OUT_ITANull()
            Me(Me.tableGENERAL_OPTION.DATA_OUT_ITAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTIME_IN_ITANull() As Boolean
            Return Me.IsNull(Me.tableGENERAL_OPTION.TIME_IN_ITAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTIME_IN_ITANull()
            Me(Me.tableGENERAL_OPTION.TIME_IN_ITAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTIME_OUT_ITANull() As Boolean
            Return Me.IsNull(Me.tableGENERAL_OPTION.TIME_OUT_ITAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTIME_OUT_ITANull()
            Me(Me.tableGENERAL_OPTION.TIME_OUT_ITAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDAT_COD_IN_NAZNull() As Boolean
            Return Me.IsNull(Me.tableGENERAL_OPTION.DAT_COD_IN_NAZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDAT_COD_IN_NAZNull()
            Me(Me.tableGENERAL_OPTION.DAT_COD_IN_NAZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDAT_COD_OUT_NAZNull() As Boolean
            Return Me.IsNull(Me.tableGENERAL_OPTION.DAT_COD_OUT_NAZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDAT_COD_OUT_NAZNull()
            Me(Me.tableGENERAL_OPTION.DAT_COD_OUT_NAZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDAT_COD_IN_ITANull() As Boolean
            Return Me.IsNull(Me.tableGENERAL_OPTION.DAT_COD_IN_ITAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDAT_COD_IN_ITANull()
            Me(Me.tableGENERAL_OPTION.DAT_COD_IN_ITAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDAT_COD_OUT_ITANull() As Boolean
            Return Me.IsNull(Me.tableGENERAL_OPTION.DAT_COD_OUT_ITAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDAT_COD_OUT_ITANull()
            Me(Me.tableGENERAL_OPTION.DAT_COD_OUT_ITAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTIM_COD_IN_NAZNull() As Boolean
            Return Me.IsNull(Me.tableGENERAL_OPTION.TIM_COD_IN_NAZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTIM_COD_IN_NAZNull()
            Me(Me.tableGENERAL_OPTION.TIM_COD_IN_NAZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTIM_COD_OUT_NAZNull() As Boolean
            Return Me.IsNull(Me.tableGENERAL_OPTION.TIM_COD_OUT_NAZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTIM_COD_OUT_NAZNull()
            Me(Me.tableGENERAL_OPTION.TIM_COD_OUT_NAZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTIM_COD_IN_ITANull() As Boolean
            Return Me.IsNull(Me.tableGENERAL_OPTION.TIM_COD_IN_ITAColumn)
        End Function
        
    End Class
    
End Class
