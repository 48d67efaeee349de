Option Strict Off
Option Explicit On

Partial Public Class _Wd_dbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OPTION_PROGRow
        Inherits Global.System.Data.DataRow
        
        Private tableOPTION_PROG As OPTION_PROGDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COLOR_FORM_START() As String
            Get
                Try 
                    Return CType(Me(Me.tableOPTION_PROG.COLOR_FORM_STARTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'COLOR_FORM_START' nella tabella 'OPTION_PROG' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableOPTION_PROG.COLOR_FORM_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LANGUAGE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOPTION_PROG.LANGUAGEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LANGUAGE' nella tabella 'OPTION_PROG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOPTION_PROG.LANGUAGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FONT_TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableOPTION_PROG.FONT_TYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FONT_TYPE' nella tabella 'OPTION_PROG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOPTION_PROG.FONT_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FONT_H() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOPTION_PROG.FONT_HColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FONT_H' nella tabella 'OPTION_PROG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOPTION_PROG.FONT_HColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COLOR_FORM() As String
            Get
                Try 
                    Return CType(Me(Me.tableOPTION_PROG.COLOR_FORMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'COLOR_FORM' nella tabella 'OPTION_PROG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOPTION_PROG.COLOR_FORMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MULTI_LOG() As String
            Get
                Try 
                    Return CType(Me(Me.tableOPTION_PROG.MULTI_LOGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MULTI_LOG' nella tabella 'OPTION_PROG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOPTION_PROG.MULTI_LOGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ABIL_SCORCIATOIE() As String
            Get
                Try 
                    Return CType(Me(Me.tableOPTION_PROG.ABIL_SCORCIATOIEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ABIL_SCORCIATOIE' nella tabella 'OPTION_PROG' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableOPTION_PROG.ABIL_SCORCIATOIEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UNIT_SSP() As String
            Get
                Try 
                    Return CType(Me(Me.tableOPTION_PROG.UNIT_SSPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UNIT_SSP' nella tabella 'OPTION_PROG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOPTION_PROG.UNIT_SSPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PER_BACKUP() As String
            Get
                Try 
                    Return CType(Me(Me.tableOPTION_PROG.PER_BACKUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PER_BACKUP' nella tabella 'OPTION_PROG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOPTION_PROG.PER_BACKUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PER_EXPORT() As String
            Get
                Try 
                    Return CType(Me(Me.tableOPTION_PROG.PER_EXPORTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PER_EXPORT' nella tabella 'OPTION_PROG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOPTION_PROG.PER_EXPORTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PER_LOG() As String
            Get
                Try 
                    Return CType(Me(Me.tableOPTION_PROG.PER_LOGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PER_LOG' nella tabella 'OPTION_PROG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOPTION_PROG.PER_LOGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PER_DOW() As String
            Get
                Try 
                    Return CType(Me(Me.tableOPTION_PROG.PER_DOWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PER_DOW' nella tabella 'OPTION_PROG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOPTION_PROG.PER_DOWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FTP_SITE() As String
            Get
                Try 
                    Return CType(Me(Me.tableOPTION_PROG.FTP_SITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FTP_SITE' nella tabella 'OPTION_PROG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOPTION_PROG.FTP_SITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FTP_LOGIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableOPTION_PROG.FTP_LOGINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FTP_LOGIN' nella tabella 'OPTION_PROG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOPTION_PROG.FTP_LOGINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FTP_PWD() As String
            Get
                Try 
                    Return CType(Me(Me.tableOPTION_PROG.FTP_PWDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FTP_PWD' nella tabella 'OPTION_PROG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOPTION_PROG.FTP_PWDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PERC_FTP() As String
            Get
                Try 
                    Return CType(Me(Me.tableOPTION_PROG.PERC_FTPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PERC_FTP' nella tabella 'OPTION_PROG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOPTION_PROG.PERC_FTPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FTP_VAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableOPTION_PROG.FTP_VARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FTP_VAR' nella tabella 'OPTION_PROG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOPTION_PROG.FTP_VARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PREF_PREFIX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOPTION_PROG.PREF_PREFIXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PREF_PREFIX' nella tabella 'OPTION_PROG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOPTION_PROG.PREF_PREFIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PREF_CLUB() As String
            Get
                Try 
                    Return CType(Me(Me.tableOPTION_PROG.PREF_CLUBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PREF_CLUB' nella tabella 'OPTION_PROG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOPTION_PROG.PREF_CLUBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PREF_R() As String
            Get
                Try 
                    Return CType(Me(Me.tableOPTION_PROG.PREF_RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PREF_R' nella tabella 'OPTION_PROG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOPTION_PROG.PREF_RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PREF_S() As String
            Get
                Try 
                    Return CType(Me(Me.tableOPTION_PROG.PREF_SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PREF_S' nella tabella 'OPTION_PROG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOPTION_PROG.PREF_SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PREF_MOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableOPTION_PROG.PREF_MODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PREF_MOD' nella tabella 'OPTION_PROG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOPTION_PROG.PREF_MODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PREF_SOUND() As String
            Get
                Try 
                    Return CType(Me(Me.tableOPTION_PROG.PREF_SOUNDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PREF_SOUND' nella tabella 'OPTION_PROG' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOPTION_PROG.PREF_SOUNDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCOLOR_FORM_STARTNull() As Boolean
            Return Me.IsNull(Me.tableOPTION_PROG.COLOR_FORM_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCOLOR_FORM_STARTNull()
            Me(Me.tableOPTION_PROG.COLOR_FORM_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLANGUAGENull() As Boolean
            Return Me.IsNull(Me.tableOPTION_PROG.LANGUAGEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLANGUAGENull()
            Me(Me.tableOPTION_PROG.LANGUAGEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFONT_TYPENull() As Boolean
            Return Me.IsNull(Me.tableOPTION_PROG.FONT_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFONT_TYPENull()
            Me(Me.tableOPTION_PROG.FONT_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFONT_HNull() As Boolean
            Return Me.IsNull(Me.tableOPTION_PROG.FONT_HColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFONT_HNull()
            Me(Me.tableOPTION_PROG.FONT_HColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCOLOR_FORMNull() As Boolean
            Return Me.IsNull(Me.tableOPTION_PROG.COLOR_FORMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCOLOR_FORMNull()
            Me(Me.tableOPTION_PROG.COLOR_FORMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMULTI_LOGNull() As Boolean
            Return Me.IsNull(Me.tableOPTION_PROG.MULTI_LOGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMULTI_LOGNull()
            Me(Me.tableOPTION_PROG.MULTI_LOGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsABIL_SCORCIATOIENull() As Boolean
            Return Me.IsNull(Me.tableOPTION_PROG.ABIL_SCORCIATOIEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetABIL_SCORCIATOIENull()
            Me(Me.tableOPTION_PROG.ABIL_SCORCIATOIEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUNIT_SSPNull() As Boolean
            Return Me.IsNull(Me.tableOPTION_PROG.UNIT_SSPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUNIT_SSPNull()
            Me(Me.tableOPTION_PROG.UNIT_SSPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPER_BACKUPNull() As Boolean
            Return Me.IsNull(Me.tableOPTION_PROG.PER_BACKUPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPER_BACKUPNull()
            Me(Me.tableOPTION_PROG.PER_BACKUPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPER_EXPORTNull() As Boolean
            Return Me.IsNull(Me.tableOPTION_PROG.PER_EXPORTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPER_EXPORTNull()
            Me(Me.tableOPTION_PROG.PER_EXPORTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPER_LOGNull() As Boolean
            Return Me.IsNull(Me.tableOPTION_PROG.PER_LOGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPER_LOGNull()
            Me(Me.tableOPTION_PROG.PER_LOGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPER_DOWNull() As Boolean
            Return Me.IsNull(Me.tableOPTION_PROG.PER_DOWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPER_DOWNull()
            Me(Me.tableOPTION_PROG.PER_DOWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFTP_SITENull() As Boolean
            Return Me.IsNull(Me.tableOPTION_PROG.FTP_SITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFTP_SITENull()
            Me(Me.tableOPTION_PROG.FTP_SITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFTP_LOGINNull() As Boolean
            Return Me.IsNull(Me.tableOPTION_PROG.FTP_LOGINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFTP_LOGINNull()
            Me(Me.tableOPTION_PROG.FTP_LOGINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFTP_PWDNull() As Boolean
            Return Me.IsNull(Me.tableOPTION_PROG.FTP_PWDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFTP_PWDNull()
            Me(Me.tableOPTION_PROG.FTP_PWDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPERC_FTPNull() As Boolean
            Return Me.IsNull(Me.tableOPTION_PROG.PERC_FTPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPERC_FTPNull()
            Me(Me.tableOPTION_PROG.PERC_FTPColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
