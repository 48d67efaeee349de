' Declares the main log form's controls, its two SQL Server Compact database connections and the
' working fields that the rest of the form's code shares. Dispose releases the designer's
' component container and then the base form. The constructor only builds the controls through
' InitializeComponent. The command, adapter, dataset and array fields are class-level, so one
' instance of each is reused by every member instead of being created per call.
Imports System.Data.SqlServerCe
Imports Ionic.Zip
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_Wd_Log
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally guarantees the base form is disposed even if releasing the component
        ' container throws.
        Try
            ' disposing is False when called from the finalizer, where managed objects must not be
            ' touched, and components stays Nothing if the designer added no non-visual
            ' components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in every case so the form's window handle and child controls are always
            ' released.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in the partial class bind to these controls, and
    ''' reassigning a field moves its handlers to the new instance automatically.
    ''' </summary>
    Friend WithEvents tsm_log3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm_Gest_Abb As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm_Situa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm_Punti As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm_Count As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm_Impost As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm_Uti As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm_Guida As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lbl_Gen As System.Windows.Forms.Label
    Friend WithEvents txt_Club As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Dt As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents tsm_Option As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lbl_Data As System.Windows.Forms.Label
    Friend WithEvents btn_Cambia_Data As System.Windows.Forms.Button
    Friend WithEvents pcb_Lady As System.Windows.Forms.PictureBox
    Friend WithEvents tsm_Gener As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm_Qso As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm_Q_Lady As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm_Q_Hunt As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm_Q_Ann As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel7 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel6 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lbl_Band As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lbl_Prog_I As System.Windows.Forms.Label
    Friend WithEvents cmb_Mode As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_R As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_S As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_Prov_Tx As System.Windows.Forms.Label
    Friend WithEvents lbl_Reg_Tx As System.Windows.Forms.Label
    Friend WithEvents lbl_AT_N As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lbl_Prog_Mod As System.Windows.Forms.Label
    Friend WithEvents lbl_Call_M As System.Windows.Forms.Label
    Friend WithEvents lbl_Cq_C As System.Windows.Forms.Label
    Friend WithEvents lbl_Cq_Z As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lbl_Desc_Contin As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btn_Mod_Anag As System.Windows.Forms.Button
    Friend WithEvents lbl_Fin As System.Windows.Forms.Label
    Friend WithEvents GuidaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms_Lo As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lbl_K_Log As System.Windows.Forms.Label
    Friend WithEvents lbl_mlog As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl_Itu As System.Windows.Forms.Label
    Friend WithEvents lbl_Id_Qso As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents tsm_Audio As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Created with the form but not opened here, and |DataDirectory| is resolved at open time.
    ''' Because one connection object is kept for the form's lifetime, each use must close it before
    ''' the next open, since opening an already open connection throws.
    ''' </summary>
    Dim con_W As New SqlCeConnection("Data Source=" & "|DataDirectory|\Wd.db.sdf" & ";Password=CHANGE_ME")
    ''' <summary>
    ''' A second, separate database file with its own connection, so data from the two files is
    ''' reached through different connection objects.
    ''' </summary>
    Dim con_D As New SqlCeConnection("Data Source=" & "|DataDirectory|\Db_Gen.db.sdf" & ";Password=CHANGE_ME")
    Dim X_Whidt As Integer
    Dim X_Heigt As Integer
    Dim X_Pos_X As Integer
    Dim X_Pos_Y As Integer
    Dim X_Esci As Boolean
    Dim X_Last_chr As String
    ''' <summary>
    ''' Starts as an empty string while the other search strings start as Nothing, which VB's =
    ''' operator treats as equal to an empty string but which member calls such as Length would
    ''' reject.
    ''' </summary>
    Dim X_Rice_New As String = ""
    Dim X_Rice_Cou As String
    Dim X_Rice_Cou_C As String
    Dim X_Rice_pos As Integer
    Dim X_Pref_Str As Integer
    Dim X_Form_Num As Integer = 33

    Dim X_Form_Width As Integer
    Dim X_Form_Height As Integer
    Dim X_Pos_Form_X As Integer
    Dim X_Pos_Form_Y As Integer
    Dim X_Form_Pos_X As Integer
    Dim X_Form_Pos_Y As Integer
    ''' <summary>
    ''' A VB array bound is the upper index, so this holds 21 statements, indices 0 to 20.
    ''' </summary>
    Dim sSQL(20) As String
    Dim cmd As SqlCeCommand
    Dim myDA As SqlCeDataAdapter
    Dim myDataSet As DataSet
    Dim X_AT_sn As String = "Y"
    ''' <summary>
    ''' Boolean fields already default to False, so this initialiser only makes the starting state
    ''' explicit.
    ''' </summary>
    Dim X_Error As Boolean = False
    Dim X_Line_Empty As Boolean
    Dim X_Dupe As Boolean
    ''' <summary>
    ''' Same bound rule: 16 elements here, 6 in X_Dgv_Intest, 19 in X_Row, 9 in X_Log_N and 26 in
    ''' X_Log_S.
    ''' </summary>
    Dim X_Qso_S(15) As String
    Dim X_Dgv_Intest(5) As String
    Dim X_Row(18) As String
    Dim X_Log_N(8) As Integer
    Dim X_Log_S(25) As String
    Dim X_Point_Qso As Integer
    Dim X_Mod_Log As Boolean
    Dim X_Annul As Boolean
    Private toolTip1 As New ToolTip()

    ''' <summary>
    ''' Field initialisers, including the connections and arrays, run before this body, so they
    ''' already exist when InitializeComponent creates the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
