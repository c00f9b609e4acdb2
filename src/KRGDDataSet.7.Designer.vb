Option Strict Off
Option Explicit On

Partial Public Class KRGDDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class WRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_KN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_KNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_KN in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_KNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_KY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_KYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_KY in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_KYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_YK() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_YKColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_YK in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_YKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_YW() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_YWColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_YW in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_YWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_WY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_WYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_WY in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_WYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_WI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_WIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_WI in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_WIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_IW() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_IWColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_IW in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_IWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_NY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_NYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_NY in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_NYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_YN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_YNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_YN in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_YNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_KW() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_KWColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_KW in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_KWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_WK() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_WKColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_WK in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_WKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_YI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_YIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_YI in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_YIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_IY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_IYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_IY in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_IYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_NW() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_NWColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_NW in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_NWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_WN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_WNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_WN in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_WNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_KI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_KIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_KI in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_KIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_IK() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_IKColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_IK in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_IKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_NI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_NIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_NI in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_NIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_IN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_INColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_IN in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_INColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_KAESHI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_KAESHIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_KAESHI in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_KAESHIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_NS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_NSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_NS in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_NSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_SN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_SNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_SN in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_SNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_NS_Rol() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_NS_RolColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_NS_Rol in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_NS_RolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_NS_FA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_NS_FAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_NS_FA in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_NS_FAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_NS_Def() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_NS_DefColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_NS_Def in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_NS_DefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_NS_Griff() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_NS_GriffColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_NS_Griff in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_NS_GriffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_NS_MR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_NS_MRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_NS_MR in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_NS_MRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_NS_Sonst() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_NS_SonstColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_NS_Sonst in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_NS_SonstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_SN_Rol() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_SN_RolColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_SN_Rol in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_SN_RolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_SN_FA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_SN_FAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_SN_FA in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_SN_FAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_SN_Def() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_SN_DefColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_SN_Def in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_SN_DefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_SN_Griff() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_SN_GriffColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_SN_Griff in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_SN_GriffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_SN_MR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_SN_MRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_SN_MR in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_SN_MRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_SN_Sonst() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_SN_SonstColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_SN_Sonst in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_SN_SonstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_NH() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_NHColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_NH in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_NHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_HN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_HNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_HN in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_HNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_NH_Div() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_NH_DivColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_NH_Div in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_NH_DivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_NH_Kawa() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_NH_KawaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_NH_Kawa in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_NH_KawaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
