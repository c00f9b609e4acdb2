Partial Public Class KRGDDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class WRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_NH_Unsport() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_NH_UnsportColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_NH_Unsport in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_NH_UnsportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_NH_Sonst() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_NH_SonstColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_NH_Sonst in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_NH_SonstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_HN_Div() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_HN_DivColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_HN_Div in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_HN_DivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_HN_Kawa() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_HN_KawaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_HN_Kawa in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_HN_KawaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_HN_Unsport() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_HN_UnsportColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_HN_Unsport in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_HN_UnsportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_HN_Sonst() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_HN_SonstColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_HN_Sonst in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_HN_SonstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_M() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_MColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_M in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_MColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_M_ZF() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_M_ZFColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_M_ZF in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_M_ZFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_M_ZS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_M_ZSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_M_ZS in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_M_ZSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_M_F() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_M_FColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_M_F in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_M_FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_O() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_OColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_O in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_OColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_O_ZF() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_O_ZFColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_O_ZF in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_O_ZFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_O_ZS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_O_ZSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_O_ZS in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_O_ZSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_O_F() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_O_FColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_O_F in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_O_FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_T() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_TColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_T in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_TColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_T_ZF() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_T_ZFColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_T_ZF in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_T_ZFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_T_ZS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_T_ZSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_T_ZS in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_T_ZSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_T_F() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_T_FColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_T_F in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_T_FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_INOUT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_INOUTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_INOUT in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_INOUTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_OUTIN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_OUTINColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_OUTIN in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_OUTINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_FORM() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_FORMColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_FORM in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_FORMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_FORM_HZ() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_FORM_HZColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_FORM_HZ in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_FORM_HZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_FORM_KLORD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_FORM_KLORDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_FORM_KLORD in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_FORM_KLORDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_FORM_AUFM() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_FORM_AUFMColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_FORM_AUFM in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_FORM_AUFMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_FORM_Sonst() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_FORM_SonstColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_FORM_Sonst in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_FORM_SonstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_FP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_FPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_FP in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_FPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_FColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_LF() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_LFColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_LF in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_LFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_MF() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_MFColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_MF in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_MFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_SF() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_SFColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_SF in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_SFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_Z_M() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_Z_MColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_Z_M in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_Z_MColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_Z_S() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_Z_SColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_Z_S in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_Z_SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_FP_Z() As Single
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_FP_ZColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_FP_Z in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_FP_ZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_K() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_KColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_K in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_KColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_LK() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_LKColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_LK in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_LKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_NK() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_NKColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_NK in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_NKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_SK() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_SKColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_SK in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_SKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_FP_K() As Single
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_FP_KColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_FP_K in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_FP_KColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
