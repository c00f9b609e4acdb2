' Lowers by one the counters that belong to a single entry text, so that an entry already counted
' can be taken back. The text is first rewritten into one fixed form. Then krint picks which of
' BEOB_HKR, BEOB_ARL or BEOB_ARR is read at Kampf(0), and the letter found there picks the array
' slot that every decrement uses. The state of VEinstellungen.ChB_Koka at call time picks one of
' two case tables; each case lowers one specific array plus a fixed set of shared arrays of the
' partial class, FE among them in every case. The returned string is either empty or, when the
' checked table has no case for the text, the text exactly as it was passed in.
Partial Public Class Beobachtung
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works in three steps: normalise the text, turn krint and the looked-up letter into an index,
    ''' then decrement by that index. All decrements go straight into arrays shared by the partial
    ''' class, so the effect outlives the call. A call with the same text twice lowers the same
    ''' counters twice; this method only ever subtracts and never adds back.
    ''' </summary>
    Public Function rem_fehler(ByVal fehler As String, ByVal krint As Integer) As String
        ' Captured before fehler is rewritten, so a text that no case consumes comes back in the
        ' caller's own spelling, spaces included, not in the normalised form.
        Dim tor As String = fehler
        ' The buttons record a detail after its code, "Hr (Kawa)=N" or "N=Sw (Griff)"; the cases
        ' below read it at the end without a space: "Hr=N(Kawa)", "N=Sw(Griff)".
        fehler = System.Text.RegularExpressions.Regex.Replace(fehler, "^(\w+) (\(.*\))=(.*)$", "$1=$3$2").Replace(" (", "(")
        ' Stays 0 when krint is not 1, 2 or 3, or when the looked-up entry is not one of the
        ' letters A to H; every decrement below then lands in slot 0 of the arrays.
        Dim toridint As String = 0
        ' For krint 1 the letter stored in BEOB_HKR at position Kampf(0) maps A..H onto slots
        ' 1..8.
        If krint = 1 Then
            Select Case BEOB_HKR(Kampf(0))
                Case "A"
                    toridint = 1
                Case "B"
                    toridint = 2
                Case "C"
                    toridint = 3
                Case "D"
                    toridint = 4
                Case "E"
                    toridint = 5
                Case "F"
                    toridint = 6
                Case "G"
                    toridint = 7
                Case "H"
                    toridint = 8
            End Select
        ElseIf krint = 2 Then
            ' For krint 2 the letter in BEOB_ARL at Kampf(0) maps A..H onto slots 9..16, so slots
            ' 1..8 are never touched from this branch.
            Select Case BEOB_ARL(Kampf(0))
                Case "A"
                    toridint = 9
                Case "B"
                    toridint = 10
                Case "C"
                    toridint = 11
                Case "D"
                    toridint = 12
                Case "E"
                    toridint = 13
                Case "F"
                    toridint = 14
                Case "G"
                    toridint = 15
                Case "H"
                    toridint = 16
            End Select
        ElseIf krint = 3 Then
            ' Same slot range as krint 2: a "C" from BEOB_ARR and a "C" from BEOB_ARL both give
            ' slot 11, so both lower the same counters.
            Select Case BEOB_ARR(Kampf(0))
                Case "A"
                    toridint = 9
                Case "B"
                    toridint = 10
                Case "C"
                    toridint = 11
                Case "D"
                    toridint = 12
                Case "E"
                    toridint = 13
                Case "F"
                    toridint = 14
                Case "G"
                    toridint = 15
                Case "H"
                    toridint = 16
            End Select
        End If


        ' Chooses between two case tables. The checked table knows no K codes and lists "(Judogi)"
        ' as a detail. It also sends some codes to a different shared array than the other table
        ' does, and it has no Case Else.
        If VEinstellungen.ChB_Koka.Checked = True Then
            ' Select Case True runs only the first case whose condition is true, so the order of
            ' the cases matters. Each case lowers one specific array. It also lowers one of LF, MF
            ' or SF, then FE, then one or two of W, ST, R or F, all at the same slot, and it
            ' empties tor.
            Select Case True
                ' Example: krint 1, BEOB_HKR(Kampf(0)) = "B", text "Yw=Ww" gives slot 2, so YW(2),
                ' LF(2), FE(2) and W(2) each drop by 1 and "" is returned.
                Case fehler = "Yr=Wr" Or fehler = "Yw=Ww"
                    YW(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    W(toridint) -= 1
                    tor = ""
                Case fehler = "Wr=Yr" Or fehler = "Ww=Yw"
                    WY(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    W(toridint) -= 1
                    tor = ""
                Case fehler = "Ir=Wr" Or fehler = "Iw=Ww"
                    IW(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    W(toridint) -= 1
                    tor = ""
                Case fehler = "Wr=Ir" Or fehler = "Ww=Iw"
                    WI(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    W(toridint) -= 1
                    tor = ""
                ' In this table the N=Y pair lowers LF; the unchecked table lowers MF for the same
                ' texts instead.
                Case fehler = "N=Yr" Or fehler = "N=Yw"
                    NY(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    W(toridint) -= 1
                    tor = ""
                Case fehler = "Yr=N" Or fehler = "Yw=N"
                    YN(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    W(toridint) -= 1
                    tor = ""
                Case fehler = "Ir=Yr" Or fehler = "Iw=Yw"
                    IY(toridint) -= 1
                    MF(toridint) -= 1
                    FE(toridint) -= 1
                    W(toridint) -= 1
                    tor = ""
                Case fehler = "Yr=Ir" Or fehler = "Yw=Iw"
                    YI(toridint) -= 1
                    MF(toridint) -= 1
                    FE(toridint) -= 1
                    W(toridint) -= 1
                    tor = ""
                ' Here the N=W pair lowers MF, while the unchecked table lowers SF for it.
                Case fehler = "N=Wr" Or fehler = "N=Ww"
                    NW(toridint) -= 1
                    MF(toridint) -= 1
                    FE(toridint) -= 1
                    W(toridint) -= 1
                    tor = ""
                Case fehler = "Wr=N" Or fehler = "Ww=N"
                    WN(toridint) -= 1
                    MF(toridint) -= 1
                    FE(toridint) -= 1
                    W(toridint) -= 1
                    tor = ""
                Case fehler = "N=Ir" Or fehler = "N=Iw"
                    NI(toridint) -= 1
                    SF(toridint) -= 1
                    FE(toridint) -= 1
                    W(toridint) -= 1
                    tor = ""
                Case fehler = "Ir=N" Or fehler = "Iw=N"
                    INi(toridint) -= 1
                    SF(toridint) -= 1
                    FE(toridint) -= 1
                    W(toridint) -= 1
                    tor = ""
                ' Only the first four characters decide this case, and Mid(fehler, 5) is the rest
                ' from the fifth character on. Example: "Hr=N(Kawa)" gives "(Kawa)".
                Case Strings.Left(fehler, 4) = "Hr=N" Or Strings.Left(fehler, 4) = "Hw=N"
                    ' Mid is 1-based, so position 5 is the first character after the
                    ' four-character code. When the detail is missing or is none of the listed
                    ' ones, no detail array changes, but the four arrays after End If still drop.
                    If Mid(fehler, 5) = "(Div)" Then
                        HN_Div(toridint) -= 1
                    ElseIf Mid(fehler, 5) = "(Kawa)" Then
                        HN_Kawa(toridint) -= 1
                    ElseIf Mid(fehler, 5) = "(Unsp)" Then
                        HN_Unsp(toridint) -= 1
                    ElseIf Mid(fehler, 5) = "(sonst)" Or Mid(fehler, 5) = "(Gr.u.G.)" Or Mid(fehler, 5) = "(Judogi)" Then
                        HN_SON(toridint) -= 1
                    End If
                    ' These four run for every text that starts with "Hr=N" or "Hw=N", whatever
                    ' detail follows.
                    HN(toridint) -= 1
                    SF(toridint) -= 1
                    FE(toridint) -= 1
                    ST(toridint) -= 1
                    tor = ""
                ' Mirror of the case above with the sides swapped: same detail list including
                ' "(Judogi)", but the NH arrays.
                Case Strings.Left(fehler, 4) = "N=Hr" Or Strings.Left(fehler, 4) = "N=Hw"
                    If Mid(fehler, 5) = "(Div)" Then
                        NH_Div(toridint) -= 1
                    ElseIf Mid(fehler, 5) = "(Kawa)" Then
                        NH_Kawa(toridint) -= 1
                    ElseIf Mid(fehler, 5) = "(Unsp)" Then
                        NH_Unsp(toridint) -= 1
                    ElseIf Mid(fehler, 5) = "(sonst)" Or Mid(fehler, 5) = "(Gr.u.G.)" Or Mid(fehler, 5) = "(Judogi)" Then
                        NH_SON(toridint) -= 1
                    End If
                    NH(toridint) -= 1
                    SF(toridint) -= 1
                    FE(toridint) -= 1
                    ST(toridint) -= 1
                    tor = ""
                ' Nine exact pairs with the r code first and the w code second. They share one set
                ' of decrements with the mirrored case below, so which side came first does not
                ' change the counts.
                Case fehler = "Yr=Ww" Or fehler = "Yr=Yw" Or fehler = "Yr=Iw" Or fehler = "Wr=Yw" Or fehler = "Wr=Ww" Or fehler = "Wr=Iw" Or fehler = "Ir=Yw" Or fehler = "Ir=Ww" Or fehler = "Ir=Iw"
                    KAESHI(toridint) -= 1
                    SF(toridint) -= 1
                    FE(toridint) -= 1
                    W(toridint) -= 1
                    tor = ""
                ' Nine pairs with the w code first; the effect is identical to the case above.
                Case fehler = "Yw=Wr" Or fehler = "Yw=Yr" Or fehler = "Yw=Ir" Or fehler = "Ww=Yr" Or fehler = "Ww=Wr" Or fehler = "Ww=Ir" Or fehler = "Iw=Yr" Or fehler = "Iw=Wr" Or fehler = "Iw=Ir"
                    KAESHI(toridint) -= 1
                    SF(toridint) -= 1
                    FE(toridint) -= 1
                    W(toridint) -= 1
                    tor = ""
                ' From here on, most cases compare the whole text exactly, so any extra character,
                ' space or detail makes the text fall through.
                Case fehler = "Matte falsch"
                    MAF(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    R(toridint) -= 1
                    tor = ""
                Case fehler = "Os falsch"
                    OSF(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    R(toridint) -= 1
                    tor = ""
                Case fehler = "Tok falsch"
                    TOKF(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    R(toridint) -= 1
                    tor = ""
                ' Matches any text that begins with "Hz", whatever follows. In this table it
                ' lowers F only, while the unchecked table also lowers R.
                Case Strings.Left(fehler, 2) = "Hz"
                    HANDZ(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    F(toridint) -= 1
                    tor = ""
                Case fehler = "Mat zu spät"
                    MAZS(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    R(toridint) -= 1
                    tor = ""
                Case fehler = "Tok zu spät"
                    TOKZS(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    R(toridint) -= 1
                    tor = ""
                Case fehler = "Os zu spät"
                    OSZS(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    R(toridint) -= 1
                    tor = ""
                Case fehler = "in zu spät" Or fehler = "aus zu spät"
                    INAUSZS(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    R(toridint) -= 1
                    tor = ""
                Case fehler = "Mat zu früh"
                    MAZF(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    R(toridint) -= 1
                    tor = ""
                Case fehler = "Tok zu früh"
                    TOKZF(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    R(toridint) -= 1
                    tor = ""
                Case fehler = "Os zu früh"
                    OSZF(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    R(toridint) -= 1
                    tor = ""
                Case fehler = "in zu früh" Or fehler = "aus zu früh"
                    INAUSZF(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    R(toridint) -= 1
                    tor = ""
                ' Either order of the pair lowers SwSr, MF, FE and ST once.
                Case fehler = "Sr=Sw" Or fehler = "Sw=Sr"
                    SwSr(toridint) -= 1
                    MF(toridint) -= 1
                    FE(toridint) -= 1
                    ST(toridint) -= 1
                    tor = ""
                ' The detail list for the N=S prefix has six entries. A text such as "N=Sw" with
                ' no detail still lowers NS, LF, FE and ST.
                Case Strings.Left(fehler, 4) = "N=Sw" Or Strings.Left(fehler, 4) = "N=Sr"
                    If Mid(fehler, 5) = "(FA)" Then
                        NS_FA(toridint) -= 1
                    ElseIf Mid(fehler, 5) = "(Def)" Then
                        NS_Def(toridint) -= 1
                    ElseIf Mid(fehler, 5) = "(Rol)" Then
                        NS_Rol(toridint) -= 1
                    ElseIf Mid(fehler, 5) = "(MR)" Then
                        NS_MR(toridint) -= 1
                    ElseIf Mid(fehler, 5) = "(Griff)" Then
                        NS_Griff(toridint) -= 1
                    ElseIf Mid(fehler, 5) = "(sonst)" Then
                        NS_SON(toridint) -= 1
                    End If
                    NS(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    ST(toridint) -= 1
                    tor = ""
                ' Mirror of the N=S case with the same six details, but writing into the SN
                ' arrays.
                Case Strings.Left(fehler, 4) = "Sw=N" Or Strings.Left(fehler, 4) = "Sr=N"
                    If Mid(fehler, 5) = "(FA)" Then
                        SN_FA(toridint) -= 1
                    ElseIf Mid(fehler, 5) = "(Def)" Then
                        SN_Def(toridint) -= 1
                    ElseIf Mid(fehler, 5) = "(Rol)" Then
                        SN_Rol(toridint) -= 1
                    ElseIf Mid(fehler, 5) = "(MR)" Then
                        SN_MR(toridint) -= 1
                    ElseIf Mid(fehler, 5) = "(Griff)" Then
                        SN_Griff(toridint) -= 1
                    ElseIf Mid(fehler, 5) = "(sonst)" Then
                        SN_SON(toridint) -= 1
                    End If
                    SN(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    ST(toridint) -= 1
                    tor = ""
                ' Both spellings are counted together in SONMF.
                Case fehler = "Hantai w falsch" Or fehler = "Hantai r falsch"
                    SONMF(toridint) -= 1
                    MF(toridint) -= 1
                    FE(toridint) -= 1
                    R(toridint) -= 1
                    tor = ""
                ' This exact test does not meet the "Hr=N" or "Hw=N" prefix tests above, because
                ' the fourth character differs ("H" instead of "N").
                Case fehler = "Hw=Hr" Or fehler = "Hr=Hw"
                    SONSF(toridint) -= 1
                    SF(toridint) -= 1
                    FE(toridint) -= 1
                    ST(toridint) -= 1
                    tor = ""
                ' "in falsch" and "aus falsch" are kept apart: one lowers INAUS and the other
                ' AUSIN, and both also lower MF, FE and R.
                Case fehler = "in falsch"
                    INAUS(toridint) -= 1
                    MF(toridint) -= 1
                    FE(toridint) -= 1
                    R(toridint) -= 1
                    tor = ""
                Case fehler = "aus falsch"
                    AUSIN(toridint) -= 1
                    MF(toridint) -= 1
                    FE(toridint) -= 1
                    R(toridint) -= 1
                    tor = ""
                Case fehler = "Form (sonst)"
                    FORM(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    F(toridint) -= 1
                    tor = ""
                Case fehler = "Kleid ordn"
                    KLORD(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    F(toridint) -= 1
                    tor = ""
                ' This is the last case of the checked table. A text matching none of these cases
                ' changes no counter, and tor keeps the caller's text, which is then returned.
                Case fehler = "unaufmerks"
                    AUFM(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    F(toridint) -= 1
                    tor = ""
            End Select
        Else
            ' The unchecked table adds every combination with the K codes. Its Case Else means
            ' this branch always returns "", whether or not a counter changed.
            Select Case True
                Case fehler = "N=Kr" Or fehler = "N=Kw"                                    'Koka
                    NK(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    W(toridint) -= 1
                    tor = ""
                Case fehler = "Kr=N" Or fehler = "Kw=N"
                    KN(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    W(toridint) -= 1
                    tor = ""
                Case fehler = "Kr=Yr" Or fehler = "Kw=Yw"
                    KY(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    W(toridint) -= 1
                    tor = ""
                Case fehler = "Yr=Kr" Or fehler = "Yw=Kw"
                    YK(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    W(toridint) -= 1
                    tor = ""
                Case fehler = "Yr=Wr" Or fehler = "Yw=Ww"
                    YW(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    W(toridint) -= 1
                    tor = ""
                Case fehler = "Wr=Yr" Or fehler = "Ww=Yw"
                    WY(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    W(toridint) -= 1
                    tor = ""
                Case fehler = "Ir=Wr" Or fehler = "Iw=Ww"
                    IW(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    W(toridint) -= 1
                    tor = ""
                Case fehler = "Wr=Ir" Or fehler = "Ww=Iw"
                    WI(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    W(toridint) -= 1
                    tor = ""
                ' Unlike the checked table, the N=Y pair lowers MF here.
                Case fehler = "N=Yr" Or fehler = "N=Yw"
                    NY(toridint) -= 1
                    MF(toridint) -= 1
                    FE(toridint) -= 1
                    W(toridint) -= 1
                    tor = ""
                Case fehler = "Yr=N" Or fehler = "Yw=N"
                    YN(toridint) -= 1
                    MF(toridint) -= 1
                    FE(toridint) -= 1
                    W(toridint) -= 1
                    tor = ""
                Case fehler = "Wr=Kr" Or fehler = "Ww=Kw"
                    WK(toridint) -= 1
                    MF(toridint) -= 1
                    FE(toridint) -= 1
                    W(toridint) -= 1
                    tor = ""
                Case fehler = "Kr=Wr" Or fehler = "Kw=Ww"
                    KW(toridint) -= 1
                    MF(toridint) -= 1
                    FE(toridint) -= 1
                    W(toridint) -= 1
                    tor = ""
                Case fehler = "Ir=Yr" Or fehler = "Iw=Yw"
                    IY(toridint) -= 1
                    MF(toridint) -= 1
                    FE(toridint) -= 1
                    W(toridint) -= 1
                    tor = ""
                Case fehler = "Yr=Ir" Or fehler = "Yw=Iw"
                    YI(toridint) -= 1
                    MF(toridint) -= 1
                    FE(toridint) -= 1
                    W(toridint) -= 1
                    tor = ""
                ' Unlike the checked table, the N=W pair lowers SF here.
                Case fehler = "N=Wr" Or fehler = "N=Ww"
                    NW(toridint) -= 1
                    SF(toridint) -= 1
                    FE(toridint) -= 1
                    W(toridint) -= 1
                    tor = ""
                Case fehler = "Wr=N" Or fehler = "Ww=N"
                    WN(toridint) -= 1
                    SF(toridint) -= 1
                    FE(toridint) -= 1
                    W(toridint) -= 1
                    tor = ""
                Case fehler = "N=Ir" Or fehler = "N=Iw"
                    NI(toridint) -= 1
                    SF(toridint) -= 1
                    FE(toridint) -= 1
                    W(toridint) -= 1
                    tor = ""
                Case fehler = "Ir=N" Or fehler = "Iw=N"
                    INi(toridint) -= 1
                    SF(toridint) -= 1
                    FE(toridint) -= 1
                    W(toridint) -= 1
                    tor = ""
                ' These K pairs exist only in this table, so with the box checked "Ir=Kr" changes
                ' nothing and is returned unchanged.
                Case fehler = "Ir=Kr" Or fehler = "Iw=Kw"
                    IK(toridint) -= 1
                    SF(toridint) -= 1
                    FE(toridint) -= 1
                    W(toridint) -= 1
                    tor = ""
                Case fehler = "Kr=Ir" Or fehler = "Kw=Iw"
                    KI(toridint) -= 1
                    SF(toridint) -= 1
                    FE(toridint) -= 1
                    W(toridint) -= 1
                    tor = ""
                Case Strings.Left(fehler, 4) = "Hr=N" Or Strings.Left(fehler, 4) = "Hw=N"
                    ' This list has no "(Judogi)": "Hr=N(Judogi)" lowers only HN, SF, FE and ST
                    ' here, while the checked table also lowers HN_SON.
                    If Mid(fehler, 5) = "(Div)" Then
                        HN_Div(toridint) -= 1
                    ElseIf Mid(fehler, 5) = "(Kawa)" Then
                        HN_Kawa(toridint) -= 1
                    ElseIf Mid(fehler, 5) = "(Unsp)" Then
                        HN_Unsp(toridint) -= 1
                    ElseIf Mid(fehler, 5) = "(sonst)" Or Mid(fehler, 5) = "(Gr.u.G.)" Then
                        HN_SON(toridint) -= 1
                    End If
                    HN(toridint) -= 1
                    SF(toridint) -= 1
                    FE(toridint) -= 1
                    ST(toridint) -= 1
                    tor = ""
                ' Same detail handling as the H=N case above, without "(Judogi)", writing into the
                ' NH arrays.
                Case Strings.Left(fehler, 4) = "N=Hr" Or Strings.Left(fehler, 4) = "N=Hw"
                    If Mid(fehler, 5) = "(Div)" Then
                        NH_Div(toridint) -= 1
                    ElseIf Mid(fehler, 5) = "(Kawa)" Then
                        NH_Kawa(toridint) -= 1
                    ElseIf Mid(fehler, 5) = "(Unsp)" Then
                        NH_Unsp(toridint) -= 1
                    ElseIf Mid(fehler, 5) = "(sonst)" Or Mid(fehler, 5) = "(Gr.u.G.)" Then
                        NH_SON(toridint) -= 1
                    End If
                    NH(toridint) -= 1
                    SF(toridint) -= 1
                    FE(toridint) -= 1
                    ST(toridint) -= 1
                    tor = ""
                ' Sixteen pairs: the nine of the checked table plus the seven that involve Kr or
                ' Kw. The r code is always first.
                Case fehler = "Kr=Kw" Or fehler = "Kr=Yw" Or fehler = "Kr=Ww" Or fehler = "Kr=Iw" Or fehler = "Yr=Ww" Or fehler = "Yr=Yw" Or fehler = "Yr=Kw" Or fehler = "Yr=Iw" Or fehler = "Wr=Kw" Or fehler = "Wr=Yw" Or fehler = "Wr=Ww" Or fehler = "Wr=Iw" Or fehler = "Ir=Kw" Or fehler = "Ir=Yw" Or fehler = "Ir=Ww" Or fehler = "Ir=Iw"
                    KAESHI(toridint) -= 1
                    SF(toridint) -= 1
                    FE(toridint) -= 1
                    W(toridint) -= 1
                    tor = ""
                ' Mirror list with the w code first; the decrements are identical to the case
                ' above.
                Case fehler = "Kw=Kr" Or fehler = "Kw=Yr" Or fehler = "Kw=Wr" Or fehler = "Kw=Ir" Or fehler = "Yw=Wr" Or fehler = "Yw=Yr" Or fehler = "Yw=Kr" Or fehler = "Yw=Ir" Or fehler = "Ww=Kr" Or fehler = "Ww=Yr" Or fehler = "Ww=Wr" Or fehler = "Ww=Ir" Or fehler = "Iw=Kr" Or fehler = "Iw=Yr" Or fehler = "Iw=Wr" Or fehler = "Iw=Ir"
                    KAESHI(toridint) -= 1
                    SF(toridint) -= 1
                    FE(toridint) -= 1
                    W(toridint) -= 1
                    tor = ""
                Case fehler = "Matte falsch"
                    MAF(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    R(toridint) -= 1
                    tor = ""
                Case fehler = "Os falsch"
                    OSF(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    R(toridint) -= 1
                    tor = ""
                Case fehler = "Tok falsch"
                    TOKF(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    R(toridint) -= 1
                    tor = ""
                ' In this table a text starting with "Hz" lowers R as well as F, so one "Hz" entry
                ' lowers one more array here than with the box checked.
                Case Strings.Left(fehler, 2) = "Hz"
                    HANDZ(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    F(toridint) -= 1
                    R(toridint) -= 1
                    tor = ""
                Case fehler = "Mat zu spät"
                    MAZS(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    R(toridint) -= 1
                    tor = ""
                Case fehler = "Tok zu spät"
                    TOKZS(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    R(toridint) -= 1
                    tor = ""
                Case fehler = "Os zu spät"
                    OSZS(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    R(toridint) -= 1
                    tor = ""
                Case fehler = "in zu spät" Or fehler = "aus zu spät"
                    INAUSZS(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    R(toridint) -= 1
                    tor = ""
                Case fehler = "Mat zu früh"
                    MAZF(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    R(toridint) -= 1
                    tor = ""
                Case fehler = "Tok zu früh"
                    TOKZF(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    R(toridint) -= 1
                    tor = ""
                Case fehler = "Os zu früh"
                    OSZF(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    R(toridint) -= 1
                    tor = ""
                Case fehler = "in zu früh" Or fehler = "aus zu früh"
                    INAUSZF(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    R(toridint) -= 1
                    tor = ""
                ' Same as in the checked table: either order of the pair lowers SwSr, MF, FE and
                ' ST.
                Case fehler = "Sr=Sw" Or fehler = "Sw=Sr"
                    SwSr(toridint) -= 1
                    MF(toridint) -= 1
                    FE(toridint) -= 1
                    ST(toridint) -= 1
                    tor = ""
                ' The Mid(fehler, 5) tests compare whole strings. "(FA)" matches, but "(FA) " or
                ' "(fa)" falls through to the shared decrements only.
                Case Strings.Left(fehler, 4) = "N=Sw" Or Strings.Left(fehler, 4) = "N=Sr"
                    If Mid(fehler, 5) = "(FA)" Then
                        NS_FA(toridint) -= 1
                    ElseIf Mid(fehler, 5) = "(Def)" Then
                        NS_Def(toridint) -= 1
                    ElseIf Mid(fehler, 5) = "(Rol)" Then
                        NS_Rol(toridint) -= 1
                    ElseIf Mid(fehler, 5) = "(MR)" Then
                        NS_MR(toridint) -= 1
                    ElseIf Mid(fehler, 5) = "(Griff)" Then
                        NS_Griff(toridint) -= 1
                    ElseIf Mid(fehler, 5) = "(sonst)" Then
                        NS_SON(toridint) -= 1
                    End If
                    NS(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    ST(toridint) -= 1
                    tor = ""

                ' Six details as above, counted in the SN arrays, plus SN, LF, FE and ST at the
                ' same slot.
                Case Strings.Left(fehler, 4) = "Sw=N" Or Strings.Left(fehler, 4) = "Sr=N"
                    If Mid(fehler, 5) = "(FA)" Then
                        SN_FA(toridint) -= 1
                    ElseIf Mid(fehler, 5) = "(Def)" Then
                        SN_Def(toridint) -= 1
                    ElseIf Mid(fehler, 5) = "(Rol)" Then
                        SN_Rol(toridint) -= 1
                    ElseIf Mid(fehler, 5) = "(MR)" Then
                        SN_MR(toridint) -= 1
                    ElseIf Mid(fehler, 5) = "(Griff)" Then
                        SN_Griff(toridint) -= 1
                    ElseIf Mid(fehler, 5) = "(sonst)" Then
                        SN_SON(toridint) -= 1
                    End If
                    SN(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    ST(toridint) -= 1
                    tor = ""
                Case fehler = "Hantai w falsch" Or fehler = "Hantai r falsch"
                    SONMF(toridint) -= 1
                    MF(toridint) -= 1
                    FE(toridint) -= 1
                    R(toridint) -= 1
                    tor = ""
                ' This is an exact match, as in the checked table, and is never reached by "Hw=N…"
                ' texts, which the prefix case above takes first.
                Case fehler = "Hw=Hr" Or fehler = "Hr=Hw"
                    SONSF(toridint) -= 1
                    SF(toridint) -= 1
                    FE(toridint) -= 1
                    ST(toridint) -= 1
                    tor = ""
                Case fehler = "in falsch"
                    INAUS(toridint) -= 1
                    MF(toridint) -= 1
                    FE(toridint) -= 1
                    R(toridint) -= 1
                    tor = ""
                Case fehler = "aus falsch"
                    AUSIN(toridint) -= 1
                    MF(toridint) -= 1
                    FE(toridint) -= 1
                    R(toridint) -= 1
                    tor = ""
                Case fehler = "Form (sonst)"
                    FORM(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    F(toridint) -= 1
                    tor = ""
                Case fehler = "Kleid ordn"
                    KLORD(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    F(toridint) -= 1
                    tor = ""
                ' This is the last case with decrements; any text not caught above goes to Case
                ' Else.
                Case fehler = "unaufmerks"
                    AUFM(toridint) -= 1
                    LF(toridint) -= 1
                    FE(toridint) -= 1
                    F(toridint) -= 1
                    tor = ""
                ' Clears tor without changing any counter, so in this branch the caller cannot
                ' tell an unknown text from one that was counted back.
                Case Else
                    tor = ""
            End Select
        End If




        ' Returns "" after any decrement and for any text in the unchecked branch. The only
        ' non-empty result is the unchanged input text, when the checked table found no case.
        Return tor
    End Function

End Class
