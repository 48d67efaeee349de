' Shows a startup information form. On load it reads the contest start and end from one SQL Server
' Compact database and the update counters from another, then works out from today's UTC day of
' year whether the contest is pending, running or over. It sets status icons on frm_Wd_Log and
' frm_Main and writes shared globals (X_Date_Contest, X_Fuori_Term, X_Agg_Num) for other code. It
' fills the labels with version, OS and registration text, then enables tim_Exit, whose first tick
' closes the form. The methods share the class-level cmd and sSQL, and each opens and closes its
' connection itself.
Imports System.Drawing
Imports System.IO
Imports System.Data.OleDb
Imports System.Data.SqlServerCe
Imports WDay.My.Resources

Public Class frm_Init
    ''' <summary>
    ''' con_W serves CONTEST_DATA and con_D serves AGG_STATUS; both stay alive for the form's
    ''' lifetime and are disposed in FormClosed.
    ''' </summary>
    Dim con_W As New SqlCeConnection("Data Source=|DataDirectory|\Wd.db.sdf;Password=YOUR_DB_PASSWORD")
    Dim con_D As New SqlCeConnection("Data Source=|DataDirectory|\Db_Gen.db.sdf;Password=YOUR_DB_PASSWORD")
    Dim X_Esci As Boolean
    ''' <summary>
    ''' Slots are filled on demand by Crea_sSQl, and each query goes into the slot whose number
    ''' selects it.
    ''' </summary>
    Dim sSQL(5) As String
    Dim cmd As SqlCeCommand          ' definisce il comando
    Dim myDA As SqlCeDataAdapter   ' definisce l'adattatore
    Dim myDataSet As DataSet          ' definisce il dataset
    Dim X_Date(1) As String
    Dim X_Time(1) As String
    Dim X_Cod_T_In As Integer
    Dim X_Cod_T_En As Integer
    Dim X_Day_num As Integer
    Dim X_Day_In As Integer
    Dim x_Day_En As Integer
    Dim X_Manche As Integer
    Dim X_Agg_t As String
    Dim X_OSBit As Integer
    Dim X_Form_Num As Integer = 18
    Private Sub frm_Init_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        con_D.Dispose()
        con_W.Dispose()
        Me.Dispose()
    End Sub

    Private Sub frm_Init_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        Dim X_Control As Boolean = False
        '--------   Vede Se è a 32 o 64
        X_Control = Environment.Is64BitOperatingSystem
        ' This is the bitness of the operating system, not of the running process; it only feeds
        ' the text of lbl_So.
        If X_Control = True Then
            X_OSBit = 64
        Else
            X_OSBit = 32
        End If


        Call mod_Time_Utc.Data_Time_Utc()
        ' Legge_Date must run before Calcolo_Giorni because it loads X_Day_In and x_Day_En, which
        ' Calcolo_Giorni compares against today.
        Call Legge_Date()
        Call Calcolo_Giorni()
        Call Legge_Aggior()
        Call Assegna_Stringhe()

        '----------- Conteggia il tempo dell'Alert
        tim_Exit.Enabled = True

    End Sub

    Private Sub frm_Init_LocationChanged(sender As Object, e As System.EventArgs) Handles Me.LocationChanged

    End Sub

    Private Sub frm_Init_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Paints a vertical gradient over the whole client area, yellow at the top fading to lime
        ' at the bottom, only while the global X_Gradient flag is set.
        If X_Gradient = True Then

            Dim myLinear As System.Drawing.Drawing2D.LinearGradientBrush  'Colore Gradiente

            myLinear = New Drawing2D.LinearGradientBrush(New Point(0, 0), New Point(0, Me.Height), Color.Yellow, Color.Lime)

            e.Graphics.FillRectangle(myLinear, 0, 0, Me.Width, Me.Height)
            myLinear.Dispose()
        End If
    End Sub
    Private Sub frm_Init_SizeChanged(sender As Object, e As System.EventArgs) Handles Me.SizeChanged
        ' Forces a full repaint so the gradient stretches to the new height instead of repainting
        ' only the newly exposed strip.
        Me.Invalidate()
    End Sub
    Private Sub Crea_sSQl(ByVal X_Sc As Integer)

        ' Any value other than 0, 1 or 2 leaves sSQL unchanged.
        Select Case X_Sc
            Case 0
                sSQL(0) = "SELECT * FROM AGG_STATUS WHERE TIPO_AGG = 'D'"
            Case 1
                sSQL(1) = "SELECT * FROM CONTEST_DATA WHERE CONT_TIPO = 3 "
            Case 2
                sSQL(2) = "SELECT * FROM AGG_STATUS WHERE TIPO_AGG = 'L'"

        End Select

    End Sub

    Private Sub Legge_Date()

        Dim X_Ver As Boolean = True

        Dim rdr As SqlCeDataReader   ' definisce il DataReader per leggere


        Call Crea_sSQl(1)

        cmd = New SqlCeCommand(sSQL(1), con_W)

        ' Opening a connection that is already open throws, so it is opened only when closed.
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If

        Try
            rdr = cmd.ExecuteReader()

            ' If several rows have CONT_TIPO = 3, the last row read wins. The day and code columns
            ' go through string-to-Integer conversion, which throws on non-numeric text.
            While rdr.Read
                X_Date(0) = rdr("DAT_INI").ToString()
                X_Date(1) = rdr("DAT_END").ToString()
                X_Day_In = rdr("DAY_INI").ToString()
                x_Day_En = rdr("DAY_END").ToString()
                X_Time(0) = rdr("TIM_INI").ToString()
                X_Time(1) = rdr("TIM_END").ToString()
                X_Cod_T_In = rdr("CODE_TIM_INI").ToString()
                X_Cod_T_En = rdr("CODE_TIM_END").ToString()
            End While

        Finally
            If rdr IsNot Nothing Then rdr.Dispose()
            cmd.Dispose()
            con_W.Close()
        End Try

        ' Slots 1 and 2 of the global hold start and end; slot 0 is not written here.
        X_Date_Contest(1) = X_Date(0)
        X_Date_Contest(2) = X_Date(1)

        lbl_Tim_In.Text = X_Date(0) + "-" + X_Time(0)
        lbl_Tim_End.Text = X_Date(1) + "-" + X_Time(1)

    End Sub
    Sub Calcolo_Giorni()
        ' Conta i giorni che mancano dal concorso
        Dim X_Sysda As Date = Date.UtcNow.Date    ' La variabile Date con UtcNow

        ' Only the day of year is compared, so the year plays no part. Example: X_Day_In 68 and
        ' x_Day_En 69. Day 60 shows "- 8", red icons and "Ya". Day 70 gives red icons and "Yd".
        ' Days 68 and 69 give green icons and "N".
        Dim X_D_A As Integer = X_Sysda.DayOfYear

        If X_D_A < X_Day_In Then
            lbl_Day.Visible = True
            ' Str puts a leading space before positive numbers, and Trim strips it.
            lbl_Day.Text = "- " + Trim(Str(X_Day_In - X_D_A))
            frm_Wd_Log.tss_Ok.Image = CType(My.Resources.ResourceManager.GetObject("Rosso_2"), Image)

            frm_Main.tst_Abil.Image = CType(My.Resources.ResourceManager.GetObject("Rosso_2"), Image)

            X_Fuori_Term = "Ya"

        ElseIf X_D_A > X_Day_In AndAlso X_D_A > x_Day_En Then
            lbl_Day.Visible = False
            frm_Wd_Log.tss_Ok.Image = CType(My.Resources.ResourceManager.GetObject("Rosso_2"), Image)

            frm_Main.tst_Abil.Image = CType(My.Resources.ResourceManager.GetObject("Rosso_2"), Image)

            X_Fuori_Term = "Yd"
        ElseIf X_D_A >= X_Day_In Then
            lbl_Day.Visible = False

            frm_Wd_Log.tss_Ok.Image = CType(My.Resources.ResourceManager.GetObject("Verde_2"), Image)
            frm_Main.tst_Abil.Image = CType(My.Resources.ResourceManager.GetObject("Verde_2"), Image)
            X_Fuori_Term = "N"

        Else


        End If


    End Sub

    Sub Legge_Aggior()
        Dim rdr As SqlCeDataReader   ' definisce il DataReader per leggere
        Dim rdr_1 As SqlCeDataReader   ' definisce il DataReader per leggere


        Dim X_Str As String
        Dim X_D As String = ""
        Dim X_L As String = ""
        Dim X_Y As String = ""
        Dim X_Z() As String

        ' The resource key is "String" plus (12 + X_Lang_V), so X_Lang_V offsets into a block of
        ' strings; with X_Lang_V = 0 the key is "String12".
        X_Str = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(12 + X_Lang_V)))


        ' Legge il file dei giorni Tab AGG_STAT
        Call Crea_sSQl(0)
        cmd = New SqlCeCommand(sSQL(0), con_D)
        If con_D.State = ConnectionState.Closed Then
            con_D.Open()
        End If

        rdr = cmd.ExecuteReader()

        ' The last matching row wins; with no rows, X_D and X_Y stay "" and their parts of the
        ' label come out empty.
        While rdr.Read
            X_D = rdr("AGG_NUM_D").ToString()
            X_Y = rdr("AGG_YEAR").ToString()
        End While

        ' The connection is closed between queries, and the state check below reopens it for the
        ' second one.
        con_D.Close()
        Call Crea_sSQl(2)
        cmd = New SqlCeCommand(sSQL(2), con_D)
        If con_D.State = ConnectionState.Closed Then
            con_D.Open()
        End If

        rdr_1 = cmd.ExecuteReader()

        While rdr_1.Read
            X_L = rdr_1("AGG_NUM_L").ToString()
        End While

        con_D.Close()

        ' Builds D.L.Y; for example D "3", L "7" and Y "5" give "3.7.5". The same value goes to
        ' the global X_Agg_Num.
        lbl_agg.Text = X_Str + " " + X_D + "." + X_L + "." + X_Y
        X_Agg_Num = X_D + "." + X_L + "." + X_Y

    End Sub
    Private Sub Assegna_Stringhe()
        lbl_Tit_1.Text = "Woman's Day"

        lbl_cont.Text = "Contest " & X_Year_Utc

        lbl_Copy.Text = My.Application.Info.Copyright

        ' Str(64) yields " 64", so the leading space is part of the text.
        lbl_So.Text = My.Resources.Resources.ResourceManager.GetString(("String" + Trim(Str(210 + X_Lang_V)))) & " " & Str(X_OSBit) & " Bit  "

        lbl_Version.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(11 + X_Lang_V))) & " " & lbl_Version.Text & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & CInt(My.Application.Info.Version.MinorRevision) & " Build " & My.Application.Info.Version.Build

        lbl_Regist.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(56 + X_Lang_V))) + " " + X_first_Call + " " + X_First_Oper

    End Sub

    
    ''' <summary>
    ''' End stops the whole program at once, not just this form.
    ''' </summary>
    Private Sub tn_Exi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tn_Exi.Click
        End
    End Sub

    Private Sub tim_Exit_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim_Exit.Tick

        ' The timer is disabled first so it fires only once before the form closes.
        tim_Exit.Enabled = False
        Me.Close()
    End Sub


End Class
