Partial Public Class KRGDDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class WDataTable
        Inherits Global.System.Data.TypedTableBase(Of WRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event WRowChanged As WRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event WRowDeleting As WRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event WRowDeleted As WRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddWRow(ByVal row As WRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddWRow( _
                    ByVal VID As Integer,  _
                    ByVal KRID As Integer,  _
                    ByVal Beobachter As String,  _
                    ByVal HKR_FP As Integer,  _
                    ByVal HKR_F As Integer,  _
                    ByVal HKR_LF As Integer,  _
                    ByVal HKR_MF As Integer,  _
                    ByVal HKR_SF As Integer,  _
                    ByVal HKR_Z_M As Integer,  _
                    ByVal HKR_Z_S As Integer,  _
                    ByVal HKR_FP_Z As Single,  _
                    ByVal HKR_K As Integer,  _
                    ByVal HKR_LK As Integer,  _
                    ByVal HKR_NK As Integer,  _
                    ByVal HKR_SK As Integer,  _
                    ByVal HKR_K_Z As Single,  _
                    ByVal HKR_A As Integer,  _
                    ByVal HKR_A_Z As Single,  _
                    ByVal HKR_F_NK As Integer,  _
                    ByVal HKR_F_KN As Integer,  _
                    ByVal HKR_F_KY As Integer,  _
                    ByVal HKR_F_YK As Integer,  _
                    ByVal HKR_F_YW As Integer,  _
                    ByVal HKR_F_WY As Integer,  _
                    ByVal HKR_F_WI As Integer,  _
                    ByVal HKR_F_IW As Integer,  _
                    ByVal HKR_F_NY As Integer,  _
                    ByVal HKR_F_YN As Integer,  _
                    ByVal HKR_F_KW As Integer,  _
                    ByVal HKR_F_WK As Integer,  _
                    ByVal HKR_F_YI As Integer,  _
                    ByVal HKR_F_IY As Integer,  _
                    ByVal HKR_F_NW As Integer,  _
                    ByVal HKR_F_WN As Integer,  _
                    ByVal HKR_F_KI As Integer,  _
                    ByVal HKR_F_IK As Integer,  _
                    ByVal HKR_F_NI As Integer,  _
                    ByVal HKR_F_IN As Integer,  _
                    ByVal HKR_F_KAESHI As Integer,  _
                    ByVal HKR_F_NS As Integer,  _
                    ByVal HKR_F_SN As Integer,  _
                    ByVal HKR_F_NS_Rol As Integer,  _
                    ByVal HKR_F_NS_FA As Integer,  _
                    ByVal HKR_F_NS_Def As Integer,  _
                    ByVal HKR_F_NS_Griff As Integer,  _
                    ByVal HKR_F_NS_MR As Integer,  _
                    ByVal HKR_F_NS_Sonst As Integer,  _
                    ByVal HKR_F_SN_Rol As Integer,  _
                    ByVal HKR_F_SN_FA As Integer,  _
                    ByVal HKR_F_SN_Def As Integer,  _
                    ByVal HKR_F_SN_Griff As Integer,  _
                    ByVal HKR_F_SN_MR As Integer,  _
                    ByVal HKR_F_SN_Sonst As Integer,  _
                    ByVal HKR_F_NH As Integer,  _
                    ByVal HKR_F_HN As Integer,  _
                    ByVal HKR_F_NH_Div As Integer,  _
                    ByVal HKR_F_NH_Kawa As Integer,  _
                    ByVal HKR_F_NH_Unsport As Integer,  _
                    ByVal HKR_F_NH_Sonst As Integer,  _
                    ByVal HKR_F_HN_Div As Integer,  _
                    ByVal HKR_F_HN_Kawa As Integer,  _
                    ByVal HKR_F_HN_Unsport As Integer,  _
                    ByVal HKR_F_HN_Sonst As Integer,  _
                    ByVal HKR_F_M As Integer,  _
                    ByVal HKR_F_M_ZF As Integer,  _
                    ByVal HKR_F_M_ZS As Integer,  _
                    ByVal HKR_F_M_F As Integer,  _
                    ByVal HKR_F_O As Integer,  _
                    ByVal HKR_F_O_ZF As Integer,  _
                    ByVal HKR_F_O_ZS As Integer,  _
                    ByVal HKR_F_O_F As Integer,  _
                    ByVal HKR_F_T As Integer,  _
                    ByVal HKR_F_T_ZF As Integer,  _
                    ByVal HKR_F_T_ZS As Integer,  _
                    ByVal HKR_F_T_F As Integer,  _
                    ByVal HKR_F_INOUT As Integer,  _
                    ByVal HKR_F_OUTIN As Integer,  _
                    ByVal HKR_F_FORM As Integer,  _
                    ByVal HKR_F_FORM_HZ As Integer,  _
                    ByVal HKR_F_FORM_KLORD As Integer,  _
                    ByVal HKR_F_FORM_AUFM As Integer,  _
                    ByVal HKR_F_FORM_Sonst As Integer,  _
                    ByVal AR_FP As Integer,  _
                    ByVal AR_F As Integer,  _
                    ByVal AR_LF As Integer,  _
                    ByVal AR_MF As Integer,  _
                    ByVal AR_SF As Integer,  _
                    ByVal AR_Z_M As Integer,  _
                    ByVal AR_Z_S As Integer,  _
                    ByVal AR_FP_Z As Single,  _
                    ByVal AR_K As Integer,  _
                    ByVal AR_LK As Integer,  _
                    ByVal AR_NK As Integer,  _
                    ByVal AR_SK As Integer,  _
                    ByVal AR_K_Z As Single,  _
                    ByVal AR_A As Integer,  _
                    ByVal AR_A_Z As Single,  _
                    ByVal AR_F_NK As Integer,  _
                    ByVal AR_F_KN As Integer,  _
                    ByVal AR_F_KY As Integer,  _
                    ByVal AR_F_YK As Integer,  _
                    ByVal AR_F_YW As Integer,  _
                    ByVal AR_F_WY As Integer,  _
                    ByVal AR_F_WI As Integer,  _
                    ByVal AR_F_IW As Integer,  _
                    ByVal AR_F_NY As Integer,  _
                    ByVal AR_F_YN As Integer,  _
                    ByVal AR_F_KW As Integer,  _
                    ByVal AR_F_WK As Integer,  _
                    ByVal AR_F_YI As Integer,  _
                    ByVal AR_F_IY As Integer,  _
                    ByVal AR_F_NW As Integer,  _
                    ByVal AR_F_WN As Integer,  _
                    ByVal AR_F_KI As Integer,  _
                    ByVal AR_F_IK As Integer,  _
                    ByVal AR_F_NI As Integer,  _
                    ByVal AR_F_IN As Integer,  _
                    ByVal AR_F_KAESHI As Integer,  _
                    ByVal AR_F_NS As Integer,  _
                    ByVal AR_F_SN As Integer,  _
                    ByVal AR_F_NS_Rol As Integer,  _
                    ByVal AR_F_NS_FA As Integer,  _
                    ByVal AR_F_NS_Def As Integer,  _
                    ByVal AR_F_NS_Griff As Integer,  _
                    ByVal AR_F_NS_MR As Integer,  _
                    ByVal AR_F_NS_Sonst As Integer,  _
                    ByVal AR_F_SN_Rol As Integer,  _
                    ByVal AR_F_SN_FA As Integer,  _
                    ByVal AR_F_SN_Def As Integer,  _
                    ByVal AR_F_SN_Griff As Integer,  _
                    ByVal AR_F_SN_MR As Integer,  _
                    ByVal AR_F_SN_Sonst As Integer,  _
                    ByVal AR_F_NH As Integer,  _
                    ByVal AR_F_HN As Integer,  _
                    ByVal AR_F_NH_Div As Integer,  _
                    ByVal AR_F_NH_Kawa As Integer,  _
                    ByVal AR_F_NH_Unsport As Integer,  _
                    ByVal AR_F_NH_Sonst As Integer,  _
                    ByVal AR_F_HN_Div As Integer,  _
                    ByVal AR_F_HN_Kawa As Integer,  _
                    ByVal AR_F_HN_Unsport As Integer,  _
                    ByVal AR_F_HN_Sonst As Integer,  _
                    ByVal AR_F_M As Integer,  _
                    ByVal AR_F_M_ZF As Integer,  _
                    ByVal AR_F_M_ZS As Integer,  _
                    ByVal AR_F_M_F As Integer,  _
                    ByVal AR_F_O As Integer,  _
                    ByVal AR_F_O_ZF As Integer,  _
                    ByVal AR_F_O_ZS As Integer,  _
                    ByVal AR_F_O_F As Integer,  _
                    ByVal AR_F_T As Integer,  _
                    ByVal AR_F_T_ZF As Integer,  _
                    ByVal AR_F_T_ZS As Integer,  _
                    ByVal AR_F_T_F As Integer,  _
                    ByVal AR_F_INOUT As Integer,  _
                    ByVal AR_F_OUTIN As Integer,  _
                    ByVal AR_F_FORM As Integer,  _
                    ByVal AR_F_FORM_HZ As Integer,  _
                    ByVal AR_F_FORM_KLORD As Integer,  _
                    ByVal AR_F_FORM_AUFM As Integer,  _
                    ByVal AR_F_FORM_Sonst As Integer,  _
                    ByVal GES_FP As Integer,  _
                    ByVal GES_F As Integer,  _
                    ByVal GES_LF As Integer,  _
                    ByVal GES_MF As Integer,  _
                    ByVal GES_SF As Integer,  _
                    ByVal GES_Z_M As Integer,  _
                    ByVal GES_Z_S As Integer,  _
                    ByVal GES_FP_Z As Single,  _
                    ByVal GES_K As Integer,  _
                    ByVal GES_LK As Integer,  _
                    ByVal GES_NK As Integer,  _
                    ByVal GES_SK As Integer,  _
                    ByVal GES_FP_K As Single,  _
                    ByVal GES_A As Integer,  _
                    ByVal GES_A_Z As Single,  _
                    ByVal GES_F_NK As Integer,  _
                    ByVal GES_F_KN As Integer,  _
                    ByVal GES_F_KY As Integer,  _
                    ByVal GES_F_YK As Integer,  _
                    ByVal GES_F_YW As Integer,  _
                    ByVal GES_F_WY As Integer,  _
                    ByVal GES_F_WI As Integer,  _
                    ByVal GES_F_IW As Integer,  _
                    ByVal GES_F_NY As Integer,  _
                    ByVal GES_F_YN As Integer,  _
                    ByVal GES_F_KW As Integer,  _
                    ByVal GES_F_WK As Integer,  _
                    ByVal GES_F_YI As Integer,  _
                    ByVal GES_F_IY As Integer,  _
                    ByVal GES_F_NW As Integer,  _
                    ByVal GES_F_WN As Integer,  _
                    ByVal GES_F_KI As Integer,  _
                    ByVal GES_F_IK As Integer,  _
                    ByVal GES_F_NI As Integer,  _
                    ByVal GES_F_IN As Integer,  _
                    ByVal GES_F_KAESHI As Integer,  _
                    ByVal GES_F_NS As Integer,  _
                    ByVal GES_F_SN As Integer,  _
                    ByVal GES_F_NS_Rol As Integer,  _
                    ByVal GES_F_NS_FA As Integer,  _
                    ByVal GES_F_NS_Def As Integer,  _
                    ByVal GES_F_NS_Griff As Integer,  _
                    ByVal GES_F_NS_MR As Integer,  _
                    ByVal GES_F_NS_Sonst As Integer,  _
                    ByVal GES_F_SN_Rol As Integer,  _
                    ByVal GES_F_SN_FA As Integer,  _
                    ByVal GES_F_SN_Def As Integer,  _
                    ByVal GES_F_SN_Griff As Integer,  _
                    ByVal GES_F_SN_MR As Integer,  _
                    ByVal GES_F_SN_Sonst As Integer,  _
                    ByVal GES_F_NH As Integer,  _
                    ByVal GES_F_HN As Integer,  _
                    ByVal GES_F_NH_Div As Integer,  _
                    ByVal GES_F_NH_Kawa As Integer,  _
                    ByVal GES_F_NH_Unsport As Integer,  _
                    ByVal GES_F_NH_Sonst As Integer,  _
                    ByVal GES_F_HN_Div As Integer,  _
                    ByVal GES_F_HN_Kawa As Integer,  _
                    ByVal GES_F_HN_Unsport As Integer,  _
                    ByVal GES_F_HN_Sonst As Integer,  _
                    ByVal GES_F_M As Integer,  _
                    ByVal GES_F_M_ZF As Integer,  _
                    ByVal GES_F_M_ZS As Integer,  _
                    ByVal GES_F_M_F As Integer,  _
                    ByVal GES_F_O As Integer,  _
                    ByVal GES_F_O_ZF As Integer,  _
                    ByVal GES_F_O_ZS As Integer,  _
                    ByVal GES_F_O_F As Integer,  _
                    ByVal GES_F_T As Integer,  _
                    ByVal GES_F_T_ZF As Integer,  _
                    ByVal GES_F_T_ZS As Integer,  _
                    ByVal GES_F_T_F As Integer,  _
                    ByVal GES_F_INOUT As Integer,  _
                    ByVal GES_F_OUTIN As Integer,  _
                    ByVal GES_F_FORM As Integer,  _
                    ByVal GES_F_FORM_HZ As Integer,  _
                    ByVal GES_S_FORM_KLORD As Integer,  _
                    ByVal GES_F_FORM_AUFM As Integer,  _
                    ByVal GES_F_FORM_Sonst As Integer) As WRow
            Dim rowWRow As WRow = CType(Me.NewRow,WRow)
            Dim columnValuesArray() As Object = New Object() {VID, KRID, Beobachter, HKR_FP, HKR_F, HKR_LF, HKR_MF, HKR_SF, HKR_Z_M, HKR_Z_S, HKR_FP_Z, HKR_K, HKR_LK, HKR_NK, HKR_SK, HKR_K_Z, HKR_A, HKR_A_Z, HKR_F_NK, HKR_F_KN, HKR_F_KY, HKR_F_YK, HKR_F_YW, HKR_F_WY, HKR_F_WI, HKR_F_IW, HKR_F_NY, HKR_F_YN, HKR_F_KW, HKR_F_WK, HKR_F_YI, HKR_F_IY, HKR_F_NW, HKR_F_WN, HKR_F_KI, HKR_F_IK, HKR_F_NI, HKR_F_IN, HKR_F_KAESHI, HKR_F_NS, HKR_F_SN, HKR_F_NS_Rol, HKR_F_NS_FA, HKR_F_NS_Def, HKR_F_NS_Griff, HKR_F_NS_MR, HKR_F_NS_Sonst, HKR_F_SN_Rol, HKR_F_SN_FA, HKR_F_SN_Def, HKR_F_SN_Griff, HKR_F_SN_MR, HKR_F_SN_Sonst, HKR_F_NH, HKR_F_HN, HKR_F_NH_Div, HKR_F_NH_Kawa, HKR_F_NH_Unsport, HKR_F_NH_Sonst, HKR_F_HN_Div, HKR_F_HN_Kawa, HKR_F_HN_Unsport, HKR_F_HN_Sonst, HKR_F_M, HKR_F_M_ZF, HKR_F_M_ZS, HKR_F_M_F, HKR_F_O, HKR_F_O_ZF, HKR_F_O_ZS, HKR_F_O_F, HKR_F_T, HKR_F_T_ZF, HKR_F_T_ZS, HKR_F_T_F, HKR_F_INOUT, HKR_F_OUTIN, HKR_F_FORM, HKR_F_FORM_HZ, HKR_F_FORM_KLORD, HKR_F_FORM_AUFM, HKR_F_FORM_Sonst, AR_FP, AR_F, AR_LF, AR_MF, AR_SF, AR_Z_M, AR_Z_S, AR_FP_Z, AR_K, AR_LK, AR_NK, AR_SK, AR_K_Z, AR_A, AR_A_Z, AR_F_NK, AR_F_KN, AR_F_KY, AR_F_YK, AR_F_YW, AR_F_WY, AR_F_WI, AR_F_IW, AR_F_NY, AR_F_YN, AR_F_KW, AR_F_WK, AR_F_YI, AR_F_IY, AR_F_NW, AR_F_WN, AR_F_KI, AR_F_IK, AR_F_NI, AR_F_IN, AR_F_KAESHI, AR_F_NS, AR_F_SN, AR_F_NS_Rol, AR_F_NS_FA, AR_F_NS_Def, AR_F_NS_Griff, AR_F_NS_MR, AR_F_NS_Sonst, AR_F_SN_Rol, AR_F_SN_FA, AR_F_SN_Def, AR_F_SN_Griff, AR_F_SN_MR, AR_F_SN_Sonst, AR_F_NH, AR_F_HN, AR_F_NH_Div, AR_F_NH_Kawa, AR_F_NH_Unsport, AR_F_NH_Sonst, AR_F_HN_Div, AR_F_HN_Kawa, AR_F_HN_Unsport, AR_F_HN_Sonst, AR_F_M, AR_F_M_ZF, AR_F_M_ZS, AR_F_M_F, AR_F_O, AR_F_O_ZF, AR_F_O_ZS, AR_F_O_F, AR_F_T, AR_F_T_ZF, AR_F_T_ZS, AR_F_T_F, AR_F_INOUT, AR_F_OUTIN, AR_F_FORM, AR_F_FORM_HZ, AR_F_FORM_KLORD, AR_F_FORM_AUFM, AR_F_FORM_Sonst, GES_FP, GES_F, GES_LF, GES_MF, GES_SF, GES_Z_M, GES_Z_S, GES_FP_Z, GES_K, GES_LK, GES_NK, GES_SK, GES_FP_K, GES_A, GES_A_Z, GES_F_NK, GES_F_KN, GES_F_KY, GES_F_YK, GES_F_YW, GES_F_WY, GES_F_WI, GES_F_IW, GES_F_NY, GES_F_YN, GES_F_KW, GES_F_WK, GES_F_YI, GES_F_IY, GES_F_NW, GES_F_WN, GES_F_KI, GES_F_IK, GES_F_NI, GES_F_IN, GES_F_KAESHI, GES_F_NS, GES_F_SN, GES_F_NS_Rol, GES_F_NS_FA, GES_F_NS_Def, GES_F_NS_Griff, GES_F_NS_MR, GES_F_NS_Sonst, GES_F_SN_Rol, GES_F_SN_FA, GES_F_SN_Def, GES_F_SN_Griff, GES_F_SN_MR, GES_F_SN_Sonst, GES_F_NH, GES_F_HN, GES_F_NH_Div, GES_F_NH_Kawa, GES_F_NH_Unsport, GES_F_NH_Sonst, GES_F_HN_Div, GES_F_HN_Kawa, GES_F_HN_Unsport, GES_F_HN_Sonst, GES_F_M, GES_F_M_ZF, GES_F_M_ZS, GES_F_M_F, GES_F_O, GES_F_O_ZF, GES_F_O_ZS, GES_F_O_F, GES_F_T, GES_F_T_ZF, GES_F_T_ZS, GES_F_T_F, GES_F_INOUT, GES_F_OUTIN, GES_F_FORM, GES_F_FORM_HZ, GES_S_FORM_KLORD, GES_F_FORM_AUFM, GES_F_FORM_Sonst}
            rowWRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowWRow)
            Return rowWRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As WDataTable = CType(MyBase.Clone,WDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New WDataTable()
        End Function
        
    End Class
    
End Class
