Partial Public Class KRGDDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class WDataTable
        Inherits Global.System.Data.TypedTableBase(Of WRow)
        
        Private columnVID As Global.System.Data.DataColumn
        
        Private columnKRID As Global.System.Data.DataColumn
        
        Private columnBeobachter As Global.System.Data.DataColumn
        
        Private columnHKR_FP As Global.System.Data.DataColumn
        
        Private columnHKR_F As Global.System.Data.DataColumn
        
        Private columnHKR_LF As Global.System.Data.DataColumn
        
        Private columnHKR_MF As Global.System.Data.DataColumn
        
        Private columnHKR_SF As Global.System.Data.DataColumn
        
        Private columnHKR_Z_M As Global.System.Data.DataColumn
        
        Private columnHKR_Z_S As Global.System.Data.DataColumn
        
        Private columnHKR_FP_Z As Global.System.Data.DataColumn
        
        Private columnHKR_K As Global.System.Data.DataColumn
        
        Private columnHKR_LK As Global.System.Data.DataColumn
        
        Private columnHKR_NK As Global.System.Data.DataColumn
        
        Private columnHKR_SK As Global.System.Data.DataColumn
        
        Private columnHKR_K_Z As Global.System.Data.DataColumn
        
        Private columnHKR_A As Global.System.Data.DataColumn
        
        Private columnHKR_A_Z As Global.System.Data.DataColumn
        
        Private columnHKR_F_NK As Global.System.Data.DataColumn
        
        Private columnHKR_F_KN As Global.System.Data.DataColumn
        
        Private columnHKR_F_KY As Global.System.Data.DataColumn
        
        Private columnHKR_F_YK As Global.System.Data.DataColumn
        
        Private columnHKR_F_YW As Global.System.Data.DataColumn
        
        Private columnHKR_F_WY As Global.System.Data.DataColumn
        
        Private columnHKR_F_WI As Global.System.Data.DataColumn
        
        Private columnHKR_F_IW As Global.System.Data.DataColumn
        
        Private columnHKR_F_NY As Global.System.Data.DataColumn
        
        Private columnHKR_F_YN As Global.System.Data.DataColumn
        
        Private columnHKR_F_KW As Global.System.Data.DataColumn
        
        Private columnHKR_F_WK As Global.System.Data.DataColumn
        
        Private columnHKR_F_YI As Global.System.Data.DataColumn
        
        Private columnHKR_F_IY As Global.System.Data.DataColumn
        
        Private columnHKR_F_NW As Global.System.Data.DataColumn
        
        Private columnHKR_F_WN As Global.System.Data.DataColumn
        
        Private columnHKR_F_KI As Global.System.Data.DataColumn
        
        Private columnHKR_F_IK As Global.System.Data.DataColumn
        
        Private columnHKR_F_NI As Global.System.Data.DataColumn
        
        Private columnHKR_F_IN As Global.System.Data.DataColumn
        
        Private columnHKR_F_KAESHI As Global.System.Data.DataColumn
        
        Private columnHKR_F_NS As Global.System.Data.DataColumn
        
        Private columnHKR_F_SN As Global.System.Data.DataColumn
        
        Private columnHKR_F_NS_Rol As Global.System.Data.DataColumn
        
        Private columnHKR_F_NS_FA As Global.System.Data.DataColumn
        
        Private columnHKR_F_NS_Def As Global.System.Data.DataColumn
        
        Private columnHKR_F_NS_Griff As Global.System.Data.DataColumn
        
        Private columnHKR_F_NS_MR As Global.System.Data.DataColumn
        
        Private columnHKR_F_NS_Sonst As Global.System.Data.DataColumn
        
        Private columnHKR_F_SN_Rol As Global.System.Data.DataColumn
        
        Private columnHKR_F_SN_FA As Global.System.Data.DataColumn
        
        Private columnHKR_F_SN_Def As Global.System.Data.DataColumn
        
        Private columnHKR_F_SN_Griff As Global.System.Data.DataColumn
        
        Private columnHKR_F_SN_MR As Global.System.Data.DataColumn
        
        Private columnHKR_F_SN_Sonst As Global.System.Data.DataColumn
        
        Private columnHKR_F_NH As Global.System.Data.DataColumn
        
        Private columnHKR_F_HN As Global.System.Data.DataColumn
        
        Private columnHKR_F_NH_Div As Global.System.Data.DataColumn
        
        Private columnHKR_F_NH_Kawa As Global.System.Data.DataColumn
        
        Private columnHKR_F_NH_Unsport As Global.System.Data.DataColumn
        
        Private columnHKR_F_NH_Sonst As Global.System.Data.DataColumn
        
        Private columnHKR_F_HN_Div As Global.System.Data.DataColumn
        
        Private columnHKR_F_HN_Kawa As Global.System.Data.DataColumn
        
        Private columnHKR_F_HN_Unsport As Global.System.Data.DataColumn
        
        Private columnHKR_F_HN_Sonst As Global.System.Data.DataColumn
        
        Private columnHKR_F_M As Global.System.Data.DataColumn
        
        Private columnHKR_F_M_ZF As Global.System.Data.DataColumn
        
        Private columnHKR_F_M_ZS As Global.System.Data.DataColumn
        
        Private columnHKR_F_M_F As Global.System.Data.DataColumn
        
        Private columnHKR_F_O As Global.System.Data.DataColumn
        
        Private columnHKR_F_O_ZF As Global.System.Data.DataColumn
        
        Private columnHKR_F_O_ZS As Global.System.Data.DataColumn
        
        Private columnHKR_F_O_F As Global.System.Data.DataColumn
        
        Private columnHKR_F_T As Global.System.Data.DataColumn
        
        Private columnHKR_F_T_ZF As Global.System.Data.DataColumn
        
        Private columnHKR_F_T_ZS As Global.System.Data.DataColumn
        
        Private columnHKR_F_T_F As Global.System.Data.DataColumn
        
        Private columnHKR_F_INOUT As Global.System.Data.DataColumn
        
        Private columnHKR_F_OUTIN As Global.System.Data.DataColumn
        
        Private columnHKR_F_FORM As Global.System.Data.DataColumn
        
        Private columnHKR_F_FORM_HZ As Global.System.Data.DataColumn
        
        Private columnHKR_F_FORM_KLORD As Global.System.Data.DataColumn
        
        Private columnHKR_F_FORM_AUFM As Global.System.Data.DataColumn
        
        Private columnHKR_F_FORM_Sonst As Global.System.Data.DataColumn
        
        Private columnAR_FP As Global.System.Data.DataColumn
        
        Private columnAR_F As Global.System.Data.DataColumn
        
        Private columnAR_LF As Global.System.Data.DataColumn
        
        Private columnAR_MF As Global.System.Data.DataColumn
        
        Private columnAR_SF As Global.System.Data.DataColumn
        
        Private columnAR_Z_M As Global.System.Data.DataColumn
        
        Private columnAR_Z_S As Global.System.Data.DataColumn
        
        Private columnAR_FP_Z As Global.System.Data.DataColumn
        
        Private columnAR_K As Global.System.Data.DataColumn
        
        Private columnAR_LK As Global.System.Data.DataColumn
        
        Private columnAR_NK As Global.System.Data.DataColumn
        
        Private columnAR_SK As Global.System.Data.DataColumn
        
        Private columnAR_K_Z As Global.System.Data.DataColumn
        
        Private columnAR_A As Global.System.Data.DataColumn
        
        Private columnAR_A_Z As Global.System.Data.DataColumn
        
        Private columnAR_F_NK As Global.System.Data.DataColumn
        
        Private columnAR_F_KN As Global.System.Data.DataColumn
        
        Private columnAR_F_KY As Global.System.Data.DataColumn
        
        Private columnAR_F_YK As Global.System.Data.DataColumn
        
        Private columnAR_F_YW As Global.System.Data.DataColumn
        
        Private columnAR_F_WY As Global.System.Data.DataColumn
        
        Private columnAR_F_WI As Global.System.Data.DataColumn
        
        Private columnAR_F_IW As Global.System.Data.DataColumn
        
        Private columnAR_F_NY As Global.System.Data.DataColumn
        
        Private columnAR_F_YN As Global.System.Data.DataColumn
        
        Private columnAR_F_KW As Global.System.Data.DataColumn
        
        Private columnAR_F_WK As Global.System.Data.DataColumn
        
        Private columnAR_F_YI As Global.System.Data.DataColumn
        
        Private columnAR_F_IY As Global.System.Data.DataColumn
        
        Private columnAR_F_NW As Global.System.Data.DataColumn
        
        Private columnAR_F_WN As Global.System.Data.DataColumn
        
        Private columnAR_F_KI As Global.System.Data.DataColumn
        
        Private columnAR_F_IK As Global.System.Data.DataColumn
        
        Private columnAR_F_NI As Global.System.Data.DataColumn
        
        Private columnAR_F_IN As Global.System.Data.DataColumn
        
        Private columnAR_F_KAESHI As Global.System.Data.DataColumn
        
        Private columnAR_F_NS As Global.System.Data.DataColumn
        
        Private columnAR_F_SN As Global.System.Data.DataColumn
        
        Private columnAR_F_NS_Rol As Global.System.Data.DataColumn
        
        Private columnAR_F_NS_FA As Global.System.Data.DataColumn
        
        Private columnAR_F_NS_Def As Global.System.Data.DataColumn
        
        Private columnAR_F_NS_Griff As Global.System.Data.DataColumn
        
        Private columnAR_F_NS_MR As Global.System.Data.DataColumn
        
        Private columnAR_F_NS_Sonst As Global.System.Data.DataColumn
        
        Private columnAR_F_SN_Rol As Global.System.Data.DataColumn
        
        Private columnAR_F_SN_FA As Global.System.Data.DataColumn
        
        Private columnAR_F_SN_Def As Global.System.Data.DataColumn
        
        Private columnAR_F_SN_Griff As Global.System.Data.DataColumn
        
        Private columnAR_F_SN_MR As Global.System.Data.DataColumn
        
        Private columnAR_F_SN_Sonst As Global.System.Data.DataColumn
        
        Private columnAR_F_NH As Global.System.Data.DataColumn
        
        Private columnAR_F_HN As Global.System.Data.DataColumn
        
        Private columnAR_F_NH_Div As Global.System.Data.DataColumn
        
        Private columnAR_F_NH_Kawa As Global.System.Data.DataColumn
        
        Private columnAR_F_NH_Unsport As Global.System.Data.DataColumn
        
        Private columnAR_F_NH_Sonst As Global.System.Data.DataColumn
        
        Private columnAR_F_HN_Div As Global.System.Data.DataColumn
        
        Private columnAR_F_HN_Kawa As Global.System.Data.DataColumn
        
        Private columnAR_F_HN_Unsport As Global.System.Data.DataColumn
        
        Private columnAR_F_HN_Sonst As Global.System.Data.DataColumn
        
        Private columnAR_F_M As Global.System.Data.DataColumn
        
        Private columnAR_F_M_ZF As Global.System.Data.DataColumn
        
        Private columnAR_F_M_ZS As Global.System.Data.DataColumn
        
        Private columnAR_F_M_F As Global.System.Data.DataColumn
        
        Private columnAR_F_O As Global.System.Data.DataColumn
        
        Private columnAR_F_O_ZF As Global.System.Data.DataColumn
        
        Private columnAR_F_O_ZS As Global.System.Data.DataColumn
        
        Private columnAR_F_O_F As Global.System.Data.DataColumn
        
        Private columnAR_F_T As Global.System.Data.DataColumn
        
        Private columnAR_F_T_ZF As Global.System.Data.DataColumn
        
        Private columnAR_F_T_ZS As Global.System.Data.DataColumn
        
        Private columnAR_F_T_F As Global.System.Data.DataColumn
        
        Private columnAR_F_INOUT As Global.System.Data.DataColumn
        
        Private columnAR_F_OUTIN As Global.System.Data.DataColumn
        
        Private columnAR_F_FORM As Global.System.Data.DataColumn
        
        Private columnAR_F_FORM_HZ As Global.System.Data.DataColumn
        
        Private columnAR_F_FORM_KLORD As Global.System.Data.DataColumn
        
        Private columnAR_F_FORM_AUFM As Global.System.Data.DataColumn
        
        Private columnAR_F_FORM_Sonst As Global.System.Data.DataColumn
        
        Private columnGES_FP As Global.System.Data.DataColumn
        
        Private columnGES_F As Global.System.Data.DataColumn
        
        Private columnGES_LF As Global.System.Data.DataColumn
        
        Private columnGES_MF As Global.System.Data.DataColumn
        
        Private columnGES_SF As Global.System.Data.DataColumn
        
        Private columnGES_Z_M As Global.System.Data.DataColumn
        
        Private columnGES_Z_S As Global.System.Data.DataColumn
        
        Private columnGES_FP_Z As Global.System.Data.DataColumn
        
        Private columnGES_K As Global.System.Data.DataColumn
        
        Private columnGES_LK As Global.System.Data.DataColumn
        
        Private columnGES_NK As Global.System.Data.DataColumn
        
        Private columnGES_SK As Global.System.Data.DataColumn
        
        Private columnGES_FP_K As Global.System.Data.DataColumn
        
        Private columnGES_A As Global.System.Data.DataColumn
        
        Private columnGES_A_Z As Global.System.Data.DataColumn
        
        Private columnGES_F_NK As Global.System.Data.DataColumn
        
        Private columnGES_F_KN As Global.System.Data.DataColumn
        
        Private columnGES_F_KY As Global.System.Data.DataColumn
        
        Private columnGES_F_YK As Global.System.Data.DataColumn
        
        Private columnGES_F_YW As Global.System.Data.DataColumn
        
        Private columnGES_F_WY As Global.System.Data.DataColumn
        
        Private columnGES_F_WI As Global.System.Data.DataColumn
        
        Private columnGES_F_IW As Global.System.Data.DataColumn
        
        Private columnGES_F_NY As Global.System.Data.DataColumn
        
        Private columnGES_F_YN As Global.System.Data.DataColumn
        
        Private columnGES_F_KW As Global.System.Data.DataColumn
        
        Private columnGES_F_WK As Global.System.Data.DataColumn
        
        Private columnGES_F_YI As Global.System.Data.DataColumn
        
        Private columnGES_F_IY As Global.System.Data.DataColumn
        
        Private columnGES_F_NW As Global.System.Data.DataColumn
        
        Private columnGES_F_WN As Global.System.Data.DataColumn
        
        Private columnGES_F_KI As Global.System.Data.DataColumn
        
        Private columnGES_F_IK As Global.System.Data.DataColumn
        
        Private columnGES_F_NI As Global.System.Data.DataColumn
        
        Private columnGES_F_IN As Global.System.Data.DataColumn
        
        Private columnGES_F_KAESHI As Global.System.Data.DataColumn
        
        Private columnGES_F_NS As Global.System.Data.DataColumn
        
        Private columnGES_F_SN As Global.System.Data.DataColumn
        
        Private columnGES_F_NS_Rol As Global.System.Data.DataColumn
        
        Private columnGES_F_NS_FA As Global.System.Data.DataColumn
        
        Private columnGES_F_NS_Def As Global.System.Data.DataColumn
        
        Private columnGES_F_NS_Griff As Global.System.Data.DataColumn
        
        Private columnGES_F_NS_MR As Global.System.Data.DataColumn
        
        Private columnGES_F_NS_Sonst As Global.System.Data.DataColumn
        
        Private columnGES_F_SN_Rol As Global.System.Data.DataColumn
        
        Private columnGES_F_SN_FA As Global.System.Data.DataColumn
        
        Private columnGES_F_SN_Def As Global.System.Data.DataColumn
        
        Private columnGES_F_SN_Griff As Global.System.Data.DataColumn
        
        Private columnGES_F_SN_MR As Global.System.Data.DataColumn
        
        Private columnGES_F_SN_Sonst As Global.System.Data.DataColumn
        
        Private columnGES_F_NH As Global.System.Data.DataColumn
        
        Private columnGES_F_HN As Global.System.Data.DataColumn
        
        Private columnGES_F_NH_Div As Global.System.Data.DataColumn
        
        Private columnGES_F_NH_Kawa As Global.System.Data.DataColumn
        
        Private columnGES_F_NH_Unsport As Global.System.Data.DataColumn
        
        Private columnGES_F_NH_Sonst As Global.System.Data.DataColumn
        
        Private columnGES_F_HN_Div As Global.System.Data.DataColumn
        
        Private columnGES_F_HN_Kawa As Global.System.Data.DataColumn
        
        Private columnGES_F_HN_Unsport As Global.System.Data.DataColumn
        
        Private columnGES_F_HN_Sonst As Global.System.Data.DataColumn
        
        Private columnGES_F_M As Global.System.Data.DataColumn
        
        Private columnGES_F_M_ZF As Global.System.Data.DataColumn
        
        Private columnGES_F_M_ZS As Global.System.Data.DataColumn
        
        Private columnGES_F_M_F As Global.System.Data.DataColumn
        
        Private columnGES_F_O As Global.System.Data.DataColumn
        
        Private columnGES_F_O_ZF As Global.System.Data.DataColumn
        
        Private columnGES_F_O_ZS As Global.System.Data.DataColumn
        
        Private columnGES_F_O_F As Global.System.Data.DataColumn
        
        Private columnGES_F_T As Global.System.Data.DataColumn
        
        Private columnGES_F_T_ZF As Global.System.Data.DataColumn
        
        Private columnGES_F_T_ZS As Global.System.Data.DataColumn
        
        Private columnGES_F_T_F As Global.System.Data.DataColumn
        
        Private columnGES_F_INOUT As Global.System.Data.DataColumn
        
        Private columnGES_F_OUTIN As Global.System.Data.DataColumn
        
        Private columnGES_F_FORM As Global.System.Data.DataColumn
        
        Private columnGES_F_FORM_HZ As Global.System.Data.DataColumn
        
        Private columnGES_S_FORM_KLORD As Global.System.Data.DataColumn
        
        Private columnGES_F_FORM_AUFM As Global.System.Data.DataColumn
        
        Private columnGES_F_FORM_Sonst As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnVID = MyBase.Columns("VID")
            Me.columnKRID = MyBase.Columns("KRID")
            Me.columnBeobachter = MyBase.Columns("Beobachter")
            Me.columnHKR_FP = MyBase.Columns("HKR_FP")
            Me.columnHKR_F = MyBase.Columns("HKR_F")
            Me.columnHKR_LF = MyBase.Columns("HKR_LF")
            Me.columnHKR_MF = MyBase.Columns("HKR_MF")
            Me.columnHKR_SF = MyBase.Columns("HKR_SF")
            Me.columnHKR_Z_M = MyBase.Columns("HKR_Z_M")
            Me.columnHKR_Z_S = MyBase.Columns("HKR_Z_S")
            Me.columnHKR_FP_Z = MyBase.Columns("HKR_FP_Z")
            Me.columnHKR_K = MyBase.Columns("HKR_K")
            Me.columnHKR_LK = MyBase.Columns("HKR_LK")
            Me.columnHKR_NK = MyBase.Columns("HKR_NK")
            Me.columnHKR_SK = MyBase.Columns("HKR_SK")
            Me.columnHKR_K_Z = MyBase.Columns("HKR_K_Z")
            Me.columnHKR_A = MyBase.Columns("HKR_A")
            Me.columnHKR_A_Z = MyBase.Columns("HKR_A_Z")
            Me.columnHKR_F_NK = MyBase.Columns("HKR_F_NK")
            Me.columnHKR_F_KN = MyBase.Columns("HKR_F_KN")
            Me.columnHKR_F_KY = MyBase.Columns("HKR_F_KY")
            Me.columnHKR_F_YK = MyBase.Columns("HKR_F_YK")
            Me.columnHKR_F_YW = MyBase.Columns("HKR_F_YW")
            Me.columnHKR_F_WY = MyBase.Columns("HKR_F_WY")
            Me.columnHKR_F_WI = MyBase.Columns("HKR_F_WI")
            Me.columnHKR_F_IW = MyBase.Columns("HKR_F_IW")
            Me.columnHKR_F_NY = MyBase.Columns("HKR_F_NY")
            Me.columnHKR_F_YN = MyBase.Columns("HKR_F_YN")
            Me.columnHKR_F_KW = MyBase.Columns("HKR_F_KW")
            Me.columnHKR_F_WK = MyBase.Columns("HKR_F_WK")
            Me.columnHKR_F_YI = MyBase.Columns("HKR_F_YI")
            Me.columnHKR_F_IY = MyBase.Columns("HKR_F_IY")
            Me.columnHKR_F_NW = MyBase.Columns("HKR_F_NW")
            Me.columnHKR_F_WN = MyBase.Columns("HKR_F_WN")
            Me.columnHKR_F_KI = MyBase.Columns("HKR_F_KI")
            Me.columnHKR_F_IK = MyBase.Columns("HKR_F_IK")
            Me.columnHKR_F_NI = MyBase.Columns("HKR_F_NI")
            Me.columnHKR_F_IN = MyBase.Columns("HKR_F_IN")
            Me.columnHKR_F_KAESHI = MyBase.Columns("HKR_F_KAESHI")
            Me.columnHKR_F_NS = MyBase.Columns("HKR_F_NS")
            Me.columnHKR_F_SN = MyBase.Columns("HKR_F_SN")
            Me.columnHKR_F_NS_Rol = MyBase.Columns("HKR_F_NS_Rol")
            Me.columnHKR_F_NS_FA = MyBase.Columns("HKR_F_NS_FA")
            Me.columnHKR_F_NS_Def = MyBase.Columns("HKR_F_NS_Def")
            Me.columnHKR_F_NS_Griff = MyBase.Columns("HKR_F_NS_Griff")
            Me.columnHKR_F_NS_MR = MyBase.Columns("HKR_F_NS_MR")
            Me.columnHKR_F_NS_Sonst = MyBase.Columns("HKR_F_NS_Sonst")
            Me.columnHKR_F_SN_Rol = MyBase.Columns("HKR_F_SN_Rol")
            Me.columnHKR_F_SN_FA = MyBase.Columns("HKR_F_SN_FA")
            Me.columnHKR_F_SN_Def = MyBase.Columns("HKR_F_SN_Def")
            Me.columnHKR_F_SN_Griff = MyBase.Columns("HKR_F_SN_Griff")
            Me.columnHKR_F_SN_MR = MyBase.Columns("HKR_F_SN_MR")
            Me.columnHKR_F_SN_Sonst = MyBase.Columns("HKR_F_SN_Sonst")
            Me.columnHKR_F_NH = MyBase.Columns("HKR_F_NH")
            Me.columnHKR_F_HN = MyBase.Columns("HKR_F_HN")
            Me.columnHKR_F_NH_Div = MyBase.Columns("HKR_F_NH_Div")
            Me.columnHKR_F_NH_Kawa = MyBase.Columns("HKR_F_NH_Kawa")
            Me.columnHKR_F_NH_Unsport = MyBase.Columns("HKR_F_NH_Unsport")
            Me.columnHKR_F_NH_Sonst = MyBase.Columns("HKR_F_NH_Sonst")
            Me.columnHKR_F_HN_Div = MyBase.Columns("HKR_F_HN_Div")
            Me.columnHKR_F_HN_Kawa = MyBase.Columns("HKR_F_HN_Kawa")
            Me.columnHKR_F_HN_Unsport = MyBase.Columns("HKR_F_HN_Unsport")
            Me.columnHKR_F_HN_Sonst = MyBase.Columns("HKR_F_HN_Sonst")
            Me.columnHKR_F_M = MyBase.Columns("HKR_F_M")
            Me.columnHKR_F_M_ZF = MyBase.Columns("HKR_F_M_ZF")
            Me.columnHKR_F_M_ZS = MyBase.Columns("HKR_F_M_ZS")
            Me.columnHKR_F_M_F = MyBase.Columns("HKR_F_M_F")
            Me.columnHKR_F_O = MyBase.Columns("HKR_F_O")
            Me.columnHKR_F_O_ZF = MyBase.Columns("HKR_F_O_ZF")
            Me.columnHKR_F_O_ZS = MyBase.Columns("HKR_F_O_ZS")
            Me.columnHKR_F_O_F = MyBase.Columns("HKR_F_O_F")
            Me.columnHKR_F_T = MyBase.Columns("HKR_F_T")
            Me.columnHKR_F_T_ZF = MyBase.Columns("HKR_F_T_ZF")
            Me.columnHKR_F_T_ZS = MyBase.Columns("HKR_F_T_ZS")
            Me.columnHKR_F_T_F = MyBase.Columns("HKR_F_T_F")
            Me.columnHKR_F_INOUT = MyBase.Columns("HKR_F_INOUT")
            Me.columnHKR_F_OUTIN = MyBase.Columns("HKR_F_OUTIN")
            Me.columnHKR_F_FORM = MyBase.Columns("HKR_F_FORM")
            Me.columnHKR_F_FORM_HZ = MyBase.Columns("HKR_F_FORM_HZ")
            Me.columnHKR_F_FORM_KLORD = MyBase.Columns("HKR_F_FORM_KLORD")
            Me.columnHKR_F_FORM_AUFM = MyBase.Columns("HKR_F_FORM_AUFM")
            Me.columnHKR_F_FORM_Sonst = MyBase.Columns("HKR_F_FORM_Sonst")
            Me.columnAR_FP = MyBase.Columns("AR_FP")
            Me.columnAR_F = MyBase.Columns("AR_F")
            Me.columnAR_LF = MyBase.Columns("AR_LF")
            Me.columnAR_MF = MyBase.Columns("AR_MF")
            Me.columnAR_SF = MyBase.Columns("AR_SF")
            Me.columnAR_Z_M = MyBase.Columns("AR_Z_M")
            Me.columnAR_Z_S = MyBase.Columns("AR_Z_S")
            Me.columnAR_FP_Z = MyBase.Columns("AR_FP_Z")
            Me.columnAR_K = MyBase.Columns("AR_K")
            Me.columnAR_LK = MyBase.Columns("AR_LK")
            Me.columnAR_NK = MyBase.Columns("AR_NK")
            Me.columnAR_SK = MyBase.Columns("AR_SK")
            Me.columnAR_K_Z = MyBase.Columns("AR_K_Z")
            Me.columnAR_A = MyBase.Columns("AR_A")
            Me.columnAR_A_Z = MyBase.Columns("AR_A_Z")
            Me.columnAR_F_NK = MyBase.Columns("AR_F_NK")
            Me.columnAR_F_KN = MyBase.Columns("AR_F_KN")
            Me.columnAR_F_KY = MyBase.Columns("AR_F_KY")
            Me.columnAR_F_YK = MyBase.Columns("AR_F_YK")
            Me.columnAR_F_YW = MyBase.Columns("AR_F_YW")
            Me.columnAR_F_WY = MyBase.Columns("AR_F_WY")
            Me.columnAR_F_WI = MyBase.Columns("AR_F_WI")
            Me.columnAR_F_IW = MyBase.Columns("AR_F_IW")
            Me.columnAR_F_NY = MyBase.Columns("AR_F_NY")
            Me.columnAR_F_YN = MyBase.Columns("AR_F_YN")
            Me.columnAR_F_KW = MyBase.Columns("AR_F_KW")
            Me.columnAR_F_WK = MyBase.Columns("AR_F_WK")
            Me.columnAR_F_YI = MyBase.Columns("AR_F_YI")
            Me.columnAR_F_IY = MyBase.Columns("AR_F_IY")
            Me.columnAR_F_NW = MyBase.Columns("AR_F_NW")
            Me.columnAR_F_WN = MyBase.Columns("AR_F_WN")
            Me.columnAR_F_KI = MyBase.Columns("AR_F_KI")
            Me.columnAR_F_IK = MyBase.Columns("AR_F_IK")
            Me.columnAR_F_NI = MyBase.Columns("AR_F_NI")
            Me.columnAR_F_IN = MyBase.Columns("AR_F_IN")
            Me.columnAR_F_KAESHI = MyBase.Columns("AR_F_KAESHI")
            Me.columnAR_F_NS = MyBase.Columns("AR_F_NS")
            Me.columnAR_F_SN = MyBase.Columns("AR_F_SN")
            Me.columnAR_F_NS_Rol = MyBase.Columns("AR_F_NS_Rol")
            Me.columnAR_F_NS_FA = MyBase.Columns("AR_F_NS_FA")
            Me.columnAR_F_NS_Def = MyBase.Columns("AR_F_NS_Def")
            Me.columnAR_F_NS_Griff = MyBase.Columns("AR_F_NS_Griff")
            Me.columnAR_F_NS_MR = MyBase.Columns("AR_F_NS_MR")
            Me.columnAR_F_NS_Sonst = MyBase.Columns("AR_F_NS_Sonst")
            Me.columnAR_F_SN_Rol = MyBase.Columns("AR_F_SN_Rol")
            Me.columnAR_F_SN_FA = MyBase.Columns("AR_F_SN_FA")
            Me.columnAR_F_SN_Def = MyBase.Columns("AR_F_SN_Def")
            Me.columnAR_F_SN_Griff = MyBase.Columns("AR_F_SN_Griff")
            Me.columnAR_F_SN_MR = MyBase.Columns("AR_F_SN_MR")
            Me.columnAR_F_SN_Sonst = MyBase.Columns("AR_F_SN_Sonst")
            Me.columnAR_F_NH = MyBase.Columns("AR_F_NH")
            Me.columnAR_F_HN = MyBase.Columns("AR_F_HN")
            Me.columnAR_F_NH_Div = MyBase.Columns("AR_F_NH_Div")
            Me.columnAR_F_NH_Kawa = MyBase.Columns("AR_F_NH_Kawa")
            Me.columnAR_F_NH_Unsport = MyBase.Columns("AR_F_NH_Unsport")
            Me.columnAR_F_NH_Sonst = MyBase.Columns("AR_F_NH_Sonst")
            Me.columnAR_F_HN_Div = MyBase.Columns("AR_F_HN_Div")
            Me.columnAR_F_HN_Kawa = MyBase.Columns("AR_F_HN_Kawa")
            Me.columnAR_F_HN_Unsport = MyBase.Columns("AR_F_HN_Unsport")
            Me.columnAR_F_HN_Sonst = MyBase.Columns("AR_F_HN_Sonst")
            Me.columnAR_F_M = MyBase.Columns("AR_F_M")
            Me.columnAR_F_M_ZF = MyBase.Columns("AR_F_M_ZF")
            Me.columnAR_F_M_ZS = MyBase.Columns("AR_F_M_ZS")
            Me.columnAR_F_M_F = MyBase.Columns("AR_F_M_F")
            Me.columnAR_F_O = MyBase.Columns("AR_F_O")
            Me.columnAR_F_O_ZF = MyBase.Columns("AR_F_O_ZF")
            Me.columnAR_F_O_ZS = MyBase.Columns("AR_F_O_ZS")
            Me.columnAR_F_O_F = MyBase.Columns("AR_F_O_F")
            Me.columnAR_F_T = MyBase.Columns("AR_F_T")
            Me.columnAR_F_T_ZF = MyBase.Columns("AR_F_T_ZF")
            Me.columnAR_F_T_ZS = MyBase.Columns("AR_F_T_ZS")
            Me.columnAR_F_T_F = MyBase.Columns("AR_F_T_F")
            Me.columnAR_F_INOUT = MyBase.Columns("AR_F_INOUT")
            Me.columnAR_F_OUTIN = MyBase.Columns("AR_F_OUTIN")
            Me.columnAR_F_FORM = MyBase.Columns("AR_F_FORM")
            Me.columnAR_F_FORM_HZ = MyBase.Columns("AR_F_FORM_HZ")
            Me.columnAR_F_FORM_KLORD = MyBase.Columns("AR_F_FORM_KLORD")
            Me.columnAR_F_FORM_AUFM = MyBase.Columns("AR_F_FORM_AUFM")
            Me.columnAR_F_FORM_Sonst = MyBase.Columns("AR_F_FORM_Sonst")
            Me.columnGES_FP = MyBase.Columns("GES_FP")
            Me.columnGES_F = MyBase.Columns("GES_F")
            Me.columnGES_LF = MyBase.Columns("GES_LF")
            Me.columnGES_MF = MyBase.Columns("GES_MF")
            Me.columnGES_SF = MyBase.Columns("GES_SF")
            Me.columnGES_Z_M = MyBase.Columns("GES_Z_M")
            Me.columnGES_Z_S = MyBase.Columns("GES_Z_S")
            Me.columnGES_FP_Z = MyBase.Columns("GES_FP_Z")
            Me.columnGES_K = MyBase.Columns("GES_K")
            Me.columnGES_LK = MyBase.Columns("GES_LK")
            Me.columnGES_NK = MyBase.Columns("GES_NK")
            Me.columnGES_SK = MyBase.Columns("GES_SK")
            Me.columnGES_FP_K = MyBase.Columns("GES_FP_K")
            Me.columnGES_A = MyBase.Columns("GES_A")
            Me.columnGES_A_Z = MyBase.Columns("GES_A_Z")
            Me.columnGES_F_NK = MyBase.Columns("GES_F_NK")
            Me.columnGES_F_KN = MyBase.Columns("GES_F_KN")
            Me.columnGES_F_KY = MyBase.Columns("GES_F_KY")
            Me.columnGES_F_YK = MyBase.Columns("GES_F_YK")
            Me.columnGES_F_YW = MyBase.Columns("GES_F_YW")
            Me.columnGES_F_WY = MyBase.Columns("GES_F_WY")
            Me.columnGES_F_WI = MyBase.Columns("GES_F_WI")
            Me.columnGES_F_IW = MyBase.Columns("GES_F_IW")
            Me.columnGES_F_NY = MyBase.Columns("GES_F_NY")
            Me.columnGES_F_YN = MyBase.Columns("GES_F_YN")
            Me.columnGES_F_KW = MyBase.Columns("GES_F_KW")
            Me.columnGES_F_WK = MyBase.Columns("GES_F_WK")
            Me.columnGES_F_YI = MyBase.Columns("GES_F_YI")
            Me.columnGES_F_IY = MyBase.Columns("GES_F_IY")
            Me.columnGES_F_NW = MyBase.Columns("GES_F_NW")
            Me.columnGES_F_WN = MyBase.Columns("GES_F_WN")
            Me.columnGES_F_KI = MyBase.Columns("GES_F_KI")
            Me.columnGES_F_IK = MyBase.Columns("GES_F_IK")
            Me.columnGES_F_NI = MyBase.Columns("GES_F_NI")
            Me.columnGES_F_IN = MyBase.Columns("GES_F_IN")
            Me.columnGES_F_KAESHI = MyBase.Columns("GES_F_KAESHI")
            Me.columnGES_F_NS = MyBase.Columns("GES_F_NS")
            Me.columnGES_F_SN = MyBase.Columns("GES_F_SN")
            Me.columnGES_F_NS_Rol = MyBase.Columns("GES_F_NS_Rol")
            Me.columnGES_F_NS_FA = MyBase.Columns("GES_F_NS_FA")
            Me.columnGES_F_NS_Def = MyBase.Columns("GES_F_NS_Def")
            Me.columnGES_F_NS_Griff = MyBase.Columns("GES_F_NS_Griff")
            Me.columnGES_F_NS_MR = MyBase.Columns("GES_F_NS_MR")
            Me.columnGES_F_NS_Sonst = MyBase.Columns("GES_F_NS_Sonst")
            Me.columnGES_F_SN_Rol = MyBase.Columns("GES_F_SN_Rol")
            Me.columnGES_F_SN_FA = MyBase.Columns("GES_F_SN_FA")
            Me.columnGES_F_SN_Def = MyBase.Columns("GES_F_SN_Def")
            Me.columnGES_F_SN_Griff = MyBase.Columns("GES_F_SN_Griff")
            Me.columnGES_F_SN_MR = MyBase.Columns("GES_F_SN_MR")
            Me.columnGES_F_SN_Sonst = MyBase.Columns("GES_F_SN_Sonst")
            Me.columnGES_F_NH = MyBase.Columns("GES_F_NH")
            Me.columnGES_F_HN = MyBase.Columns("GES_F_HN")
            Me.columnGES_F_NH_Div = MyBase.Columns("GES_F_NH_Div")
            Me.columnGES_F_NH_Kawa = MyBase.Columns("GES_F_NH_Kawa")
            Me.columnGES_F_NH_Unsport = MyBase.Columns("GES_F_NH_Unsport")
            Me.columnGES_F_NH_Sonst = MyBase.Columns("GES_F_NH_Sonst")
            Me.columnGES_F_HN_Div = MyBase.Columns("GES_F_HN_Div")
            Me.columnGES_F_HN_Kawa = MyBase.Columns("GES_F_HN_Kawa")
            Me.columnGES_F_HN_Unsport = MyBase.Columns("GES_F_HN_Unsport")
            Me.columnGES_F_HN_Sonst = MyBase.Columns("GES_F_HN_Sonst")
            Me.columnGES_F_M = MyBase.Columns("GES_F_M")
            Me.columnGES_F_M_ZF = MyBase.Columns("GES_F_M_ZF")
            Me.columnGES_F_M_ZS = MyBase.Columns("GES_F_M_ZS")
            Me.columnGES_F_M_F = MyBase.Columns("GES_F_M_F")
            Me.columnGES_F_O = MyBase.Columns("GES_F_O")
            Me.columnGES_F_O_ZF = MyBase.Columns("GES_F_O_ZF")
            Me.columnGES_F_O_ZS = MyBase.Columns("GES_F_O_ZS")
            Me.columnGES_F_O_F = MyBase.Columns("GES_F_O_F")
            Me.columnGES_F_T = MyBase.Columns("GES_F_T")
            Me.columnGES_F_T_ZF = MyBase.Columns("GES_F_T_ZF")
            Me.columnGES_F_T_ZS = MyBase.Columns("GES_F_T_ZS")
            Me.columnGES_F_T_F = MyBase.Columns("GES_F_T_F")
            Me.columnGES_F_INOUT = MyBase.Columns("GES_F_INOUT")
            Me.columnGES_F_OUTIN = MyBase.Columns("GES_F_OUTIN")
            Me.columnGES_F_FORM = MyBase.Columns("GES_F_FORM")
            Me.columnGES_F_FORM_HZ = MyBase.Columns("GES_F_FORM_HZ")
            Me.columnGES_S_FORM_KLORD = MyBase.Columns("GES_S_FORM_KLORD")
            Me.columnGES_F_FORM_AUFM = MyBase.Columns("GES_F_FORM_AUFM")
            Me.columnGES_F_FORM_Sonst = MyBase.Columns("GES_F_FORM_Sonst")
        End Sub
        
    End Class
    
End Class
