' Records a "wrong" verdict on an observed action when the FALSCH button is pressed, and books it
' against the selected referee or referees. The handler reads the selection in wahl1 (or, for some
' kinds, in wahl) and runs the matching block. Each block calls positionsbestimmung and
' auswertung, then uses KR_Wahl to raise the per-person error counters and to mark the matching
' table cells red. It then calls fortsetzung, zuweisung1 and OK_Prozedur. At the end it sets the
' preview text colour, hides the OK/FALSCH buttons and sets which panels are visible for the next
' input.
Partial Public Class Beobachtung
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The category blocks below are separate If statements rather than an ElseIf chain, so each
    ''' one is tested in turn. None of the values that earlier blocks assign to wahl equals "Hantei
    ''' w", "Hantei r", "aus" or "in". As a result, at most one bookkeeping block fires for a given
    ''' press, unless a called procedure changes wahl or wahl1.
    ''' </summary>
    Private Sub B_FALSCH_Beob_Click(sender As System.Object, e As System.EventArgs) Handles B_FALSCH_Beob.Click
        ' The "=" is the marker that the later If tests, and it is also the separator placed
        ' between the two halves of the preview text.
        falsch = "="
        ' The overall entry is coloured using Kampf(KR). The per-column cells further down are
        ' indexed with Kampf(0) instead.
        Farbe(KR, Kampf(KR), Aktion) = "Red"

        ' Three form-type selections share one block. Only the specific counter (FORM, KLORD or
        ' AUFM) differs between them, and all three also raise LF and F. No BEOB text is written
        ' for these.
        If wahl1 = "Form (sonst)" Or wahl1 = "Kleid ordn" Or wahl1 = "unaufmerks" Then ''Formfehler FALSCH
            ' wahl takes the raw selection text, so for this kind the stored verdict carries no "
            ' falsch" suffix.
            wahl = wahl1

            ' Both calls run before the Select, so the Select uses KR_Wahl and Aktion as they
            ' stand after these two calls.
            positionsbestimmung()
            auswertung()
            ' KR_Wahl picks whose record is charged. 1 charges HKR in column 1, 2 charges ARL in
            ' column 2, and 3 charges ARR in column 3. 4 charges ARL and ARR together, and 5
            ' charges all three. Each charged person gets a red Farbe_AK(Aktion, column) and a red
            ' FB(Kampf(0), column, Aktion).
            Select Case KR_Wahl
                Case 1
                    If wahl1 = "Form (sonst)" Then FORM(HKR) = FORM(HKR) + 1
                    If wahl1 = "Kleid ordn" Then KLORD(HKR) = KLORD(HKR) + 1
                    If wahl1 = "unaufmerks" Then AUFM(HKR) = AUFM(HKR) + 1
                    ' Form-type errors raise LF together with F. The Matte, Osae and Tok blocks
                    ' raise R in place of F, which keeps the two error families in separate
                    ' totals.
                    LF(HKR) = LF(HKR) + 1 : F(HKR) = F(HKR) + 1
                    Farbe_AK(Aktion, 1) = "Red"
                    FB(Kampf(0), 1, Aktion) = "Red"

                Case 2
                    If wahl1 = "Form (sonst)" Then FORM(ARL) = FORM(ARL) + 1
                    If wahl1 = "Kleid ordn" Then KLORD(ARL) = KLORD(ARL) + 1
                    If wahl1 = "unaufmerks" Then AUFM(ARL) = AUFM(ARL) + 1
                    LF(ARL) = LF(ARL) + 1 : F(ARL) = F(ARL) + 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"

                Case 3
                    If wahl1 = "Form (sonst)" Then FORM(ARR) = FORM(ARR) + 1
                    If wahl1 = "Kleid ordn" Then KLORD(ARR) = KLORD(ARR) + 1
                    If wahl1 = "unaufmerks" Then AUFM(ARR) = AUFM(ARR) + 1
                    LF(ARR) = LF(ARR) + 1 : F(ARR) = F(ARR) + 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"

                ' For example, KR_Wahl = 4 with wahl1 = "Kleid ordn" raises KLORD, LF and F by 1
                ' for both ARL and ARR. It also colours columns 2 and 3 red and leaves HKR and
                ' column 1 untouched.
                Case 4
                    ' In a single-line VB If, every colon-separated statement after Then belongs
                    ' to the condition, so both increments on this line run only for that
                    ' selection.
                    If wahl1 = "Form (sonst)" Then FORM(ARL) = FORM(ARL) + 1 : FORM(ARR) = FORM(ARR) + 1
                    If wahl1 = "Kleid ordn" Then KLORD(ARL) = KLORD(ARL) + 1 : KLORD(ARR) = KLORD(ARR) + 1
                    If wahl1 = "unaufmerks" Then AUFM(ARL) = AUFM(ARL) + 1 : AUFM(ARR) = AUFM(ARR) + 1
                    LF(ARL) = LF(ARL) + 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    F(ARL) = F(ARL) + 1
                    LF(ARR) = LF(ARR) + 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    F(ARR) = F(ARR) + 1

                ' Case 5 repeats the Case 1, 2 and 3 bookkeeping in a single step. Every counter
                ' is raised once per person, so three people each get +1, not a shared +1.
                Case 5


                    If wahl1 = "Form (sonst)" Then FORM(ARL) = FORM(ARL) + 1 : FORM(ARR) = FORM(ARR) + 1 : FORM(HKR) = FORM(HKR) + 1
                    If wahl1 = "Kleid ordn" Then KLORD(ARL) = KLORD(ARL) + 1 : KLORD(ARR) = KLORD(ARR) + 1 : KLORD(HKR) = KLORD(HKR) + 1
                    If wahl1 = "unaufmerks" Then AUFM(ARL) = AUFM(ARL) + 1 : AUFM(ARR) = AUFM(ARR) + 1 : AUFM(HKR) = AUFM(HKR) + 1
                    Farbe_AK(Aktion, 1) = "Red"
                    FB(Kampf(0), 1, Aktion) = "Red"
                    LF(HKR) = LF(HKR) + 1 : F(HKR) = F(HKR) + 1
                    LF(ARL) = LF(ARL) + 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    F(ARL) = F(ARL) + 1
                    LF(ARR) = LF(ARR) + 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    F(ARR) = F(ARR) + 1

            End Select
            ' This three-call tail follows every bookkeeping block in the same order. If a new
            ' category is added, it should keep the same sequence after its Select.
            fortsetzung()

            zuweisung1()
            OK_Prozedur()
        End If
        ' A mat verdict raises MAF, LF and R for each charged person. Like the form block, it
        ' marks the cells red but writes no BEOB entry.
        If wahl1 = "Matte" Then ''Matte FALSCH
            ' A fixed label replaces the raw selection here, so wahl reads "Matte falsch" whatever
            ' wahl1 held.
            wahl = "Matte falsch"

            positionsbestimmung()
            auswertung()
            Select Case KR_Wahl
                Case 1
                    MAF(HKR) = MAF(HKR) + 1
                    LF(HKR) = LF(HKR) + 1 : R(HKR) = R(HKR) + 1
                    Farbe_AK(Aktion, 1) = "Red"
                    FB(Kampf(0), 1, Aktion) = "Red"

                Case 2
                    MAF(ARL) = MAF(ARL) + 1
                    LF(ARL) = LF(ARL) + 1 : R(ARL) = R(ARL) + 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"

                Case 3
                    MAF(ARR) = MAF(ARR) + 1
                    LF(ARR) = LF(ARR) + 1 : R(ARR) = R(ARR) + 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"

                Case 4
                    MAF(ARL) = MAF(ARL) + 1 : MAF(ARR) = MAF(ARR) + 1
                    LF(ARL) = LF(ARL) + 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    R(ARL) = R(ARL) + 1
                    LF(ARR) = LF(ARR) + 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    R(ARR) = R(ARR) + 1

                Case 5
                    MAF(HKR) = MAF(HKR) + 1
                    MAF(ARL) = MAF(ARL) + 1 : MAF(ARR) = MAF(ARR) + 1
                    Farbe_AK(Aktion, 1) = "Red"
                    FB(Kampf(0), 1, Aktion) = "Red"
                    LF(HKR) = LF(HKR) + 1 : R(HKR) = R(HKR) + 1
                    LF(ARL) = LF(ARL) + 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    R(ARL) = R(ARL) + 1
                    LF(ARR) = LF(ARR) + 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    R(ARR) = R(ARR) + 1

            End Select
            fortsetzung()
            zuweisung1()
            OK_Prozedur()
        End If

        ' Both Osae variants, the ones ending in "w" and "r", collapse into one counter OSF and
        ' one stored label "Os falsch". The variant pressed is not kept in the counters.
        If wahl1 = "Osae w" Or wahl1 = "Osae r" Then ''OSAE  FALSCH
            wahl = "Os falsch"

            positionsbestimmung()
            auswertung()
            Select Case KR_Wahl
                Case 1
                    OSF(HKR) = OSF(HKR) + 1
                    LF(HKR) = LF(HKR) + 1 : R(HKR) = R(HKR) + 1
                    Farbe_AK(Aktion, 1) = "Red"
                    FB(Kampf(0), 1, Aktion) = "Red"
                    ' BEOB receives the rewritten wahl, so the table cell shows "Os falsch" rather
                    ' than the original selection.
                    BEOB(Kampf(0), 1, Aktion) = wahl


                Case 2
                    OSF(ARL) = OSF(ARL) + 1
                    LF(ARL) = LF(ARL) + 1 : R(ARL) = R(ARL) + 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    BEOB(Kampf(0), 2, Aktion) = wahl

                Case 3
                    OSF(ARR) = OSF(ARR) + 1
                    LF(ARR) = LF(ARR) + 1 : R(ARR) = R(ARR) + 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    BEOB(Kampf(0), 3, Aktion) = wahl

                Case 4
                    OSF(ARL) = OSF(ARL) + 1 : OSF(ARR) = OSF(ARR) + 1
                    LF(ARL) = LF(ARL) + 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    R(ARL) = R(ARL) + 1
                    LF(ARR) = LF(ARR) + 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    R(ARR) = R(ARR) + 1
                    BEOB(Kampf(0), 2, Aktion) = wahl
                    BEOB(Kampf(0), 3, Aktion) = wahl

                Case 5
                    OSF(HKR) = OSF(HKR) + 1
                    OSF(ARL) = OSF(ARL) + 1 : OSF(ARR) = OSF(ARR) + 1
                    Farbe_AK(Aktion, 1) = "Red"
                    FB(Kampf(0), 1, Aktion) = "Red"
                    LF(HKR) = LF(HKR) + 1 : R(HKR) = R(HKR) + 1
                    LF(ARL) = LF(ARL) + 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    R(ARL) = R(ARL) + 1
                    LF(ARR) = LF(ARR) + 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    R(ARR) = R(ARR) + 1
                    BEOB(Kampf(0), 1, Aktion) = wahl
                    BEOB(Kampf(0), 2, Aktion) = wahl
                    BEOB(Kampf(0), 3, Aktion) = wahl

            End Select
            fortsetzung()
            zuweisung1()
            OK_Prozedur()
        End If

        ' The Tok block mirrors the Osae block exactly. It counts TOKF, raises LF and R, and
        ' stores "Tok falsch" in BEOB for every charged column.
        If wahl1 = "Tok w" Or wahl1 = "Tok r" Then ''TOK falsch
            wahl = "Tok falsch"

            positionsbestimmung()
            auswertung()
            Select Case KR_Wahl
                Case 1
                    TOKF(HKR) = TOKF(HKR) + 1
                    LF(HKR) = LF(HKR) + 1 : R(HKR) = R(HKR) + 1
                    Farbe_AK(Aktion, 1) = "Red"
                    FB(Kampf(0), 1, Aktion) = "Red"
                    BEOB(Kampf(0), 1, Aktion) = wahl


                Case 2
                    TOKF(ARL) = TOKF(ARL) + 1
                    LF(ARL) = LF(ARL) + 1 : R(ARL) = R(ARL) + 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    BEOB(Kampf(0), 2, Aktion) = wahl

                Case 3
                    TOKF(ARR) = TOKF(ARR) + 1
                    LF(ARR) = LF(ARR) + 1 : R(ARR) = R(ARR) + 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    BEOB(Kampf(0), 3, Aktion) = wahl

                Case 4
                    TOKF(ARL) = TOKF(ARL) + 1 : TOKF(ARR) = TOKF(ARR) + 1
                    LF(ARL) = LF(ARL) + 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    R(ARL) = R(ARL) + 1
                    LF(ARR) = LF(ARR) + 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    R(ARR) = R(ARR) + 1
                    BEOB(Kampf(0), 2, Aktion) = wahl
                    BEOB(Kampf(0), 3, Aktion) = wahl

                Case 5
                    TOKF(HKR) = TOKF(HKR) + 1
                    TOKF(ARL) = TOKF(ARL) + 1 : TOKF(ARR) = TOKF(ARR) + 1
                    Farbe_AK(Aktion, 1) = "Red"
                    FB(Kampf(0), 1, Aktion) = "Red"
                    LF(HKR) = LF(HKR) + 1 : R(HKR) = R(HKR) + 1
                    LF(ARL) = LF(ARL) + 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    R(ARL) = R(ARL) + 1
                    LF(ARR) = LF(ARR) + 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    R(ARR) = R(ARR) + 1
                    BEOB(Kampf(0), 1, Aktion) = wahl
                    BEOB(Kampf(0), 2, Aktion) = wahl
                    BEOB(Kampf(0), 3, Aktion) = wahl

            End Select
            fortsetzung()
            zuweisung1()
            OK_Prozedur()
        End If

        ' Any selection whose first two characters are "Hz" lands here. It only colours the cells
        ' and stores the text in BEOB, and raises no counter, so it does not affect the totals.
        If Strings.Left(wahl1, 2) = "Hz" Then ''Handzeichen FALSCH
            wahl = wahl1

            positionsbestimmung()
            auswertung()
            Select Case KR_Wahl
                Case 1
                    Farbe_AK(Aktion, 1) = "Red"
                    FB(Kampf(0), 1, Aktion) = "Red"

                    BEOB(Kampf(0), 1, Aktion) = wahl

                Case 2
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    BEOB(Kampf(0), 2, Aktion) = wahl

                Case 3
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    BEOB(Kampf(0), 3, Aktion) = wahl

                Case 4
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    BEOB(Kampf(0), 2, Aktion) = wahl
                    BEOB(Kampf(0), 3, Aktion) = wahl

                Case 5
                    Farbe_AK(Aktion, 1) = "Red"
                    FB(Kampf(0), 1, Aktion) = "Red"
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    BEOB(Kampf(0), 1, Aktion) = wahl
                    BEOB(Kampf(0), 2, Aktion) = wahl
                    BEOB(Kampf(0), 3, Aktion) = wahl

            End Select
            fortsetzung()
            zuweisung1()
            OK_Prozedur()

        End If


        ' This block and the two after it test wahl, not wahl1. They therefore react to a value
        ' that was already in wahl when the button was pressed.
        If wahl = "Hantei w" Or wahl = "Hantei r" Then '' HANTEI Entscheidung FALSCH
            ' The suffix turns "Hantei w" into "Hantei w falsch". The new value no longer matches
            ' "aus" or "in", so the blocks below are skipped.
            wahl = wahl & " falsch"

            positionsbestimmung()
            auswertung()
            Select Case KR_Wahl
                Case 1
                    ' Decision errors raise SONMF together with MF and R. They do not raise LF, so
                    ' they are counted apart from the action errors above.
                    SONMF(HKR) = SONMF(HKR) + 1
                    MF(HKR) = MF(HKR) + 1 : R(HKR) = R(HKR) + 1
                    Farbe_AK(Aktion, 1) = "Red"
                    FB(Kampf(0), 1, Aktion) = "Red"
                    BEOB(Kampf(0), 1, Aktion) = wahl
                    ' Besides the red text, the cell background of each charged column is set to
                    ' Khaki in both Zellenfarbe_AK and ZFB. The "aus" block does the same, but the
                    ' "in" block does not.
                    Zellenfarbe_AK(Aktion, 1) = "Khaki"
                    ZFB(Kampf(0), 1, Aktion) = "Khaki"

                Case 2
                    SONMF(ARL) = SONMF(ARL) + 1
                    MF(ARL) = MF(ARL) + 1 : R(ARL) = R(ARL) + 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    BEOB(Kampf(0), 2, Aktion) = wahl
                    Zellenfarbe_AK(Aktion, 2) = "Khaki"
                    ZFB(Kampf(0), 2, Aktion) = "Khaki"

                Case 3
                    SONMF(ARR) = SONMF(ARR) + 1
                    MF(ARR) = MF(ARR) + 1 : R(ARR) = R(ARR) + 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    BEOB(Kampf(0), 3, Aktion) = wahl
                    Zellenfarbe_AK(Aktion, 3) = "Khaki"
                    ZFB(Kampf(0), 3, Aktion) = "Khaki"

                ' With two people charged, each one gets its own MF and R increment, next to its
                ' own red column 2 or 3 entries.
                Case 4
                    SONMF(ARL) = SONMF(ARL) + 1 : SONMF(ARR) = SONMF(ARR) + 1
                    MF(ARL) = MF(ARL) + 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    R(ARL) = R(ARL) + 1
                    MF(ARR) = MF(ARR) + 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    R(ARR) = R(ARR) + 1
                    BEOB(Kampf(0), 2, Aktion) = wahl
                    BEOB(Kampf(0), 3, Aktion) = wahl
                    Zellenfarbe_AK(Aktion, 2) = "Khaki"
                    ZFB(Kampf(0), 2, Aktion) = "Khaki"
                    Zellenfarbe_AK(Aktion, 3) = "Khaki"
                    ZFB(Kampf(0), 3, Aktion) = "Khaki"

                Case 5
                    SONMF(HKR) = SONMF(HKR) + 1
                    SONMF(ARL) = SONMF(ARL) + 1 : SONMF(ARR) = SONMF(ARR) + 1
                    Farbe_AK(Aktion, 1) = "Red"
                    FB(Kampf(0), 1, Aktion) = "Red"
                    MF(HKR) = MF(HKR) + 1 : R(HKR) = R(HKR) + 1
                    MF(ARL) = MF(ARL) + 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    R(ARL) = R(ARL) + 1
                    MF(ARR) = MF(ARR) + 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    R(ARR) = R(ARR) + 1
                    BEOB(Kampf(0), 1, Aktion) = wahl
                    BEOB(Kampf(0), 2, Aktion) = wahl
                    BEOB(Kampf(0), 3, Aktion) = wahl
                    Zellenfarbe_AK(Aktion, 1) = "Khaki"
                    ZFB(Kampf(0), 1, Aktion) = "Khaki"
                    Zellenfarbe_AK(Aktion, 2) = "Khaki"
                    ZFB(Kampf(0), 2, Aktion) = "Khaki"
                    Zellenfarbe_AK(Aktion, 3) = "Khaki"
                    ZFB(Kampf(0), 3, Aktion) = "Khaki"

            End Select
            fortsetzung()
            zuweisung1()
            OK_Prozedur()
        End If

        ' The "aus" block keeps wahl unchanged, so BEOB stores "aus" as is. It raises AUSIN, MF
        ' and R for each charged person and applies the Khaki background.
        If wahl = "aus" Then ''AUS FALSCH
            positionsbestimmung()
            auswertung()
            Select Case KR_Wahl
                Case 1
                    AUSIN(HKR) = AUSIN(HKR) + 1
                    MF(HKR) = MF(HKR) + 1 : R(HKR) = R(HKR) + 1
                    Farbe_AK(Aktion, 1) = "Red"
                    FB(Kampf(0), 1, Aktion) = "Red"
                    BEOB(Kampf(0), 1, Aktion) = wahl
                    Zellenfarbe_AK(Aktion, 1) = "Khaki"
                    ZFB(Kampf(0), 1, Aktion) = "Khaki"
                Case 2
                    AUSIN(ARL) = AUSIN(ARL) + 1
                    MF(ARL) = MF(ARL) + 1 : R(ARL) = R(ARL) + 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    BEOB(Kampf(0), 2, Aktion) = wahl
                    Zellenfarbe_AK(Aktion, 2) = "Khaki"
                    ZFB(Kampf(0), 2, Aktion) = "Khaki"
                Case 3
                    AUSIN(ARR) = AUSIN(ARR) + 1
                    MF(ARR) = MF(ARR) + 1 : R(ARR) = R(ARR) + 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    BEOB(Kampf(0), 3, Aktion) = wahl
                    Zellenfarbe_AK(Aktion, 3) = "Khaki"
                    ZFB(Kampf(0), 3, Aktion) = "Khaki"
                Case 4
                    AUSIN(ARL) = AUSIN(ARL) + 1 : AUSIN(ARR) = AUSIN(ARR) + 1
                    MF(ARL) = MF(ARL) + 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    R(ARL) = R(ARL) + 1
                    MF(ARR) = MF(ARR) + 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    R(ARR) = R(ARR) + 1
                    BEOB(Kampf(0), 2, Aktion) = wahl
                    BEOB(Kampf(0), 3, Aktion) = wahl
                    Zellenfarbe_AK(Aktion, 2) = "Khaki"
                    ZFB(Kampf(0), 2, Aktion) = "Khaki"
                    Zellenfarbe_AK(Aktion, 3) = "Khaki"
                    ZFB(Kampf(0), 3, Aktion) = "Khaki"
                Case 5
                    AUSIN(HKR) = AUSIN(HKR) + 1
                    AUSIN(ARL) = AUSIN(ARL) + 1 : AUSIN(ARR) = AUSIN(ARR) + 1
                    Farbe_AK(Aktion, 1) = "Red"
                    FB(Kampf(0), 1, Aktion) = "Red"
                    MF(HKR) = MF(HKR) + 1 : R(HKR) = R(HKR) + 1
                    MF(ARL) = MF(ARL) + 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    R(ARL) = R(ARL) + 1
                    MF(ARR) = MF(ARR) + 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    R(ARR) = R(ARR) + 1
                    BEOB(Kampf(0), 1, Aktion) = wahl
                    BEOB(Kampf(0), 2, Aktion) = wahl
                    BEOB(Kampf(0), 3, Aktion) = wahl
                    Zellenfarbe_AK(Aktion, 1) = "Khaki"
                    ZFB(Kampf(0), 1, Aktion) = "Khaki"
                    Zellenfarbe_AK(Aktion, 2) = "Khaki"
                    ZFB(Kampf(0), 2, Aktion) = "Khaki"
                    Zellenfarbe_AK(Aktion, 3) = "Khaki"
                    ZFB(Kampf(0), 3, Aktion) = "Khaki"
            End Select
            fortsetzung()
            zuweisung1()
            OK_Prozedur()
        End If


        ' The "in" block matches the "aus" block except for the counter INAUS and the missing
        ' Khaki background. Only the text colour marks these cells.
        If wahl = "in" Then ''IN FALSCH
            positionsbestimmung()
            auswertung()
            Select Case KR_Wahl
                Case 1
                    INAUS(HKR) = INAUS(HKR) + 1
                    MF(HKR) = MF(HKR) + 1 : R(HKR) = R(HKR) + 1
                    Farbe_AK(Aktion, 1) = "Red"
                    FB(Kampf(0), 1, Aktion) = "Red"
                    BEOB(Kampf(0), 1, Aktion) = wahl
                Case 2
                    INAUS(ARL) = INAUS(ARL) + 1
                    MF(ARL) = MF(ARL) + 1 : R(ARL) = R(ARL) + 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    BEOB(Kampf(0), 2, Aktion) = wahl
                Case 3
                    INAUS(ARR) = INAUS(ARR) + 1
                    MF(ARR) = MF(ARR) + 1 : R(ARR) = R(ARR) + 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    BEOB(Kampf(0), 3, Aktion) = wahl
                Case 4
                    INAUS(ARL) = INAUS(ARL) + 1 : INAUS(ARR) = INAUS(ARR) + 1
                    MF(ARL) = MF(ARL) + 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    R(ARL) = R(ARL) + 1
                    MF(ARR) = MF(ARR) + 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    R(ARR) = R(ARR) + 1
                    BEOB(Kampf(0), 2, Aktion) = wahl
                    BEOB(Kampf(0), 3, Aktion) = wahl
                Case 5
                    ' In Case 5, INAUS rises by 1 for each of HKR, ARL and ARR, and each of them
                    ' also gets MF and R raised by 1.
                    INAUS(HKR) = INAUS(HKR) + 1
                    INAUS(ARL) = INAUS(ARL) + 1 : INAUS(ARR) = INAUS(ARR) + 1
                    Farbe_AK(Aktion, 1) = "Red"
                    FB(Kampf(0), 1, Aktion) = "Red"
                    MF(HKR) = MF(HKR) + 1 : R(HKR) = R(HKR) + 1
                    MF(ARL) = MF(ARL) + 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    R(ARL) = R(ARL) + 1
                    MF(ARR) = MF(ARR) + 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    R(ARR) = R(ARR) + 1
                    BEOB(Kampf(0), 1, Aktion) = wahl
                    BEOB(Kampf(0), 2, Aktion) = wahl
                    BEOB(Kampf(0), 3, Aktion) = wahl

            End Select
            fortsetzung()
            zuweisung1()
            OK_Prozedur()
        End If

        ' falsch was set to "=" on entry, so this branch runs unless one of the procedures called
        ' above reset it.
        If falsch = "=" Then
            TB_Vorschau.ForeColor = Color.Red

            ' The preview is built only when no block left a value in wahl. For example, wahl1
            ' "A", bemerkung1 "b", wahl2 "C" and bemerkung2 "d" give the text "Ab=Cd", with the
            ' "=" taken from falsch.
            If wahl = "" Then
                wahl = wahl1 & bemerkung1 & falsch & wahl2 & bemerkung2
                TB_Vorschau.Text = wahl
            End If
            ' startansicht runs before the two buttons are hidden. Any visibility it sets for
            ' B_OK_Beob or B_FALSCH_Beob is overridden here, so a verdict cannot be entered twice
            ' for the same action.
            startansicht()
            B_OK_Beob.Visible = False
            B_FALSCH_Beob.Visible = False

            If Strings.Left(wahl1, 1) = "K" Or Strings.Left(wahl1, 1) = "Y" Or Strings.Left(wahl1, 1) = "W" Or Strings.Left(wahl1, 1) = "I" Then
                GB_zufrüh.Visible = False
                GB_Hgr_Zeit.Visible = False
                GB_Wertung.Visible = True
                GB_Strafen.Visible = False
                GB_Form.Visible = False
                B_N.Visible = True
                B_Mat.Visible = False
                B_Handz.Visible = False
                GB_Sonst.Visible = False
                GB_Newaza.Visible = False
                GB_Str_Det1.Visible = False
                GB_Str_Det2.Visible = False
            End If
        End If



        ' This check runs after and outside the falsch branch. For "in" or "aus", it overrides any
        ' visibility set above and leaves GB_Sonst shown with the listed buttons inside it hidden.
        If wahl1 = "in" Or wahl1 = "aus" Then
            GB_zufrüh.Visible = False
            GB_Hgr_Zeit.Visible = False
            GB_Wertung.Visible = False
            GB_Strafen.Visible = False
            GB_Form.Visible = False
            B_N.Visible = False
            B_Mat.Visible = False
            B_Handz.Visible = False
            GB_Sonst.Visible = True
            B_Armh.Visible = False
            B_Wgr.Visible = False
            B_Aufg.Visible = False
            B_innen.Visible = False
            B_aussen.Visible = False
            B_Hantei_r.Visible = False
            B_Hantei_w.Visible = False
            B_Form.Visible = False
            GB_Newaza.Visible = False
            GB_Str_Det1.Visible = False
            GB_Str_Det2.Visible = False
        End If


    End Sub

End Class
