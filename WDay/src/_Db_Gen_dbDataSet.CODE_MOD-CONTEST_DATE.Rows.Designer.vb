Partial Public Class _Db_Gen_dbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CODE_MODRow
        Inherits Global.System.Data.DataRow
        
        Private tableCODE_MOD As CODE_MODDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCODE_DESCNull() As Boolean
            Return Me.IsNull(Me.tableCODE_MOD.CODE_DESCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCODE_DESCNull()
            Me(Me.tableCODE_MOD.CODE_DESCColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CONTEST_DATERow
        Inherits Global.System.Data.DataRow
        
        Private tableCONTEST_DATE As CONTEST_DATEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCONTEST_DATE = CType(Me.Table,CONTEST_DATEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAT_COD_IN_NAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTEST_DATE.DAT_COD_IN_NAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DAT_COD_IN_NAZ' nella tabella 'CONTEST_DATE' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTEST_DATE.DAT_COD_IN_NAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAT_COD_OUT_NAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTEST_DATE.DAT_COD_OUT_NAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DAT_COD_OUT_NAZ' nella tabella 'CONTEST_DATE' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTEST_DATE.DAT_COD_OUT_NAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIM_COD_IN_NAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTEST_DATE.TIM_COD_IN_NAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TIM_COD_IN_NAZ' nella tabella 'CONTEST_DATE' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTEST_DATE.TIM_COD_IN_NAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIM_COD_OUT_NAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTEST_DATE.TIM_COD_OUT_NAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TIM_COD_OUT_NAZ' nella tabella 'CONTEST_DATE' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTEST_DATE.TIM_COD_OUT_NAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAT_COD_IN_ITA() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTEST_DATE.DAT_COD_IN_ITAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DAT_COD_IN_ITA' nella tabella 'CONTEST_DATE' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTEST_DATE.DAT_COD_IN_ITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAT_COD_OUT_ITA() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTEST_DATE.DAT_COD_OUT_ITAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DAT_COD_OUT_ITA' nella tabella 'CONTEST_DATE' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTEST_DATE.DAT_COD_OUT_ITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIM_COD_IN_ITA() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTEST_DATE.TIM_COD_IN_ITAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TIM_COD_IN_ITA' nella tabella 'CONTEST_DATE' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTEST_DATE.TIM_COD_IN_ITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIM_COD_OUT_ITA() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTEST_DATE.TIM_COD_OUT_ITAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TIM_COD_OUT_ITA' nella tabella 'CONTEST_DATE' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTEST_DATE.TIM_COD_OUT_ITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAT_COD_IN_WD() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTEST_DATE.DAT_COD_IN_WDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DAT_COD_IN_WD' nella tabella 'CONTEST_DATE' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTEST_DATE.DAT_COD_IN_WDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAT_COD_OUT_WD() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTEST_DATE.DAT_COD_OUT_WDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DAT_COD_OUT_WD' nella tabella 'CONTEST_DATE' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTEST_DATE.DAT_COD_OUT_WDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIM_COD_IN_WD() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTEST_DATE.TIM_COD_IN_WDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TIM_COD_IN_WD' nella tabella 'CONTEST_DATE' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTEST_DATE.TIM_COD_IN_WDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIM_COD_OUT_WD() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTEST_DATE.TIM_COD_OUT_WDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TIM_COD_OUT_WD' nella tabella 'CONTEST_DATE' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTEST_DATE.TIM_COD_OUT_WDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAT_COD_IN_AWC_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTEST_DATE.DAT_COD_IN_AWC_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DAT_COD_IN_AWC_1' nella tabella 'CONTEST_DATE' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTEST_DATE.DAT_COD_IN_AWC_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIM_COD_IN_AWC_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTEST_DATE.TIM_COD_IN_AWC_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TIM_COD_IN_AWC_1' nella tabella 'CONTEST_DATE' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTEST_DATE.TIM_COD_IN_AWC_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAT_COD_OUT_AWC_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTEST_DATE.DAT_COD_OUT_AWC_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DAT_COD_OUT_AWC_1' nella tabella 'CONTEST_DATE' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTEST_DATE.DAT_COD_OUT_AWC_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIM_COD_OUT_AWC_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTEST_DATE.TIM_COD_OUT_AWC_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TIM_COD_OUT_AWC_1' nella tabella 'CONTEST_DATE' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTEST_DATE.TIM_COD_OUT_AWC_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAT_COD_IN_AWC_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTEST_DATE.DAT_COD_IN_AWC_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DAT_COD_IN_AWC_2' nella tabella 'CONTEST_DATE' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTEST_DATE.DAT_COD_IN_AWC_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIM_COD_IN_AWC_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTEST_DATE.TIM_COD_IN_AWC_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TIM_COD_IN_AWC_2' nella tabella 'CONTEST_DATE' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTEST_DATE.TIM_COD_IN_AWC_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAT_COD_OUT_AWC_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTEST_DATE.DAT_COD_OUT_AWC_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DAT_COD_OUT_AWC_2' nella tabella 'CONTEST_DATE' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTEST_DATE.DAT_COD_OUT_AWC_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIM_COD_OUT_AWC_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTEST_DATE.TIM_COD_OUT_AWC_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TIM_COD_OUT_AWC_2' nella tabella 'CONTEST_DATE' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTEST_DATE.TIM_COD_OUT_AWC_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YEAR_DATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTEST_DATE.YEAR_DATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'YEAR_DATE' nella tabella 'CONTEST_DATE' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTEST_DATE.YEAR_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIME_GMT_ILT_N() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTEST_DATE.TIME_GMT_ILT_NColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TIME_GMT_ILT_N' nella tabella 'CONTEST_DATE' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTEST_DATE.TIME_GMT_ILT_NColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIME_GMT_ILT_I() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTEST_DATE.TIME_GMT_ILT_IColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TIME_GMT_ILT_I' nella tabella 'CONTEST_DATE' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTEST_DATE.TIME_GMT_ILT_IColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIME_GMT_ILT_W() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTEST_DATE.TIME_GMT_ILT_WColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TIME_GMT_ILT_W' nella tabella 'CONTEST_DATE' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTEST_DATE.TIME_GMT_ILT_WColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIME_GMT_ILT_A() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTEST_DATE.TIME_GMT_ILT_AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TIME_GMT_ILT_A' nella tabella 'CONTEST_DATE' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTEST_DATE.TIME_GMT_ILT_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDAT_COD_IN_NAZNull() As Boolean
            Return Me.IsNull(Me.tableCONTEST_DATE.DAT_COD_IN_NAZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDAT_COD_IN_NAZNull()
            Me(Me.tableCONTEST_DATE.DAT_COD_IN_NAZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDAT_COD_OUT_NAZNull() As Boolean
            Return Me.IsNull(Me.tableCONTEST_DATE.DAT_COD_OUT_NAZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDAT_COD_OUT_NAZNull()
            Me(Me.tableCONTEST_DATE.DAT_COD_OUT_NAZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTIM_COD_IN_NAZNull() As Boolean
            Return Me.IsNull(Me.tableCONTEST_DATE.TIM_COD_IN_NAZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTIM_COD_IN_NAZNull()
            Me(Me.tableCONTEST_DATE.TIM_COD_IN_NAZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTIM_COD_OUT_NAZNull() As Boolean
            Return Me.IsNull(Me.tableCONTEST_DATE.TIM_COD_OUT_NAZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTIM_COD_OUT_NAZNull()
            Me(Me.tableCONTEST_DATE.TIM_COD_OUT_NAZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDAT_COD_IN_ITANull() As Boolean
            Return Me.IsNull(Me.tableCONTEST_DATE.DAT_COD_IN_ITAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDAT_COD_IN_ITANull()
            Me(Me.tableCONTEST_DATE.DAT_COD_IN_ITAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDAT_COD_OUT_ITANull() As Boolean
            Return Me.IsNull(Me.tableCONTEST_DATE.DAT_COD_OUT_ITAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDAT_COD_OUT_ITANull()
            Me(Me.tableCONTEST_DATE.DAT_COD_OUT_ITAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTIM_COD_IN_ITANull() As Boolean
            Return Me.IsNull(Me.tableCONTEST_DATE.TIM_COD_IN_ITAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTIM_COD_IN_ITANull()
            Me(Me.tableCONTEST_DATE.TIM_COD_IN_ITAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTIM_COD_OUT_ITANull() As Boolean
            Return Me.IsNull(Me.tableCONTEST_DATE.TIM_COD_OUT_ITAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTIM_COD_OUT_ITANull()
            Me(Me.tableCONTEST_DATE.TIM_COD_OUT_ITAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDAT_COD_IN_WDNull() As Boolean
            Return Me.IsNull(Me.tableCONTEST_DATE.DAT_COD_IN_WDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDAT_COD_IN_WDNull()
            Me(Me.tableCONTEST_DATE.DAT_COD_IN_WDColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
