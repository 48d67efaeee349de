' A Windows Forms form, generated by the designer, that declares its controls: a participant grid,
' labels, a status strip and an edit button. It also holds two SQL Server Compact connections and
' private state for the form's position, its SQL text and its result rows. The constructor builds
' the layout, and Dispose releases the component container before handing off to the base form.
Imports Gen_Lang
Imports System.Data.SqlServerCe

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_Partecip
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents dgv_Part As DataGridView
    Friend WithEvents Label3 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents lbl_Desc As Label
    Friend WithEvents lbl_Zone As Label
    Friend WithEvents lbl_Con As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents lbl_Itu As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents lbl_Y As Label
    Friend WithEvents sts_Part As StatusStrip
    Friend WithEvents tst_Sp0 As ToolStripStatusLabel
    Friend WithEvents tst_Agg As ToolStripStatusLabel
    Friend WithEvents tst_Sp1 As ToolStripStatusLabel
    Friend WithEvents tst_Part As ToolStripStatusLabel
    Friend WithEvents tst_Sp2 As ToolStripStatusLabel
    Friend WithEvents tst_Abil As ToolStripStatusLabel
    Friend WithEvents btn_Mod As Button
    Friend WithEvents lbl_Pr As Label
    Friend WithEvents lbl_Ca As Label
    Friend WithEvents lbl_Un As Label

    ''' <summary>
    ''' |DataDirectory| is resolved at run time to the application's data folder; creating the
    ''' connection does not open it.
    ''' </summary>
    Dim con_W As New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|" & "\Wd.db.sdf;Password=YOUR_DB_PASSWORD")
    Dim con_D As New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|" & "\Db_Gen.db.sdf;Password=YOUR_DB_PASSWORD")

    Private X_Esci As Boolean
    Private X_Pos_X As Integer
    Private X_Pos_Y As Integer
    Private X_Form_Pos_X As Integer
    Private X_Form_Pos_Y As Integer
    Private X_Pos_Form_X As Integer
    Private X_Pos_Form_Y As Integer
    Private X_Form_Num As Integer = 24      '' The number of the form
    ''' <summary>
    ''' Visual Basic bounds are inclusive, so sSQL(12) holds 13 strings (0 to 12) and X_sSQL(1)
    ''' holds two.
    ''' </summary>
    Private sSQL(12), X_sSQL(1) As String    '' SQL Stringa
    ''' <summary>
    ''' Upper bound 20 gives 21 slots, indexes 0 to 20.
    ''' </summary>
    Private X_Row(20) As String
    Private X_p_C, X_c_C, X_u_C, X_o_C As Boolean
    Private X_Val_Cer As Integer = 0
    Private X_Like_A, X_Like_B As Boolean
    Private X_Ma_Mp As String = "="
    Private X_Ma_Mu As String = "="
    Private X_Select As Boolean = False
    Private X_Rdb As Integer = 0

    '' Control Variable
    '' SQL String VB
    Private cmd As SqlCeCommand
    Private myDA As SqlCeDataAdapter
    Private myDataSet As DataSet

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on an explicit Dispose, not from the finalizer
            ' path where disposing is False.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Being in Finally, base cleanup still runs if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
