''' <summary>
''' Holds program-wide state as public module fields shared across modules and forms, so any code
''' may read or change them and the values last for the whole run. Several are filled by the
''' routines shown: Internet_Test sets X_Internet, Data_Time_Utc sets the UTC date and time strings,
''' and Send_Reg and Invio_Ftp read the registration and upload fields.
''' </summary>
Module mod_Variabili
    ''' <summary>
    ''' Result of the last Internet_Test; while it is False, Send_Reg writes and uploads nothing.
    ''' </summary>
    Public X_Internet As Boolean
    Public X_Gradient As Boolean
    Public X_Comment As Boolean = False
    Public X_Anag As Integer = 0
    Public X_Code_Abil As Integer = 0
    Public X_Ins_Tipo As Integer = 0
    Public X_Log_abb_Key As String = "N"
    Public X_Back_Man As Boolean = False
    Public X_Agg_Order As Integer = 0
    ''' <summary>
    ''' VB arrays are declared by upper bound, so (10) gives 11 slots, indexes 0 to 10; the same
    ''' holds for every array here.
    ''' </summary>
    Public X_Agg_Value_D(10) As String
    Public X_Agg_Value_L(10) As String
    Public X_Web_Addr(30) As String
    Public X_Emai_Addr(10) As String
    Public X_Emai_Addr_User(3) As String
    Public X_New_Soft As Boolean = False
    Public X_File_Exist As String = "N"
    Public X_Key_F10 As Integer = 0
    Public X_Key_F11 As Integer = 0
    Public X_Key_F12 As Integer = 0
    Public X_Manual As Boolean = False
    Public X_Mod_New As Boolean = False
    Public X_Dgv_Intest(5) As String
    Public X_New_Ema As Boolean = False
    Public X_New_Log As Boolean = False
    Public X_Date_Contest(2) As String
    Public X_Time_Contest(2) As String
    Public X_Abb_Num(3) As Integer
    Public X_Log_Abb_Nome(3) As String
    Public X_Agg_Str(5) As String
    Public X_Call_Man(1) As String
    Public X_Contest_Type As Integer = 3
    Public X_sound As Boolean = False
    Public X_Impos(6) As Integer
    Public X_Opt_Ini(5) As String
    Public X_error As Boolean = False
    Public X_Err_Num As Integer = 0
    ''' <summary>
    ''' A value of 0 makes Apre_CHM open the Italian help file, and any other value opens the
    ''' English one; unassigned, it starts at 0.
    ''' </summary>
    Public X_Lang_V As Integer
    Public X_Vis As Integer = 1
    ''' <summary>
    ''' Evaluated when the module's fields are first initialized, so it holds the application's
    ''' startup folder.
    ''' </summary>
    Public X_Path As String = Application.StartupPath
    Public X_Vis_Guide As Integer = 0
    Public X_first_Call As String
    Public X_First_Oper As String
    Public X_First_Email As String
    ''' <summary>
    ''' Invio_Ftp reads index 0 as the user name, index 1 as the password and index 2 as the upload
    ''' folder prefix that it joins with Ins/.
    ''' </summary>
    Public X_Info_Dat(4) As String
    Public X_Anno_Use As Integer
    Public X_Call_Use As String
    Public X_Name_Use As String
    Public X_Pref_Use As Integer
    Public X_Club_Use As String
    Public X_Unit_Use As Integer
    Public X_Gen_Use As String
    Public X_Email_Use As String
    Public X_Log_Cart_Use As Boolean
    Public X_Prov_Res_Use As String
    Public X_Prov_Rtx_Use As String
    Public X_Country_use As String
    Public X_Country_Res As String
    Public X_Tip_Log_Use As String
    Public X_Reg_Rtx_Use As String
    Public X_Pref_Res As String
    Public X_Score As String
    Public X_Log_Cart As String
    Public X_Check As String
    Public X_Send As String
    Public X_Send_Volt As String
    Public X_Log_Name As String
    Public X_Log_Name_Use As String
    Public X_N_Log_Use As Integer
    Public X_Id_Log_Use As Integer
    Public X_First As Boolean
    Public X_Agg_Pos_X As Integer = 0
    Public X_Agg_Pos_Y As Integer = 0
    Public X_Backup As Boolean = False
    Public X_Agg_Num As String
    Public X_Log_Prog As Integer = 0
    Public X_Modif As Boolean = False
    Public X_Delete As Boolean = False
    ''' <summary>
    ''' When True, Send_Reg adds a line to the .ins file that asks for the existing DIR_GEN row for
    ''' the call to be deleted.
    ''' </summary>
    Public X_Insert As Boolean = False
    Public X_Stroke As Boolean = False
    Public X_Staz_Sp As Boolean = False
    Public X_Scorc As Boolean = False
    Public X_Per_Backup As String
    Public X_Per_Export As String
    Public X_Per_Log As String
    Public X_Per_Dow As String
    Public X_Pref_Pre As String
    Public X_Pref_Clu As String
    Public X_Pref_Mod As String
    Public X_Pref_RS As String
    Public X_Pref_R As String
    Public X_Pref_S As String
    Public X_Pref_Sou As String
    Public X_Pref_Back As String
    Public X_Fil_Guid As String
    Public X_Name_Help As String
    Public X_Fil_Agg_Name As String
    Public X_Ver_New_Soft As String
    Public X_Situa_open As Boolean
    Public X_Reg_Ins As Boolean
    Public X_Mod_Esc As Boolean
    Public X_Fuori_Term As String
    Public X_Pref_Del As String
    Public X_Ins_Form As String
    ''' <summary>
    ''' Compact twelve-digit UTC stamp in yyyyMMddHHmm form, set by Data_Time_Utc.
    ''' </summary>
    Public X_Dat_Tim_Att As String
    Public X_Dat_Ucod As String
    Public X_Dat_Utc As String
    ''' <summary>
    ''' Data_Time_Utc assigns integers to these string fields, so they carry no leading zero: day 5
    ''' is stored as "5", unlike the zero-padded X_Dat_Utc.
    ''' </summary>
    Public X_Day_Utc As String
    Public X_Month_Utc As String
    Public X_Year_Utc As String
    Public X_Min_Agg As String
    ''' <summary>
    ''' Time one minute after X_Time_Utc, in HH:mm:ss form.
    ''' </summary>
    Public X_Time_Ou As String
    Public X_Time_Utc As String
    Public X_Time_Ucod As String
    Public X_Num_Id_Abb As Integer
    Public X_Ass_Guide As Boolean
    Public X_Help_Link As String
    Public X_Multilog As Boolean
    Public X_Mod_Pos_X As Integer
    Public X_Mod_Pos_Y As Integer
    Public X_Help_Pos_Y As Integer
    Public X_Help_Pos_X As Integer
    Public X_Form_name As String
    Public X_Country_Vis As Boolean
    Public X_Stato_Vol As Boolean
    Public X_Agg_Disp_D As Boolean
    Public X_Agg_Disp_L As Boolean
    Public X_Agg_Disp_S As Boolean
End Module
