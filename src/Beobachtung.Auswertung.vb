' Records one observed decision for the current fight and action in the BEOB table and colours the
' matching FB entries. It then sorts the difference between the compared entries wahl1 and wahl2
' into a category by testing their leading letters, and passes that category to
' set_fehler_type_for_all together with one of the LF, MF or SF tallies. The VEinstellungen and
' optionen check boxes move the grading. KR_Wahl picks the slots that get written: 1, 2 or 3
' alone, 4 for slots 2 and 3, 5 for all three. Last, the special entries "Hz", "in=aus" and
' "aus=in" force red marking on those slots, and the last two also count per slot.
Imports System.Data.OleDb
Partial Public Class Beobachtung
    Inherits Form


    ''' <summary>
    ''' The method takes no arguments and returns nothing. It reads shared fields (KR_Wahl,
    ''' Kampf(0), Aktion, wahl, wahl1, wahl2, falsch), so callers must set them first. The blocks
    ''' run top to bottom, so a later colour write replaces an earlier one for the same cell.
    ''' </summary>
    Sub auswertung()


        'Aufrechnung der Fehlerstatistik und
        'Auswertung der Bewegungen und Positionen der Hand
        'Paarung korrekt =BEOB[Kampf(0),1,Aktion] <-SP ARRAY
        'Fehlerinfo in SP FARRAY
        Select Case KR_Wahl
            ' A KR_Wahl outside 1 to 5 matches no case. Then nothing is stored here, and the Hz,
            ' in=aus and aus=in blocks below change no slot either.
            Case 1
                BEOB(Kampf(0), 1, Aktion) = wahl
                ' falsch = "=" marks the entry Red. The Lob check runs after it, so when both hold
                ' the entry ends up Green.
                If falsch = "=" Then FB(Kampf(0), 1, Aktion) = "Red"
                If ChB_Lob.Checked = True Then FB(Kampf(0), 1, Aktion) = "Green"
            Case 2
                BEOB(Kampf(0), 2, Aktion) = wahl
                If falsch = "=" Then FB(Kampf(0), 2, Aktion) = "Red"
                If ChB_Lob.Checked = True Then FB(Kampf(0), 2, Aktion) = "Green"
            Case 3
                BEOB(Kampf(0), 3, Aktion) = wahl
                If falsch = "=" Then FB(Kampf(0), 3, Aktion) = "Red"
                If ChB_Lob.Checked = True Then FB(Kampf(0), 3, Aktion) = "Green"
            ' Case 4 gives slots 2 and 3 the same value and leaves slot 1 untouched. Each of the
            ' two slots gets its own Red and Green checks.
            Case 4
                BEOB(Kampf(0), 2, Aktion) = wahl
                If falsch = "=" Then FB(Kampf(0), 2, Aktion) = "Red"
                BEOB(Kampf(0), 3, Aktion) = wahl
                If falsch = "=" Then FB(Kampf(0), 3, Aktion) = "Red"
                If ChB_Lob.Checked = True Then FB(Kampf(0), 2, Aktion) = "Green"
                If ChB_Lob.Checked = True Then FB(Kampf(0), 3, Aktion) = "Green"
            ' Case 5 writes the same value and colour rules into all three slots.
            Case 5
                BEOB(Kampf(0), 1, Aktion) = wahl
                If falsch = "=" Then FB(Kampf(0), 1, Aktion) = "Red"
                BEOB(Kampf(0), 2, Aktion) = wahl
                If falsch = "=" Then FB(Kampf(0), 2, Aktion) = "Red"
                BEOB(Kampf(0), 3, Aktion) = wahl
                If falsch = "=" Then FB(Kampf(0), 3, Aktion) = "Red"
                If ChB_Lob.Checked = True Then FB(Kampf(0), 1, Aktion) = "Green"
                If ChB_Lob.Checked = True Then FB(Kampf(0), 2, Aktion) = "Green"
                If ChB_Lob.Checked = True Then FB(Kampf(0), 3, Aktion) = "Green"
        End Select

        'ändern Forml identischer Fehler
        If VEinstellungen.ChB_Koka.Checked Or optionen.Chb_NoYuko.Checked = True Then
            ' With Koka or NoYuko checked, no pair with a K is graded in this branch, and N
            ' against Y counts on LF instead of MF. And binds tighter than Or, so each line reads
            ' (A And B) Or (C And D). The Y or W side must therefore begin with "Yw", "Yr", "Ww"
            ' or "Wr".
            If Strings.Left(wahl1, 1) = "N" And Strings.Left(wahl2, 2) = "Yw" Or Strings.Left(wahl1, 1) = "N" And Strings.Left(wahl2, 2) = "Yr" Then set_fehler_type_for_all(W, NY, LF)
            If Strings.Left(wahl1, 2) = "Yw" And Strings.Left(wahl2, 1) = "N" Or Strings.Left(wahl1, 2) = "Yr" And Strings.Left(wahl2, 1) = "N" Then set_fehler_type_for_all(W, YN, LF)
            ' N against W counts on LF when NoYuko is checked and on MF when only Koka is checked.
            ' Without either option (further down) it counts on SF. Example: wahl1="N",
            ' wahl2="Wr", only Koka checked: NW is recorded on MF.
            If Strings.Left(wahl1, 1) = "N" And Strings.Left(wahl2, 2) = "Ww" Or Strings.Left(wahl1, 1) = "N" And Strings.Left(wahl2, 2) = "Wr" Then If optionen.Chb_NoYuko.Checked Then set_fehler_type_for_all(W, NW, LF) Else set_fehler_type_for_all(W, NW, MF)
            If Strings.Left(wahl1, 2) = "Ww" And Strings.Left(wahl2, 1) = "N" Or Strings.Left(wahl1, 2) = "Wr" And Strings.Left(wahl2, 1) = "N" Then If optionen.Chb_NoYuko.Checked Then set_fehler_type_for_all(W, WN, LF) Else set_fehler_type_for_all(W, WN, MF)


        Else
            ' wahl1 must equal "N" exactly. The K side is tested only by its first letter, so "N"
            ' against "Kw" counts as NK on LF.
            If wahl1 = "N" And Strings.Left(wahl2, 1) = "K" Then set_fehler_type_for_all(W, NK, LF)
            If Strings.Left(wahl1, 1) = "K" And wahl2 = "N" Then set_fehler_type_for_all(W, KN, LF)

            ' Only same-colour pairs pass, such as "Kw" with "Yw" or "Kr" with "Yr". A cross pair
            ' like "Kw" with "Yr" fails here and is caught by the KAESHI test below.
            If Strings.Left(wahl1, 2) = "Kw" And Strings.Left(wahl2, 2) = "Yw" Or Strings.Left(wahl1, 2) = "Kr" And Strings.Left(wahl2, 2) = "Yr" Then set_fehler_type_for_all(W, KY, LF)
            If Strings.Left(wahl1, 2) = "Yw" And Strings.Left(wahl2, 2) = "Kw" Or Strings.Left(wahl1, 2) = "Yr" And Strings.Left(wahl2, 2) = "Kr" Then set_fehler_type_for_all(W, YK, LF)
            If Strings.Left(wahl1, 1) = "N" And Strings.Left(wahl2, 2) = "Yw" Or Strings.Left(wahl1, 1) = "N" And Strings.Left(wahl2, 2) = "Yr" Then set_fehler_type_for_all(W, NY, MF)
            If Strings.Left(wahl1, 2) = "Yw" And Strings.Left(wahl2, 1) = "N" Or Strings.Left(wahl1, 2) = "Yr" And Strings.Left(wahl2, 1) = "N" Then set_fehler_type_for_all(W, YN, MF)

            If Strings.Left(wahl1, 2) = "Kw" And Strings.Left(wahl2, 2) = "Ww" Or Strings.Left(wahl1, 2) = "Kr" And Strings.Left(wahl2, 2) = "Wr" Then set_fehler_type_for_all(W, KW, MF)
            If Strings.Left(wahl1, 2) = "Ww" And Strings.Left(wahl2, 2) = "Kw" Or Strings.Left(wahl1, 2) = "Wr" And Strings.Left(wahl2, 2) = "Kr" Then set_fehler_type_for_all(W, WK, MF)

            If Strings.Left(wahl1, 1) = "N" And Strings.Left(wahl2, 2) = "Ww" Or Strings.Left(wahl1, 1) = "N" And Strings.Left(wahl2, 2) = "Wr" Then set_fehler_type_for_all(W, NW, SF)
            If Strings.Left(wahl1, 2) = "Ww" And Strings.Left(wahl2, 1) = "N" Or Strings.Left(wahl1, 2) = "Wr" And Strings.Left(wahl2, 1) = "N" Then set_fehler_type_for_all(W, WN, SF)

            If Strings.Left(wahl1, 2) = "Kw" And Strings.Left(wahl2, 2) = "Iw" Or Strings.Left(wahl1, 2) = "Kr" And Strings.Left(wahl2, 2) = "Ir" Then set_fehler_type_for_all(W, KI, SF)
            If Strings.Left(wahl1, 2) = "Iw" And Strings.Left(wahl2, 2) = "Kw" Or Strings.Left(wahl1, 2) = "Ir" And Strings.Left(wahl2, 2) = "Kr" Then set_fehler_type_for_all(W, IK, SF)
        End If

        If Strings.Left(wahl1, 2) = "Yw" And Strings.Left(wahl2, 2) = "Ww" Or Strings.Left(wahl1, 2) = "Yr" And Strings.Left(wahl2, 2) = "Wr" Then set_fehler_type_for_all(W, YW, LF)
        If Strings.Left(wahl1, 2) = "Ww" And Strings.Left(wahl2, 2) = "Yw" Or Strings.Left(wahl1, 2) = "Wr" And Strings.Left(wahl2, 2) = "Yr" Then set_fehler_type_for_all(W, WY, LF)

        If Strings.Left(wahl1, 2) = "Iw" And Strings.Left(wahl2, 2) = "Ww" Or Strings.Left(wahl1, 2) = "Ir" And Strings.Left(wahl2, 2) = "Wr" Then set_fehler_type_for_all(W, IW, LF)
        If Strings.Left(wahl1, 2) = "Ww" And Strings.Left(wahl2, 2) = "Iw" Or Strings.Left(wahl1, 2) = "Wr" And Strings.Left(wahl2, 2) = "Ir" Then set_fehler_type_for_all(W, WI, LF)

        If Strings.Left(wahl1, 2) = "Yw" And Strings.Left(wahl2, 2) = "Iw" Or Strings.Left(wahl1, 2) = "Yr" And Strings.Left(wahl2, 2) = "Ir" Then set_fehler_type_for_all(W, YI, MF)
        If Strings.Left(wahl1, 2) = "Iw" And Strings.Left(wahl2, 2) = "Yw" Or Strings.Left(wahl1, 2) = "Ir" And Strings.Left(wahl2, 2) = "Yr" Then set_fehler_type_for_all(W, IY, MF)


        If Strings.Left(wahl1, 1) = "N" And Strings.Left(wahl2, 2) = "Iw" Or Strings.Left(wahl1, 1) = "N" And Strings.Left(wahl2, 2) = "Ir" Then If optionen.Chb_NoYuko.Checked Then set_fehler_type_for_all(W, NI, MF) Else set_fehler_type_for_all(W, NI, SF)
        If Strings.Left(wahl1, 2) = "Iw" And Strings.Left(wahl2, 1) = "N" Or Strings.Left(wahl1, 2) = "Ir" And Strings.Left(wahl2, 1) = "N" Then If optionen.Chb_NoYuko.Checked Then set_fehler_type_for_all(W, INi, MF) Else set_fehler_type_for_all(W, INi, SF)

        If (Strings.Left(wahl1, 1) = "K" Or Strings.Left(wahl1, 1) = "Y" Or Strings.Left(wahl1, 1) = "W" Or Strings.Left(wahl1, 1) = "I") And (Strings.Left(wahl2, 1) = "K" Or Strings.Left(wahl2, 1) = "Y" Or Strings.Left(wahl2, 1) = "W" Or Strings.Left(wahl2, 1) = "I") Then If Strings.Right(wahl1, 1) <> Strings.Right(wahl2, 1) Then set_fehler_type_for_all(W, KAESHI, SF)

        ' V and S are interchangeable as first letters. Mid compares everything from the second
        ' character on, so entries that differ only in V versus S count as no error. A different
        ' remainder records SwSr on MF. This group passes ST rather than W.
        If (Strings.Left(wahl1, 1) = "V" Or Strings.Left(wahl1, 1) = "S") And (Strings.Left(wahl2, 1) = "V" Or Strings.Left(wahl2, 1) = "S") Then
            If Mid(wahl1, 2) <> Mid(wahl2, 2) Then set_fehler_type_for_all(ST, SwSr, MF)
        End If
        ' Two H entries count as SONSF on SF only when their last characters differ.
        If Strings.Left(wahl1, 1) = "H" And Strings.Left(wahl2, 1) = "H" Then
            If Strings.Right(wahl1, 1) <> Strings.Right(wahl2, 1) Then set_fehler_type_for_all(ST, SONSF, SF)
        End If
        ' H against N, N against H, and V or S against N (either way round) are the only cases
        ' that also call typbestimmung. It runs right after the category is recorded.
        If Strings.Left(wahl1, 1) = "H" And Strings.Left(wahl2, 1) = "N" Then
            set_fehler_type_for_all(ST, HN, SF)
            typbestimmung()
        End If
        If Strings.Left(wahl1, 1) = "N" And Strings.Left(wahl2, 1) = "H" Then
            set_fehler_type_for_all(ST, NH, SF)
            typbestimmung()
        End If
        If (Strings.Left(wahl1, 1) = "V" And Strings.Left(wahl2, 1) = "N") Or (Strings.Left(wahl1, 1) = "S" And Strings.Left(wahl2, 1) = "N") Then
            set_fehler_type_for_all(ST, SN, LF)
            typbestimmung()
        End If
        If (Strings.Left(wahl1, 1) = "N" And Strings.Left(wahl2, 1) = "V") Or (Strings.Left(wahl1, 1) = "N" And Strings.Left(wahl2, 1) = "S") Then
            set_fehler_type_for_all(ST, NS, LF)
            typbestimmung()
        End If

        'Hemmung
        If Strings.Left(wahl1, 2) = "Hz" Then
            ' An entry in wahl1 that begins with "Hz" forces Red in both Farbe_AK and FB for the
            ' slots KR_Wahl selects. This overrides a Green set by Lob above. Farbe_AK is indexed
            ' (action, slot), while FB is indexed (fight, slot, action).
            Select Case KR_Wahl
                Case 1
                    Farbe_AK(Aktion, 1) = "Red"
                    FB(Kampf(0), 1, Aktion) = "Red"
                Case 2
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                Case 3
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                Case 4
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                Case 5
                    Farbe_AK(Aktion, 1) = "Red"
                    FB(Kampf(0), 1, Aktion) = "Red"
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
            End Select
        End If
        'Zählung für:
        'Eintreten oder Lösen ohne Markierung
        'beide Seiten unter Markierung
        'eine Seite unter Markierung und andere gelöst
        If wahl = "in=aus" Then
            ' For wahl = "in=aus", each selected slot adds one to INAUS, MF and R at its index:
            ' HKR for slot 1, ARL for slot 2, ARR for slot 3. It also gets Red text and a Khaki
            ' cell in both the per-action and the per-fight arrays. The test is on wahl, not on
            ' wahl1 or wahl2.
            Select Case KR_Wahl
                Case 1
                    INAUS(HKR) = INAUS(HKR) + 1
                    MF(HKR) = MF(HKR) + 1
                    R(HKR) = R(HKR) + 1
                    Farbe_AK(Aktion, 1) = "Red"
                    Zellenfarbe_AK(Aktion, 1) = "Khaki"
                    FB(Kampf(0), 1, Aktion) = "Red"
                    ZFB(Kampf(0), 1, Aktion) = "Khaki"
                Case 2
                    INAUS(ARL) = INAUS(ARL) + 1
                    MF(ARL) = MF(ARL) + 1
                    R(ARL) = R(ARL) + 1
                    Farbe_AK(Aktion, 2) = "Red"
                    Zellenfarbe_AK(Aktion, 2) = "Khaki"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    ZFB(Kampf(0), 2, Aktion) = "Khaki"
                Case 3
                    INAUS(ARR) = INAUS(ARR) + 1
                    MF(ARR) = MF(ARR) + 1
                    R(ARR) = R(ARR) + 1
                    Farbe_AK(Aktion, 3) = "Red"
                    Zellenfarbe_AK(Aktion, 3) = "Khaki"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    ZFB(Kampf(0), 3, Aktion) = "Khaki"
                ' Example: KR_Wahl = 4 raises INAUS, MF and R by one at ARL and at ARR and leaves
                ' HKR unchanged. The statements are interleaved, but increments and assignments to
                ' fixed values give the same result in any order.
                Case 4
                    INAUS(ARL) = INAUS(ARL) + 1
                    INAUS(ARR) = INAUS(ARR) + 1
                    MF(ARL) = MF(ARL) + 1
                    Farbe_AK(Aktion, 2) = "Red"
                    Zellenfarbe_AK(Aktion, 2) = "Khaki"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    ZFB(Kampf(0), 2, Aktion) = "Khaki"
                    R(ARL) = R(ARL) + 1
                    MF(ARR) = MF(ARR) + 1
                    Farbe_AK(Aktion, 3) = "Red"
                    Zellenfarbe_AK(Aktion, 3) = "Khaki"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    ZFB(Kampf(0), 3, Aktion) = "Khaki"
                    R(ARR) = R(ARR) + 1
                ' Case 5 applies the slot 1, 2 and 3 effects together, so HKR, ARL and ARR each
                ' gain one INAUS, one MF and one R.
                Case 5
                    INAUS(HKR) = INAUS(HKR) + 1
                    INAUS(ARL) = INAUS(ARL) + 1
                    INAUS(ARR) = INAUS(ARR) + 1
                    Farbe_AK(Aktion, 1) = "Red"
                    Zellenfarbe_AK(Aktion, 1) = "Khaki"
                    FB(Kampf(0), 1, Aktion) = "Red"
                    ZFB(Kampf(0), 1, Aktion) = "Khaki"
                    MF(HKR) = MF(HKR) + 1
                    R(HKR) = R(HKR) + 1
                    MF(ARL) = MF(ARL) + 1
                    Farbe_AK(Aktion, 2) = "Red"
                    Zellenfarbe_AK(Aktion, 2) = "Khaki"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    ZFB(Kampf(0), 2, Aktion) = "Khaki"
                    R(ARL) = R(ARL) + 1
                    MF(ARR) = MF(ARR) + 1
                    Farbe_AK(Aktion, 3) = "Red"
                    Zellenfarbe_AK(Aktion, 3) = "Khaki"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    ZFB(Kampf(0), 3, Aktion) = "Khaki"
                    R(ARR) = R(ARR) + 1
            End Select
        End If

        'Lösen ohne Markierung

        If wahl = "aus=in" Then
            ' This mirrors the in=aus block but counts into AUSIN. Both blocks can never fire on
            ' one call, because wahl holds a single string.
            Select Case KR_Wahl
                Case 1
                    AUSIN(HKR) = AUSIN(HKR) + 1
                    MF(HKR) = MF(HKR) + 1
                    R(HKR) = R(HKR) + 1
                    Farbe_AK(Aktion, 1) = "Red"
                    Zellenfarbe_AK(Aktion, 1) = "Khaki"
                    FB(Kampf(0), 1, Aktion) = "Red"
                    ZFB(Kampf(0), 1, Aktion) = "Khaki"
                Case 2
                    AUSIN(ARL) = AUSIN(ARL) + 1
                    MF(ARL) = MF(ARL) + 1
                    R(ARL) = R(ARL) + 1
                    Farbe_AK(Aktion, 2) = "Red"
                    Zellenfarbe_AK(Aktion, 2) = "Khaki"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    ZFB(Kampf(0), 2, Aktion) = "Khaki"
                Case 3
                    AUSIN(ARR) = AUSIN(ARR) + 1
                    MF(ARR) = MF(ARR) + 1
                    R(ARR) = R(ARR) + 1
                    Farbe_AK(Aktion, 3) = "Red"
                    Zellenfarbe_AK(Aktion, 3) = "Khaki"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    ZFB(Kampf(0), 3, Aktion) = "Khaki"
                Case 4
                    AUSIN(ARL) = AUSIN(ARL) + 1
                    AUSIN(ARR) = AUSIN(ARR) + 1
                    MF(ARL) = MF(ARL) + 1
                    Farbe_AK(Aktion, 2) = "Red"
                    Zellenfarbe_AK(Aktion, 2) = "Khaki"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    ZFB(Kampf(0), 2, Aktion) = "Khaki"
                    R(ARL) = R(ARL) + 1
                    MF(ARR) = MF(ARR) + 1
                    Farbe_AK(Aktion, 3) = "Red"
                    Zellenfarbe_AK(Aktion, 3) = "Khaki"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    ZFB(Kampf(0), 3, Aktion) = "Khaki"
                    R(ARR) = R(ARR) + 1
                ' All three slots are counted. Example: one call with KR_Wahl = 5 raises AUSIN, MF
                ' and R by one each at HKR, ARL and ARR.
                Case 5
                    AUSIN(HKR) = AUSIN(HKR) + 1
                    AUSIN(ARL) = AUSIN(ARL) + 1
                    AUSIN(ARR) = AUSIN(ARR) + 1
                    Farbe_AK(Aktion, 1) = "Red"
                    Zellenfarbe_AK(Aktion, 1) = "Khaki"
                    FB(Kampf(0), 1, Aktion) = "Red"
                    ZFB(Kampf(0), 1, Aktion) = "Khaki"
                    MF(HKR) = MF(HKR) + 1
                    R(HKR) = R(HKR) + 1
                    MF(ARL) = MF(ARL) + 1
                    Farbe_AK(Aktion, 2) = "Red"
                    Zellenfarbe_AK(Aktion, 2) = "Khaki"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    ZFB(Kampf(0), 2, Aktion) = "Khaki"
                    R(ARL) = R(ARL) + 1
                    MF(ARR) = MF(ARR) + 1
                    Farbe_AK(Aktion, 3) = "Red"
                    Zellenfarbe_AK(Aktion, 3) = "Khaki"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    ZFB(Kampf(0), 3, Aktion) = "Khaki"
                    R(ARR) = R(ARR) + 1
            End Select
        End If


    End Sub

End Class
