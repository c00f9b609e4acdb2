' Beobachtung is a Windows Forms form that exposes a large set of public arrays and one flag as
' fields, all sized and allocated when the form is constructed. The constructor then builds the
' form's controls, and Dispose releases the component container before handing off to the base
' form.
Partial Public Class Beobachtung
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.

    Public Farbe(,,) As String = New String(16, 99, 20) {}
    ''' <summary>
    ''' VB array bounds are upper indices, so Zellenfarbe, like Farbe and b, holds 17 × 100 × 21 =
    ''' 35,700 string slots, each Nothing until assigned.
    ''' </summary>
    Public Zellenfarbe(,,) As String = New String(16, 99, 20) {}
    ''' <summary>
    ''' These two arrays and Beobachtung_AK use bounds 10 and 3, giving 11 × 4 = 44 slots each.
    ''' </summary>
    Public Farbe_AK(,) As String = New String(10, 3) {}
    Public Zellenfarbe_AK(,) As String = New String(10, 3) {}
    ''' <summary>
    ''' FB, ZFB and BEOB each have 1000 × 4 × 21 = 84,000 slots, with the first index running 0 to
    ''' 999.
    ''' </summary>
    Public FB(,,) As String = New String(999, 3, 20) {}
    Public ZFB(,,) As String = New String(999, 3, 20) {}
    Public b(,,) As String = New String(16, 99, 20) {}
    Public Beobachtung_AK(,) As String = New String(10, 3) {}
    Public BEOB(,,) As String = New String(999, 3, 20) {}
    ''' <summary>
    ''' These one-dimensional string arrays, along with SWG and KAMPFZEIT, use the same 0 to 999
    ''' range as the first dimension of FB, ZFB and BEOB.
    ''' </summary>
    Public BEOB_HKR(999) As String
    Public BEOB_ARR(999) As String
    Public BEOB_ARL(999) As String
    ''' <summary>
    ''' Every array declared with (24) has 25 elements, indices 0 to 24, and the Integer ones start
    ''' at 0.
    ''' </summary>
    Public Kampf(24) As Integer
    Public SWG(999) As String
    Public KAMPFZEIT(999) As String
    Public min(24) As Integer
    Public sek(24) As Integer
    ''' <summary>
    ''' M, S and Z are String arrays, so their elements start as Nothing, unlike the Integer arrays
    ''' around them.
    ''' </summary>
    Public M(24) As String
    Public S(24) As String
    Public Z(24) As String
    Public FE(24) As Integer
    Public LF(24) As Integer
    Public MF(24) As Integer
    Public SF(24) As Integer
    Public LK(24) As Integer
    Public MK(24) As Integer
    Public SK(24) As Integer
    Public W(24) As Integer
    Public ST(24) As Integer
    Public F(24) As Integer
    Public R(24) As Integer
    Public FP(24) As Integer
    Public AKT(24) As Integer
    Public NK(24) As Integer
    Public KN(24) As Integer
    Public KY(24) As Integer
    Public YK(24) As Integer
    Public WY(24) As Integer
    Public YW(24) As Integer
    Public NS(24) As Integer
    Public SN(24) As Integer
    Public VN(24) As Integer
    Public NV(24) As Integer
    Public WI(24) As Integer
    Public IW(24) As Integer
    Public NY(24) As Integer
    Public YN(24) As Integer
    Public KW(24) As Integer
    Public WK(24) As Integer
    Public IY(24) As Integer
    Public YI(24) As Integer
    Public NW(24) As Integer
    Public WN(24) As Integer
    Public NI(24) As Integer
    Public INi(24) As Integer
    Public KI(24) As Integer
    Public IK(24) As Integer
    Public NH(24) As Integer
    Public HN(24) As Integer
    Public KAESHI(24) As Integer
    Public NS_FA(24) As Integer
    Public NS_Def(24) As Integer
    Public NS_Rol(24) As Integer
    Public NS_MR(24) As Integer
    Public NS_SON(24) As Integer
    Public SONLF(24) As Integer
    Public SONMF(24) As Integer
    Public SONSF(24) As Integer
    Public HANDZ(24) As Integer
    Public SN_FA(24) As Integer
    Public SN_Def(24) As Integer
    Public SN_Rol(24) As Integer
    Public SN_MR(24) As Integer
    Public SN_SON(24) As Integer
    Public SN_Griff(24) As Integer
    Public SwSr(24) As Integer
    Public NH_Div(24) As Integer
    Public NH_Kawa(24) As Integer
    Public NH_Unsp(24) As Integer
    Public NH_SON(24) As Integer
    Public HN_Div(24) As Integer
    Public HN_Kawa(24) As Integer
    Public HN_Unsp(24) As Integer
    Public HN_SON(24) As Integer
    Public Rol(24) As Integer
    Public Def(24) As Integer
    Public FA(24) As Integer
    Public MR(24) As Integer
    Public Griff(24) As Integer
    Public Div(24) As Integer
    Public Kawa(24) As Integer
    Public Unsp(24) As Integer
    Public SON(24) As Integer
    Public OSZF(24) As Integer
    Public OSZS(24) As Integer
    Public OSF(24) As Integer
    Public TOKZF(24) As Integer
    Public NS_Griff(24) As Integer
    Public KLORD(24) As Integer
    Public FORM(24) As Integer
    Public AUFM(24) As Integer
    Public MAZF(24) As Integer
    Public TOKZS(24) As Integer
    Public TOKF(24) As Integer
    Public MAZS(24) As Integer
    Public MAF(24) As Integer
    Public INAUS(24) As Integer
    Public AUSIN(24) As Integer
    Public INAUSZF(24) As Integer
    Public INAUSZS(24) As Integer
    ''' <summary>
    ''' ZQ, KQ and AQ hold Double values, which start at 0.0.
    ''' </summary>
    Public ZQ(24) As Double
    Public KQ(24) As Double
    Public AQ(24) As Double
    Public schliessen As Boolean = False

    ''' <summary>
    ''' VB runs the field initializers above before this body, so all arrays already exist when
    ''' InitializeComponent builds the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose call, and only if the
        ' container was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs unconditionally, so the form's own resources are freed on both paths.
        MyBase.Dispose(disposing)
    End Sub
End Class
