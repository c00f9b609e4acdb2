Option Strict Off
Option Explicit On

Partial Public Class KRGDDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class WRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_WY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_WYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_WY in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_WYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_WI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_WIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_WI in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_WIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_IW() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_IWColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_IW in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_IWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_NY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_NYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_NY in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_NYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_YN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_YNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_YN in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_YNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_KW() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_KWColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_KW in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_KWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_WK() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_WKColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_WK in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_WKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_YI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_YIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_YI in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_YIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_IY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_IYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_IY in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_IYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_NW() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_NWColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_NW in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_NWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_WN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_WNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_WN in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_WNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_KI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_KIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_KI in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_KIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_IK() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_IKColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_IK in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_IKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_NI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_NIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_NI in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_NIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_IN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_INColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_IN in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_INColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_KAESHI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_KAESHIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_KAESHI in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_KAESHIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_NS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_NSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_NS in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_NSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_SN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_SNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_SN in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_SNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_NS_Rol() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_NS_RolColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_NS_Rol in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_NS_RolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_NS_FA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_NS_FAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_NS_FA in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_NS_FAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_NS_Def() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_NS_DefColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_NS_Def in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_NS_DefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_NS_Griff() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_NS_GriffColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_NS_Griff in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_NS_GriffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_NS_MR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_NS_MRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_NS_MR in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_NS_MRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_NS_Sonst() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_NS_SonstColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_NS_Sonst in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_NS_SonstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_SN_Rol() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_SN_RolColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_SN_Rol in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_SN_RolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_SN_FA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_SN_FAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_SN_FA in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_SN_FAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_SN_Def() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_SN_DefColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_SN_Def in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_SN_DefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_SN_Griff() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_SN_GriffColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_SN_Griff in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_SN_GriffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_SN_MR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_SN_MRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_SN_MR in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_SN_MRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_SN_Sonst() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_SN_SonstColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_SN_Sonst in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_SN_SonstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_NH() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_NHColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_NH in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_NHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_HN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_HNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_HN in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_HNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_NH_Div() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_NH_DivColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_NH_Div in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_NH_DivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_NH_Kawa() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_NH_KawaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_NH_Kawa in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_NH_KawaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_NH_Unsport() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_NH_UnsportColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_NH_Unsport in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_NH_UnsportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_NH_Sonst() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_NH_SonstColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_NH_Sonst in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_NH_SonstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_HN_Div() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_HN_DivColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_HN_Div in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_HN_DivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_HN_Kawa() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_HN_KawaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_HN_Kawa in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_HN_KawaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_HN_Unsport() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_HN_UnsportColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_HN_Unsport in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_HN_UnsportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_HN_Sonst() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_HN_SonstColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_HN_Sonst in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_HN_SonstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_M() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_MColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_M in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_MColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_M_ZF() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_M_ZFColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_M_ZF in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_M_ZFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_M_ZS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_M_ZSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_M_ZS in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_M_ZSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_M_F() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_M_FColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_M_F in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_M_FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_O() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_OColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_O in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_OColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_O_ZF() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_O_ZFColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_O_ZF in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_O_ZFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_O_ZS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_O_ZSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_O_ZS in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_O_ZSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_O_F() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_O_FColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_O_F in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_O_FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_T() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_TColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_T in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_TColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_T_ZF() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_T_ZFColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_T_ZF in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_T_ZFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_T_ZS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_T_ZSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_T_ZS in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_T_ZSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_T_F() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_T_FColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_T_F in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_T_FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_INOUT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_INOUTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_INOUT in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_INOUTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_OUTIN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_OUTINColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_OUTIN in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_OUTINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_FORM() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_FORMColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_FORM in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_FORMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_FORM_HZ() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_FORM_HZColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_FORM_HZ in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_FORM_HZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_FORM_KLORD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_FORM_KLORDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_FORM_KLORD in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_FORM_KLORDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_FORM_AUFM() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_FORM_AUFMColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_FORM_AUFM in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_FORM_AUFMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HKR_F_FORM_Sonst() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.HKR_F_FORM_SonstColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HKR_F_FORM_Sonst in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.HKR_F_FORM_SonstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_FP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_FPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_FP in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_FPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_FColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_LF() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_LFColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_LF in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_LFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_MF() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_MFColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_MF in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_MFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_SF() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_SFColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_SF in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_SFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_Z_M() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_Z_MColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_Z_M in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_Z_MColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_Z_S() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_Z_SColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_Z_S in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_Z_SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_FP_Z() As Single
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_FP_ZColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_FP_Z in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_FP_ZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_K() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_KColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_K in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_KColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_LK() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_LKColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_LK in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_LKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_NK() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_NKColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_NK in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_NKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_SK() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_SKColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_SK in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_SKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_K_Z() As Single
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_K_ZColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_K_Z in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_K_ZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_A() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_AColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_A in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_A_Z() As Single
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_A_ZColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_A_Z in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_A_ZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_F_NK() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.AR_F_NKColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AR_F_NK in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.AR_F_NKColumn) = value
            End Set
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_A() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_AColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_A in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_A_Z() As Single
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_A_ZColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_A_Z in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_A_ZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_NK() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_NKColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_NK in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_NKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_KN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_KNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_KN in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_KNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_KY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_KYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_KY in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_KYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_YK() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_YKColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_YK in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_YKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_YW() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_YWColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_YW in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_YWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_WY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_WYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_WY in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_WYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_WI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_WIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_WI in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_WIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_IW() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_IWColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_IW in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_IWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_NY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_NYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_NY in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_NYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_YN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_YNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_YN in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_YNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_KW() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_KWColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_KW in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_KWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_WK() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_WKColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_WK in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_WKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_YI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_YIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_YI in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_YIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_IY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_IYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_IY in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_IYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_NW() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_NWColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_NW in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_NWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_WN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_WNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_WN in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_WNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_KI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_KIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_KI in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_KIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_IK() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_IKColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_IK in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_IKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_NI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_NIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_NI in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_NIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_IN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_INColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_IN in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_INColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_KAESHI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_KAESHIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_KAESHI in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_KAESHIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_NS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_NSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_NS in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_NSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_SN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_SNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_SN in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_SNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_NS_Rol() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_NS_RolColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_NS_Rol in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_NS_RolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_NS_FA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_NS_FAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_NS_FA in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_NS_FAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_NS_Def() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_NS_DefColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_NS_Def in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_NS_DefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_NS_Griff() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_NS_GriffColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_NS_Griff in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_NS_GriffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_NS_MR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_NS_MRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_NS_MR in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_NS_MRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_NS_Sonst() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_NS_SonstColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_NS_Sonst in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_NS_SonstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_SN_Rol() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_SN_RolColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_SN_Rol in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_SN_RolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_SN_FA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_SN_FAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_SN_FA in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_SN_FAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_SN_Def() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_SN_DefColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_SN_Def in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_SN_DefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_SN_Griff() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_SN_GriffColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_SN_Griff in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_SN_GriffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_SN_MR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_SN_MRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_SN_MR in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_SN_MRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_SN_Sonst() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_SN_SonstColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_SN_Sonst in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_SN_SonstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_NH() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_NHColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_NH in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_NHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_HN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_HNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_HN in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_HNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_NH_Div() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_NH_DivColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_NH_Div in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_NH_DivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_NH_Kawa() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_NH_KawaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_NH_Kawa in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_NH_KawaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_NH_Unsport() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_NH_UnsportColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_NH_Unsport in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_NH_UnsportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_NH_Sonst() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_NH_SonstColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_NH_Sonst in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_NH_SonstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_HN_Div() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_HN_DivColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_HN_Div in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_HN_DivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_HN_Kawa() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_HN_KawaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_HN_Kawa in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_HN_KawaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_HN_Unsport() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_HN_UnsportColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_HN_Unsport in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_HN_UnsportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_HN_Sonst() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_HN_SonstColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_HN_Sonst in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_HN_SonstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_M() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_MColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_M in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_MColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_M_ZF() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_M_ZFColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_M_ZF in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_M_ZFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_M_ZS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_M_ZSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_M_ZS in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_M_ZSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_M_F() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_M_FColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_M_F in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_M_FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_O() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_OColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_O in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_OColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_O_ZF() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_O_ZFColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_O_ZF in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_O_ZFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_O_ZS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_O_ZSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_O_ZS in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_O_ZSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_O_F() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_O_FColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_O_F in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_O_FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_T() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_TColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_T in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_TColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_T_ZF() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_T_ZFColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_T_ZF in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_T_ZFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_T_ZS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_T_ZSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_T_ZS in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_T_ZSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_T_F() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_T_FColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_T_F in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_T_FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_INOUT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_INOUTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_INOUT in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_INOUTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_OUTIN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_OUTINColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_OUTIN in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_OUTINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_FORM() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_FORMColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_FORM in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_FORMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_FORM_HZ() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_FORM_HZColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_FORM_HZ in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_FORM_HZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_S_FORM_KLORD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_S_FORM_KLORDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_S_FORM_KLORD in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_S_FORM_KLORDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_FORM_AUFM() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_FORM_AUFMColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_FORM_AUFM in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_FORM_AUFMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GES_F_FORM_Sonst() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableW.GES_F_FORM_SonstColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GES_F_FORM_Sonst in Tabelle W ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableW.GES_F_FORM_SonstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHKR_FPNull() As Boolean
            Return Me.IsNull(Me.tableW.HKR_FPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHKR_FPNull()
            Me(Me.tableW.HKR_FPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHKR_FNull() As Boolean
            Return Me.IsNull(Me.tableW.HKR_FColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHKR_FNull()
            Me(Me.tableW.HKR_FColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHKR_LFNull() As Boolean
            Return Me.IsNull(Me.tableW.HKR_LFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHKR_LFNull()
            Me(Me.tableW.HKR_LFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHKR_MFNull() As Boolean
            Return Me.IsNull(Me.tableW.HKR_MFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHKR_MFNull()
            Me(Me.tableW.HKR_MFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHKR_SFNull() As Boolean
            Return Me.IsNull(Me.tableW.HKR_SFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHKR_SFNull()
            Me(Me.tableW.HKR_SFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHKR_Z_MNull() As Boolean
            Return Me.IsNull(Me.tableW.HKR_Z_MColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHKR_Z_MNull()
            Me(Me.tableW.HKR_Z_MColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHKR_Z_SNull() As Boolean
            Return Me.IsNull(Me.tableW.HKR_Z_SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHKR_Z_SNull()
            Me(Me.tableW.HKR_Z_SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHKR_FP_ZNull() As Boolean
            Return Me.IsNull(Me.tableW.HKR_FP_ZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHKR_FP_ZNull()
            Me(Me.tableW.HKR_FP_ZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHKR_KNull() As Boolean
            Return Me.IsNull(Me.tableW.HKR_KColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHKR_KNull()
            Me(Me.tableW.HKR_KColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHKR_LKNull() As Boolean
            Return Me.IsNull(Me.tableW.HKR_LKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHKR_LKNull()
            Me(Me.tableW.HKR_LKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHKR_NKNull() As Boolean
            Return Me.IsNull(Me.tableW.HKR_NKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHKR_NKNull()
            Me(Me.tableW.HKR_NKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHKR_SKNull() As Boolean
            Return Me.IsNull(Me.tableW.HKR_SKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHKR_SKNull()
            Me(Me.tableW.HKR_SKColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
