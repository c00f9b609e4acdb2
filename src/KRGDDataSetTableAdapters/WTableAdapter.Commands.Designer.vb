Option Strict Off
Option Explicit On

Namespace KRGDDataSetTableAdapters
    
    Partial Public Class WTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = My.MySettings.Default.KRGDConnectionString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT VID, KRID, Beobachter, HKR_FP, HKR_F, HKR_LF, HKR_MF, HKR_SF, HKR_Z_M, HK"& _ 
                "R_Z_S, HKR_FP_Z, HKR_K, HKR_LK, HKR_NK, HKR_SK, HKR_K_Z, HKR_A, HKR_A_Z, HKR_F_NK"& _ 
                ", HKR_F_KN, HKR_F_KY, HKR_F_YK, HKR_F_YW, HKR_F_WY, HKR_F_WI, HKR_F_IW, HKR_F_NY"& _ 
                ", HKR_F_YN, HKR_F_KW, HKR_F_WK, HKR_F_YI, HKR_F_IY, HKR_F_NW, HKR_F_WN, HKR_F_KI"& _ 
                ", HKR_F_IK, HKR_F_NI, HKR_F_IN, HKR_F_KAESHI, HKR_F_NS, HKR_F_SN, HKR_F_NS_Rol, "& _ 
                "HKR_F_NS_FA, HKR_F_NS_Def, HKR_F_NS_Griff, HKR_F_NS_MR, HKR_F_NS_Sonst, HKR_F_SN_"& _ 
                "Rol, HKR_F_SN_FA, HKR_F_SN_Def, HKR_F_SN_Griff, HKR_F_SN_MR, HKR_F_SN_Sonst, HKR"& _ 
                "_F_NH, HKR_F_HN, HKR_F_NH_Div, HKR_F_NH_Kawa, HKR_F_NH_Unsport, HKR_F_NH_Sonst, H"& _ 
                "KR_F_HN_Div, HKR_F_HN_Kawa, HKR_F_HN_Unsport, HKR_F_HN_Sonst, HKR_F_M, HKR_F_M_Z"& _ 
                "F, HKR_F_M_ZS, HKR_F_M_F, HKR_F_O, HKR_F_O_ZF, HKR_F_O_ZS, HKR_F_O_F, HKR_F_T, HK"& _ 
                "R_F_T_ZF, HKR_F_T_ZS, HKR_F_T_F, HKR_F_INOUT, HKR_F_OUTIN, HKR_F_FORM, HKR_F_FORM"& _ 
                "_HZ, HKR_F_FORM_KLORD, HKR_F_FORM_AUFM, HKR_F_FORM_Sonst, AR_FP, AR_F, AR_LF, AR"& _ 
                "_MF, AR_SF, AR_Z_M, AR_Z_S, AR_FP_Z, AR_K, AR_LK, AR_NK, AR_SK, AR_K_Z, AR_A, AR_"& _ 
                "A_Z, AR_F_NK, AR_F_KN, AR_F_KY, AR_F_YK, AR_F_YW, AR_F_WY, AR_F_WI, AR_F_IW, AR_"& _ 
                "F_NY, AR_F_YN, AR_F_KW, AR_F_WK, AR_F_YI, AR_F_IY, AR_F_NW, AR_F_WN, AR_F_KI, AR_"& _ 
                "F_IK, AR_F_NI, AR_F_IN, AR_F_KAESHI, AR_F_NS, AR_F_SN, AR_F_NS_Rol, AR_F_NS_FA, A"& _ 
                "R_F_NS_Def, AR_F_NS_Griff, AR_F_NS_MR, AR_F_NS_Sonst, AR_F_SN_Rol, AR_F_SN_FA, AR"& _ 
                "_F_SN_Def, AR_F_SN_Griff, AR_F_SN_MR, AR_F_SN_Sonst, AR_F_NH, AR_F_HN, AR_F_NH_Di"& _ 
                "v, AR_F_NH_Kawa, AR_F_NH_Unsport, AR_F_NH_Sonst, AR_F_HN_Div, AR_F_HN_Kawa, AR_F_"& _ 
                "HN_Unsport, AR_F_HN_Sonst, AR_F_M, AR_F_M_ZF, AR_F_M_ZS, AR_F_M_F, AR_F_O, AR_F_O"& _ 
                "_ZF, AR_F_O_ZS, AR_F_O_F, AR_F_T, AR_F_T_ZF, AR_F_T_ZS, AR_F_T_F, AR_F_INOUT, AR_"& _ 
                "F_OUTIN, AR_F_FORM, AR_F_FORM_HZ, AR_F_FORM_KLORD, AR_F_FORM_AUFM, AR_F_FORM_Son"& _ 
                "st, GES_FP, GES_F, GES_LF, GES_MF, GES_SF, GES_Z_M, GES_Z_S, GES_FP_Z, GES_K, GES"& _ 
                "_LK, GES_NK, GES_SK, GES_FP_K, GES_A, GES_A_Z, GES_F_NK, GES_F_KN, GES_F_KY, GES_"& _ 
                "F_YK, GES_F_YW, GES_F_WY, GES_F_WI, GES_F_IW, GES_F_NY, GES_F_YN, GES_F_KW, GES_F"& _ 
                "_WK, GES_F_YI, GES_F_IY, GES_F_NW, GES_F_WN, GES_F_KI, GES_F_IK, GES_F_NI, GES_F_"& _ 
                "IN, GES_F_KAESHI, GES_F_NS, GES_F_SN, GES_F_NS_Rol, GES_F_NS_FA, GES_F_NS_Def, GE"& _ 
                "S_F_NS_Griff, GES_F_NS_MR, GES_F_NS_Sonst, GES_F_SN_Rol, GES_F_SN_FA, GES_F_SN_De"& _ 
                "f, GES_F_SN_Griff, GES_F_SN_MR, GES_F_SN_Sonst, GES_F_NH, GES_F_HN, GES_F_NH_Div,"& _ 
                " GES_F_NH_Kawa, GES_F_NH_Unsport, GES_F_NH_Sonst, GES_F_HN_Div, GES_F_HN_Kawa, GE"& _ 
                "S_F_HN_Unsport, GES_F_HN_Sonst, GES_F_M, GES_F_M_ZF, GES_F_M_ZS, GES_F_M_F, GES_F"& _ 
                "_O, GES_F_O_ZF, GES_F_O_ZS, GES_F_O_F, GES_F_T, GES_F_T_ZF, GES_F_T_ZS, GES_F_T_F"& _ 
                ", GES_F_INOUT, GES_F_OUTIN, GES_F_FORM, GES_F_FORM_HZ, GES_S_FORM_KLORD, GES_F_FO"& _ 
                "RM_AUFM, GES_F_FORM_Sonst FROM dbo.W"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As KRGDDataSet.WDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As KRGDDataSet.WDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As KRGDDataSet.WDataTable = New KRGDDataSet.WDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As KRGDDataSet.WDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As KRGDDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "W")
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
    End Class
    
End Namespace
