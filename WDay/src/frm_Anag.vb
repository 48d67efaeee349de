' Declares part of a Windows Forms form: the controls it wires for events, two SQL Server Compact
' connections to separate database files in the application's data directory, and form-level state
' such as SQL text arrays, command, adapter and dataset holders, string buffers and tooltips. The
' constructor only calls InitializeComponent.
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports System.Data.SqlServerCe

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_Anag
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btn_Find_M As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lbl_Call_M2 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cmb_Zon As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_Desc_Con As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents cmb_Zon_I As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_Desc_Con_I As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents cmb_Zon_U As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_Desc_Con_U As System.Windows.Forms.Label
    Friend WithEvents lbl_Sig_Con As System.Windows.Forms.Label
    Friend WithEvents lbl_Sig_Con_I As System.Windows.Forms.Label
    Friend WithEvents lbl_Sig_Con_U As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btn_Abil As System.Windows.Forms.Button

    ''' <summary>
    ''' Both connections are built when the field is initialized but are not opened here; the
    ''' provider resolves |DataDirectory| at run time.
    ''' </summary>
    Dim con_W As New SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Wd.db.sdf;Password=YOUR_DB_PASSWORD")
    Dim con_D As New SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Db_Gen.db.sdf;Password=YOUR_DB_PASSWORD")

    Dim X_Whidt, X_Heigt As Integer
    Dim X_Esci As Boolean
    Dim X_Pos_X, X_Pos_Y As Integer
    Dim X_Form_Pos_X, X_Form_Pos_Y As Integer
    Dim X_Pos_Form_X, X_Pos_Form_Y As Integer
    Dim X_Form_Num As Integer = 4
    ''' <summary>
    ''' VB array bounds are upper indices, so sSQL(19) holds 20 strings, indices 0 to 19.
    ''' </summary>
    Dim sSQL(19) As String
    Dim cmd As SqlCeCommand
    Dim myDA As SqlCeDataAdapter
    Dim myDataSet As DataSet
    Dim X_Last_chr As String = ""
    ''' <summary>
    ''' Each of these string arrays has 31 elements, indices 0 to 30, and the integer arrays on the
    ''' next line have 6 each.
    ''' </summary>
    Dim X_Insert_S(30), X_Update_S(30), X_Old_S(30) As String
    Dim X_Insert_N(5), X_Update_N(5) As Integer

    Dim X_Call_Cerc, X_Prov_Cer, X_Reg_Cer As String
    Dim X_Nome As String = ""
    ''' <summary>
    ''' Five elements, indices 0 to 4.
    ''' </summary>
    Dim X_Abil(4) As String

    Dim X_Pref_C As Integer
    Dim X_Control_Ema As Boolean
    Dim X_St_Mod_Cer As String = ""
    Dim X_Lbl_Call As String
    Dim X_Mod_New As Boolean = False


    Dim toolTip1 As New System.Windows.Forms.ToolTip()

    Dim toolTip2 As New System.Windows.Forms.ToolTip()

    Dim toolTip3 As New System.Windows.Forms.ToolTip()

    Dim toolTip4 As New System.Windows.Forms.ToolTip()

    Dim toolTip5 As New System.Windows.Forms.ToolTip()

    ''' <summary>
    ''' Field initializers, including both connections and the tooltips, run before
    ''' InitializeComponent is called.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
