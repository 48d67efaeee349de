Imports Microsoft.VisualBasic.CompilerServices
Partial Class frm_Anag
    Inherits System.Windows.Forms.Form

    Friend WithEvents txt_Gen As System.Windows.Forms.TextBox
    Friend WithEvents txt_Oper As System.Windows.Forms.TextBox
    Friend WithEvents btn_Salv_01 As System.Windows.Forms.Button
    Friend WithEvents lbl_Avv_An As System.Windows.Forms.Label
    Friend WithEvents cmb_PV_Rt As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_Pv_Re As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_Call_M1 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txt_Cap_Rt_Us As System.Windows.Forms.TextBox
    Private WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents txt_Ema2_Us As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents txt_Ema1_Us As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents cmb_Pvre_U As System.Windows.Forms.ComboBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents txt_Cap_Re_Us As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Op_Mu As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents txt_Gen_U As System.Windows.Forms.TextBox
    Friend WithEvents txt_Oper_U As System.Windows.Forms.TextBox
    Friend WithEvents cmb_Pvrt_U As System.Windows.Forms.ComboBox
    Friend WithEvents btn_Salv_03 As System.Windows.Forms.Button
    Friend WithEvents lbl_Avv_Mu As System.Windows.Forms.Label
    Friend WithEvents lbl_Tit_User As System.Windows.Forms.Label
    Friend WithEvents pan_User As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbl_Year As System.Windows.Forms.Label
    Friend WithEvents lbl_ye As System.Windows.Forms.Label
    Friend WithEvents lbl_AT As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btn_Clear_M As System.Windows.Forms.Button
    Friend WithEvents lbl_Coun_Rtx_I As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lbl_Year_I As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents cmb_Country_Ut As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents cmb_Country_F As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_Year_U As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lbl_AT_U As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents btn_Clear_U As System.Windows.Forms.Button
End Class
