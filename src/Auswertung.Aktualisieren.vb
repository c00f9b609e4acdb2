Partial Public Class Auswertung
    Inherits Form

    ''' <summary>
    ''' This method recomputes every derived value in Beobachtung and refreshes the form. Rows 1 to
    ''' 8 hold HKR values, rows 9 to 16 hold AR values, and rows 17 to 24 hold their sums. Groups A
    ''' to G use offsets 1 to 7 in each block; the eighth slot is summed but never shown. The steps
    ''' run in this order: totals, combined counts, time normalisation, quotients, display,
    ''' colouring.
    ''' </summary>
    Sub aktualisieren()
        'A-G (Bez für Zug)
        TB_KR_A_Aus.Text = VEinstellungen.A
        ' Every call copies the group labels straight from VEinstellungen, so a changed label
        ' shows at the next refresh even if no count has changed.
        TB_KR_B_Aus.Text = VEinstellungen.B
        TB_KR_C_Aus.Text = VEinstellungen.C
        TB_KR_D_Aus.Text = VEinstellungen.D
        ' Group E takes its label from VEinstellungen.EE, while the other six groups read the
        ' member named with their own letter.
        TB_KR_E_Aus.Text = VEinstellungen.EE
        TB_KR_F_Aus.Text = VEinstellungen.F
        ' Labels are set for groups A to G only; this method sets no label for the eighth slot.
        TB_KR_G_Aus.Text = VEinstellungen.G


        ' This loop covers all three blocks of eight, including the total rows 17 to 24, and it
        ' runs before anything is summed or normalised.
        For x = 1 To 24
            ' Only the time string Z is defaulted here. An empty Z becomes "00:00", so each time
            ' string has the minutes, colon, seconds shape, and the numeric min and sek are left
            ' as they are.
            If Beobachtung.Z(x) = "" Then Beobachtung.Z(x) = "00:00"
        Next

        ' Each total row is rebuilt from the HKR and AR rows by plain assignment, not by
        ' accumulation, so calling this method again gives the same totals. Example: x = 17 adds
        ' row 1 and row 9, and x = 24 adds row 8 and row 16. This loop has to run first, because
        ' every later loop reads the summed counts and times of rows 17 to 24.
        For x = 17 To 24
            ' FE of a total row is the plain sum of the two round values. Example: FE(1) = 3 and
            ' FE(9) = 2 give FE(17) = 5.
            Beobachtung.FE(x) = Beobachtung.FE(x - 16) + Beobachtung.FE(x - 8)
            ' The summed LF, MF and SF are the inputs the next loop uses to rebuild FP and FE of
            ' rows 17 to 24. Example: LF(2) = 1 and LF(10) = 4 give LF(18) = 5.
            Beobachtung.LF(x) = Beobachtung.LF(x - 16) + Beobachtung.LF(x - 8)
            ' Each summed MF later counts three points toward FP of the total row. So one MF in
            ' either round adds 3 there.
            Beobachtung.MF(x) = Beobachtung.MF(x - 16) + Beobachtung.MF(x - 8)
            ' Each summed SF later counts ten points toward FP of the total row. So a single SF in
            ' the AR round alone adds 10 to the total's FP.
            Beobachtung.SF(x) = Beobachtung.SF(x - 16) + Beobachtung.SF(x - 8)
            ' LK, MK and SK are summed in the same way as LF, MF and SF but stay separate from
            ' them. They do not enter the FP or FE formulas.
            Beobachtung.LK(x) = Beobachtung.LK(x - 16) + Beobachtung.LK(x - 8)
            Beobachtung.MK(x) = Beobachtung.MK(x - 16) + Beobachtung.MK(x - 8)
            Beobachtung.SK(x) = Beobachtung.SK(x - 16) + Beobachtung.SK(x - 8)
            ' W, ST, F and R are the four parts that AKT adds up in the next loop, and AKT is the
            ' divisor of AQ. So AQ of a total row depends on these four sums.
            Beobachtung.W(x) = Beobachtung.W(x - 16) + Beobachtung.W(x - 8)
            Beobachtung.ST(x) = Beobachtung.ST(x - 16) + Beobachtung.ST(x - 8)
            Beobachtung.F(x) = Beobachtung.F(x - 16) + Beobachtung.F(x - 8)
            ' Example for AKT of a total row: summed W 4, ST 2, F 1 and R 3 give AKT 10 in the
            ' next loop, and with FP 5 that makes AQ 0.5.
            Beobachtung.R(x) = Beobachtung.R(x - 16) + Beobachtung.R(x - 8)
            ' FP and FE of the total rows are summed here but overwritten further down from the
            ' summed LF, MF and SF. Their final value therefore depends only on those three
            ' counts.
            Beobachtung.FP(x) = Beobachtung.FP(x - 16) + Beobachtung.FP(x - 8)
            ' NK and KN, like the other letter pairs that follow, are separate arrays. Swapping
            ' the two letters names a different counter, and each direction is summed on its own.
            Beobachtung.NK(x) = Beobachtung.NK(x - 16) + Beobachtung.NK(x - 8)
            Beobachtung.KN(x) = Beobachtung.KN(x - 16) + Beobachtung.KN(x - 8)
            Beobachtung.KY(x) = Beobachtung.KY(x - 16) + Beobachtung.KY(x - 8)
            Beobachtung.YK(x) = Beobachtung.YK(x - 16) + Beobachtung.YK(x - 8)
            Beobachtung.YW(x) = Beobachtung.YW(x - 16) + Beobachtung.YW(x - 8)
            Beobachtung.WY(x) = Beobachtung.WY(x - 16) + Beobachtung.WY(x - 8)
            Beobachtung.WI(x) = Beobachtung.WI(x - 16) + Beobachtung.WI(x - 8)
            Beobachtung.IW(x) = Beobachtung.IW(x - 16) + Beobachtung.IW(x - 8)
            ' NY and YN follow the same rule: the total row for group n + 16 takes row n plus row
            ' n + 8, with no link between the two directions.
            Beobachtung.NY(x) = Beobachtung.NY(x - 16) + Beobachtung.NY(x - 8)
            Beobachtung.YN(x) = Beobachtung.YN(x - 16) + Beobachtung.YN(x - 8)
            Beobachtung.KW(x) = Beobachtung.KW(x - 16) + Beobachtung.KW(x - 8)
            Beobachtung.WK(x) = Beobachtung.WK(x - 16) + Beobachtung.WK(x - 8)
            Beobachtung.YI(x) = Beobachtung.YI(x - 16) + Beobachtung.YI(x - 8)
            Beobachtung.IY(x) = Beobachtung.IY(x - 16) + Beobachtung.IY(x - 8)
            Beobachtung.NW(x) = Beobachtung.NW(x - 16) + Beobachtung.NW(x - 8)
            Beobachtung.WN(x) = Beobachtung.WN(x - 16) + Beobachtung.WN(x - 8)
            Beobachtung.NI(x) = Beobachtung.NI(x - 16) + Beobachtung.NI(x - 8)
            Beobachtung.INi(x) = Beobachtung.INi(x - 16) + Beobachtung.INi(x - 8)
            Beobachtung.KI(x) = Beobachtung.KI(x - 16) + Beobachtung.KI(x - 8)
            Beobachtung.IK(x) = Beobachtung.IK(x - 16) + Beobachtung.IK(x - 8)
            ' NH and HN here are plain counters, kept apart from the NH_ and HN_ arrays that are
            ' summed further down and feed Div, Kawa, Unsp and SON.
            Beobachtung.NH(x) = Beobachtung.NH(x - 16) + Beobachtung.NH(x - 8)
            Beobachtung.HN(x) = Beobachtung.HN(x - 16) + Beobachtung.HN(x - 8)
            ' KAESHI uses the same offsets of 16 and 8, so its total row for group A reads rows 1
            ' and 9.
            Beobachtung.KAESHI(x) = Beobachtung.KAESHI(x - 16) + Beobachtung.KAESHI(x - 8)

            ' The NS_ parts summed here are paired with the SN_ parts in the next loop to form FA,
            ' Def, Rol, MR and SON. This happens for all 24 rows, totals included.
            Beobachtung.NS_FA(x) = Beobachtung.NS_FA(x - 16) + Beobachtung.NS_FA(x - 8)
            ' NS_Def pairs with SN_Def to give Def. Example: NS_Def(17) = 2 and SN_Def(17) = 0
            ' give Def(17) = 2.
            Beobachtung.NS_Def(x) = Beobachtung.NS_Def(x - 16) + Beobachtung.NS_Def(x - 8)
            Beobachtung.NS_Rol(x) = Beobachtung.NS_Rol(x - 16) + Beobachtung.NS_Rol(x - 8)
            Beobachtung.NS_MR(x) = Beobachtung.NS_MR(x - 16) + Beobachtung.NS_MR(x - 8)
            ' NS_SON is the first of the four parts that make up SON in the next loop.
            Beobachtung.NS_SON(x) = Beobachtung.NS_SON(x - 16) + Beobachtung.NS_SON(x - 8)
            ' SONLF, SONMF and SONSF are summed on their own. They are not added into LF, MF or
            ' SF, so they leave FP and FE unchanged.
            Beobachtung.SONLF(x) = Beobachtung.SONLF(x - 16) + Beobachtung.SONLF(x - 8)
            Beobachtung.SONMF(x) = Beobachtung.SONMF(x - 16) + Beobachtung.SONMF(x - 8)
            Beobachtung.SONSF(x) = Beobachtung.SONSF(x - 16) + Beobachtung.SONSF(x - 8)
            ' HANDZ is a plain sum, with row 24 taking rows 8 and 16 like every other counter in
            ' this loop.
            Beobachtung.HANDZ(x) = Beobachtung.HANDZ(x - 16) + Beobachtung.HANDZ(x - 8)

            Beobachtung.FE(x) = Beobachtung.FE(x - 16) + Beobachtung.FE(x - 8)
            ' SN_FA pairs with NS_FA to give FA in the next loop. Example: NS_FA(17) = 2 and
            ' SN_FA(17) = 1 give FA(17) = 3.
            Beobachtung.SN_FA(x) = Beobachtung.SN_FA(x - 16) + Beobachtung.SN_FA(x - 8)
            Beobachtung.SN_Def(x) = Beobachtung.SN_Def(x - 16) + Beobachtung.SN_Def(x - 8)
            ' SN_Rol joins NS_Rol in Rol, so for a total row Rol counts both directions over both
            ' rounds.
            Beobachtung.SN_Rol(x) = Beobachtung.SN_Rol(x - 16) + Beobachtung.SN_Rol(x - 8)
            Beobachtung.SN_MR(x) = Beobachtung.SN_MR(x - 16) + Beobachtung.SN_MR(x - 8)
            ' SN_SON is the second of the four SON parts, after NS_SON.
            Beobachtung.SN_SON(x) = Beobachtung.SN_SON(x - 16) + Beobachtung.SN_SON(x - 8)
            ' SN_Griff pairs with NS_Griff, which is summed further down, to form Griff. Both must
            ' hold their total values before the next loop runs.
            Beobachtung.SN_Griff(x) = Beobachtung.SN_Griff(x - 16) + Beobachtung.SN_Griff(x - 8)
            ' SwSr is summed like the rest and takes part in no combined count in this method.
            Beobachtung.SwSr(x) = Beobachtung.SwSr(x - 16) + Beobachtung.SwSr(x - 8)

            ' NH_Div, NH_Kawa and NH_Unsp pair with their HN_ counterparts to form Div, Kawa and
            ' Unsp. NH_SON and HN_SON both go into SON.
            Beobachtung.NH_Div(x) = Beobachtung.NH_Div(x - 16) + Beobachtung.NH_Div(x - 8)
            Beobachtung.NH_Kawa(x) = Beobachtung.NH_Kawa(x - 16) + Beobachtung.NH_Kawa(x - 8)
            Beobachtung.NH_Unsp(x) = Beobachtung.NH_Unsp(x - 16) + Beobachtung.NH_Unsp(x - 8)
            Beobachtung.NH_SON(x) = Beobachtung.NH_SON(x - 16) + Beobachtung.NH_SON(x - 8)
            ' The HN_ block mirrors the NH_ block line for line, so a counter added to one side
            ' needs its partner on the other side for the combined count to stay complete.
            Beobachtung.HN_Div(x) = Beobachtung.HN_Div(x - 16) + Beobachtung.HN_Div(x - 8)
            Beobachtung.HN_Kawa(x) = Beobachtung.HN_Kawa(x - 16) + Beobachtung.HN_Kawa(x - 8)
            Beobachtung.HN_Unsp(x) = Beobachtung.HN_Unsp(x - 16) + Beobachtung.HN_Unsp(x - 8)
            Beobachtung.HN_SON(x) = Beobachtung.HN_SON(x - 16) + Beobachtung.HN_SON(x - 8)
            ' OSZF, OSZS and OSF are plain sums. No combined count is built from them in this
            ' method.
            Beobachtung.OSZF(x) = Beobachtung.OSZF(x - 16) + Beobachtung.OSZF(x - 8)
            Beobachtung.OSZS(x) = Beobachtung.OSZS(x - 16) + Beobachtung.OSZS(x - 8)
            Beobachtung.OSF(x) = Beobachtung.OSF(x - 16) + Beobachtung.OSF(x - 8)
            ' TOKZF is summed here, and its relatives TOKZS and TOKF are summed a few lines
            ' further down in the same loop.
            Beobachtung.TOKZF(x) = Beobachtung.TOKZF(x - 16) + Beobachtung.TOKZF(x - 8)
            ' NS_Griff sits apart from the other NS_ lines but is summed the same way, and Griff
            ' of the total rows needs it.
            Beobachtung.NS_Griff(x) = Beobachtung.NS_Griff(x - 16) + Beobachtung.NS_Griff(x - 8)
            ' KLORD follows the same pattern, with the total for group G in row 23 taking rows 7
            ' and 15.
            Beobachtung.KLORD(x) = Beobachtung.KLORD(x - 16) + Beobachtung.KLORD(x - 8)
            'neue
            Beobachtung.FORM(x) = Beobachtung.FORM(x - 16) + Beobachtung.FORM(x - 8)
            ' Every counter needs its own line in this loop. A counter left out keeps whatever
            ' rows 17 to 24 held before instead of the sum of its two rounds.
            Beobachtung.AUFM(x) = Beobachtung.AUFM(x - 16) + Beobachtung.AUFM(x - 8)
            ' MAZF, TOKZS, TOKF and MAZS, like FORM and AUFM above them, are plain sums with no
            ' derived value built from them in this method.
            Beobachtung.MAZF(x) = Beobachtung.MAZF(x - 16) + Beobachtung.MAZF(x - 8)
            Beobachtung.TOKZS(x) = Beobachtung.TOKZS(x - 16) + Beobachtung.TOKZS(x - 8)
            Beobachtung.TOKF(x) = Beobachtung.TOKF(x - 16) + Beobachtung.TOKF(x - 8)
            ' MAZS closes this group of counters. Like every line in this loop, it depends only on
            ' rows 1 to 16, so the order of the lines inside the loop does not matter.
            Beobachtung.MAZS(x) = Beobachtung.MAZS(x - 16) + Beobachtung.MAZS(x - 8)
            'neue 2
            Beobachtung.MAF(x) = Beobachtung.MAF(x - 16) + Beobachtung.MAF(x - 8)
            ' Kampf of a total row is the sum of both rounds, and it serves as the divisor of KQ.
            ' Example: Kampf(1) = 5 and Kampf(9) = 4 give Kampf(17) = 9, and FP(17) = 18 then
            ' gives KQ(17) = 2.
            Beobachtung.Kampf(x) = Beobachtung.Kampf(x - 16) + Beobachtung.Kampf(x - 8)
            'Zeit
            Beobachtung.min(x) = Beobachtung.min(x - 16) + Beobachtung.min(x - 8)
            ' Minutes and seconds are summed separately with no carry, so sek of a total row can
            ' reach 118 when both rounds end on 59 seconds. The normalising loop turns that into
            ' one more minute and 58 seconds.
            Beobachtung.sek(x) = Beobachtung.sek(x - 16) + Beobachtung.sek(x - 8)
        Next

        ' This loop also covers rows 8, 16 and 24, the eighth slot, although no text box in this
        ' method shows them.
        For x = 1 To 24
            ' AKT and the combined counts are derived for all 24 rows after the totals exist.
            ' Since each is a plain sum, deriving them from the summed parts gives the same result
            ' as summing the derived parts.
            Beobachtung.AKT(x) = Beobachtung.W(x) + Beobachtung.ST(x) + Beobachtung.F(x) + Beobachtung.R(x)

            ' Most combined counts add the NS and SN parts. SON is the only one that takes all
            ' four sources NS, SN, NH and HN, and Div, Kawa and Unsp take only NH and HN.
            Beobachtung.Rol(x) = Beobachtung.NS_Rol(x) + Beobachtung.SN_Rol(x)
            ' Example: NS_Rol 2 and SN_Rol 1 give Rol 3. For a total row both inputs are already
            ' sums over both rounds.
            Beobachtung.Def(x) = Beobachtung.NS_Def(x) + Beobachtung.SN_Def(x)
            ' MR follows the same two-part rule as Def and Rol, with no NH_ or HN_ part.
            Beobachtung.MR(x) = Beobachtung.NS_MR(x) + Beobachtung.SN_MR(x)

            ' Example: NS_FA 0 and SN_FA 2 give FA 2.
            Beobachtung.FA(x) = Beobachtung.NS_FA(x) + Beobachtung.SN_FA(x)
            ' Griff of a total row relies on both NS_Griff and SN_Griff having been summed in the
            ' loop above.
            Beobachtung.Griff(x) = Beobachtung.NS_Griff(x) + Beobachtung.SN_Griff(x)
            ' Example: NS_SON 1, SN_SON 2, NH_SON 0 and HN_SON 1 give SON 4.
            Beobachtung.SON(x) = Beobachtung.NS_SON(x) + Beobachtung.SN_SON(x) + Beobachtung.NH_SON(x) + Beobachtung.HN_SON(x)

            ' Example: NH_Div 1 and HN_Div 2 give Div 3. No NS_ or SN_ part exists for Div in this
            ' method.
            Beobachtung.Div(x) = Beobachtung.NH_Div(x) + Beobachtung.HN_Div(x)
            Beobachtung.Kawa(x) = Beobachtung.NH_Kawa(x) + Beobachtung.HN_Kawa(x)
            ' Unsp is the last combined count. Like Div and Kawa, it reads only the NH_ and HN_
            ' parts.
            Beobachtung.Unsp(x) = Beobachtung.NH_Unsp(x) + Beobachtung.HN_Unsp(x)

            ' Error points weight the counts 1, 3 and 10. Example: LF 2, MF 1 and SF 1 give FP 2 +
            ' 3 + 10 = 15 and FE 4.
            Beobachtung.FP(x) = Beobachtung.LF(x) + Beobachtung.MF(x) * 3 + Beobachtung.SF(x) * 10
            ' FE is rewritten for rows 1 to 16 as well, so an FE value stored there before this
            ' method ran is replaced by the unweighted count of LF, MF and SF.
            Beobachtung.FE(x) = Beobachtung.LF(x) + Beobachtung.MF(x) + Beobachtung.SF(x)

        Next
        ' This loop carries whole minutes out of sek into min for every row. Example: 5:40 plus
        ' 6:35 are summed to min 11 and sek 75, which ends up as 12:15. It must come after the
        ' totals loop, since the summed seconds can be 60 or more. It must also come before the
        ' zero-time check and the minute colouring, which read the normalised min.
        For x = 1 To 24
            ' MS and SS are reset for each row, so no carry passes between rows or between calls.
            MS(x) = 0
            ' SS starts as a working copy of sek, and sek itself changes only after the loop, once
            ' MS holds the minutes to carry. MS and SS are not part of Beobachtung.
            SS(x) = Beobachtung.sek(x)
            ' Each pass subtracts 60 until the rest is below 60. Example: sek 135 takes two passes
            ' and gives MS 2 and SS 15. Rows that are already normalised skip the loop with MS 0,
            ' so running the method twice changes nothing.
            Do Until SS(x) < 60
                ' Example: sek 60 runs the loop once and leaves SS 0 and MS 1, so exactly 60
                ' seconds becomes one full minute.
                SS(x) = SS(x) - 60
                ' MS counts the passes, and that count is the number of whole minutes taken out of
                ' the seconds.
                MS(x) = MS(x) + 1
            Loop
            ' Example: min 11 with MS 1 gives min 12. Rows with MS 0 keep their minutes unchanged.
            Beobachtung.min(x) = Beobachtung.min(x) + MS(x)
            ' This leaves the same remainder as SS, so sek ends below 60.
            Beobachtung.sek(x) = Beobachtung.sek(x) - (60 * MS(x))
            ' Str puts a leading space before non-negative numbers, hence the Trim. Values under
            ' 10 get a leading zero so the time reads "05". Minutes of 100 or more print with
            ' three digits.
            If Beobachtung.min(x) < 10 Then
                ' Example: min 7 gives "07", and a row without time gives "00".
                Beobachtung.M(x) = "0" + Str(Beobachtung.min(x)).Trim
            Else
                ' Example: min 25 gives "25", with no padding needed.
                Beobachtung.M(x) = Str(Beobachtung.min(x)).Trim
            End If

            ' Seconds get the same padding: sek 5 gives "05" and sek 0 gives "00".
            If Beobachtung.sek(x) < 10 Then
                ' The Else branch sits on one line with the colon form, but it works like the
                ' minutes branch above.
                Beobachtung.S(x) = "0" + Str(Beobachtung.sek(x)).Trim
            Else : Beobachtung.S(x) = Str(Beobachtung.sek(x)).Trim
            End If
            ' After normalisation sek is below 60, so S can only be longer than two characters
            ' when sek carries a fraction. That fraction is cut off, not rounded. Example: 7.5
            ' becomes "07.5" and then "07".
            If Beobachtung.S(x).Length > 2 Then
                ' ZWi is a local copy, so the trim and the cut do not touch S until the shortened
                ' value is written back.
                Dim ZWi As String = Beobachtung.S(x)
                ZWi = ZWi.Trim
                ' Substring(0, 2) keeps the first two characters, which are the padded whole
                ' seconds. Example: sek 12.25 gives "12.25" and then "12".
                ZWi = ZWi.Substring(0, 2)
                ' Z below is built from this shortened S, so the displayed time never shows a
                ' fractional second, even when sek keeps its fraction.
                Beobachtung.S(x) = ZWi
            End If
            ' Z always takes the form minutes, colon, seconds, built from the normalised min and
            ' sek.
            Beobachtung.Z(x) = Beobachtung.M(x).Trim + ":" + Beobachtung.S(x).Trim
        Next

        'Quotienten für A-G
        For x = 1 To 24
            ' A row with no recorded time gets 0 for all three quotients instead of dividing by a
            ' zero duration. Such a row shows 0 and is coloured as the lowest band.
            If Beobachtung.min(x) = 0 And Beobachtung.sek(x) = 0 Then
                ' All three quotients of such a row are zeroed together. The FP_Z and K_Z boxes
                ' then show 0 even when the row has error points.
                Beobachtung.ZQ(x) = 0
                Beobachtung.KQ(x) = 0
                ' AQ is zeroed here too, although its divisor is AKT rather than the time. A row
                ' with actions but no time therefore shows AQ 0.
                Beobachtung.AQ(x) = 0
            Else
                ' This gives error points per minute of elapsed time, with the time taken as total
                ' seconds. Example: FP 6 over 12:00, that is 720 seconds, gives 6 / 720 * 60 =
                ' 0.5.
                Beobachtung.ZQ(x) = (Beobachtung.FP(x) / ((Beobachtung.min(x) * 60) + Beobachtung.sek(x))) * 60
                ' KQ divides by the Kampf count as stored, not by the reduced count shown in the K
                ' boxes. Example: FP 6 with Kampf 4 gives 1.5, while the K box shows 3.
                Beobachtung.KQ(x) = Beobachtung.FP(x) / Beobachtung.Kampf(x)
                ' AQ relates error points to AKT, the sum of W, ST, F and R.
                Beobachtung.AQ(x) = Beobachtung.FP(x) / Beobachtung.AKT(x)
            End If
            ' Rounding happens before the colouring, so the thresholds compare the two-decimal
            ' value. Example: 0.104 becomes 0.1 and falls into the lowest band. The zero case is
            ' rounded too, which leaves it at 0.
            Beobachtung.ZQ(x) = Math.Round(Beobachtung.ZQ(x), 2)
            ' Example: FP 5 over Kampf 3 gives 1.6667, which is stored as 1.67.
            Beobachtung.KQ(x) = Math.Round(Beobachtung.KQ(x), 2)
            ' Math.Round uses round-half-to-even by default, so an exact midpoint such as 0.125
            ' becomes 0.12, not 0.13. Example: FP 7 over AKT 3 gives 2.33.
            Beobachtung.AQ(x) = Math.Round(Beobachtung.AQ(x), 2)
        Next

        'Textboxen (Einträge)
        '##Werte von ARP Seite A##

        'HKR
        TB_HKR_A_FGes.Text = Beobachtung.FE(1)
        ' Each group reads index n for HKR, n + 8 for AR and n + 16 for the total, with n = 1 for
        ' A up to n = 7 for G.
        TB_AR_A_FGes.Text = Beobachtung.FE(9)
        ' Assigning a number to Text converts it with the current culture, so a value such as 0.5
        ' can appear as "0,5" under German settings.
        TB_Ges_A_FGes.Text = Beobachtung.FE(17)

        ' LF, MF and SF show the stored counts. For the total row they are the sums from the first
        ' loop.
        TB_HKR_A_LF.Text = Beobachtung.LF(1)
        TB_AR_A_LF.Text = Beobachtung.LF(9)
        TB_Ges_A_LF.Text = Beobachtung.LF(17)

        TB_HKR_A_MF.Text = Beobachtung.MF(1)
        TB_AR_A_MF.Text = Beobachtung.MF(9)
        TB_Ges_A_MF.Text = Beobachtung.MF(17)

        TB_HKR_A_SF.Text = Beobachtung.SF(1)
        TB_AR_A_SF.Text = Beobachtung.SF(9)
        TB_Ges_A_SF.Text = Beobachtung.SF(17)

        ' FP shown here is the weighted value rebuilt in the second loop, not a value carried over
        ' from earlier input.
        TB_HKR_A_FP.Text = Beobachtung.FP(1)
        TB_AR_A_FP.Text = Beobachtung.FP(9)
        TB_Ges_A_FP.Text = Beobachtung.FP(17)

        ' Z holds the string built in the normalising loop, so total rows show the carried time.
        ' Example: 8:50 and 9:20 show as "18:10".
        TB_HKR_A_Z.Text = Beobachtung.Z(1)
        TB_AR_A_Z.Text = Beobachtung.Z(9)
        TB_Ges_A_Z.Text = Beobachtung.Z(17)

        ' ZQ is already rounded to two decimals, so each FP_Z box shows at most two decimal
        ' places.
        TB_HKR_A_FP_Z.Text = Beobachtung.ZQ(1)
        TB_AR_A_FP_Z.Text = Beobachtung.ZQ(9)
        TB_Ges_A_FP_Z.Text = Beobachtung.ZQ(17)

        ' Single rows show Kampf minus 1, and the total row shows Kampf minus 2 because its Kampf
        ' is the sum of two rows. This keeps the shown total equal to the sum of the two shown
        ' values. Example: Kampf 5 and 4 show as 4 and 3, and their sum 9 shows as 7.
        TB_HKR_A_K.Text = Beobachtung.Kampf(1) - 1
        TB_AR_A_K.Text = Beobachtung.Kampf(9) - 1
        ' Nothing clamps these values, so a single row with Kampf 0 shows -1 and a total row with
        ' Kampf 0 shows -2.
        TB_Ges_A_K.Text = Beobachtung.Kampf(17) - 2

        ' K_Z shows the rounded KQ of the same three rows as the K boxes above.
        TB_HKR_A_K_Z.Text = Beobachtung.KQ(1)
        TB_AR_A_K_Z.Text = Beobachtung.KQ(9)
        TB_Ges_A_K_Z.Text = Beobachtung.KQ(17)

        ' Group B repeats the pattern of group A with n = 2, reading rows 2, 10 and 18.
        TB_HKR_B_FGes.Text = Beobachtung.FE(2)
        TB_AR_B_FGes.Text = Beobachtung.FE(10)
        TB_Ges_B_FGes.Text = Beobachtung.FE(18)

        TB_HKR_B_LF.Text = Beobachtung.LF(2)
        TB_AR_B_LF.Text = Beobachtung.LF(10)
        TB_Ges_B_LF.Text = Beobachtung.LF(18)

        TB_HKR_B_MF.Text = Beobachtung.MF(2)
        TB_AR_B_MF.Text = Beobachtung.MF(10)
        TB_Ges_B_MF.Text = Beobachtung.MF(18)

        TB_HKR_B_SF.Text = Beobachtung.SF(2)
        TB_AR_B_SF.Text = Beobachtung.SF(10)
        TB_Ges_B_SF.Text = Beobachtung.SF(18)

        TB_HKR_B_FP.Text = Beobachtung.FP(2)
        TB_AR_B_FP.Text = Beobachtung.FP(10)
        TB_Ges_B_FP.Text = Beobachtung.FP(18)

        TB_HKR_B_Z.Text = Beobachtung.Z(2)
        TB_AR_B_Z.Text = Beobachtung.Z(10)
        TB_Ges_B_Z.Text = Beobachtung.Z(18)

        TB_HKR_B_FP_Z.Text = Beobachtung.ZQ(2)
        TB_AR_B_FP_Z.Text = Beobachtung.ZQ(10)
        TB_Ges_B_FP_Z.Text = Beobachtung.ZQ(18)

        ' The minus 1 and minus 2 offsets apply to group B as well. Example: Kampf 3 and 3 show as
        ' 2 and 2, and the total 6 shows as 4.
        TB_HKR_B_K.Text = Beobachtung.Kampf(2) - 1
        TB_AR_B_K.Text = Beobachtung.Kampf(10) - 1
        TB_Ges_B_K.Text = Beobachtung.Kampf(18) - 2

        TB_HKR_B_K_Z.Text = Beobachtung.KQ(2)
        TB_AR_B_K_Z.Text = Beobachtung.KQ(10)
        TB_Ges_B_K_Z.Text = Beobachtung.KQ(18)

        ' Group C uses n = 3, reading rows 3, 11 and 19.
        TB_HKR_C_FGes.Text = Beobachtung.FE(3)
        TB_AR_C_FGes.Text = Beobachtung.FE(11)
        TB_Ges_C_FGes.Text = Beobachtung.FE(19)

        TB_HKR_C_LF.Text = Beobachtung.LF(3)
        TB_AR_C_LF.Text = Beobachtung.LF(11)
        TB_Ges_C_LF.Text = Beobachtung.LF(19)

        TB_HKR_C_MF.Text = Beobachtung.MF(3)
        TB_AR_C_MF.Text = Beobachtung.MF(11)
        TB_Ges_C_MF.Text = Beobachtung.MF(19)

        TB_HKR_C_SF.Text = Beobachtung.SF(3)
        TB_AR_C_SF.Text = Beobachtung.SF(11)
        TB_Ges_C_SF.Text = Beobachtung.SF(19)

        TB_HKR_C_FP.Text = Beobachtung.FP(3)
        TB_AR_C_FP.Text = Beobachtung.FP(11)
        TB_Ges_C_FP.Text = Beobachtung.FP(19)

        TB_HKR_C_Z.Text = Beobachtung.Z(3)
        TB_AR_C_Z.Text = Beobachtung.Z(11)
        TB_Ges_C_Z.Text = Beobachtung.Z(19)

        TB_HKR_C_FP_Z.Text = Beobachtung.ZQ(3)
        TB_AR_C_FP_Z.Text = Beobachtung.ZQ(11)
        TB_Ges_C_FP_Z.Text = Beobachtung.ZQ(19)

        ' Example for group C: Kampf(3) = 1 shows 0, and Kampf(19) = 2 shows 0.
        TB_HKR_C_K.Text = Beobachtung.Kampf(3) - 1
        TB_AR_C_K.Text = Beobachtung.Kampf(11) - 1
        TB_Ges_C_K.Text = Beobachtung.Kampf(19) - 2

        TB_HKR_C_K_Z.Text = Beobachtung.KQ(3)
        TB_AR_C_K_Z.Text = Beobachtung.KQ(11)
        TB_Ges_C_K_Z.Text = Beobachtung.KQ(19)

        ' Group D uses n = 4, reading rows 4, 12 and 20.
        TB_HKR_D_FGes.Text = Beobachtung.FE(4)
        TB_AR_D_FGes.Text = Beobachtung.FE(12)
        TB_Ges_D_FGes.Text = Beobachtung.FE(20)

        TB_HKR_D_LF.Text = Beobachtung.LF(4)
        TB_AR_D_LF.Text = Beobachtung.LF(12)
        TB_Ges_D_LF.Text = Beobachtung.LF(20)

        TB_HKR_D_MF.Text = Beobachtung.MF(4)
        TB_AR_D_MF.Text = Beobachtung.MF(12)
        TB_Ges_D_MF.Text = Beobachtung.MF(20)

        TB_HKR_D_SF.Text = Beobachtung.SF(4)
        TB_AR_D_SF.Text = Beobachtung.SF(12)
        TB_Ges_D_SF.Text = Beobachtung.SF(20)

        TB_HKR_D_FP.Text = Beobachtung.FP(4)
        TB_AR_D_FP.Text = Beobachtung.FP(12)
        TB_Ges_D_FP.Text = Beobachtung.FP(20)

        TB_HKR_D_Z.Text = Beobachtung.Z(4)
        TB_AR_D_Z.Text = Beobachtung.Z(12)
        TB_Ges_D_Z.Text = Beobachtung.Z(20)

        TB_HKR_D_FP_Z.Text = Beobachtung.ZQ(4)
        TB_AR_D_FP_Z.Text = Beobachtung.ZQ(12)
        TB_Ges_D_FP_Z.Text = Beobachtung.ZQ(20)

        TB_HKR_D_K.Text = Beobachtung.Kampf(4) - 1
        TB_AR_D_K.Text = Beobachtung.Kampf(12) - 1
        TB_Ges_D_K.Text = Beobachtung.Kampf(20) - 2

        TB_HKR_D_K_Z.Text = Beobachtung.KQ(4)
        TB_AR_D_K_Z.Text = Beobachtung.KQ(12)
        TB_Ges_D_K_Z.Text = Beobachtung.KQ(20)

        ' Group E uses n = 5, reading rows 5, 13 and 21. Its label comes from EE.
        TB_HKR_E_FGes.Text = Beobachtung.FE(5)
        TB_AR_E_FGes.Text = Beobachtung.FE(13)
        TB_Ges_E_FGes.Text = Beobachtung.FE(21)

        TB_HKR_E_LF.Text = Beobachtung.LF(5)
        TB_AR_E_LF.Text = Beobachtung.LF(13)
        TB_Ges_E_LF.Text = Beobachtung.LF(21)

        TB_HKR_E_MF.Text = Beobachtung.MF(5)
        TB_AR_E_MF.Text = Beobachtung.MF(13)
        TB_Ges_E_MF.Text = Beobachtung.MF(21)

        TB_HKR_E_SF.Text = Beobachtung.SF(5)
        TB_AR_E_SF.Text = Beobachtung.SF(13)
        TB_Ges_E_SF.Text = Beobachtung.SF(21)

        TB_HKR_E_FP.Text = Beobachtung.FP(5)
        TB_AR_E_FP.Text = Beobachtung.FP(13)
        TB_Ges_E_FP.Text = Beobachtung.FP(21)

        TB_HKR_E_Z.Text = Beobachtung.Z(5)
        TB_AR_E_Z.Text = Beobachtung.Z(13)
        TB_Ges_E_Z.Text = Beobachtung.Z(21)

        TB_HKR_E_FP_Z.Text = Beobachtung.ZQ(5)
        TB_AR_E_FP_Z.Text = Beobachtung.ZQ(13)
        TB_Ges_E_FP_Z.Text = Beobachtung.ZQ(21)

        TB_HKR_E_K.Text = Beobachtung.Kampf(5) - 1
        TB_AR_E_K.Text = Beobachtung.Kampf(13) - 1
        TB_Ges_E_K.Text = Beobachtung.Kampf(21) - 2

        TB_HKR_E_K_Z.Text = Beobachtung.KQ(5)
        TB_AR_E_K_Z.Text = Beobachtung.KQ(13)
        TB_Ges_E_K_Z.Text = Beobachtung.KQ(21)

        ' Group F uses n = 6, reading rows 6, 14 and 22.
        TB_HKR_F_FGes.Text = Beobachtung.FE(6)
        TB_AR_F_FGes.Text = Beobachtung.FE(14)
        TB_Ges_F_FGes.Text = Beobachtung.FE(22)

        TB_HKR_F_LF.Text = Beobachtung.LF(6)
        TB_AR_F_LF.Text = Beobachtung.LF(14)
        TB_Ges_F_LF.Text = Beobachtung.LF(22)

        TB_HKR_F_MF.Text = Beobachtung.MF(6)
        TB_AR_F_MF.Text = Beobachtung.MF(14)
        TB_Ges_F_MF.Text = Beobachtung.MF(22)

        TB_HKR_F_SF.Text = Beobachtung.SF(6)
        TB_AR_F_SF.Text = Beobachtung.SF(14)
        TB_Ges_F_SF.Text = Beobachtung.SF(22)

        TB_HKR_F_FP.Text = Beobachtung.FP(6)
        TB_AR_F_FP.Text = Beobachtung.FP(14)
        TB_Ges_F_FP.Text = Beobachtung.FP(22)

        TB_HKR_F_Z.Text = Beobachtung.Z(6)
        TB_AR_F_Z.Text = Beobachtung.Z(14)
        TB_Ges_F_Z.Text = Beobachtung.Z(22)

        TB_HKR_F_FP_Z.Text = Beobachtung.ZQ(6)
        TB_AR_F_FP_Z.Text = Beobachtung.ZQ(14)
        TB_Ges_F_FP_Z.Text = Beobachtung.ZQ(22)

        TB_HKR_F_K.Text = Beobachtung.Kampf(6) - 1
        TB_AR_F_K.Text = Beobachtung.Kampf(14) - 1
        TB_Ges_F_K.Text = Beobachtung.Kampf(22) - 2

        TB_HKR_F_K_Z.Text = Beobachtung.KQ(6)
        TB_AR_F_K_Z.Text = Beobachtung.KQ(14)
        TB_Ges_F_K_Z.Text = Beobachtung.KQ(22)

        ' Group G uses n = 7, reading rows 7, 15 and 23. It is the last group shown, and rows 8,
        ' 16 and 24 get no boxes here.
        TB_HKR_G_FGes.Text = Beobachtung.FE(7)
        TB_AR_G_FGes.Text = Beobachtung.FE(15)
        TB_Ges_G_FGes.Text = Beobachtung.FE(23)

        TB_HKR_G_LF.Text = Beobachtung.LF(7)
        TB_AR_G_LF.Text = Beobachtung.LF(15)
        TB_Ges_G_LF.Text = Beobachtung.LF(23)

        TB_HKR_G_MF.Text = Beobachtung.MF(7)
        TB_AR_G_MF.Text = Beobachtung.MF(15)
        TB_Ges_G_MF.Text = Beobachtung.MF(23)

        TB_HKR_G_SF.Text = Beobachtung.SF(7)
        TB_AR_G_SF.Text = Beobachtung.SF(15)
        TB_Ges_G_SF.Text = Beobachtung.SF(23)

        TB_HKR_G_FP.Text = Beobachtung.FP(7)
        TB_AR_G_FP.Text = Beobachtung.FP(15)
        TB_Ges_G_FP.Text = Beobachtung.FP(23)

        TB_HKR_G_Z.Text = Beobachtung.Z(7)
        TB_AR_G_Z.Text = Beobachtung.Z(15)
        TB_Ges_G_Z.Text = Beobachtung.Z(23)

        TB_HKR_G_FP_Z.Text = Beobachtung.ZQ(7)
        TB_AR_G_FP_Z.Text = Beobachtung.ZQ(15)
        TB_Ges_G_FP_Z.Text = Beobachtung.ZQ(23)

        TB_HKR_G_K.Text = Beobachtung.Kampf(7) - 1
        TB_AR_G_K.Text = Beobachtung.Kampf(15) - 1
        TB_Ges_G_K.Text = Beobachtung.Kampf(23) - 2

        TB_HKR_G_K_Z.Text = Beobachtung.KQ(7)
        TB_AR_G_K_Z.Text = Beobachtung.KQ(15)
        ' The colouring below reads the same rows that these boxes display, so each colour matches
        ' the value beside it.
        TB_Ges_G_K_Z.Text = Beobachtung.KQ(23)

        'Einfärbung der Zeiten und Quotienten
        If Beobachtung.min(1) < 10 Then
            ' Times under 10 minutes are grey, and longer times are white. Only the normalised min
            ' is compared, so 9:59 is grey and 10:00 is white.
            TB_HKR_A_Z.BackColor = Color.LightGray
        Else : TB_HKR_A_Z.BackColor = Color.White
        End If
        ' Group B's HKR time box is coloured from row 2, the same index as its display box.
        If Beobachtung.min(2) < 10 Then
            TB_HKR_B_Z.BackColor = Color.LightGray
        Else : TB_HKR_B_Z.BackColor = Color.White
        End If
        If Beobachtung.min(3) < 10 Then
            TB_HKR_C_Z.BackColor = Color.LightGray
        Else : TB_HKR_C_Z.BackColor = Color.White
        End If
        If Beobachtung.min(4) < 10 Then
            TB_HKR_D_Z.BackColor = Color.LightGray
        Else : TB_HKR_D_Z.BackColor = Color.White
        End If
        ' Every time box receives exactly one of the two colours on each call, because the If and
        ' Else together cover both cases.
        If Beobachtung.min(5) < 10 Then
            TB_HKR_E_Z.BackColor = Color.LightGray
        Else : TB_HKR_E_Z.BackColor = Color.White
        End If
        If Beobachtung.min(6) < 10 Then
            TB_HKR_F_Z.BackColor = Color.LightGray
        Else : TB_HKR_F_Z.BackColor = Color.White
        End If
        ' Group G's HKR time, row 7, closes the HKR block. Row 8 is not coloured.
        If Beobachtung.min(7) < 10 Then
            TB_HKR_G_Z.BackColor = Color.LightGray
        Else : TB_HKR_G_Z.BackColor = Color.White
        End If

        ' The AR rows use the same 10-minute limit as the HKR rows.
        If Beobachtung.min(9) < 10 Then
            ' AR time boxes read rows 9 to 15. Example: min(9) = 12 turns TB_AR_A_Z white.
            TB_AR_A_Z.BackColor = Color.LightGray
        Else : TB_AR_A_Z.BackColor = Color.White
        End If
        If Beobachtung.min(10) < 10 Then
            TB_AR_B_Z.BackColor = Color.LightGray
        Else : TB_AR_B_Z.BackColor = Color.White
        End If
        If Beobachtung.min(11) < 10 Then
            TB_AR_C_Z.BackColor = Color.LightGray
        Else : TB_AR_C_Z.BackColor = Color.White
        End If
        If Beobachtung.min(12) < 10 Then
            TB_AR_D_Z.BackColor = Color.LightGray
        Else : TB_AR_D_Z.BackColor = Color.White
        End If
        ' Group E's AR time reads row 13, offset 5 in the AR block.
        If Beobachtung.min(13) < 10 Then
            TB_AR_E_Z.BackColor = Color.LightGray
        Else : TB_AR_E_Z.BackColor = Color.White
        End If
        If Beobachtung.min(14) < 10 Then
            TB_AR_F_Z.BackColor = Color.LightGray
        Else : TB_AR_F_Z.BackColor = Color.White
        End If
        If Beobachtung.min(15) < 10 Then
            TB_AR_G_Z.BackColor = Color.LightGray
        Else : TB_AR_G_Z.BackColor = Color.White
        End If

        ' Total rows combine two rounds, so their limit is 20 minutes, twice the single-round
        ' limit. 19:59 is grey and 20:00 is white.
        If Beobachtung.min(17) < 20 Then
            ' Example: rounds of 9:40 and 10:30 sum to 20:10, so min(17) is 20 and the total box
            ' turns white while the HKR box stays grey.
            TB_Ges_A_Z.BackColor = Color.LightGray
        Else : TB_Ges_A_Z.BackColor = Color.White
        End If
        If Beobachtung.min(18) < 20 Then
            TB_Ges_B_Z.BackColor = Color.LightGray
        Else : TB_Ges_B_Z.BackColor = Color.White
        End If
        If Beobachtung.min(19) < 20 Then
            TB_Ges_C_Z.BackColor = Color.LightGray
        Else : TB_Ges_C_Z.BackColor = Color.White
        End If
        If Beobachtung.min(20) < 20 Then
            TB_Ges_D_Z.BackColor = Color.LightGray
        Else : TB_Ges_D_Z.BackColor = Color.White
        End If
        If Beobachtung.min(21) < 20 Then
            TB_Ges_E_Z.BackColor = Color.LightGray
        Else : TB_Ges_E_Z.BackColor = Color.White
        End If
        If Beobachtung.min(22) < 20 Then
            TB_Ges_F_Z.BackColor = Color.LightGray
        Else : TB_Ges_F_Z.BackColor = Color.White
        End If
        If Beobachtung.min(23) < 20 Then
            ' Group G's total, row 23, is the last time box coloured. The quotient colouring that
            ' follows does not touch any time box.
            TB_Ges_G_Z.BackColor = Color.LightGray
        Else : TB_Ges_G_Z.BackColor = Color.White
        End If

        'Färben der Quotienten je nach ZQ
        If VEinstellungen.Veran_N = "Südwest" Or VEinstellungen.Veran_N = "DJB" Or VEinstellungen.Veran_N = "Luxembourg" Then
            ' The checks run from the widest band to the narrowest, so each later match overwrites
            ' the earlier colour and the tightest band wins. Reordering them would change the
            ' result. The limits here are 0.1 Lime, 0.25 PaleGreen, 0.5 Yellow and 1 Orange, with
            ' Red above 1. Example: ZQ 0.3 turns Orange, then Yellow, and stays Yellow because it
            ' is above 0.25. Every value is either at most 1 or above 1, so in this branch each
            ' box always receives a colour.
            If Beobachtung.ZQ(1) <= 1 Then TB_HKR_A_FP_Z.BackColor = Color.Orange
            ' Example: ZQ 0.5 matches the first two checks and ends Yellow, because the limits are
            ' inclusive.
            If Beobachtung.ZQ(1) <= 0.5 Then TB_HKR_A_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(1) <= 0.25 Then TB_HKR_A_FP_Z.BackColor = Color.PaleGreen
            ' Example: ZQ 0.1 ends Lime, while ZQ 0.11 stops at PaleGreen.
            If Beobachtung.ZQ(1) <= 0.1 Then TB_HKR_A_FP_Z.BackColor = Color.Lime
            ' The Red check runs last, but it can only match a value that no earlier check caught.
            ' So it never replaces a colour set just above.
            If Beobachtung.ZQ(1) > 1 Then TB_HKR_A_FP_Z.BackColor = Color.Red

            ' The AR box for group A uses the same five checks on row 9.
            If Beobachtung.ZQ(9) <= 1 Then TB_AR_A_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(9) <= 0.5 Then TB_AR_A_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(9) <= 0.25 Then TB_AR_A_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(9) <= 0.1 Then TB_AR_A_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(9) > 1 Then TB_AR_A_FP_Z.BackColor = Color.Red

            ' Total rows get the same limits as single rounds. This differs from the time
            ' colouring, which doubles its limit for totals.
            If Beobachtung.ZQ(17) <= 1 Then TB_Ges_A_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(17) <= 0.5 Then TB_Ges_A_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(17) <= 0.25 Then TB_Ges_A_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(17) <= 0.1 Then TB_Ges_A_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(17) > 1 Then TB_Ges_A_FP_Z.BackColor = Color.Red

            ' Group B follows the same five checks with rows 2, 10 and 18.
            If Beobachtung.ZQ(2) <= 1 Then TB_HKR_B_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(2) <= 0.5 Then TB_HKR_B_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(2) <= 0.25 Then TB_HKR_B_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(2) <= 0.1 Then TB_HKR_B_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(2) > 1 Then TB_HKR_B_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(10) <= 1 Then TB_AR_B_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(10) <= 0.5 Then TB_AR_B_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(10) <= 0.25 Then TB_AR_B_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(10) <= 0.1 Then TB_AR_B_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(10) > 1 Then TB_AR_B_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(18) <= 1 Then TB_Ges_B_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(18) <= 0.5 Then TB_Ges_B_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(18) <= 0.25 Then TB_Ges_B_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(18) <= 0.1 Then TB_Ges_B_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(18) > 1 Then TB_Ges_B_FP_Z.BackColor = Color.Red

            ' Group C follows the same five checks with rows 3, 11 and 19.
            If Beobachtung.ZQ(3) <= 1 Then TB_HKR_C_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(3) <= 0.5 Then TB_HKR_C_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(3) <= 0.25 Then TB_HKR_C_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(3) <= 0.1 Then TB_HKR_C_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(3) > 1 Then TB_HKR_C_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(11) <= 1 Then TB_AR_C_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(11) <= 0.5 Then TB_AR_C_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(11) <= 0.25 Then TB_AR_C_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(11) <= 0.1 Then TB_AR_C_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(11) > 1 Then TB_AR_C_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(19) <= 1 Then TB_Ges_C_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(19) <= 0.5 Then TB_Ges_C_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(19) <= 0.25 Then TB_Ges_C_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(19) <= 0.1 Then TB_Ges_C_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(19) > 1 Then TB_Ges_C_FP_Z.BackColor = Color.Red

            ' Group D follows the same five checks with rows 4, 12 and 20.
            If Beobachtung.ZQ(4) <= 1 Then TB_HKR_D_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(4) <= 0.5 Then TB_HKR_D_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(4) <= 0.25 Then TB_HKR_D_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(4) <= 0.1 Then TB_HKR_D_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(4) > 1 Then TB_HKR_D_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(12) <= 1 Then TB_AR_D_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(12) <= 0.5 Then TB_AR_D_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(12) <= 0.25 Then TB_AR_D_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(12) <= 0.1 Then TB_AR_D_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(12) > 1 Then TB_AR_D_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(20) <= 1 Then TB_Ges_D_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(20) <= 0.5 Then TB_Ges_D_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(20) <= 0.25 Then TB_Ges_D_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(20) <= 0.1 Then TB_Ges_D_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(20) > 1 Then TB_Ges_D_FP_Z.BackColor = Color.Red

            ' Group E follows the same five checks with rows 5, 13 and 21.
            If Beobachtung.ZQ(5) <= 1 Then TB_HKR_E_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(5) <= 0.5 Then TB_HKR_E_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(5) <= 0.25 Then TB_HKR_E_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(5) <= 0.1 Then TB_HKR_E_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(5) > 1 Then TB_HKR_E_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(13) <= 1 Then TB_AR_E_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(13) <= 0.5 Then TB_AR_E_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(13) <= 0.25 Then TB_AR_E_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(13) <= 0.1 Then TB_AR_E_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(13) > 1 Then TB_AR_E_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(21) <= 1 Then TB_Ges_E_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(21) <= 0.5 Then TB_Ges_E_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(21) <= 0.25 Then TB_Ges_E_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(21) <= 0.1 Then TB_Ges_E_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(21) > 1 Then TB_Ges_E_FP_Z.BackColor = Color.Red

            ' Group F follows the same five checks with rows 6, 14 and 22.
            If Beobachtung.ZQ(6) <= 1 Then TB_HKR_F_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(6) <= 0.5 Then TB_HKR_F_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(6) <= 0.25 Then TB_HKR_F_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(6) <= 0.1 Then TB_HKR_F_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(6) > 1 Then TB_HKR_F_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(14) <= 1 Then TB_AR_F_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(14) <= 0.5 Then TB_AR_F_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(14) <= 0.25 Then TB_AR_F_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(14) <= 0.1 Then TB_AR_F_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(14) > 1 Then TB_AR_F_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(22) <= 1 Then TB_Ges_F_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(22) <= 0.5 Then TB_Ges_F_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(22) <= 0.25 Then TB_Ges_F_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(22) <= 0.1 Then TB_Ges_F_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(22) > 1 Then TB_Ges_F_FP_Z.BackColor = Color.Red

            ' Group G follows the same five checks with rows 7, 15 and 23.
            If Beobachtung.ZQ(7) <= 1 Then TB_HKR_G_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(7) <= 0.5 Then TB_HKR_G_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(7) <= 0.25 Then TB_HKR_G_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(7) <= 0.1 Then TB_HKR_G_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(7) > 1 Then TB_HKR_G_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(15) <= 1 Then TB_AR_G_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(15) <= 0.5 Then TB_AR_G_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(15) <= 0.25 Then TB_AR_G_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(15) <= 0.1 Then TB_AR_G_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(15) > 1 Then TB_AR_G_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(23) <= 1 Then TB_Ges_G_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(23) <= 0.5 Then TB_Ges_G_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(23) <= 0.25 Then TB_Ges_G_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(23) <= 0.1 Then TB_Ges_G_FP_Z.BackColor = Color.Lime
            ' Group G's total box is the last one coloured in this branch. The other branches are
            ' skipped once this one has run.
            If Beobachtung.ZQ(23) > 1 Then TB_Ges_G_FP_Z.BackColor = Color.Red
        ElseIf VEinstellungen.Veran_N = "Saarland" Or VEinstellungen.Veran_N = "Pfalz" Or VEinstellungen.Veran_N = "Hessen" Or VEinstellungen.Veran_N = "Rheinland" Then
            ' Each limit here moves up one step: 0.25 Lime, 0.5 PaleGreen, 1 Yellow and 1.5
            ' Orange, with Red above 1.5. Example: ZQ 1.2 ends Orange, and ZQ 0.75 ends Yellow.
            If Beobachtung.ZQ(1) <= 1.5 Then TB_HKR_A_FP_Z.BackColor = Color.Orange
            ' Example: ZQ exactly 1 ends Yellow here, while in the first branch it ends Orange.
            If Beobachtung.ZQ(1) <= 1 Then TB_HKR_A_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(1) <= 0.5 Then TB_HKR_A_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(1) <= 0.25 Then TB_HKR_A_FP_Z.BackColor = Color.Lime
            ' Because ZQ has two decimals, 1.51 is the smallest value that turns Red in this
            ' branch.
            If Beobachtung.ZQ(1) > 1.5 Then TB_HKR_A_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(9) <= 1.5 Then TB_AR_A_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(9) <= 1 Then TB_AR_A_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(9) <= 0.5 Then TB_AR_A_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(9) <= 0.25 Then TB_AR_A_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(9) > 1.5 Then TB_AR_A_FP_Z.BackColor = Color.Red

            ' The group A total uses the same widened limits, so totals and single rounds are
            ' judged alike here as well.
            If Beobachtung.ZQ(17) <= 1.5 Then TB_Ges_A_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(17) <= 1 Then TB_Ges_A_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(17) <= 0.5 Then TB_Ges_A_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(17) <= 0.25 Then TB_Ges_A_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(17) > 1.5 Then TB_Ges_A_FP_Z.BackColor = Color.Red

            ' Groups B to G repeat these five checks on their own rows, in the same order from
            ' widest to narrowest.
            If Beobachtung.ZQ(2) <= 1.5 Then TB_HKR_B_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(2) <= 1 Then TB_HKR_B_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(2) <= 0.5 Then TB_HKR_B_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(2) <= 0.25 Then TB_HKR_B_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(2) > 1.5 Then TB_HKR_B_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(10) <= 1.5 Then TB_AR_B_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(10) <= 1 Then TB_AR_B_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(10) <= 0.5 Then TB_AR_B_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(10) <= 0.25 Then TB_AR_B_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(10) > 1.5 Then TB_AR_B_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(18) <= 1.5 Then TB_Ges_B_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(18) <= 1 Then TB_Ges_B_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(18) <= 0.5 Then TB_Ges_B_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(18) <= 0.25 Then TB_Ges_B_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(18) > 1.5 Then TB_Ges_B_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(3) <= 1.5 Then TB_HKR_C_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(3) <= 1 Then TB_HKR_C_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(3) <= 0.5 Then TB_HKR_C_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(3) <= 0.25 Then TB_HKR_C_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(3) > 1.5 Then TB_HKR_C_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(11) <= 1.5 Then TB_AR_C_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(11) <= 1 Then TB_AR_C_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(11) <= 0.5 Then TB_AR_C_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(11) <= 0.25 Then TB_AR_C_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(11) > 1.5 Then TB_AR_C_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(19) <= 1.5 Then TB_Ges_C_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(19) <= 1 Then TB_Ges_C_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(19) <= 0.5 Then TB_Ges_C_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(19) <= 0.25 Then TB_Ges_C_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(19) > 1.5 Then TB_Ges_C_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(4) <= 1.5 Then TB_HKR_D_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(4) <= 1 Then TB_HKR_D_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(4) <= 0.5 Then TB_HKR_D_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(4) <= 0.25 Then TB_HKR_D_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(4) > 1.5 Then TB_HKR_D_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(12) <= 1.5 Then TB_AR_D_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(12) <= 1 Then TB_AR_D_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(12) <= 0.5 Then TB_AR_D_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(12) <= 0.25 Then TB_AR_D_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(12) > 1.5 Then TB_AR_D_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(20) <= 1.5 Then TB_Ges_D_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(20) <= 1 Then TB_Ges_D_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(20) <= 0.5 Then TB_Ges_D_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(20) <= 0.25 Then TB_Ges_D_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(20) > 1.5 Then TB_Ges_D_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(5) <= 1.5 Then TB_HKR_E_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(5) <= 1 Then TB_HKR_E_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(5) <= 0.5 Then TB_HKR_E_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(5) <= 0.25 Then TB_HKR_E_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(5) > 1.5 Then TB_HKR_E_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(13) <= 1.5 Then TB_AR_E_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(13) <= 1 Then TB_AR_E_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(13) <= 0.5 Then TB_AR_E_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(13) <= 0.25 Then TB_AR_E_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(13) > 1.5 Then TB_AR_E_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(21) <= 1.5 Then TB_Ges_E_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(21) <= 1 Then TB_Ges_E_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(21) <= 0.5 Then TB_Ges_E_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(21) <= 0.25 Then TB_Ges_E_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(21) > 1.5 Then TB_Ges_E_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(6) <= 1.5 Then TB_HKR_F_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(6) <= 1 Then TB_HKR_F_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(6) <= 0.5 Then TB_HKR_F_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(6) <= 0.25 Then TB_HKR_F_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(6) > 1.5 Then TB_HKR_F_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(14) <= 1.5 Then TB_AR_F_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(14) <= 1 Then TB_AR_F_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(14) <= 0.5 Then TB_AR_F_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(14) <= 0.25 Then TB_AR_F_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(14) > 1.5 Then TB_AR_F_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(22) <= 1.5 Then TB_Ges_F_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(22) <= 1 Then TB_Ges_F_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(22) <= 0.5 Then TB_Ges_F_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(22) <= 0.25 Then TB_Ges_F_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(22) > 1.5 Then TB_Ges_F_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(7) <= 1.5 Then TB_HKR_G_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(7) <= 1 Then TB_HKR_G_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(7) <= 0.5 Then TB_HKR_G_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(7) <= 0.25 Then TB_HKR_G_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(7) > 1.5 Then TB_HKR_G_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(15) <= 1.5 Then TB_AR_G_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(15) <= 1 Then TB_AR_G_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(15) <= 0.5 Then TB_AR_G_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(15) <= 0.25 Then TB_AR_G_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(15) > 1.5 Then TB_AR_G_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(23) <= 1.5 Then TB_Ges_G_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(23) <= 1 Then TB_Ges_G_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(23) <= 0.5 Then TB_Ges_G_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(23) <= 0.25 Then TB_Ges_G_FP_Z.BackColor = Color.Lime
            ' This is the last check of the second branch. The prefix branch below is not reached
            ' when this branch has run.
            If Beobachtung.ZQ(23) > 1.5 Then TB_Ges_G_FP_Z.BackColor = Color.Red
        ElseIf Microsoft.VisualBasic.Left(VEinstellungen.Veran_N, 3) = "RL-" Or Microsoft.VisualBasic.Left(VEinstellungen.Veran_N, 3) = "HE-" Then
            ' The limits here are 0.25 Lime, 0.5 PaleGreen, 1 Yellow and 2 Orange, with Red above
            ' 2. Example: ZQ 1.8 ends Orange, and ZQ 2.01 ends Red.
            If Beobachtung.ZQ(1) <= 2 Then TB_HKR_A_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(1) <= 1 Then TB_HKR_A_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(1) <= 0.5 Then TB_HKR_A_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(1) <= 0.25 Then TB_HKR_A_FP_Z.BackColor = Color.Lime
            ' Between 1.01 and 2 everything is Orange in this branch, a wider band than the 1.01
            ' to 1.5 of the branch above.
            If Beobachtung.ZQ(1) > 2 Then TB_HKR_A_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(9) <= 2 Then TB_AR_A_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(9) <= 1 Then TB_AR_A_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(9) <= 0.5 Then TB_AR_A_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(9) <= 0.25 Then TB_AR_A_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(9) > 2 Then TB_AR_A_FP_Z.BackColor = Color.Red

            ' The group A total follows the same limits as its single rounds.
            If Beobachtung.ZQ(17) <= 2 Then TB_Ges_A_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(17) <= 1 Then TB_Ges_A_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(17) <= 0.5 Then TB_Ges_A_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(17) <= 0.25 Then TB_Ges_A_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(17) > 2 Then TB_Ges_A_FP_Z.BackColor = Color.Red

            ' Groups B to G repeat the five checks with their own rows, ending with row 23.
            If Beobachtung.ZQ(2) <= 2 Then TB_HKR_B_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(2) <= 1 Then TB_HKR_B_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(2) <= 0.5 Then TB_HKR_B_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(2) <= 0.25 Then TB_HKR_B_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(2) > 2 Then TB_HKR_B_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(10) <= 2 Then TB_AR_B_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(10) <= 1 Then TB_AR_B_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(10) <= 0.5 Then TB_AR_B_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(10) <= 0.25 Then TB_AR_B_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(10) > 2 Then TB_AR_B_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(18) <= 2 Then TB_Ges_B_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(18) <= 1 Then TB_Ges_B_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(18) <= 0.5 Then TB_Ges_B_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(18) <= 0.25 Then TB_Ges_B_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(18) > 2 Then TB_Ges_B_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(3) <= 2 Then TB_HKR_C_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(3) <= 1 Then TB_HKR_C_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(3) <= 0.5 Then TB_HKR_C_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(3) <= 0.25 Then TB_HKR_C_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(3) > 2 Then TB_HKR_C_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(11) <= 2 Then TB_AR_C_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(11) <= 1 Then TB_AR_C_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(11) <= 0.5 Then TB_AR_C_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(11) <= 0.25 Then TB_AR_C_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(11) > 2 Then TB_AR_C_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(19) <= 2 Then TB_Ges_C_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(19) <= 1 Then TB_Ges_C_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(19) <= 0.5 Then TB_Ges_C_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(19) <= 0.25 Then TB_Ges_C_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(19) > 2 Then TB_Ges_C_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(4) <= 2 Then TB_HKR_D_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(4) <= 1 Then TB_HKR_D_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(4) <= 0.5 Then TB_HKR_D_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(4) <= 0.25 Then TB_HKR_D_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(4) > 2 Then TB_HKR_D_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(12) <= 2 Then TB_AR_D_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(12) <= 1 Then TB_AR_D_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(12) <= 0.5 Then TB_AR_D_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(12) <= 0.25 Then TB_AR_D_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(12) > 2 Then TB_AR_D_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(20) <= 2 Then TB_Ges_D_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(20) <= 1 Then TB_Ges_D_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(20) <= 0.5 Then TB_Ges_D_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(20) <= 0.25 Then TB_Ges_D_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(20) > 2 Then TB_Ges_D_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(5) <= 2 Then TB_HKR_E_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(5) <= 1 Then TB_HKR_E_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(5) <= 0.5 Then TB_HKR_E_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(5) <= 0.25 Then TB_HKR_E_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(5) > 2 Then TB_HKR_E_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(13) <= 2 Then TB_AR_E_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(13) <= 1 Then TB_AR_E_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(13) <= 0.5 Then TB_AR_E_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(13) <= 0.25 Then TB_AR_E_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(13) > 2 Then TB_AR_E_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(21) <= 2 Then TB_Ges_E_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(21) <= 1 Then TB_Ges_E_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(21) <= 0.5 Then TB_Ges_E_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(21) <= 0.25 Then TB_Ges_E_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(21) > 2 Then TB_Ges_E_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(6) <= 2 Then TB_HKR_F_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(6) <= 1 Then TB_HKR_F_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(6) <= 0.5 Then TB_HKR_F_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(6) <= 0.25 Then TB_HKR_F_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(6) > 2 Then TB_HKR_F_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(14) <= 2 Then TB_AR_F_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(14) <= 1 Then TB_AR_F_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(14) <= 0.5 Then TB_AR_F_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(14) <= 0.25 Then TB_AR_F_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(14) > 2 Then TB_AR_F_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(22) <= 2 Then TB_Ges_F_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(22) <= 1 Then TB_Ges_F_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(22) <= 0.5 Then TB_Ges_F_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(22) <= 0.25 Then TB_Ges_F_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(22) > 2 Then TB_Ges_F_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(7) <= 2 Then TB_HKR_G_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(7) <= 1 Then TB_HKR_G_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(7) <= 0.5 Then TB_HKR_G_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(7) <= 0.25 Then TB_HKR_G_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(7) > 2 Then TB_HKR_G_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(15) <= 2 Then TB_AR_G_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(15) <= 1 Then TB_AR_G_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(15) <= 0.5 Then TB_AR_G_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(15) <= 0.25 Then TB_AR_G_FP_Z.BackColor = Color.Lime
            If Beobachtung.ZQ(15) > 2 Then TB_AR_G_FP_Z.BackColor = Color.Red

            If Beobachtung.ZQ(23) <= 2 Then TB_Ges_G_FP_Z.BackColor = Color.Orange
            If Beobachtung.ZQ(23) <= 1 Then TB_Ges_G_FP_Z.BackColor = Color.Yellow
            If Beobachtung.ZQ(23) <= 0.5 Then TB_Ges_G_FP_Z.BackColor = Color.PaleGreen
            If Beobachtung.ZQ(23) <= 0.25 Then TB_Ges_G_FP_Z.BackColor = Color.Lime
            ' This is the final check of the method. After it, no value in Beobachtung or on the
            ' form changes.
            If Beobachtung.ZQ(23) > 2 Then TB_Ges_G_FP_Z.BackColor = Color.Red
        End If
    End Sub

End Class
