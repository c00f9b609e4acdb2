' Declares the designer-managed half of a partial Windows Forms form: the controls it hosts and
' plain fields that hold the form's state between event handlers. The controls are declared
' WithEvents, so Handles clauses in the form's other partial code can attach handlers to their
' events. The DesignerGenerated attribute marks the class as maintained by the Windows Forms
' designer.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Beobachtung
    Inherits System.Windows.Forms.Form

    'Erforderlich für den Windows Form-Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TB_aktK_HKR_A1 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Aktion As System.Windows.Forms.TextBox
    Friend WithEvents B_Hantei_w As System.Windows.Forms.Button
    Friend WithEvents B_GS As System.Windows.Forms.Button
    Friend WithEvents L_copyright5 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler may update the form's
    ''' controls directly; it fires only while Enabled is True.
    ''' </summary>
    Friend WithEvents Stoppuhr As System.Windows.Forms.Timer
    Friend WithEvents B_Start_KR As System.Windows.Forms.Button
    Friend WithEvents TB_Kampf As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_Aktionen As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Although these four fields carry the TB_ prefix used by the text boxes, they are Buttons, so
    ''' their events are Button events.
    ''' </summary>
    Friend WithEvents TB_Ki_R As System.Windows.Forms.Button
    Friend WithEvents TB_Ang_R As System.Windows.Forms.Button
    Friend WithEvents TB_Ki_W As System.Windows.Forms.Button
    Friend WithEvents TB_Ang_W As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal held between Minimum and Maximum, so storing it in an
    ''' Integer field needs a conversion.
    ''' </summary>
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents ChB_Lob As System.Windows.Forms.CheckBox
    Friend WithEvents B_H As System.Windows.Forms.Button
    Friend WithEvents B_Korr_KR_Paarung As System.Windows.Forms.Button
    Friend WithEvents GB_Korr_KR As System.Windows.Forms.GroupBox
    Friend WithEvents B_Korr_KR_OK As System.Windows.Forms.Button
    Friend WithEvents L_Korr_KR_ARR As System.Windows.Forms.Label
    Friend WithEvents L_Korr_KR_ARL As System.Windows.Forms.Label
    Friend WithEvents L_Korr_KR_HKR As System.Windows.Forms.Label
    Friend WithEvents CB_Korr_KR_AR_R As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Korr_KR_HKR As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Korr_KR_AR_L As System.Windows.Forms.ComboBox
    Friend WithEvents B_KAnsehen As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents B_Judogi As System.Windows.Forms.Button
    Friend WithEvents GB_Form As System.Windows.Forms.GroupBox
    Friend WithEvents B_Aufm As System.Windows.Forms.Button
    Friend WithEvents B_SON As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents B_Klord As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents B_J_Sonst As System.Windows.Forms.Button
    Friend WithEvents B_J_Knie As System.Windows.Forms.Button
    Friend WithEvents B_J_back As System.Windows.Forms.Button

    ''' <summary>
    ''' Fields declared with Dim at class level are Private; these flags start as False and the
    ''' strings as Nothing until a handler assigns them.
    ''' </summary>
    Dim Test_KR_Zeit As Boolean
    Dim zeit_läuft As Boolean
    Dim uhr_läuft As Boolean
    Dim start_Form5 As Boolean
    Dim wahl As String
    Dim wahl1 As String
    Dim wahl2 As String
    Dim falsch As String
    Dim bemerkung1 As String
    Dim bemerkung2 As String
    ''' <summary>
    ''' Public, so other code can read or set these values directly on the form instance.
    ''' </summary>
    Public farbe1 As String
    Public farbe2 As String
    Public farbezelle As String


    ''' <summary>
    ''' Each name in a comma list shares the trailing As type, so every name here and in the next
    ''' two lines is an Integer field starting at 0.
    ''' </summary>
    Public KR, KR_Wahl As Integer
    Public Aktion, Aktion_alt, i, j, n As Integer
    Public HKR, ARL, ARR As Integer
    Public maxSeite As Integer
    Private crspos_aktK As Integer
    Private LAST_AKT As Boolean
    ''' <summary>
    ''' Private Integer fields starting at 0, unlike the Public Integer fields above.
    ''' </summary>
    Private testtime1 As Integer
    Private testtime2 As Integer
    Private testtime As Integer
    Private testtimesum As Integer
End Class
