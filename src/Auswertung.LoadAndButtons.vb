' Sets up the evaluation window when it loads and wires up its two buttons. On load, the title is
' built from Form1.offen. The KR group boxes beyond the count in VEinstellungen.maxKR are hidden,
' and the window is shrunk to fit. The five legend text boxes get threshold labels chosen by
' VEinstellungen.Veran_N. Both settings are read in the load handler, so they need their values
' before the form first loads.
Partial Public Class Auswertung
    Inherits System.Windows.Forms.Form

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = Form1.offen.ToString & "| Auswertung"

        Select Case VEinstellungen.maxKR
            Case 1
                GB_KR_B.Visible = False
                GB_KR_C.Visible = False
                GB_KR_D.Visible = False
                GB_KR_E.Visible = False
                GB_KR_F.Visible = False
                GB_KR_G.Visible = False
                Me.Height = 200
                GB_Leg_Aus.Location = New Point(338, 10)
                B_Aktual.Location = New Point(338, 110)
                B_Bemerk_KR.Location = New Point(473, 110)
                L_copyright3.Location = New Point(477, 138)
            Case 2
                GB_KR_C.Visible = False
                GB_KR_D.Visible = False
                GB_KR_E.Visible = False
                GB_KR_F.Visible = False
                GB_KR_G.Visible = False
                ' Cases 2 and 3 use the same height and the same control positions.
                Me.Height = 350
                GB_Leg_Aus.Location = New Point(338, 156)
                B_Aktual.Location = New Point(338, 260)
                B_Bemerk_KR.Location = New Point(473, 260)
                L_copyright3.Location = New Point(477, 288)
            Case 3
                GB_KR_D.Visible = False
                GB_KR_E.Visible = False
                GB_KR_F.Visible = False
                GB_KR_G.Visible = False
                Me.Height = 350
                GB_Leg_Aus.Location = New Point(338, 156)
                B_Aktual.Location = New Point(338, 260)
                B_Bemerk_KR.Location = New Point(473, 260)
                L_copyright3.Location = New Point(477, 288)

            Case 4
                GB_KR_E.Visible = False
                GB_KR_F.Visible = False
                GB_KR_G.Visible = False
                Me.Height = 500
            Case 5
                GB_KR_F.Visible = False
                GB_KR_G.Visible = False
                Me.Height = 500
            Case 6
                GB_KR_G.Visible = False
        End Select

        ' Three groups of Veran_N values select three threshold scales for the five legend boxes.
        ' If no group matches, the boxes keep the text they already had.
        If VEinstellungen.Veran_N = "Südwest" Or VEinstellungen.Veran_N = "DJB" Or VEinstellungen.Veran_N = "Luxembourg" Then
            TB_Leg_FP1.Text = "< 0.10"
            TB_Leg_FP2.Text = "< 0.25"
            TB_Leg_FP3.Text = "< 0.50"
            TB_Leg_FP4.Text = "< 1.00"
            TB_Leg_FP5.Text = "> 1.00"
        ElseIf VEinstellungen.Veran_N = "Saarland" Or VEinstellungen.Veran_N = "Rheinland" Or VEinstellungen.Veran_N = "Hessen" Or VEinstellungen.Veran_N = "Pfalz" Then
            TB_Leg_FP1.Text = "< 0.25"
            TB_Leg_FP2.Text = "< 0.50"
            TB_Leg_FP3.Text = "< 1.00"
            TB_Leg_FP4.Text = "< 1.50"
            TB_Leg_FP5.Text = "> 1.50"
        ElseIf Strings.Left(VEinstellungen.Veran_N, 3) = "HE-" Or Strings.Left(VEinstellungen.Veran_N, 3) = "RL-" Then
            TB_Leg_FP1.Text = "< 0.25"
            TB_Leg_FP2.Text = "< 0.50"
            TB_Leg_FP3.Text = "< 1.00"
            TB_Leg_FP4.Text = "< 2.00"
            TB_Leg_FP5.Text = "> 2.00"
        End If

    End Sub

    Private Sub B_Aktual_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Aktual.Click
        aktualisieren()
    End Sub

    Private Sub B_Bemerk_KR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Bemerk_KR.Click
        ' Show opens the remarks window modelessly, so this window stays usable while it is open.
        Bemerkungen.Show()
    End Sub


End Class
