' Drives the observation form's entry flow: startansicht puts panels, colours and button layout
' into a start state, and the click handlers then build an observation text from up to two
' choices. Each choice handler stores into wahl1 while it is empty and into wahl2 afterwards,
' rebuilds wahl as wahl1, bemerkung1, falsch, wahl2, bemerkung2 in that order, and shows it in
' TB_Vorschau. The Osae, Tok and Matte handlers open GB_zufrüh. Its B_zf button turns wahl1 into a
' "zu früh" text, counts it for the entries picked by KR_Wahl, marks the colour tables red and
' hands on to fortsetzung, zuweisung1 and OK_Prozedur. wahl1 must be empty when a new observation
' begins, or the first click lands in wahl2.
Partial Public Class Beobachtung
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Resets the view for a new entry: colours the red side, shows the first-level choice panels,
    ''' hides the time and detail boxes, checks RB_NK, then shows or hides optional buttons by the
    ''' settings.
    ''' </summary>
    Public Sub startansicht()

        ' Only the red-side controls change colour. B_Hantei_w is set White in both branches, so
        ' an earlier call cannot leave it in another colour.
        If VEinstellungen.blau = True Then
            B_Kr.BackColor = Color.RoyalBlue
            B_Yr.BackColor = Color.RoyalBlue
            B_Wr.BackColor = Color.RoyalBlue
            B_Ir.BackColor = Color.RoyalBlue
            B_Or.BackColor = Color.RoyalBlue
            B_Tr.BackColor = Color.RoyalBlue
            B_Vr.BackColor = Color.RoyalBlue
            B_Sr.BackColor = Color.RoyalBlue
            B_Hr.BackColor = Color.RoyalBlue
            TB_Ki_R.BackColor = Color.RoyalBlue
            TB_Ang_R.BackColor = Color.RoyalBlue
            B_Hantei_r.BackColor = Color.RoyalBlue
            B_Hantei_w.BackColor = Color.White
        Else
            B_Kr.BackColor = Color.Red
            B_Yr.BackColor = Color.Red
            B_Wr.BackColor = Color.Red
            B_Ir.BackColor = Color.Red
            B_Or.BackColor = Color.Red
            B_Tr.BackColor = Color.Red
            B_Vr.BackColor = Color.Red
            B_Sr.BackColor = Color.Red
            B_Hr.BackColor = Color.Red
            TB_Ki_R.BackColor = Color.Red
            TB_Ang_R.BackColor = Color.Red
            B_Hantei_r.BackColor = Color.Red
            B_Hantei_w.BackColor = Color.White
        End If
        ' After the reset only the first-level panels are visible. The choice handlers below hide
        ' them again once a choice is made.
        GB_zufrüh.Visible = False
        GB_Hgr_Zeit.Visible = False
        GB_Wertung.Visible = True
        GB_Strafen.Visible = True
        GB_Form.Visible = False
        B_N.Visible = True
        B_Mat.Visible = True
        B_Handz.Visible = True
        GB_Sonst.Visible = True
        GB_Newaza.Visible = True
        GB_Str_Det1.Visible = False
        GB_Str_Det2.Visible = False
        RB_NK.Checked = True
        B_OK_Beob.Visible = True
        B_FALSCH_Beob.Visible = True


        ' GB_Stopuhr is re-read from the setting on every call, so a changed setting shows on the
        ' next reset.
        If VEinstellungen.Stopuhr = True Then
            GB_Stopuhr.Visible = True
        Else
            GB_Stopuhr.Visible = False
        End If

        ' The Koka buttons follow the setting. B_Tw_Click and B_Tr_Click hide B_Hgr_K under the
        ' same setting.
        If VEinstellungen.ChB_Koka.Checked = True Then
            B_Kr.Enabled = False
            B_Kr.Visible = False
            B_Kw.Enabled = False
            B_Kw.Visible = False
            B_Hz_K.Enabled = False
            B_Hz_K.Visible = False
        Else
            B_Kr.Enabled = True
            B_Kr.Visible = True
            B_Kw.Enabled = True
            B_Kw.Visible = True
            B_Hz_K.Enabled = True
            B_Hz_K.Visible = True
        End If


        ' With optionen.Chb_NoYuko checked, B_Yr, B_Yw and B_Hz_Y are disabled as well as hidden,
        ' and the space they leave is given to the Waza and Ippon buttons.
        If optionen.Chb_NoYuko.Checked = True Then


            B_Yr.Enabled = False
            B_Yr.Visible = False
            B_Yw.Enabled = False
            B_Yw.Visible = False
            B_Hz_Y.Enabled = False
            B_Hz_Y.Visible = False

            ' B_Ww, B_Iw, B_Wr and B_Ir grow from 30x30 to 55x55 and move left to x 5 and 60, on
            ' rows 19 and 76.
            B_Ww.SetBounds(5, 19, 55, 55)
            B_Iw.SetBounds(60, 19, 55, 55)
            B_Wr.SetBounds(5, 76, 55, 55)
            B_Ir.SetBounds(60, 76, 55, 55)

            ' GB_Wertung moves up by 50 and grows by 50: from y 107 with height 93 to y 57 with
            ' height 143. Its bottom edge stays at 200 in both branches.
            GB_Wertung.SetBounds(10, 57, 134, 143)
        Else
            B_Yr.Enabled = True
            B_Yr.Visible = True
            B_Yw.Enabled = True
            B_Yw.Visible = True
            B_Hz_Y.Enabled = True
            B_Hz_Y.Visible = True

            ' The Else branch restores the 30x30 layout at x 65 and 95. Unchecking the option and
            ' calling startansicht again undoes the enlarged layout.
            B_Ww.SetBounds(65, 19, 30, 30)
            B_Iw.SetBounds(95, 19, 30, 30)
            B_Wr.SetBounds(65, 51, 30, 30)
            B_Ir.SetBounds(95, 51, 30, 30)

            GB_Wertung.SetBounds(10, 107, 134, 93)
        End If

        ' The two Hantei buttons are shown exactly when B_GS is hidden. The two states never
        ' appear together after a reset.
        If B_GS.Visible = True Then
            B_Hantei_r.Visible = False
            B_Hantei_w.Visible = False
        Else
            B_Hantei_r.Visible = True
            B_Hantei_w.Visible = True
        End If

        ChB_Lob.Visible = True


    End Sub

    ''' <summary>
    ''' Records a Kw choice. A second choice hides B_FALSCH_Beob, so after two choices only
    ''' B_OK_Beob is left of the pair.
    ''' </summary>
    Private Sub B_Kw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Kw.Click
        B_OK_Beob.Visible = True
        B_FALSCH_Beob.Visible = True

        ' An empty wahl1 is the only test for "no choice yet". A third click overwrites wahl2
        ' rather than adding a third part.
        If wahl1 = "" Then
            wahl1 = "Kw"
        Else
            wahl2 = "Kw"
            B_FALSCH_Beob.Visible = False
        End If

        ' Example: B_Kw then B_Yr gives wahl = "Kw" + bemerkung1 + falsch + "Yr" + bemerkung2. The
        ' remark parts and falsch are used as they currently stand.
        wahl = wahl1 + bemerkung1 + falsch + wahl2 + bemerkung2
        TB_Vorschau.Text = wahl

        ' The first-level panels stay hidden until startansicht shows them again.
        GB_Form.Visible = False
        GB_Wertung.Visible = False
        GB_Strafen.Visible = False
        B_N.Visible = False
        B_Mat.Visible = False
        GB_Sonst.Visible = False
        GB_Newaza.Visible = False
        B_Handz.Visible = False
    End Sub

    ''' <summary>
    ''' Same two-slot rule as B_Kw_Click, storing "Kr". Only the stored text differs between the
    ''' score handlers.
    ''' </summary>
    Private Sub B_Kr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Kr.Click
        B_OK_Beob.Visible = True
        B_FALSCH_Beob.Visible = True

        If wahl1 = "" Then
            wahl1 = "Kr"
        Else
            wahl2 = "Kr"
            B_FALSCH_Beob.Visible = False
        End If

        wahl = wahl1 + bemerkung1 + falsch + wahl2 + bemerkung2
        TB_Vorschau.Text = wahl

        GB_Form.Visible = False
        GB_Wertung.Visible = False
        GB_Strafen.Visible = False
        B_N.Visible = False
        B_Mat.Visible = False
        GB_Sonst.Visible = False
        GB_Newaza.Visible = False
        B_Handz.Visible = False
    End Sub

    Private Sub B_Yw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Yw.Click
        B_OK_Beob.Visible = True
        B_FALSCH_Beob.Visible = True

        If wahl1 = "" Then
            wahl1 = "Yw"
        Else
            wahl2 = "Yw"
            B_FALSCH_Beob.Visible = False
        End If

        wahl = wahl1 + bemerkung1 + falsch + wahl2 + bemerkung2
        TB_Vorschau.Text = wahl

        GB_Form.Visible = False
        GB_Wertung.Visible = False
        GB_Strafen.Visible = False
        B_N.Visible = False
        B_Mat.Visible = False
        GB_Sonst.Visible = False
        GB_Newaza.Visible = False
        B_Handz.Visible = False
    End Sub

    ''' <summary>
    ''' B_Yr is enabled only while optionen.Chb_NoYuko is unchecked, since startansicht disables it
    ''' otherwise.
    ''' </summary>
    Private Sub B_Yr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Yr.Click
        B_OK_Beob.Visible = True
        B_FALSCH_Beob.Visible = True

        If wahl1 = "" Then
            wahl1 = "Yr"
        Else
            wahl2 = "Yr"
            B_FALSCH_Beob.Visible = False
        End If

        wahl = wahl1 + bemerkung1 + falsch + wahl2 + bemerkung2
        TB_Vorschau.Text = wahl

        GB_Form.Visible = False
        GB_Wertung.Visible = False
        GB_Strafen.Visible = False
        B_N.Visible = False
        B_Mat.Visible = False
        GB_Sonst.Visible = False
        GB_Newaza.Visible = False
        B_Handz.Visible = False
    End Sub

    ''' <summary>
    ''' B_Ww is one of the buttons startansicht moves and resizes, so its bounds depend on the Yuko
    ''' option.
    ''' </summary>
    Private Sub B_Ww_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Ww.Click
        B_OK_Beob.Visible = True
        B_FALSCH_Beob.Visible = True

        If wahl1 = "" Then
            wahl1 = "Ww"
        Else
            wahl2 = "Ww"
            B_FALSCH_Beob.Visible = False
        End If

        wahl = wahl1 + bemerkung1 + falsch + wahl2 + bemerkung2
        TB_Vorschau.Text = wahl

        GB_Form.Visible = False
        GB_Wertung.Visible = False
        GB_Strafen.Visible = False
        B_N.Visible = False
        B_Mat.Visible = False
        GB_Sonst.Visible = False
        GB_Newaza.Visible = False
        B_Handz.Visible = False
    End Sub

    Private Sub B_Wr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Wr.Click
        B_OK_Beob.Visible = True
        B_FALSCH_Beob.Visible = True

        If wahl1 = "" Then
            wahl1 = "Wr"
        Else
            wahl2 = "Wr"
            B_FALSCH_Beob.Visible = False
        End If

        wahl = wahl1 + bemerkung1 + falsch + wahl2 + bemerkung2
        TB_Vorschau.Text = wahl

        GB_Form.Visible = False
        GB_Wertung.Visible = False
        GB_Strafen.Visible = False
        B_N.Visible = False
        B_Mat.Visible = False
        GB_Sonst.Visible = False
        GB_Newaza.Visible = False
        B_Handz.Visible = False
    End Sub

    ''' <summary>
    ''' B_Iw follows the same layout switch as B_Ww, at x 60 or 95 depending on the Yuko option.
    ''' </summary>
    Private Sub B_Iw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Iw.Click
        B_OK_Beob.Visible = True
        B_FALSCH_Beob.Visible = True

        If wahl1 = "" Then
            wahl1 = "Iw"
        Else
            wahl2 = "Iw"
            B_FALSCH_Beob.Visible = False
        End If

        wahl = wahl1 + bemerkung1 + falsch + wahl2 + bemerkung2
        TB_Vorschau.Text = wahl

        GB_Form.Visible = False
        GB_Wertung.Visible = False
        GB_Strafen.Visible = False
        B_N.Visible = False
        B_Mat.Visible = False
        GB_Sonst.Visible = False
        GB_Newaza.Visible = False
        B_Handz.Visible = False
    End Sub

    Private Sub B_Ir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Ir.Click
        B_OK_Beob.Visible = True
        B_FALSCH_Beob.Visible = True

        If wahl1 = "" Then
            wahl1 = "Ir"
        Else
            wahl2 = "Ir"
            B_FALSCH_Beob.Visible = False
        End If

        wahl = wahl1 + bemerkung1 + falsch + wahl2 + bemerkung2
        TB_Vorschau.Text = wahl

        GB_Form.Visible = False
        GB_Wertung.Visible = False
        GB_Strafen.Visible = False
        B_N.Visible = False
        B_Mat.Visible = False
        GB_Sonst.Visible = False
        GB_Newaza.Visible = False
        B_Handz.Visible = False
    End Sub

    ''' <summary>
    ''' Unlike the score handlers, this leaves B_OK_Beob, B_FALSCH_Beob and GB_Newaza untouched and
    ''' opens GB_zufrüh for the B_zf step.
    ''' </summary>
    Private Sub B_Ow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Ow.Click
        GB_zufrüh.Visible = True
        GB_Wertung.Visible = False
        GB_Strafen.Visible = False
        GB_Form.Visible = False
        B_N.Visible = False
        B_Mat.Visible = False
        GB_Sonst.Visible = False
        B_Handz.Visible = False

        ' "Osae w" is one of the exact strings B_zf_Click compares wahl1 with. Changing it here
        ' means changing the test there too.
        If wahl1 = "" Then
            wahl1 = "Osae w"
        Else
            wahl2 = "Osae w"
        End If
        wahl = wahl1 + bemerkung1 + falsch + wahl2 + bemerkung2
        TB_Vorschau.Text = wahl
    End Sub

    ''' <summary>
    ''' Differs from B_Ow_Click only in the stored side, "Osae r".
    ''' </summary>
    Private Sub B_Or_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Or.Click
        GB_zufrüh.Visible = True
        GB_Wertung.Visible = False
        GB_Strafen.Visible = False
        GB_Form.Visible = False
        B_N.Visible = False
        B_Mat.Visible = False
        GB_Sonst.Visible = False
        B_Handz.Visible = False

        If wahl1 = "" Then
            wahl1 = "Osae r"
        Else
            wahl2 = "Osae r"
        End If
        wahl = wahl1 + bemerkung1 + falsch + wahl2 + bemerkung2
        TB_Vorschau.Text = wahl
    End Sub

    ''' <summary>
    ''' Tok also shows GB_Hgr_Zeit, and B_Hgr_K follows the Koka setting, matching the Koka buttons
    ''' that startansicht hides.
    ''' </summary>
    Private Sub B_Tw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Tw.Click
        GB_zufrüh.Visible = True
        GB_Hgr_Zeit.Visible = True

        If VEinstellungen.ChB_Koka.Checked = True Then
            B_Hgr_K.Visible = False
        Else
            B_Hgr_K.Visible = True
        End If

        GB_Wertung.Visible = False
        GB_Strafen.Visible = False
        GB_Form.Visible = False
        B_N.Visible = False
        B_Mat.Visible = False
        GB_Sonst.Visible = False
        B_Handz.Visible = False


        ' "Tok w" and "Tok r" are the values B_zf_Click maps to "Tok zu früh".
        If wahl1 = "" Then
            wahl1 = "Tok w"
        Else
            wahl2 = "Tok w"
        End If
        wahl = wahl1 + bemerkung1 + falsch + wahl2 + bemerkung2
        TB_Vorschau.Text = wahl
    End Sub

    Private Sub B_Tr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Tr.Click
        GB_zufrüh.Visible = True
        GB_Hgr_Zeit.Visible = True

        If VEinstellungen.ChB_Koka.Checked = True Then
            B_Hgr_K.Visible = False
        Else
            B_Hgr_K.Visible = True
        End If

        GB_Wertung.Visible = False
        GB_Strafen.Visible = False
        GB_Form.Visible = False
        B_N.Visible = False
        B_Mat.Visible = False
        GB_Sonst.Visible = False
        B_Handz.Visible = False


        If wahl1 = "" Then
            wahl1 = "Tok r"
        Else
            wahl2 = "Tok r"
        End If
        wahl = wahl1 + bemerkung1 + falsch + wahl2 + bemerkung2
        TB_Vorschau.Text = wahl
    End Sub

    ''' <summary>
    ''' Stores "Matte", the only wahl1 value B_zf_Click maps to "Mat zu früh". This handler also
    ''' hides B_Mat, GB_Hgr_Zeit and GB_Newaza.
    ''' </summary>
    Private Sub B_Mat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Mat.Click
        If wahl1 = "" Then
            wahl1 = "Matte"
        Else
            wahl2 = "Matte"
        End If
        wahl = wahl1 + bemerkung1 + falsch + wahl2 + bemerkung2
        TB_Vorschau.Text = wahl
        GB_zufrüh.Visible = True
        GB_Hgr_Zeit.Visible = False
        GB_Wertung.Visible = False
        GB_Strafen.Visible = False
        GB_Form.Visible = False
        B_N.Visible = False
        B_Mat.Visible = False
        B_Handz.Visible = False
        GB_Sonst.Visible = False
        GB_Newaza.Visible = False
    End Sub

    ''' <summary>
    ''' Books the current choice as a "zu früh" entry. The text comes from wahl1 only, so a wahl2
    ''' choice does not change which counter is raised.
    ''' </summary>
    Private Sub B_zf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_zf.Click

        ' Independent checks on wahl1. For example, wahl1 "aus" gives "aus zu früh", which the
        ' last counting block matches. If wahl1 matches none, wahl keeps its earlier text.
        If wahl1 = "Matte" Then
            wahl = "Mat zu früh"
        End If

        If wahl1 = "Osae w" Or wahl1 = "Osae r" Then
            wahl = "Os zu früh"
        End If

        If wahl1 = "Tok w" Or wahl1 = "Tok r" Then
            wahl = "Tok zu früh"
        End If

        If wahl1 = "in" Or wahl1 = "aus" Then
            wahl = wahl1 + " zu früh"
        End If


        ' falsch is set after wahl is picked, so it does not enter this wahl. It enters only later
        ' concatenations in the choice handlers.
        falsch = "="

        TB_Vorschau.ForeColor = Color.Red

        ' positionsbestimmung and auswertung run before KR, Kampf, Aktion and KR_Wahl are read
        ' below, so those reads see any values the two calls set.
        positionsbestimmung()
        auswertung()

        ' The Farbe entry for the current KR and its Kampf slot is marked red before any
        ' KR_Wahl-specific marks.
        Farbe(KR, Kampf(KR), Aktion) = "Red"


        ' KR_Wahl picks whose counters rise: 1 HKR, 2 ARL, 3 ARR, 4 ARL and ARR, 5 all three. Any
        ' other value counts nothing. Each picked index gets OSZF, LF and R raised by one, and
        ' column 1, 2 or 3 of Farbe_AK and FB set to "Red" for this Aktion.
        If wahl = "Os zu früh" Then
            Select Case KR_Wahl
                Case 1 'HKR
                    OSZF(HKR) = OSZF(HKR) + 1
                    LF(HKR) = LF(HKR) + 1
                    R(HKR) = R(HKR) + 1
                    Farbe_AK(Aktion, 1) = "Red"
                    FB(Kampf(0), 1, Aktion) = "Red"


                Case 2 'ARL
                    OSZF(ARL) = OSZF(ARL) + 1
                    LF(ARL) = LF(ARL) + 1
                    R(ARL) = R(ARL) + 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"

                Case 3 'ARR
                    OSZF(ARR) = OSZF(ARR) + 1
                    LF(ARR) = LF(ARR) + 1
                    R(ARR) = R(ARR) + 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"

                ' Example: KR_Wahl 4 with OSZF(ARL) = 2 and OSZF(ARR) = 0 leaves 3 and 1. HKR and
                ' column 1 are untouched.
                Case 4 'ARL + ARR
                    OSZF(ARL) = OSZF(ARL) + 1
                    OSZF(ARR) = OSZF(ARR) + 1
                    LF(ARL) = LF(ARL) + 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    R(ARL) = R(ARL) + 1
                    LF(ARR) = LF(ARR) + 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    R(ARR) = R(ARR) + 1

                Case 5 ' ALLE 
                    OSZF(HKR) = OSZF(HKR) + 1
                    OSZF(ARL) = OSZF(ARL) + 1
                    OSZF(ARR) = OSZF(ARR) + 1
                    Farbe_AK(Aktion, 1) = "Red"
                    FB(Kampf(0), 1, Aktion) = "Red"
                    LF(HKR) = LF(HKR) + 1
                    R(HKR) = R(HKR) + 1
                    LF(ARL) = LF(ARL) + 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    R(ARL) = R(ARL) + 1
                    LF(ARR) = LF(ARR) + 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    R(ARR) = R(ARR) + 1
            End Select
        End If

        ' Same KR_Wahl mapping and colour columns as the Osae block, counting in TOKZF.
        If wahl = "Tok zu früh" Then
            Select Case KR_Wahl
                Case 1 'HKR
                    TOKZF(HKR) = TOKZF(HKR) + 1
                    LF(HKR) = LF(HKR) + 1
                    R(HKR) = R(HKR) + 1
                    Farbe_AK(Aktion, 1) = "Red"
                    FB(Kampf(0), 1, Aktion) = "Red"

                Case 2 'ARL
                    TOKZF(ARL) = TOKZF(ARL) + 1
                    LF(ARL) = LF(ARL) + 1
                    R(ARL) = R(ARL) + 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"

                Case 3 'ARR
                    TOKZF(ARR) = TOKZF(ARR) + 1
                    LF(ARR) = LF(ARR) + 1
                    R(ARR) = R(ARR) + 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"

                Case 4 'ARL + ARR
                    TOKZF(ARL) = TOKZF(ARL) + 1
                    TOKZF(ARR) = TOKZF(ARR) + 1
                    LF(ARL) = LF(ARL) + 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    R(ARL) = R(ARL) + 1
                    LF(ARR) = LF(ARR) + 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    R(ARR) = R(ARR) + 1

                Case 5 ' ALLE 
                    TOKZF(HKR) = TOKZF(HKR) + 1
                    TOKZF(ARL) = TOKZF(ARL) + 1
                    TOKZF(ARR) = TOKZF(ARR) + 1
                    Farbe_AK(Aktion, 1) = "Red"
                    FB(Kampf(0), 1, Aktion) = "Red"
                    LF(HKR) = LF(HKR) + 1
                    R(HKR) = R(HKR) + 1
                    LF(ARL) = LF(ARL) + 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    R(ARL) = R(ARL) + 1
                    LF(ARR) = LF(ARR) + 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    R(ARR) = R(ARR) + 1
            End Select
        End If

        ' Same mapping again, counting in MAZF.
        If wahl = "Mat zu früh" Then
            Select Case KR_Wahl
                Case 1 'HKR
                    MAZF(HKR) = MAZF(HKR) + 1
                    LF(HKR) = LF(HKR) + 1
                    R(HKR) = R(HKR) + 1
                    Farbe_AK(Aktion, 1) = "Red"
                    FB(Kampf(0), 1, Aktion) = "Red"

                Case 2 'ARL
                    MAZF(ARL) = MAZF(ARL) + 1
                    LF(ARL) = LF(ARL) + 1
                    R(ARL) = R(ARL) + 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"

                Case 3 'ARR
                    MAZF(ARR) = MAZF(ARR) + 1
                    LF(ARR) = LF(ARR) + 1
                    R(ARR) = R(ARR) + 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"

                Case 4 'ARL + ARR
                    MAZF(ARL) = MAZF(ARL) + 1
                    MAZF(ARR) = MAZF(ARR) + 1
                    LF(ARL) = LF(ARL) + 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    R(ARL) = R(ARL) + 1
                    LF(ARR) = LF(ARR) + 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    R(ARR) = R(ARR) + 1

                Case 5 ' ALLE 
                    MAZF(HKR) = MAZF(HKR) + 1
                    MAZF(ARL) = MAZF(ARL) + 1
                    MAZF(ARR) = MAZF(ARR) + 1
                    Farbe_AK(Aktion, 1) = "Red"
                    FB(Kampf(0), 1, Aktion) = "Red"
                    LF(HKR) = LF(HKR) + 1
                    R(HKR) = R(HKR) + 1
                    LF(ARL) = LF(ARL) + 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    R(ARL) = R(ARL) + 1
                    LF(ARR) = LF(ARR) + 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    R(ARR) = R(ARR) + 1
            End Select
        End If

        ' This branch runs positionsbestimmung and auswertung a second time before reading
        ' KR_Wahl. The other three branches use the results of the first call only.
        If wahl = "aus zu früh" Or wahl = "in zu früh" Then
            positionsbestimmung()
            auswertung()
            Select Case KR_Wahl
                Case 1 'HKR
                    INAUSZF(HKR) = INAUSZF(HKR) + 1
                    LF(HKR) = LF(HKR) + 1
                    R(HKR) = R(HKR) + 1
                    Farbe_AK(Aktion, 1) = "Red"
                    FB(Kampf(0), 1, Aktion) = "Red"

                Case 2 'ARL
                    INAUSZF(ARL) = INAUSZF(ARL) + 1
                    LF(ARL) = LF(ARL) + 1
                    R(ARL) = R(ARL) + 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"

                Case 3 'ARR
                    INAUSZF(ARR) = INAUSZF(ARR) + 1
                    LF(ARR) = LF(ARR) + 1
                    R(ARR) = R(ARR) + 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"

                Case 4 'ARL + ARR
                    INAUSZF(ARL) = INAUSZF(ARL) + 1
                    INAUSZF(ARR) = INAUSZF(ARR) + 1
                    LF(ARL) = LF(ARL) + 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    R(ARL) = R(ARL) + 1
                    LF(ARR) = LF(ARR) + 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    R(ARR) = R(ARR) + 1

                Case 5 ' ALLE 
                    INAUSZF(HKR) = INAUSZF(HKR) + 1
                    INAUSZF(ARL) = INAUSZF(ARL) + 1
                    INAUSZF(ARR) = INAUSZF(ARR) + 1
                    Farbe_AK(Aktion, 1) = "Red"
                    FB(Kampf(0), 1, Aktion) = "Red"
                    LF(HKR) = LF(HKR) + 1
                    R(HKR) = R(HKR) + 1
                    LF(ARL) = LF(ARL) + 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    R(ARL) = R(ARL) + 1
                    LF(ARR) = LF(ARR) + 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    R(ARR) = R(ARR) + 1
            End Select
        End If

        ' The preview ends on the "zu früh" text, still in the red fore colour set above.
        TB_Vorschau.Text = wahl

        ' fortsetzung, zuweisung1 and OK_Prozedur run in this order, after all counters and colour
        ' marks are set.
        fortsetzung()

        zuweisung1()

        OK_Prozedur()

    End Sub

End Class
