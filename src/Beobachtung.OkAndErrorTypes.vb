' Handles the confirm and clear buttons of the observation form and books calls against the
' referees selected on it. On confirm, positionsbestimmung first turns the referee names and the
' radio choice into the shared indices HKR, ARL, ARR and KR_Wahl, then the booking steps run, and
' OK_Prozedur resets the inputs and moves Aktion to the next action. set_fehler_type_for_all and
' set_typ_for_all fan out by KR_Wahl to the chosen referees, so positionsbestimmung must run
' before them. set_fehler_type also marks colours by Aktion and the current bout Kampf(0).
Partial Public Class Beobachtung
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Discards the current choice without advancing Aktion, so the same action can be entered
    ''' again with both verdict buttons shown.
    ''' </summary>
    Private Sub B_LÖSCH_Vor_Click(sender As Object, e As EventArgs) Handles B_LÖSCH_Vor.Click
        wahl1 = ""
        wahl2 = ""
        wahl = ""
        bemerkung1 = ""
        bemerkung2 = ""
        falsch = ""
        startansicht()
        B_OK_Beob.Visible = True
        B_FALSCH_Beob.Visible = True
        TB_Vorschau.Text = ""
    End Sub
    Private Sub OK_Prozedur()
        ' Aktion_alt keeps the number of the action just booked before Aktion moves on.
        Aktion_alt = Aktion
        Aktion = Aktion + 1
        startansicht()
        TB_Vorschau.Text = ""
        wahl1 = ""
        wahl2 = ""
        wahl = ""
        falsch = ""
        TB_Aktion.Text = CStr(Aktion) & ". Aktion"
        TB_Vorschau.ForeColor = Color.Black

        ' Each new action starts with the head referee as the charged person.
        RB_Beob_HKR.Checked = True
    End Sub
    ''' <summary>
    ''' Confirms the previewed call: it is stored and counted for the referees chosen, then the next
    ''' action starts, in the same order as the FALSCH branches.
    ''' </summary>
    Private Sub B_OK_Beob_Click(sender As Object, e As EventArgs) Handles B_OK_Beob.Click
        ' Runs first so the referee indices and KR_Wahl are current. OK_Prozedur runs last, as it
        ' advances Aktion and clears wahl1, wahl2, wahl and falsch.
        positionsbestimmung()
        auswertung()
        fortsetzung()
        zuweisung1()
        OK_Prozedur()
    End Sub
    Public Sub positionsbestimmung()
        ' The head referee gets index 1 to 8 by which of the eight configured names the box shows,
        ' e.g. VEinstellungen.C gives 3. If no name matches, HKR keeps its old value. If two names
        ' are equal, the later test wins.
        If CB_Beob_HKR.Text = VEinstellungen.A Then HKR = 1
        If CB_Beob_HKR.Text = VEinstellungen.B Then HKR = 2
        If CB_Beob_HKR.Text = VEinstellungen.C Then HKR = 3
        If CB_Beob_HKR.Text = VEinstellungen.D Then HKR = 4
        If CB_Beob_HKR.Text = VEinstellungen.EE Then HKR = 5
        If CB_Beob_HKR.Text = VEinstellungen.F Then HKR = 6
        If CB_Beob_HKR.Text = VEinstellungen.G Then HKR = 7
        If CB_Beob_HKR.Text = VEinstellungen.H Then HKR = 8

        ' Both wing referees share the range 9 to 16, so they never collide with HKR. The same
        ' name in both boxes gives ARL = ARR, and case 4 then counts that index twice.
        If CB_Beob_AR_L.Text = VEinstellungen.A Then ARL = 9
        If CB_Beob_AR_L.Text = VEinstellungen.B Then ARL = 10
        If CB_Beob_AR_L.Text = VEinstellungen.C Then ARL = 11
        If CB_Beob_AR_L.Text = VEinstellungen.D Then ARL = 12
        If CB_Beob_AR_L.Text = VEinstellungen.EE Then ARL = 13
        If CB_Beob_AR_L.Text = VEinstellungen.F Then ARL = 14
        If CB_Beob_AR_L.Text = VEinstellungen.G Then ARL = 15
        If CB_Beob_AR_L.Text = VEinstellungen.H Then ARL = 16

        If CB_Beob_AR_R.Text = VEinstellungen.A Then ARR = 9
        If CB_Beob_AR_R.Text = VEinstellungen.B Then ARR = 10
        If CB_Beob_AR_R.Text = VEinstellungen.C Then ARR = 11
        If CB_Beob_AR_R.Text = VEinstellungen.D Then ARR = 12
        If CB_Beob_AR_R.Text = VEinstellungen.EE Then ARR = 13
        If CB_Beob_AR_R.Text = VEinstellungen.F Then ARR = 14
        If CB_Beob_AR_R.Text = VEinstellungen.G Then ARR = 15
        If CB_Beob_AR_R.Text = VEinstellungen.H Then ARR = 16


        ' 1 means head referee, 2 left, 3 right, 4 both wings, 5 all three. If no button is
        ' checked, the old value stays.
        If RB_Beob_HKR.Checked = True Then KR_Wahl = 1
        If RB_Beob_AR_L.Checked = True Then KR_Wahl = 2
        If RB_Beob_AR_R.Checked = True Then KR_Wahl = 3
        If RB_Beob_beide_AR.Checked = True Then KR_Wahl = 4
        If RB_Beob_alle_KR.Checked = True Then KR_Wahl = 5
    End Sub

    Private Sub set_fehler_type(ByRef aktion_type() As Integer, ByRef fehlerType() As Integer, person As Integer, ByRef fehlerSchwere() As Integer)
        Dim richtung As Integer

        ' Raises the action, severity and type counters at the referee's own index.
        aktion_type(person) += 1
        fehlerSchwere(person) += 1
        fehlerType(person) += 1

        ' richtung is the column 1 to 3 for the role. If ARL equals ARR, it is always 2. A person
        ' matching no role leaves it 0.
        If person = HKR Then
            richtung = 1
        ElseIf person = ARL Then
            richtung = 2
        ElseIf person = ARR Then
            richtung = 3
        End If

        ' Is compares array identity, not contents: the severity is known by which array object
        ' the caller passed. Any of LF, MF or SF sets red text. Only MF and SF also colour the
        ' cell.
        If fehlerSchwere Is LF Or fehlerSchwere Is MF Or fehlerSchwere Is SF Then
            Farbe_AK(Aktion, richtung) = "Red"
            ' The same colour goes into the per-action table and into the bout-wide table keyed by
            ' Kampf(0).
            FB(Kampf(0), richtung, Aktion) = "Red"
        End If

        If fehlerSchwere Is MF Then
            Zellenfarbe_AK(Aktion, richtung) = "Khaki"
            ZFB(Kampf(0), richtung, Aktion) = "Khaki"
        End If
        If fehlerSchwere Is SF Then
            Zellenfarbe_AK(Aktion, richtung) = "LightCoral"
            ZFB(Kampf(0), richtung, Aktion) = "LightCoral"
        End If
    End Sub

    Private Sub set_fehler_type_for_all(ByRef aktion_type() As Integer, ByRef fehlerType() As Integer, ByRef fehlerSchwere() As Integer)
        ' A KR_Wahl outside 1 to 5 counts nothing.
        Select Case KR_Wahl
            Case 1
                set_fehler_type(aktion_type, fehlerType, HKR, fehlerSchwere)
            Case 2
                set_fehler_type(aktion_type, fehlerType, ARL, fehlerSchwere)
            Case 3
                set_fehler_type(aktion_type, fehlerType, ARR, fehlerSchwere)
            Case 4
                set_fehler_type(aktion_type, fehlerType, ARL, fehlerSchwere)
                set_fehler_type(aktion_type, fehlerType, ARR, fehlerSchwere)
            Case 5
                set_fehler_type(aktion_type, fehlerType, HKR, fehlerSchwere)
                set_fehler_type(aktion_type, fehlerType, ARL, fehlerSchwere)
                set_fehler_type(aktion_type, fehlerType, ARR, fehlerSchwere)
        End Select
    End Sub

    ''' <summary>
    ''' Counts the detail of an H/N, N/H, V-S/N or N/V-S call in its sub-counter, for the referees
    ''' KR_Wahl charges. The detail follows the H, V or S code after a space, e.g. "Hw (Kawa)=N" or
    ''' "N=Sr (Griff)". A detail not listed counts in no sub-counter. rem_fehler takes the same
    ''' sub-counters back.
    ''' </summary>
    Private Sub typbestimmung()
        Dim zusatz As String
        ' Mid from position 4 skips the two-letter code and its space, e.g. "Hw (Kawa)" gives
        ' "(Kawa)". When wahl1 starts with N, the coded side is wahl2.
        If Strings.Left(wahl1, 1) = "N" Then zusatz = Mid(wahl2, 4) Else zusatz = Mid(wahl1, 4)

        If Strings.Left(wahl1, 1) = "H" Then
            If zusatz = "(Div)" Then set_typ_for_all(HN_Div)
            If zusatz = "(Kawa)" Then set_typ_for_all(HN_Kawa)
            If zusatz = "(Unsp)" Then set_typ_for_all(HN_Unsp)
            If zusatz = "(sonst)" Or zusatz = "(Gr.u.G.)" Or zusatz = "(Judogi)" Then set_typ_for_all(HN_SON)
        ElseIf Strings.Left(wahl2, 1) = "H" Then
            If zusatz = "(Div)" Then set_typ_for_all(NH_Div)
            If zusatz = "(Kawa)" Then set_typ_for_all(NH_Kawa)
            If zusatz = "(Unsp)" Then set_typ_for_all(NH_Unsp)
            If zusatz = "(sonst)" Or zusatz = "(Gr.u.G.)" Or zusatz = "(Judogi)" Then set_typ_for_all(NH_SON)
        ElseIf Strings.Left(wahl1, 1) = "N" Then
            If zusatz = "(FA)" Then set_typ_for_all(NS_FA)
            If zusatz = "(Def)" Then set_typ_for_all(NS_Def)
            If zusatz = "(Rol)" Then set_typ_for_all(NS_Rol)
            If zusatz = "(MR)" Then set_typ_for_all(NS_MR)
            If zusatz = "(Griff)" Then set_typ_for_all(NS_Griff)
            If zusatz = "(sonst)" Then set_typ_for_all(NS_SON)
        Else
            If zusatz = "(FA)" Then set_typ_for_all(SN_FA)
            If zusatz = "(Def)" Then set_typ_for_all(SN_Def)
            If zusatz = "(Rol)" Then set_typ_for_all(SN_Rol)
            If zusatz = "(MR)" Then set_typ_for_all(SN_MR)
            If zusatz = "(Griff)" Then set_typ_for_all(SN_Griff)
            If zusatz = "(sonst)" Then set_typ_for_all(SN_SON)
        End If
    End Sub

    ''' <summary>
    ''' Raises one sub-counter for the referees KR_Wahl picks, in the same cases as
    ''' set_fehler_type_for_all.
    ''' </summary>
    Private Sub set_typ_for_all(ByRef typ() As Integer)
        Select Case KR_Wahl
            Case 1
                typ(HKR) += 1
            Case 2
                typ(ARL) += 1
            Case 3
                typ(ARR) += 1
            Case 4
                typ(ARL) += 1
                typ(ARR) += 1
            Case 5
                typ(HKR) += 1
                typ(ARL) += 1
                typ(ARR) += 1
        End Select
    End Sub


End Class
