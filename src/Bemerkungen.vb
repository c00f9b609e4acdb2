' Declares the fields of one part of a partial Windows Forms form class: a component container,
' eight text boxes, twenty-three check boxes and several form-level values. Because the controls
' are WithEvents, handlers in any part of this class can bind to their events with Handles
' clauses.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Bemerkungen
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Being Friend, these text boxes can be read or set directly by other code in the same
    ''' assembly, not only by this form.
    ''' </summary>
    Friend WithEvents TB_Kämpfe_AR_1_8 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Kämpfe_AR_1_7 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Kämpfe_AR_1_6 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Kämpfe_AR_1_5 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Kämpfe_AR_1_4 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Kämpfe_AR_1_3 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Kämpfe_AR_1_2 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Kämpfe_AR_1_1 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents ChB_Video_Auswahl As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' A Dim at class level makes these fields Private to the form. With no initializer, each
    ''' Integer starts at 0 and the String at Nothing until code assigns them.
    ''' </summary>
    Dim Soft_KR As Integer
    Dim Soft_KR_Name As String
    Dim HKR As Integer
    Dim AR As Integer
    ''' <summary>
    ''' i, j and n are form-level, not local, so every method of this class that uses them shares
    ''' and overwrites the same values.
    ''' </summary>
    Dim i As Integer
    Dim j As Integer
    Dim n As Integer
End Class
