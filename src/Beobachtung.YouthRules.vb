' Two button handlers on the Beobachtung form each pass a fixed label string to shido_click; they
' share no state and need no call order.
Imports System.Drawing.Graphics
Imports System.Math
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D

Partial Public Class Beobachtung
    Inherits System.Windows.Forms.Form


    Private Sub B_J_Knie_Click(sender As System.Object, e As System.EventArgs) Handles B_J_Knie.Click
        shido_click("(Jgd: Knie)")
    End Sub
    Private Sub B_J_Sonst_Click(sender As System.Object, e As System.EventArgs) Handles B_J_Sonst.Click
        ' Only the label differs from the Knie handler.
        shido_click("(Jgd: sonst)")
    End Sub


End Class
