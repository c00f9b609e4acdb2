Partial Class Beobachtung
    Inherits System.Windows.Forms.Form

    Friend WithEvents GB_Verw_Vid As System.Windows.Forms.GroupBox
    Friend WithEvents B_Hz_Hantei As System.Windows.Forms.Button
    Friend WithEvents B_Hantei_r As System.Windows.Forms.Button
    Friend WithEvents PB_Stopuhr As System.Windows.Forms.PictureBox
    Friend WithEvents GB_aktKampf As System.Windows.Forms.GroupBox
    Friend WithEvents TB_aktK_HKR As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARR As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARL As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_HKR_A8 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_HKR_A9 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_HKR_A10 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_HKR_A2 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_HKR_A4 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_HKR_A5 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_HKR_A6 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_HKR_A7 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_HKR_A3 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARR_A8 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARR_A9 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARR_A10 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARR_A2 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARR_A4 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARR_A5 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARR_A6 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARR_A7 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARR_A3 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARL_A8 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARL_A9 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARL_A10 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARL_A2 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARL_A4 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARL_A5 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARL_A6 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARL_A7 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARL_A3 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARR_A1 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARL_A1 As System.Windows.Forms.TextBox
End Class
