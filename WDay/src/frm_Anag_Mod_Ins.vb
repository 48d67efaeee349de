' Declares a Windows Forms form that holds its designer controls together with the state its other
' code shares: two SQL Server Compact connections, command, adapter and dataset slots, fixed-size
' string and integer arrays, and ten ToolTip objects. The constructor builds the controls, and the
' Dispose override releases the designer container before the base form tears down. Every field
' here is instance state, so each open form keeps its own connections and arrays.
Imports System.Data.SqlServerCe
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_Anag_Mod_Ins
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes MyBase.Dispose run even if disposing the container throws, so the
        ' form's window handle is still released. When disposing is False (finalizer path), the
        ' managed container is deliberately left alone.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers declared with Handles bind to these fields; assigning a new
    ''' control to one of them moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents tim_Ritar As System.Windows.Forms.Timer
    Friend WithEvents lbl_Sig_Con As System.Windows.Forms.Label
    Friend WithEvents lbl_Contin As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cmb_Zon As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_Desc_Con As System.Windows.Forms.Label
    Friend WithEvents btn_Find_M As System.Windows.Forms.Button
    Friend WithEvents lbl_Call As System.Windows.Forms.Label
    Friend WithEvents lbl_Call_M2 As System.Windows.Forms.Label
    Friend WithEvents lbl_Coun_Rtx_I As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lbl_Anno As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btn_oper_I As System.Windows.Forms.Button
    Friend WithEvents lbl_Coun_Res_I As System.Windows.Forms.Label
    Friend WithEvents btn_Clear_I As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbl_At_I As System.Windows.Forms.Label
    Friend WithEvents lbl_Onor As System.Windows.Forms.Label
    Friend WithEvents lbl_As As System.Windows.Forms.Label
    Friend WithEvents lbl_Awc As System.Windows.Forms.Label
    Friend WithEvents lbl_Wd As System.Windows.Forms.Label
    Friend WithEvents lbl_Ita As System.Windows.Forms.Label
    Friend WithEvents lbl_Naz As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents lbl_Reg_Rt_I As System.Windows.Forms.Label
    Friend WithEvents lbl_Reg_Re_I As System.Windows.Forms.Label
    Friend WithEvents btn_Usit_02 As System.Windows.Forms.Button
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents lbl_Abi As System.Windows.Forms.Label
    Friend WithEvents lbl_Cr As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txt_Ita_Est_I As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents txt_Cap_Rt_I As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Conf_E As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txt_Ema_2_I As System.Windows.Forms.TextBox
    Friend WithEvents txt_Ema_1_I As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents cmb_Pvre As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents txt_Cap_Re_I As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Call_I As System.Windows.Forms.Label
    Friend WithEvents txt_Gen_I As System.Windows.Forms.TextBox
    Friend WithEvents txt_Oper_I As System.Windows.Forms.TextBox
    Friend WithEvents txt_Club_I As System.Windows.Forms.TextBox
    Friend WithEvents txt_Uni_I As System.Windows.Forms.TextBox
    Friend WithEvents txt_Pref_I As System.Windows.Forms.TextBox
    Friend WithEvents cmb_Pvrt As System.Windows.Forms.ComboBox
    Friend WithEvents btn_Salv_02 As System.Windows.Forms.Button
    Friend WithEvents lbl_Avvi_I As System.Windows.Forms.Label
    Friend WithEvents lbl_Ins_Mod As System.Windows.Forms.Label
    Friend WithEvents cmb_Country_I As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents btn_Abil As System.Windows.Forms.Button
    Friend WithEvents btn_Delet As System.Windows.Forms.Button
    Friend WithEvents lbl_Op As System.Windows.Forms.Label
    Friend WithEvents lbl_Tit_Na As System.Windows.Forms.Label
    Friend WithEvents lbl_Anz As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmb_Itu As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_Anni As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_Pn As System.Windows.Forms.Label
    Friend WithEvents lbl_Pa As System.Windows.Forms.Label
    Friend WithEvents lbl_Pw As System.Windows.Forms.Label
    Friend WithEvents lbl_Pi As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lbl_Id As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Chb_Abil As System.Windows.Forms.CheckBox
    Friend WithEvents Label13 As System.Windows.Forms.Label

#Region "----------------------------------------------------Dichiarazioni----------------------------------------------------"

    ''' <summary>
    ''' Both connections are created with the form but not opened here. |DataDirectory| is resolved
    ''' at open time from the application's data directory setting, and each database file needs its
    ''' own connection, so a command must be bound to the one matching its tables.
    ''' </summary>
    Dim con_W As New SqlCeConnection("Data Source=|DataDirectory|\Wd.db.sdf;Password=<password>")
    Dim con_D As New SqlCeConnection("Data Source=|DataDirectory|\Db_Gen.db.sdf;Password=<password>")

    ''' <summary>
    ''' Starts False for every new instance.
    ''' </summary>
    Dim X_Esci As Boolean = False
    Dim X_Form_Num As Integer = 5

    ''' <summary>
    ''' Unlike X_Nome below, these integers default to 0 until assigned.
    ''' </summary>
    Dim X_Pos_Form_X As Integer            'Posizione X  Del Form
    Dim X_Pos_Form_Y As Integer            'Posizione Y  Del Form

    Dim X_Form_Pos_X As Integer
    Dim X_Form_Pos_Y As Integer

    'Query
    Dim cmd As SqlCeCommand
    Dim myDA As SqlCeDataAdapter
    Dim myDataSet As DataSet
    ''' <summary>
    ''' In VB the number in the declaration is the upper bound, so 21 - 1 gives indices 0 to 20,
    ''' that is 21 query strings; using index 21 throws IndexOutOfRangeException.
    ''' </summary>
    Dim sSQL(21 - 1) As String

    'Variabili Nominativo Visualizzato
    Dim X_Call_Cerc As String
    Dim X_Prov_Cer As String
    Dim X_Reg_Cer As String
    ''' <summary>
    ''' Initialised to an empty string, while X_Call_Cerc, X_Prov_Cer and X_Reg_Cer start as Nothing
    ''' until assigned.
    ''' </summary>
    Dim X_Nome As String = ""
    ''' <summary>
    ''' Five slots, indices 0 to 4.
    ''' </summary>
    Dim X_Abil(5 - 1) As String
    Dim X_Pref_C As Integer

    Dim X_Last_chr As String = ""

    ''' <summary>
    ''' The insert arrays hold 31 strings (0 to 30) and 6 integers (0 to 5); the update arrays below
    ''' use the same sizes.
    ''' </summary>
    Dim X_Insert_S(31 - 1) As String
    Dim X_Insert_N(6 - 1) As Integer
    Dim X_Update_S(31 - 1) As String
    Dim X_Update_N(6 - 1) As Integer

    ''' <summary>
    ''' Thirty-six slots, indices 0 to 35, sized separately from the insert and update arrays.
    ''' </summary>
    Dim X_Old_S(36 - 1) As String

    Dim X_St_Cer As String

    ''' <summary>
    ''' These flags default to False; the last two are also set to False explicitly.
    ''' </summary>
    Dim X_Control_Ema As Boolean
    Dim X_Delet As Boolean
    Dim X_Id_Dir As Integer
    Dim X_Call_Trov As Boolean = False
    Dim X_Riprist As Boolean = False

    ''' <summary>
    ''' These ten ToolTip objects are created when the form is constructed and are not added to the
    ''' components container, so the Dispose override above does not reach them through components.
    ''' </summary>
    Dim toolTip0 As New System.Windows.Forms.ToolTip
    Dim toolTip1 As New System.Windows.Forms.ToolTip
    Dim toolTip2 As New System.Windows.Forms.ToolTip
    Dim toolTip3 As New System.Windows.Forms.ToolTip
    Dim toolTip4 As New System.Windows.Forms.ToolTip
    Dim toolTip5 As New System.Windows.Forms.ToolTip
    Dim toolTip6 As New System.Windows.Forms.ToolTip
    Dim toolTip7 As New System.Windows.Forms.ToolTip
    Dim toolTip8 As New System.Windows.Forms.ToolTip
    Dim toolTip9 As New System.Windows.Forms.ToolTip

#End Region

    ''' <summary>
    ''' VB runs the field initializers above (connections, tooltips, default strings) after the base
    ''' Form constructor and before this body, so they already exist when InitializeComponent runs.
    ''' The WithEvents controls stay Nothing until InitializeComponent assigns them, so it must run
    ''' before any code touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
