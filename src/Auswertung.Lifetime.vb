' Declares the Auswertung form's public and private array fields, builds its designer controls on
' construction, and releases its component container on disposal.
Imports System.Drawing.Drawing2D
Partial Public Class Auswertung
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' In Visual Basic the bound 8 is the upper index, so each of these arrays holds nine entries,
    ''' 0 through 8.
    ''' </summary>
    Public Soft_Prosa(8) As String
    ''' <summary>
    ''' MS and SS stay private to the form and hold 25 entries, 0 through 24.
    ''' </summary>
    Dim MS(24) As Integer
    Dim SS(24) As Integer
    Public Soft_KL_1(8) As String
    Public Soft_KL_2(8) As String
    Public Soft_KL_3(8) As String
    Public Soft_KL_4(8) As String
    Public Soft_KL_5(8) As String
    Public Soft_KL_6(8) As String
    Public Soft_KL_7(8) As String
    Public Soft_KL_8(8) As String
    Public Soft_KL_9(8) As String
    Public Soft_TF_1(8) As String
    Public Soft_TF_2(8) As String
    Public Soft_TF_3(8) As String
    Public Soft_A_1(8) As String
    Public Soft_A_2(8) As String
    Public Soft_H_1(8) As String
    Public Soft_H_2(8) As String
    Public Soft_H_3(8) As String
    Public Soft_H_4(8) As String
    Public Soft_Rot(8) As Integer
    Public Soft_Grün(8) As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose, not from a finalizer, and only when
        ' the container exists.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
