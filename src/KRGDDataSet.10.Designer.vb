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
