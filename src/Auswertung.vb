<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Auswertung
    Inherits System.Windows.Forms.Form

    'Erforderlich für den Windows Form-Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field here is Friend WithEvents, so other code in the same assembly can reach
    ''' it and Handles clauses can bind its events. Assigning a different control to one of these
    ''' fields moves those handlers from the old control to the new one.
    ''' </summary>
    Friend WithEvents TB_Ges_F_FGes As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The AR boxes and the HKR boxes below use the same nine suffixes in the same order, from K_Z
    ''' through FGes, while the Ges set above has only FGes.
    ''' </summary>
    Friend WithEvents TB_AR_F_K_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_F_K As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_F_FP_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_F_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_F_FP As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_F_SF As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_F_MF As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_F_LF As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_F_FGes As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_F_K_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_F_K As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_F_FP_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_F_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_F_FP As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_F_SF As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_F_MF As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_F_LF As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_F_FGes As System.Windows.Forms.TextBox
    Friend WithEvents L_Ausw_Ges_F As System.Windows.Forms.Label
    Friend WithEvents L_Ausw_AR_F As System.Windows.Forms.Label
    Friend WithEvents L_Ausw_HKR_F As System.Windows.Forms.Label
    Friend WithEvents TB_KR_F_Aus As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    ''' <summary>
    ''' One legend serves all seven groups. It holds two Z boxes and five FP boxes, declared as FP2,
    ''' FP1, FP5, FP4, FP3, so the number in the name identifies each box, not its position in the
    ''' list.
    ''' </summary>
    Friend WithEvents GB_Leg_Aus As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Two Z labels, one naming Ges and one naming HKR, come before the legend's two numbered Z
    ''' boxes.
    ''' </summary>
    Friend WithEvents L_Leg_Z_Ges As System.Windows.Forms.Label
    Friend WithEvents L_Leg_Z_HKR As System.Windows.Forms.Label
    Friend WithEvents TB_Leg_Z1 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Leg_Z2 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Leg_FP2 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Leg_FP1 As System.Windows.Forms.TextBox
    Friend WithEvents L_Leg_FP_Z As System.Windows.Forms.Label
    Friend WithEvents TB_Leg_FP5 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Leg_FP4 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Leg_FP3 As System.Windows.Forms.TextBox
    Friend WithEvents L_Leg_Note As System.Windows.Forms.Label
    Friend WithEvents L_copyright3 As System.Windows.Forms.Label

    Private x As Integer

End Class
