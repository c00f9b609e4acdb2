' Builds an observation entry one click at a time in the shared fields wahl1, wahl2, bemerkung1,
' falsch and bemerkung2. The handlers join those fields into wahl and show the result in
' TB_Vorschau. Most handlers only add a bracketed tag to a bare code and switch panels on or off.
' Later clicks refine what earlier clicks started: a base code must already be in wahl1 or wahl2
' before a tag can land. Only B_Hz_fehlt and B_GS go further: they call other members of the class
' to store the entry and add one to Aktion.
Imports System.Windows.Forms.Keys
Imports System.Media

Partial Public Class Beobachtung
    Inherits System.Windows.Forms.Form

#Region "Shido"

    'MR
    Private Sub B_MR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_MR.Click
        ' Adds the "(MR)" tag to the most recent bare code. wahl1 is tagged only while wahl2 is
        ' still empty, so the first code can be refined until a second one is chosen. Example:
        ' wahl1="Vw", wahl2="" gives "Vw (MR)". The test is for exact equality with a bare code,
        ' so a second click on a tagged value changes nothing.
        If (wahl1 = "Hz" Or wahl1 = "Vw" Or wahl1 = "Vr" Or wahl1 = "Sw" _
           Or wahl1 = "Sr" Or wahl1 = "Hw" Or wahl1 = "Hr") And wahl2 = "" Then

            wahl1 = wahl1 + " (MR)"
        End If

        ' This has no emptiness check, so once wahl2 holds a bare code, the tag goes there.
        ' Example: wahl1="Hz", wahl2="Sr" gives wahl2="Sr (MR)".
        If (wahl2 = "Hz" Or wahl2 = "Vw" Or wahl2 = "Vr" Or wahl2 = "Sw" _
           Or wahl2 = "Sr" Or wahl2 = "Hw" Or wahl2 = "Hr") Then

            wahl2 = wahl2 + " (MR)"
        End If

        ' The preview is always rebuilt from all five parts in this fixed order, so empty parts
        ' just drop out of the string.
        wahl = wahl1 + bemerkung1 + falsch + wahl2 + bemerkung2
        TB_Vorschau.Text = wahl
        GB_Str_Det1.Visible = False
        GB_Str_Det2.Visible = False
        ' falsch is set only after wahl has been built, so the "=" shows up in the next rebuilt
        ' preview, not in this one. Entries that start with "Hz" show only the FALSCH button here;
        ' all other entries show both OK and FALSCH.
        If Microsoft.VisualBasic.Left(wahl, 2) = "Hz" Then
            B_FALSCH_Beob.Visible = True
            falsch = "="
        Else
            B_OK_Beob.Visible = True
            B_FALSCH_Beob.Visible = True
        End If
    End Sub

    'Alle Strafen
    Private Sub shido_click(ByVal shido_type As String)

        ' Shared by the FA and "sonst" buttons. It works like B_MR_Click but takes the tag as a
        ' parameter and puts a space before it. Example: wahl1="Hw", wahl2="" with "(FA)" gives
        ' wahl1="Hw (FA)". It accepts the same seven bare codes as the MR handler.
        If (wahl1 = "Hz" Or wahl1 = "Vw" Or wahl1 = "Vr" Or wahl1 = "Sw" _
           Or wahl1 = "Sr" Or wahl1 = "Hw" Or wahl1 = "Hr") And wahl2 = "" Then

            wahl1 = wahl1 + " " + shido_type
        End If

        If (wahl2 = "Hz" Or wahl2 = "Vw" Or wahl2 = "Vr" Or wahl2 = "Sw" _
           Or wahl2 = "Sr" Or wahl2 = "Hw" Or wahl2 = "Hr") Then

            wahl2 = wahl2 + " " + shido_type
        End If

        wahl = wahl1 + bemerkung1 + falsch + wahl2 + bemerkung2
        TB_Vorschau.Text = wahl
        GB_Str_Det1.Visible = False
        GB_Str_Det2.Visible = False
        If Microsoft.VisualBasic.Left(wahl, 2) = "Hz" Then
            B_FALSCH_Beob.Visible = True
            falsch = "="
        Else
            B_OK_Beob.Visible = True
            B_FALSCH_Beob.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Adds the fixed tag "(FA)" through the shared routine.
    ''' </summary>
    Private Sub B_FA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_FA.Click
        shido_click("(FA)")
    End Sub

    ''' <summary>
    ''' Adds the fixed tag "(sonst)" through the shared routine.
    ''' </summary>
    Private Sub B_Sonst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Sonst.Click
        shido_click("(sonst)")
    End Sub

    ''' <summary>
    ''' Only "Hz", "Hw" and "Hr" can take "(Div)". V- and S-codes stay as they are, but the preview
    ''' is still rebuilt and the buttons are still shown.
    ''' </summary>
    Private Sub B_Div_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Div.Click

        If (wahl1 = "Hz" Or wahl1 = "Hw" Or wahl1 = "Hr") And wahl2 = "" Then
            wahl1 = wahl1 + " (Div)"
        End If

        If (wahl2 = "Hz" Or wahl2 = "Hw" Or wahl2 = "Hr") Then
            wahl2 = wahl2 + " (Div)"
        End If

        wahl = wahl1 + bemerkung1 + falsch + wahl2 + bemerkung2
        TB_Vorschau.Text = wahl
        GB_Str_Det1.Visible = False
        GB_Str_Det2.Visible = False
        If Microsoft.VisualBasic.Left(wahl, 2) = "Hz" Then
            B_FALSCH_Beob.Visible = True
            falsch = "="
        Else
            B_OK_Beob.Visible = True
            B_FALSCH_Beob.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same three-code rule as B_Div_Click, with the tag "(Kawa)".
    ''' </summary>
    Private Sub B_Kawa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Kawa.Click
        If (wahl1 = "Hz" Or wahl1 = "Hw" Or wahl1 = "Hr") And wahl2 = "" Then
            wahl1 = wahl1 + " (Kawa)"
        End If

        If wahl2 = "Hz" Or wahl2 = "Hw" Or wahl2 = "Hr" Then
            wahl2 = wahl2 + " (Kawa)"
        End If

        wahl = wahl1 + bemerkung1 + falsch + wahl2 + bemerkung2
        TB_Vorschau.Text = wahl
        GB_Str_Det1.Visible = False
        GB_Str_Det2.Visible = False
        If Microsoft.VisualBasic.Left(wahl, 2) = "Hz" Then
            B_FALSCH_Beob.Visible = True
            falsch = "="
        Else
            B_OK_Beob.Visible = True
            B_FALSCH_Beob.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same three-code rule as B_Div_Click. The button is labelled Unsport, but the tag written is
    ''' the short "(Unsp)".
    ''' </summary>
    Private Sub B_Unsport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Unsport.Click

        If (wahl1 = "Hz" Or wahl1 = "Hw" Or wahl1 = "Hr") And wahl2 = "" Then
            wahl1 = wahl1 + " (Unsp)"
        End If

        If wahl2 = "Hz" Or wahl2 = "Hw" Or wahl2 = "Hr" Then
            wahl2 = wahl2 + " (Unsp)"
        End If

        wahl = wahl1 + bemerkung1 + falsch + wahl2 + bemerkung2
        TB_Vorschau.Text = wahl
        GB_Str_Det1.Visible = False
        GB_Str_Det2.Visible = False
        If Microsoft.VisualBasic.Left(wahl, 2) = "Hz" Then
            B_FALSCH_Beob.Visible = True
            falsch = "="
        Else
            B_OK_Beob.Visible = True
            B_FALSCH_Beob.Visible = True
        End If
    End Sub
#End Region

#Region "Haikan"
    ''' <summary>
    ''' Each handler in this region replaces the bare "Hz" in wahl1 with one fixed detailed text. If
    ''' wahl1 holds anything else, including an "Hz" that is already detailed, it stays unchanged.
    ''' </summary>
    Private Sub B_Hz_K_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_Hz_K.Click
        If wahl1 = "Hz" Then
            wahl1 = "Hz (Koka)"
        End If
        ' The preview shows wahl1 alone, not the joined wahl, and wahl itself is not updated here.
        TB_Vorschau.Text = wahl1
        GB_Hz_Det.Visible = False
        B_FALSCH_Beob.Visible = True
    End Sub

    Private Sub B_Hz_Y_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_Hz_Y.Click
        If wahl1 = "Hz" Then
            wahl1 = "Hz (Yuko)"
        End If
        TB_Vorschau.Text = wahl1
        GB_Hz_Det.Visible = False
        B_FALSCH_Beob.Visible = True
    End Sub

    Private Sub B_Hz_W_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_Hz_W.Click
        If wahl1 = "Hz" Then
            wahl1 = "Hz (Waza)"
        End If
        TB_Vorschau.Text = wahl1
        GB_Hz_Det.Visible = False
        B_FALSCH_Beob.Visible = True
    End Sub

    Private Sub B_Hz_I_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_Hz_I.Click
        If wahl1 = "Hz" Then
            wahl1 = "Hz (Ippon)"
        End If
        TB_Vorschau.Text = wahl1
        GB_Hz_Det.Visible = False
        B_FALSCH_Beob.Visible = True
    End Sub

    Private Sub B_Hz_T_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_Hz_T.Click
        If wahl1 = "Hz" Then
            wahl1 = "Hz (Tok)"
        End If
        TB_Vorschau.Text = wahl1
        GB_Hz_Det.Visible = False
        B_FALSCH_Beob.Visible = True
    End Sub

    Private Sub B_Hz_IN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_Hz_IN.Click
        If wahl1 = "Hz" Then
            wahl1 = "Hz (innen)"
        End If
        TB_Vorschau.Text = wahl1
        GB_Hz_Det.Visible = False
        B_FALSCH_Beob.Visible = True
    End Sub

    Private Sub B_Hz_AUS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_Hz_AUS.Click
        If wahl1 = "Hz" Then
            wahl1 = "Hz (aussen)"
        End If
        TB_Vorschau.Text = wahl1
        GB_Hz_Det.Visible = False
        B_FALSCH_Beob.Visible = True
    End Sub

    Private Sub B_Hz_O_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_Hz_O.Click
        If wahl1 = "Hz" Then
            wahl1 = "Hz (Osae)"
        End If
        TB_Vorschau.Text = wahl1
        GB_Hz_Det.Visible = False
        B_FALSCH_Beob.Visible = True
    End Sub

    Private Sub B_Hz_M_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_Hz_M.Click
        If wahl1 = "Hz" Then
            wahl1 = "Hz (Matte)"
        End If
        TB_Vorschau.Text = wahl1
        GB_Hz_Det.Visible = False
        B_FALSCH_Beob.Visible = True
    End Sub

    Private Sub B_Hz_Ung_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_Hz_ung.Click
        If wahl1 = "Hz" Then
            wahl1 = "Hz (ung)"
        End If
        TB_Vorschau.Text = wahl1
        GB_Hz_Det.Visible = False
        B_FALSCH_Beob.Visible = True
    End Sub

    Private Sub B_Hz_WaI_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_Hz_WaI.Click
        If wahl1 = "Hz" Then
            wahl1 = "Hz (W a I)"
        End If
        TB_Vorschau.Text = wahl1
        GB_Hz_Det.Visible = False
        B_FALSCH_Beob.Visible = True
    End Sub

    Private Sub B_Hz_Kor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_Hz_Kor.Click
        If wahl1 = "Hz" Then
            wahl1 = "Hz (Korr)"
        End If
        TB_Vorschau.Text = wahl1
        GB_Hz_Det.Visible = False
        B_FALSCH_Beob.Visible = True
    End Sub

    Private Sub B_Hz_Arzt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_Hz_Arzt.Click
        If wahl1 = "Hz" Then
            wahl1 = "Hz (Arzt)"
        End If
        TB_Vorschau.Text = wahl1
        GB_Hz_Det.Visible = False
        B_FALSCH_Beob.Visible = True
    End Sub

    Private Sub B_Hz_Unt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_Hz_Unt.Click
        If wahl1 = "Hz" Then
            wahl1 = "Hz (Unt)"
        End If
        TB_Vorschau.Text = wahl1
        GB_Hz_Det.Visible = False
        B_FALSCH_Beob.Visible = True
    End Sub

    Private Sub B_Hz_Beh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_Hz_Beh.Click
        If wahl1 = "Hz" Then
            wahl1 = "Hz (Beh)"
        End If
        TB_Vorschau.Text = wahl1
        GB_Hz_Det.Visible = False
        B_FALSCH_Beob.Visible = True
    End Sub

    Private Sub B_Hz_Str_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_Hz_Str.Click
        If wahl1 = "Hz" Then
            wahl1 = "Hz (Str)"
        End If
        TB_Vorschau.Text = wahl1
        GB_Hz_Det.Visible = False
        B_FALSCH_Beob.Visible = True
    End Sub

    Private Sub B_Hz_Klord_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_Hz_Klord.Click
        If wahl1 = "Hz" Then
            wahl1 = "Hz (Kl ord)"
        End If
        TB_Vorschau.Text = wahl1
        GB_Hz_Det.Visible = False
        B_FALSCH_Beob.Visible = True
    End Sub

    ''' <summary>
    ''' Unlike the other detail buttons, this one stores the entry at once. "Hz fehlt" has no
    ''' brackets, which sets it apart from the detailed variants.
    ''' </summary>
    Private Sub B_Hz_fehlt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_Hz_fehlt.Click
        If wahl1 = "Hz" Then
            wahl1 = "Hz fehlt"
        End If
        TB_Vorschau.Text = wahl1
        GB_Hz_Det.Visible = False
        ' wahl must be set before positionsbestimmung and auswertung are called, because the
        ' stores below write wahl.
        wahl = wahl1
        positionsbestimmung()
        auswertung()
        ' KR_Wahl chooses which of slots 1–3 are marked "Red" and given the entry. Case 4 covers
        ' slots 2 and 3, and case 5 covers all three. Any other value writes nothing, but the
        ' steps after the Select still run.
        Select Case KR_Wahl
            Case 1
                Farbe_AK(Aktion, 1) = "Red" : FB(Kampf(0), 1, Aktion) = "Red"
                BEOB(Kampf(0), 1, Aktion) = wahl
            Case 2
                Farbe_AK(Aktion, 2) = "Red" : FB(Kampf(0), 2, Aktion) = "Red"
                BEOB(Kampf(0), 2, Aktion) = wahl
            Case 3
                Farbe_AK(Aktion, 3) = "Red" : FB(Kampf(0), 3, Aktion) = "Red"
                BEOB(Kampf(0), 3, Aktion) = wahl
            Case 4
                Farbe_AK(Aktion, 2) = "Red" : FB(Kampf(0), 2, Aktion) = "Red"
                Farbe_AK(Aktion, 3) = "Red" : FB(Kampf(0), 3, Aktion) = "Red"
                BEOB(Kampf(0), 2, Aktion) = wahl
                BEOB(Kampf(0), 3, Aktion) = wahl
            Case 5
                Farbe_AK(Aktion, 1) = "Red" : FB(Kampf(0), 1, Aktion) = "Red"
                ' Only case 5 adds one to F(HKR). The single-slot and two-slot cases leave that
                ' count as it is.
                F(HKR) = F(HKR) + 1
                Farbe_AK(Aktion, 2) = "Red" : FB(Kampf(0), 2, Aktion) = "Red"
                Farbe_AK(Aktion, 3) = "Red" : FB(Kampf(0), 3, Aktion) = "Red"
                BEOB(Kampf(0), 1, Aktion) = wahl
                BEOB(Kampf(0), 2, Aktion) = wahl
                BEOB(Kampf(0), 3, Aktion) = wahl
        End Select

        ' zuweisung1 runs before Aktion is raised, so it still sees the index that the entry was
        ' just stored under.
        zuweisung1()
        Aktion = Aktion + 1
        startansicht()
        B_OK_Beob.Visible = True
        B_FALSCH_Beob.Visible = True
        ' Clears every part of the entry so that the next action starts with empty slots.
        ' bemerkung1 and bemerkung2 are not reset here.
        TB_Vorschau.Text = ""
        wahl1 = ""
        wahl2 = ""
        wahl = ""
        falsch = ""
        ' Resets the choice to all slots and updates the counter text. Example: Aktion 7 becomes
        ' 8, and the text reads "8. Aktion".
        RB_Beob_alle_KR.Checked = True
        TB_Aktion.Text = Aktion & ". Aktion"
        TB_Vorschau.ForeColor = Color.Black

    End Sub

    ''' <summary>
    ''' Same pattern as the other Hz details. Note that the text written is spelled "Hantai".
    ''' </summary>
    Private Sub B_Hz_Hantei_Click(ByVal sender As Object, _
                                ByVal e As System.EventArgs) Handles B_Hz_Hantei.Click
        If wahl1 = "Hz" Then
            wahl1 = "Hz (Hantai)"
        End If
        TB_Vorschau.Text = wahl1
        GB_Hz_Det.Visible = False
        B_FALSCH_Beob.Visible = True
    End Sub
#End Region

#Region "Form"
    ''' <summary>
    ''' Shows only the Form panel and hides OK/FALSCH until a detail is chosen. The preview is not
    ''' rebuilt here.
    ''' </summary>
    Private Sub B_Form_Click(ByVal sender As Object, ByVal e As EventArgs) Handles B_Form.Click
        GB_Wertung.Visible = False
        GB_Strafen.Visible = False
        GB_Form.Enabled = True
        GB_Form.Visible = True
        B_N.Visible = False
        B_Mat.Visible = False
        B_Handz.Visible = False
        GB_Sonst.Visible = False
        GB_Newaza.Visible = False
        B_FALSCH_Beob.Visible = False
        B_OK_Beob.Visible = False
        ' "Form" goes into the first slot if it is free; otherwise it overwrites wahl2, even if
        ' wahl2 is already filled.
        If wahl1 = "" Then
            wahl1 = "Form"
        Else
            wahl2 = "Form"
        End If
    End Sub
#End Region

#Region "Hantei_Grund"
    ''' <summary>
    ''' Each reason button hides both detail panels. It tags wahl1 only when wahl1 is exactly "Tok
    ''' w" or "Tok r", so a reason cannot be added twice. Example: "Tok r" becomes "Tok r (N)".
    ''' </summary>
    Private Sub B_Hgr_N_Click(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles B_Hgr_N.Click
        GB_zufrüh.Visible = False
        GB_Hgr_Zeit.Visible = False
        If wahl1 = "Tok w" Or wahl1 = "Tok r" Then
            wahl1 = wahl1 & " (N)"
        End If
        wahl = wahl1 + bemerkung1 + falsch + wahl2 + bemerkung2
        TB_Vorschau.Text = wahl
    End Sub
    Private Sub B_Hgr_K_Click(ByVal sender As System.Object, _
                       ByVal e As System.EventArgs) Handles B_Hgr_K.Click
        GB_zufrüh.Visible = False
        GB_Hgr_Zeit.Visible = False
        If wahl1 = "Tok w" Or wahl1 = "Tok r" Then
            wahl1 = wahl1 & " (K)"
        End If
        wahl = wahl1 + bemerkung1 + falsch + wahl2 + bemerkung2
        TB_Vorschau.Text = wahl
    End Sub
    Private Sub B_Hgr_Y_Click(ByVal sender As System.Object, _
                       ByVal e As System.EventArgs) Handles B_Hgr_Y.Click
        GB_zufrüh.Visible = False
        GB_Hgr_Zeit.Visible = False
        If wahl1 = "Tok w" Or wahl1 = "Tok r" Then
            wahl1 = wahl1 & " (Y)"
        End If
        wahl = wahl1 + bemerkung1 + falsch + wahl2 + bemerkung2
        TB_Vorschau.Text = wahl
    End Sub
    Private Sub B_Hgr_W_Click(ByVal sender As System.Object, _
                       ByVal e As System.EventArgs) Handles B_Hgr_W.Click
        GB_zufrüh.Visible = False
        GB_Hgr_Zeit.Visible = False
        If wahl1 = "Tok w" Or wahl1 = "Tok r" Then
            wahl1 = wahl1 & " (W)"
        End If
        wahl = wahl1 + bemerkung1 + falsch + wahl2 + bemerkung2
        TB_Vorschau.Text = wahl
    End Sub
#End Region
#Region "außen/innen"
    ''' <summary>
    ''' Starts an entry or adds a second code, depending on whether wahl1 is still empty.
    ''' </summary>
    Private Sub B_innen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles B_innen.Click
        B_OK_Beob.Visible = True
        B_FALSCH_Beob.Visible = True
        GB_zufrüh.Visible = True
        GB_Strafen.Visible = False
        ' With an empty first slot, both buttons and GB_zufrüh stay visible. As a second code,
        ' FALSCH and GB_zufrüh are hidden again, which leaves only OK.
        If wahl1 = "" Then
            wahl1 = "in"
        Else
            wahl2 = "in"
            B_FALSCH_Beob.Visible = False
            GB_zufrüh.Visible = False
        End If
        wahl = wahl1 + bemerkung1 + falsch + wahl2 + bemerkung2
        TB_Vorschau.Text = wahl
        ' Hiding GB_Strafen earlier has no lasting effect, because it is shown again here. The net
        ' result is that the penalty panel is the only input group still open.
        GB_Strafen.Visible = True
        GB_Wertung.Visible = False
        GB_Form.Visible = False
        B_N.Visible = False
        B_Mat.Visible = False
        GB_Sonst.Visible = False
        GB_Newaza.Visible = False
        B_Handz.Visible = False
    End Sub

    ''' <summary>
    ''' Mirrors B_innen_Click with the code "aus" and the same slot and visibility rules.
    ''' </summary>
    Private Sub B_aussen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles B_aussen.Click
        B_OK_Beob.Visible = True
        B_FALSCH_Beob.Visible = True
        GB_zufrüh.Visible = True
        GB_Strafen.Visible = False
        If wahl1 = "" Then
            wahl1 = "aus"
        Else
            wahl2 = "aus"
            B_FALSCH_Beob.Visible = False
            GB_zufrüh.Visible = False
        End If
        wahl = wahl1 + bemerkung1 + falsch + wahl2 + bemerkung2
        TB_Vorschau.Text = wahl
        GB_Strafen.Visible = True
        GB_Wertung.Visible = False
        GB_Form.Visible = False
        B_N.Visible = False
        B_Mat.Visible = False
        GB_Sonst.Visible = False
        GB_Newaza.Visible = False
        B_Handz.Visible = False
    End Sub
#End Region
#Region "Aufgabe/GS"
    ''' <summary>
    ''' "Aufgabe" replaces wahl only when no code has been started. Otherwise the preview just shows
    ''' the current wahl again.
    ''' </summary>
    Private Sub B_Aufg_Click(ByVal sender As Object, ByVal e As EventArgs) Handles B_Aufg.Click
        If wahl1 = "" Then
            wahl = "Aufgabe"
        End If
        TB_Vorschau.Text = wahl
    End Sub

    ''' <summary>
    ''' Overwrites wahl completely and then stores it right away. It swaps B_H/B_GS for the two
    ''' Hantei buttons so that a decision can be entered next.
    ''' </summary>
    Private Sub B_GS_Click(ByVal sender As Object, ByVal e As EventArgs) Handles B_GS.Click
        wahl = "GScore"
        TB_Vorschau.Text = wahl
        B_H.Visible = False
        B_GS.Visible = False

        B_Hantei_r.Visible = True
        B_Hantei_w.Visible = True

        ' The order matters: fortsetzung, then zuweisung1, then Aktion is raised before
        ' OK_Prozedur, so OK_Prozedur sees the new action number.
        fortsetzung()
        zuweisung1()
        Aktion = Aktion + 1
        OK_Prozedur()
    End Sub
#End Region
#Region "Hantei"
    ''' <summary>
    ''' Replaces wahl completely, leaving wahl1 and wahl2 as they are. It closes every input panel
    ''' so that only OK/FALSCH can decide how the entry is kept.
    ''' </summary>
    Private Sub B_Hantei_w_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_Hantei_w.Click
        wahl = "Hantei w"
        TB_Vorschau.Text = wahl
        GB_Strafen.Visible = False
        GB_Form.Visible = False
        GB_Wertung.Visible = False
        B_N.Visible = False
        B_Mat.Visible = False
        GB_Sonst.Visible = False
        GB_Newaza.Visible = False
        B_Handz.Visible = False
        GB_zufrüh.Visible = False
        GB_Hgr_Zeit.Visible = False
        B_OK_Beob.Visible = True
        B_FALSCH_Beob.Visible = True
    End Sub


    ''' <summary>
    ''' Mirrors B_Hantei_w_Click for "Hantei r", with the same panel and button states.
    ''' </summary>
    Private Sub B_Hantei_r_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_Hantei_r.Click
        wahl = "Hantei r"
        TB_Vorschau.Text = wahl
        GB_Strafen.Visible = False
        GB_Form.Visible = False
        GB_Wertung.Visible = False
        B_N.Visible = False
        B_Mat.Visible = False
        GB_Sonst.Visible = False
        GB_Newaza.Visible = False
        B_Handz.Visible = False
        GB_zufrüh.Visible = False
        GB_Hgr_Zeit.Visible = False
        B_OK_Beob.Visible = True
        B_FALSCH_Beob.Visible = True
    End Sub
#End Region

End Class
