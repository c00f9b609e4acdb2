Partial Class Auswertung
    Inherits System.Windows.Forms.Form

#Region "Vom Windows Form-Designer generierter Code"

    Friend WithEvents GB_KR_A As System.Windows.Forms.GroupBox
    Friend WithEvents TB_KR_A_Aus As System.Windows.Forms.TextBox
    Friend WithEvents L_Ausw_KR_A As System.Windows.Forms.Label
    Friend WithEvents L_Ausw_Ges_A As System.Windows.Forms.Label
    Friend WithEvents L_Ausw_AR_A As System.Windows.Forms.Label
    Friend WithEvents L_Ausw_HKR_A As System.Windows.Forms.Label
    Friend WithEvents TB_HKR_A_LF As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_A_FGes As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_A_FP As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_A_SF As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_A_MF As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_A_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_A_K_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_A_K As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_A_FP_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_A_K_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_A_K As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_A_FP_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_A_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_A_FP As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_A_SF As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_A_MF As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_A_LF As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_A_FGes As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_A_K_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_A_K As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_A_FP_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_A_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_A_FP As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_A_SF As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_A_MF As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_A_LF As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_A_FGes As System.Windows.Forms.TextBox
    Friend WithEvents GB_KR_C As System.Windows.Forms.GroupBox
    Friend WithEvents TB_Ges_C_K_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_C_K As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_C_FP_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_C_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_C_FP As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_C_SF As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_C_MF As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_C_LF As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_C_FGes As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_C_K_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_C_K As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_C_FP_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_C_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_C_FP As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_C_SF As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_C_MF As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_C_LF As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_C_FGes As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_C_K_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_C_K As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_C_FP_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_C_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_C_FP As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_C_SF As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_C_MF As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_C_LF As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_C_FGes As System.Windows.Forms.TextBox
    Friend WithEvents L_Ausw_Ges_C As System.Windows.Forms.Label
    Friend WithEvents L_Ausw_AR_C As System.Windows.Forms.Label
    Friend WithEvents L_Ausw_HKR_C As System.Windows.Forms.Label
    Friend WithEvents TB_KR_C_Aus As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GB_KR_B As System.Windows.Forms.GroupBox
    Friend WithEvents TB_Ges_B_K_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_B_K As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_B_FP_Z As System.Windows.Forms.TextBox
#End Region

End Class
