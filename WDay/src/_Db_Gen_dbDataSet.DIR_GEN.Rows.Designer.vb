Option Strict Off
Option Explicit On

Partial Public Class _Db_Gen_dbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DIR_GENRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Every accessor indexes the row through this table field, so it must refer to the owning
        ''' DIR_GEN table before any property is used. If it is Nothing, each accessor fails with
        ''' NullReferenceException, which the Catch blocks do not wrap.
        ''' </summary>
        Private tableDIR_GEN As DIR_GENDataTable
        
        ''' <summary>
        ''' Each property below follows the same pattern. The getter casts the raw column value and
        ''' turns a DBNull failure into StrongTypingException, and the setter writes straight to the
        ''' column. The DebuggerNonUserCode attribute makes the debugger step over these accessors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PREFIX() As Decimal
            Get
                ' Only InvalidCastException is wrapped. Other failures from the indexer pass
                ' through unchanged and are not reported as DBNull; reading a deleted row, for
                ' example, raises DeletedRowInaccessibleException.
                Try 
                    ' A DBNull stored in the column cannot be converted to Decimal, so CType
                    ' throws InvalidCastException here, and that is the only path into the Catch
                    ' below. A zero stored in the column reads back as 0 and is not treated as
                    ' missing.
                    Return CType(Me(Me.tableDIR_GEN.PREFIXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The Italian message says the PREFIX value is DBNull, and the original
                    ' InvalidCastException is kept as the inner exception. This exception is the
                    ' only signal the getter gives, so a caller that may meet an empty column
                    ' should test it with the row's IsNull method before reading.
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PREFIX' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                ' The setter takes a Decimal, so it can never store DBNull, and passing Nothing
                ' from Visual Basic stores 0. To clear the column, assign DBNull.Value through the
                ' row indexer instead.
                Me(Me.tableDIR_GEN.PREFIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UNIT() As Decimal
            Get
                Try 
                    ' As with PREFIX, only a DBNull makes this cast fail, and 0 reads back as an
                    ' ordinary value.
                    Return CType(Me(Me.tableDIR_GEN.UNITColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UNIT' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                ' As with PREFIX, a Decimal cannot carry DBNull, so this setter always stores a
                ' number. Clearing UNIT requires writing DBNull.Value through the indexer.
                Me(Me.tableDIR_GEN.UNITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OPER() As String
            Get
                Try 
                    ' For string columns an empty string is a stored value and is returned as it
                    ' is; only DBNull makes the cast throw. Code that treats "" and DBNull alike
                    ' has to check for both.
                    Return CType(Me(Me.tableDIR_GEN.OPERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OPER' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                ' The string is written unchanged, with no trimming, length check or format check
                ' in the row. Any limit comes only from the column's own settings, such as
                ' MaxLength, which rejects a longer value with an exception.
                Me(Me.tableDIR_GEN.OPERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property M_F() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.M_FColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'M_F' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.M_FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CAP_RES() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.CAP_RESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CAP_RES' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                ' Because the postal code is held as a String, a value such as 00100 keeps its
                ' leading zeros, and reading it back gives the same five characters.
                Me(Me.tableDIR_GEN.CAP_RESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PROV_RES_SIG() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.PROV_RES_SIGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PROV_RES_SIG' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.PROV_RES_SIGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REG_RES_SIG() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.REG_RES_SIGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'REG_RES_SIG' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.REG_RES_SIGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COUNTRY_RES() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.COUNTRY_RESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'COUNTRY_RES' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.COUNTRY_RESColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The CAP_RTX, PROV_RTX_SIG, REG_RTX_SIG and COUNTRY_RTX columns form four groups with the
        ''' suffixes NAZ, ITA or IT, WD and AWC. Each setter writes only its own column, so updating
        ''' one group never changes another, and the RES columns stay separate from all four.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CAP_RTX_NAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.CAP_RTX_NAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CAP_RTX_NAZ' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.CAP_RTX_NAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PROV_RTX_SIG_NAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.PROV_RTX_SIG_NAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PROV_RTX_SIG_NAZ' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.PROV_RTX_SIG_NAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REG_RTX_SIG_NAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.REG_RTX_SIG_NAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'REG_RTX_SIG_NAZ' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.REG_RTX_SIG_NAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COUNTRY_RTX_NAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.COUNTRY_RTX_NAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'COUNTRY_RTX_NAZ' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.COUNTRY_RTX_NAZColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' In this group the postal-code column ends in ITA, while the province, region and country
        ''' columns end in IT. Code that picks these columns by name or builds names from a suffix
        ''' must use each spelling as it stands.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CAP_RTX_ITA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.CAP_RTX_ITAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CAP_RTX_ITA' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.CAP_RTX_ITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PROV_RTX_SIG_IT() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.PROV_RTX_SIG_ITColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PROV_RTX_SIG_IT' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.PROV_RTX_SIG_ITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REG_RTX_SIG_IT() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.REG_RTX_SIG_ITColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'REG_RTX_SIG_IT' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.REG_RTX_SIG_ITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COUNTRY_RTX_IT() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.COUNTRY_RTX_ITColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'COUNTRY_RTX_IT' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.COUNTRY_RTX_ITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CAP_RTX_WD() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.CAP_RTX_WDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CAP_RTX_WD' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.CAP_RTX_WDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PROV_RTX_SIG_WD() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.PROV_RTX_SIG_WDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PROV_RTX_SIG_WD' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.PROV_RTX_SIG_WDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REG_RTX_SIG_WD() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.REG_RTX_SIG_WDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'REG_RTX_SIG_WD' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.REG_RTX_SIG_WDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COUNTRY_RTX_WD() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.COUNTRY_RTX_WDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'COUNTRY_RTX_WD' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.COUNTRY_RTX_WDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CAP_RTX_AWC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.CAP_RTX_AWCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CAP_RTX_AWC' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.CAP_RTX_AWCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PROV_RTX_SIG_AWC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.PROV_RTX_SIG_AWCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PROV_RTX_SIG_AWC' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.PROV_RTX_SIG_AWCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REG_RTX_SIG_AWC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.REG_RTX_SIG_AWCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'REG_RTX_SIG_AWC' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.REG_RTX_SIG_AWCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COUNTRY_RTX_AWC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.COUNTRY_RTX_AWCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'COUNTRY_RTX_AWC' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.COUNTRY_RTX_AWCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ITA_ESTERO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.ITA_ESTEROColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ITA_ESTERO' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.ITA_ESTEROColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The ABIL_ columns are typed String, not Boolean, so the row accepts any text and any
        ''' test of them is a string comparison. A DBNull in any of them still throws on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ABIL_NAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.ABIL_NAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ABIL_NAZ' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.ABIL_NAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ABIL_ITA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.ABIL_ITAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ABIL_ITA' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.ABIL_ITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ABIL_WD() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.ABIL_WDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ABIL_WD' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.ABIL_WDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ABIL_AWC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.ABIL_AWCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ABIL_AWC' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.ABIL_AWCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ABIL_SOSPESA is read and written on its own. Nothing in the row ties its value to
        ''' ABIL_NAZ, ABIL_ITA, ABIL_WD or ABIL_AWC, so keeping them consistent is up to the code
        ''' that sets them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ABIL_SOSPESA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.ABIL_SOSPESAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ABIL_SOSPESA' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.ABIL_SOSPESAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AT_NOAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.AT_NOATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AT_NOAT' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.AT_NOATColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' E_MAIL_1 and E_MAIL_2 are independent columns. The row checks neither the address format
        ''' nor whether the two values differ.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property E_MAIL_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.E_MAIL_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'E_MAIL_1' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.E_MAIL_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property E_MAIL_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.E_MAIL_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'E_MAIL_2' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.E_MAIL_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STAZ_ONOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.STAZ_ONORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'STAZ_ONOR' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.STAZ_ONORColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PRIMI_20_NAZ is held as a String, so any value it carries is compared as text, not as a
        ''' number; "9" sorts after "10" under an ordinal string comparison.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRIMI_20_NAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIR_GEN.PRIMI_20_NAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRIMI_20_NAZ' nella tabella 'DIR_GEN' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIR_GEN.PRIMI_20_NAZColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
