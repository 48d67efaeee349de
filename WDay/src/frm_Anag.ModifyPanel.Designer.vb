Partial Class frm_Anag
    Inherits System.Windows.Forms.Form

    Friend WithEvents txt_Oper_I As System.Windows.Forms.TextBox
    Friend WithEvents txt_Club_I As System.Windows.Forms.TextBox
    Friend WithEvents txt_Uni_I As System.Windows.Forms.TextBox
    Friend WithEvents txt_Pref_I As System.Windows.Forms.TextBox
    Friend WithEvents cmb_Pvrt_I As System.Windows.Forms.ComboBox

    Friend WithEvents btn_Salv_02 As System.Windows.Forms.Button
    Friend WithEvents lbl_Avvi_I As System.Windows.Forms.Label
    Friend WithEvents lbl_Ins_Mod As System.Windows.Forms.Label
    Friend WithEvents cmb_Country_I As System.Windows.Forms.ComboBox
    Friend WithEvents btn_Usit_03 As System.Windows.Forms.Button
    Friend WithEvents lbl_Cr1 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents lbl_Countr_Rtx_U As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl_As_M As System.Windows.Forms.Label
    Friend WithEvents lbl_Aw_M As System.Windows.Forms.Label
    Friend WithEvents lbl_Wd_M As System.Windows.Forms.Label
    Friend WithEvents lbl_Ita_M As System.Windows.Forms.Label
    Friend WithEvents lbl_Naz_M As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents lbl_Countr_Re As System.Windows.Forms.Label
    Friend WithEvents btn_Usit_01 As System.Windows.Forms.Button
    Friend WithEvents lbl_Onor As System.Windows.Forms.Label
    Friend WithEvents lbl_Re_Tx As System.Windows.Forms.Label
    Friend WithEvents lbl_Club As System.Windows.Forms.Label
    Friend WithEvents lbl_Unit As System.Windows.Forms.Label
    Friend WithEvents lbl_Pref As System.Windows.Forms.Label
    Friend WithEvents lbl_Tit_P As System.Windows.Forms.Label
    Friend WithEvents lbl_Re_Re As System.Windows.Forms.Label
    Friend WithEvents lbl_Abi As System.Windows.Forms.Label
    Friend WithEvents lbl_Cr2 As System.Windows.Forms.Label
    Friend WithEvents lbl_Ita_Est As System.Windows.Forms.Label
    Friend WithEvents txt_Ie As System.Windows.Forms.TextBox
    Friend WithEvents lbl_onor_St As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents txt_Cap_Tx As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents txt_Ie_Us As System.Windows.Forms.TextBox
    Private WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents txt_Email_2 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_R_Tx As System.Windows.Forms.Label
    Friend WithEvents txt_Email_1 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_pv As System.Windows.Forms.Label
    Friend WithEvents lbl_Re As System.Windows.Forms.Label
    Friend WithEvents pan_Modif As System.Windows.Forms.Panel
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents lbl_Pv_tx As System.Windows.Forms.Label
    Friend WithEvents txt_Cap_Re As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Op As System.Windows.Forms.Label
    Friend WithEvents lbl_Call As System.Windows.Forms.Label

End Class
